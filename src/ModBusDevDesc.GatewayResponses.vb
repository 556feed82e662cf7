Partial Public Class ModBusDevDesc
    Implements IDevDesc

    ''' <summary>
    ''' Copies one window of gateway registers into the RX and TX channel controls. rcvBuf(0) must
    ''' hold register startAddress. Each mapped address reads rcvBuf(addr - startAddress), so the
    ''' array needs an entry for every mapped address in the window. If a mapped address has no
    ''' entry, the access throws IndexOutOfRangeException. The array is only read here, never
    ''' written or replaced. Addresses that are not mapped are passed over without touching rcvBuf.
    ''' Controls whose registers fall outside the window keep what they showed before.
    ''' </summary>
    Public Sub AnalyzeEOGATE_RX_Reg(ByVal startAddress As Integer, ByVal numRegisters As Integer, ByRef rcvBuf() As UInt16)
        ' The upper bound is inclusive, which is why one is subtracted. Example: startAddress 1280
        ' with numRegisters 263 visits 1280 to 1542 and reads rcvBuf(0) to rcvBuf(262). A
        ' numRegisters of zero or less runs the loop no times and changes nothing. The index is
        ' relative to startAddress, so any window of the map works and a long span can be fed in
        ' several smaller reads. Example: startAddress 1792 with numRegisters 110 covers all ten
        ' TX channels.
        For addr As Integer = startAddress To CInt(startAddress + numRegisters) - 1
            ' Analyze with specific register address(Now use Absolute address)
            Select Case addr '(Absolute address)

                '[Configuration]
                Case 1280 'Learn Channel
                    ' The Select below tests base.EOGateSetLRNChannel, not the buffer word, so the
                    ' checkboxes follow whatever that member holds after this assignment. If 1280
                    ' is outside the window, neither the member nor any learn checkbox changes.
                    base.EOGateSetLRNChannel = rcvBuf(addr - startAddress)
                    ' Every branch writes all twenty checkboxes, zeros included. The zeros clear
                    ' the mark left by an earlier learn channel. If only the new 1 were written,
                    ' two channels would stay marked after a change.
                    Select Case base.EOGateSetLRNChannel
                        ' 0 means no channel is learning, so every checkbox gets 0. This branch
                        ' writes the same values as Case Else.
                        Case 0 'Learn None
                            ' Every call in this branch passes the literal 0 with Of CheckBox and
                            ' none of them indexes rcvBuf. The only buffer word this branch
                            ' depends on is the one read from register 1280 just above.
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            ' RX2's checkbox is cleared here even when RX2's own fields at 1296 to
                            ' 1308 lie outside the window. Whenever 1280 is visited, the learn
                            ' handling rewrites all twenty controls, however far the window
                            ' reaches.
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            ' Example: startAddress 1280 with numRegisters 1 visits only 1280.
                            ' Even so, all twenty checkboxes, this one included, are rewritten
                            ' from that single word in rcvBuf(0).
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            ' After this write the inner Select ends and the loop moves on to
                            ' 1281. The learn register is the lowest mapped address and the loop
                            ' counts up. So in any call that visits 1280, these checkbox writes
                            ' come before every RX field write of that call.
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        ' Value n writes 1 to uctlEOGateRXn and 0 to the other nineteen, for every
                        ' n from 1 to 20. Each case below differs from the next only in which
                        ' control gets the 1.
                        Case 1 'Learn OUT_UL
                            ' A learn word of 1 selects this branch. With startAddress 1280 that
                            ' word is rcvBuf(0). The single 1 goes to RX1, the control whose
                            ' fields are read from 1283 to 1295, and the nineteen calls that
                            ' follow give 0 to RX2 through RX20.
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 1)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            ' RX20 ends the branch for value 1. Values 1 to 20 match control
                            ' numbers one to one. A further control would therefore need its own
                            ' case here and a 0 added to every existing branch, including Case 0
                            ' and Case Else.
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 2 'Learn OUT_UR
                            ' A learn word of 2 arrives here. With startAddress 1280 it is
                            ' rcvBuf(0). With startAddress 1270 it would be rcvBuf(10), because
                            ' only the difference addr minus startAddress picks the entry.
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            ' The 1 goes to RX2, the same control whose fields from ORG to the
                            ' response channel are read from 1296 to 1308 later in an ascending
                            ' pass.
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 1)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 3 'Learn IN_UL
                            ' Value 3 reaches this branch. RX1 and RX2 get 0 before RX3 gets its
                            ' 1, so the branch writes every control even though only one value
                            ' differs from the Case 0 branch.
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            ' The 1 marks RX3, whose register block runs from 1309 to 1321. That
                            ' is 1283 + 13 × 2 up to 1283 + 13 × 2 + 12.
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 1)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 4 'Learn IN_UR
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            ' Value 4 marks RX4, block 1322 to 1334. In a full read from 1280,
                            ' that block's ORG word is rcvBuf(42), since 1322 - 1280 = 42.
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 1)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 5 'Learn DOOR_L
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            ' Value 5 marks RX5, block 1335 to 1347. That block starts at
                            ' rcvBuf(55) in a read from 1280.
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 1)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 6 'Learn DOOR_R
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            ' Value 6 marks RX6, whose block 1348 to 1360 occupies rcvBuf(68) to
                            ' rcvBuf(80) when startAddress is 1280.
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 1)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 7 'Learn D_S1
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            ' Value 7 marks RX7. Its block, 1361 to 1373, starts 13 × 6 = 78
                            ' registers past 1283.
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 1)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 8 'Learn D_S2
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            ' Value 8 marks RX8, block 1374 to 1386. The gap 1374 - 1283 = 91 = 13
                            ' × 7 confirms the thirteen-register stride.
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 1)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 9 'Learn LOCK_1
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            ' Value 9 marks RX9, block 1387 to 1399, which is rcvBuf(107) to
                            ' rcvBuf(119) in a read from 1280.
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 1)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 10 'Learn LOCK_2
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            ' Value 10 marks RX10, block 1400 to 1412. The checkbox lives on the
                            ' same control as those fields, so a learn word of 10 and a read of
                            ' 1400 to 1412 both change uctlEOGateRX10.
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 1)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 11 'Learn Key
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            ' Value 11 marks RX11, block 1413 to 1425, read at rcvBuf(133) to
                            ' rcvBuf(145) from startAddress 1280.
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 1)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 12 'Learn Valve
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            ' Value 12 marks RX12, block 1426 to 1438, which starts 13 × 11 = 143
                            ' registers past 1283.
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 1)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 13 'Learn Light
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            ' Value 13 marks RX13, block 1439 to 1451. That is 13 × 12 = 156
                            ' registers past 1283.
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 1)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 14 'Learn MP3
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            ' Value 14 marks RX14, block 1452 to 1464, found at rcvBuf(172) to
                            ' rcvBuf(184) in a read from 1280.
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 1)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 15 'Learn Systemoff
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            ' Value 15 marks RX15, block 1465 to 1477, found at rcvBuf(185) to
                            ' rcvBuf(197) in a read from 1280.
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 1)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 16 'Learn SOS
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            ' Value 16 marks RX16, block 1478 to 1490, which starts 13 × 15 = 195
                            ' registers past 1283.
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 1)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 17 'Learn D_SHO
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            ' Value 17 marks RX17, block 1491 to 1503, at rcvBuf(211) to
                            ' rcvBuf(223) from startAddress 1280.
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 1)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 18 'Learn Sound
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            ' Value 18 marks RX18, block 1504 to 1516, which starts 13 × 17 = 221
                            ' registers past 1283.
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 1)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 19 'Learn Welcome
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            ' Value 19 marks RX19, block 1517 to 1529. RX20 below still gets 0 in
                            ' this branch.
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 1)
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                        Case 20 'Learn Goodbye
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            ' In the branch for value 20, RX1 through RX19 are all cleared before
                            ' RX20 is set, the same clear-then-mark pattern as the other branches.
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            ' 20 is the highest value with a checkbox, because there are twenty RX
                            ' controls. Any higher value falls through to Case Else.
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 1)
                        ' The register word is unsigned 16-bit, so every value from 21 to 65535
                        ' lands here. Those values are shown exactly like 0, with no checkbox
                        ' marked. The member assigned above is not reset here.
                        Case Else
                            ' Each call here again passes the literal 0. The outcome therefore
                            ' does not depend on which out-of-range word arrived, and 21 and 65535
                            ' take identical paths through these twenty writes.
                            uctlEOGateRX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX1.chkbLearn, 0)
                            uctlEOGateRX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX2.chkbLearn, 0)
                            uctlEOGateRX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX3.chkbLearn, 0)
                            uctlEOGateRX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX4.chkbLearn, 0)
                            uctlEOGateRX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX5.chkbLearn, 0)
                            uctlEOGateRX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX6.chkbLearn, 0)
                            uctlEOGateRX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX7.chkbLearn, 0)
                            uctlEOGateRX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX8.chkbLearn, 0)
                            uctlEOGateRX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX9.chkbLearn, 0)
                            uctlEOGateRX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX10.chkbLearn, 0)
                            uctlEOGateRX11.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX11.chkbLearn, 0)
                            uctlEOGateRX12.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX12.chkbLearn, 0)
                            uctlEOGateRX13.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX13.chkbLearn, 0)
                            uctlEOGateRX14.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX14.chkbLearn, 0)
                            uctlEOGateRX15.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX15.chkbLearn, 0)
                            uctlEOGateRX16.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX16.chkbLearn, 0)
                            uctlEOGateRX17.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX17.chkbLearn, 0)
                            uctlEOGateRX18.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX18.chkbLearn, 0)
                            uctlEOGateRX19.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX19.chkbLearn, 0)
                            ' This is the last write of the learn handling. Control then leaves
                            ' both Select blocks, and the For loop moves to the next address.
                            uctlEOGateRX20.WriteValueToCtrl(Of CheckBox)(uctlEOGateRX20.chkbLearn, 0)
                    End Select
                ' RX channels start here. Each takes 13 registers, and channel n starts at 1283 +
                ' 13 × (n - 1). RX1 is 1283 to 1295 and RX20 is 1530 to 1542. Registers 1281 and
                ' 1282 lie between the learn register and RX1 and are not read. Within RX1, ORG is
                ' offset 0, FUNC offset 1, TYPE offset 2, DB3 to DB0 offsets 3 to 6, ID3 to ID0
                ' offsets 7 to 10, and the response channel offset 12.
                Case 1283
                    ' With startAddress 1280 this word is rcvBuf(3). With startAddress 1283, a
                    ' read of just RX1's thirteen registers, it is rcvBuf(0). The same case serves
                    ' both reads because the index is addr minus startAddress, not a fixed
                    ' position.
                    uctlEOGateRX1.WriteValueToCtrl(Of TextBox)(uctlEOGateRX1.tbORG, rcvBuf(addr - startAddress))
                Case 1284
                    ' FUNC is offset 1 of RX1. It is rcvBuf(4) when reading from 1280 and
                    ' rcvBuf(1) when reading from 1283.
                    uctlEOGateRX1.WriteValueToCtrl(Of TextBox)(uctlEOGateRX1.tbFUNC, rcvBuf(addr - startAddress))
                Case 1285
                    ' TYPE is offset 2 of RX1: rcvBuf(5) in a read from 1280, rcvBuf(2) in a read
                    ' from 1283.
                    uctlEOGateRX1.WriteValueToCtrl(Of TextBox)(uctlEOGateRX1.tbTYPE, rcvBuf(addr - startAddress))
                ' DB3 to DB0 take rising addresses, so the field with the highest suffix sits at
                ' the lowest address. ID3 to ID0 from 1290 follow the same pattern.
                Case 1286
                    ' DB3 at 1286 is rcvBuf(6) from 1280. A window of startAddress 1286 and
                    ' numRegisters 4 updates only DB3 to DB0, reading rcvBuf(0) to rcvBuf(3).
                    uctlEOGateRX1.WriteValueToCtrl(Of TextBox)(uctlEOGateRX1.tbDB3, rcvBuf(addr - startAddress))
                Case 1287
                    ' DB2 at 1287, offset 4 of the block, is rcvBuf(7) in a read from 1280.
                    uctlEOGateRX1.WriteValueToCtrl(Of TextBox)(uctlEOGateRX1.tbDB2, rcvBuf(addr - startAddress))
                Case 1288
                    ' DB1 at 1288, offset 5, is rcvBuf(8) in a read from 1280.
                    uctlEOGateRX1.WriteValueToCtrl(Of TextBox)(uctlEOGateRX1.tbDB1, rcvBuf(addr - startAddress))
                ' 1293 is the last ID field. Offset 11, register 1294, is not read. The response
                ' channel follows at 1295, offset 12 of the block.
                Case 1289
                    ' DB0 at 1289. A window of startAddress 1280 and numRegisters 10 ends exactly
                    ' here. It visits 1280 to 1289, so the learn checkboxes and RX1 ORG to DB0
                    ' change, while RX1's ID fields and response channel keep their earlier text.
                    uctlEOGateRX1.WriteValueToCtrl(Of TextBox)(uctlEOGateRX1.tbDB0, rcvBuf(addr - startAddress))
                Case 1290
                    ' Partial-window example: startAddress 1290 with numRegisters 6. It reads 1290
                    ' to 1293 from rcvBuf(0) to rcvBuf(3), skips 1294 so rcvBuf(4) is never read,
                    ' and takes the response channel from rcvBuf(5).
                    uctlEOGateRX1.WriteValueToCtrl(Of TextBox)(uctlEOGateRX1.tbID3, rcvBuf(addr - startAddress))
                Case 1291
                    ' ID2 at 1291 is rcvBuf(11) in a read from 1280.
                    uctlEOGateRX1.WriteValueToCtrl(Of TextBox)(uctlEOGateRX1.tbID2, rcvBuf(addr - startAddress))
                Case 1292
                    ' ID1 at 1292 is rcvBuf(12) in a read from 1280.
                    uctlEOGateRX1.WriteValueToCtrl(Of TextBox)(uctlEOGateRX1.tbID1, rcvBuf(addr - startAddress))
                Case 1293
                    ' ID0 at 1293 is rcvBuf(13) in a read from 1280. The next address, 1294,
                    ' matches no case, so rcvBuf(14) is passed over in that read.
                    uctlEOGateRX1.WriteValueToCtrl(Of TextBox)(uctlEOGateRX1.tbID0, rcvBuf(addr - startAddress))
                ' The raw register word goes to the ComboBox. How it becomes a selection is left
                ' to WriteValueToCtrl.
                Case 1295
                    ' RX1's response channel is rcvBuf(15) in a read from 1280, or rcvBuf(12) in a
                    ' read from 1283. A window covering RX1 alone therefore needs thirteen
                    ' entries, not twelve, even though one entry is never read.
                    uctlEOGateRX1.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX1.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX2 covers 1296 to 1308, which is 1283 + 13. Register 1307 is not read.
                Case 1296
                    ' RX2 ORG at 1296 is rcvBuf(16) when startAddress is 1280, or rcvBuf(0) when a
                    ' read starts at 1296.
                    uctlEOGateRX2.WriteValueToCtrl(Of TextBox)(uctlEOGateRX2.tbORG, rcvBuf(addr - startAddress))
                ' From here on, the cases are not listed in numeric order. Select Case matches by
                ' value and no value appears twice, so the listing order has no effect on which
                ' control is written.
                Case 1298
                    ' RX2 TYPE at 1298, offset 2, is rcvBuf(18) in a read from 1280.
                    uctlEOGateRX2.WriteValueToCtrl(Of TextBox)(uctlEOGateRX2.tbTYPE, rcvBuf(addr - startAddress))
                Case 1297
                    ' RX2 FUNC at 1297, offset 1, is still written before TYPE at 1298. The loop
                    ' counts up, whatever order the cases are listed in.
                    uctlEOGateRX2.WriteValueToCtrl(Of TextBox)(uctlEOGateRX2.tbFUNC, rcvBuf(addr - startAddress))
                Case 1299
                    ' RX2 DB3 at 1299 is rcvBuf(19) from 1280. Suppose rcvBuf held only twenty
                    ' entries, with startAddress 1280 and numRegisters 263. This would then be the
                    ' last read that succeeds.
                    uctlEOGateRX2.WriteValueToCtrl(Of TextBox)(uctlEOGateRX2.tbDB3, rcvBuf(addr - startAddress))
                Case 1300
                    ' RX2 DB2 at 1300 is rcvBuf(20). Continuing that example, index 20 is past a
                    ' twenty-entry array and throws IndexOutOfRangeException here. Nothing in this
                    ' method catches it. The learn checkboxes, RX1 and the first RX2 fields keep
                    ' their new values, and every later field keeps its old one.
                    uctlEOGateRX2.WriteValueToCtrl(Of TextBox)(uctlEOGateRX2.tbDB2, rcvBuf(addr - startAddress))
                Case 1301
                    ' RX2 DB1 at 1301 is rcvBuf(21) in a read from 1280.
                    uctlEOGateRX2.WriteValueToCtrl(Of TextBox)(uctlEOGateRX2.tbDB1, rcvBuf(addr - startAddress))
                Case 1302
                    ' RX2 DB0 at 1302 is rcvBuf(22) in a read from 1280.
                    uctlEOGateRX2.WriteValueToCtrl(Of TextBox)(uctlEOGateRX2.tbDB0, rcvBuf(addr - startAddress))
                Case 1303
                    ' RX2 ID3 at 1303 is offset 7 of the block and rcvBuf(23) in a read from 1280.
                    uctlEOGateRX2.WriteValueToCtrl(Of TextBox)(uctlEOGateRX2.tbID3, rcvBuf(addr - startAddress))
                Case 1304
                    ' RX2 ID2 at 1304 is rcvBuf(24) in a read from 1280.
                    uctlEOGateRX2.WriteValueToCtrl(Of TextBox)(uctlEOGateRX2.tbID2, rcvBuf(addr - startAddress))
                Case 1305
                    ' RX2 ID1 at 1305 is rcvBuf(25) in a read from 1280.
                    uctlEOGateRX2.WriteValueToCtrl(Of TextBox)(uctlEOGateRX2.tbID1, rcvBuf(addr - startAddress))
                Case 1306
                    uctlEOGateRX1.WriteValueToCtrl(Of TextBox)(uctlEOGateRX2.tbID0, rcvBuf(addr - startAddress))
                Case 1308
                    ' RX2's response channel at 1308 is rcvBuf(28) from 1280. Register 1307,
                    ' offset 11, is passed over just before it.
                    uctlEOGateRX2.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX2.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX3 covers 1309 to 1321, which is 1283 + 26. Register 1320 is not read.
                Case 1309
                    ' RX3 ORG at 1309 is rcvBuf(29) from 1280. In a read that starts at 1296 with
                    ' numRegisters 26 to cover RX2 and RX3 together, it is rcvBuf(13).
                    uctlEOGateRX3.WriteValueToCtrl(Of TextBox)(uctlEOGateRX3.tbORG, rcvBuf(addr - startAddress))
                Case 1311
                    ' RX3 TYPE at 1311 is rcvBuf(31) from 1280 and rcvBuf(15) in the two-channel
                    ' read from 1296.
                    uctlEOGateRX3.WriteValueToCtrl(Of TextBox)(uctlEOGateRX3.tbTYPE, rcvBuf(addr - startAddress))
                Case 1310
                    uctlEOGateRX3.WriteValueToCtrl(Of TextBox)(uctlEOGateRX3.tbFUNC, rcvBuf(addr - startAddress))
                Case 1312
                    ' RX3 DB3 at 1312, offset 3, is rcvBuf(32) in a read from 1280.
                    uctlEOGateRX3.WriteValueToCtrl(Of TextBox)(uctlEOGateRX3.tbDB3, rcvBuf(addr - startAddress))
                Case 1313
                    uctlEOGateRX3.WriteValueToCtrl(Of TextBox)(uctlEOGateRX3.tbDB2, rcvBuf(addr - startAddress))
                Case 1314
                    uctlEOGateRX3.WriteValueToCtrl(Of TextBox)(uctlEOGateRX3.tbDB1, rcvBuf(addr - startAddress))
                Case 1315
                    uctlEOGateRX3.WriteValueToCtrl(Of TextBox)(uctlEOGateRX3.tbDB0, rcvBuf(addr - startAddress))
                Case 1316
                    ' RX3 ID3 at 1316, offset 7, is rcvBuf(36) in a read from 1280.
                    uctlEOGateRX3.WriteValueToCtrl(Of TextBox)(uctlEOGateRX3.tbID3, rcvBuf(addr - startAddress))
                Case 1317
                    uctlEOGateRX3.WriteValueToCtrl(Of TextBox)(uctlEOGateRX3.tbID2, rcvBuf(addr - startAddress))
                Case 1318
                    uctlEOGateRX3.WriteValueToCtrl(Of TextBox)(uctlEOGateRX3.tbID1, rcvBuf(addr - startAddress))
                Case 1319
                    uctlEOGateRX3.WriteValueToCtrl(Of TextBox)(uctlEOGateRX3.tbID0, rcvBuf(addr - startAddress))
                Case 1321
                    ' RX3's response channel at 1321 is rcvBuf(41) from 1280. In the two-channel
                    ' read from 1296 it is rcvBuf(25), the last entry that read needs.
                    uctlEOGateRX3.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX3.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX4 covers 1322 to 1334, which is 1283 + 39. Register 1333 is not read.
                Case 1322
                    ' RX4 ORG at 1322 is rcvBuf(42) in a read from 1280, and rcvBuf(0) in a read
                    ' of RX4 alone with startAddress 1322 and numRegisters 13.
                    uctlEOGateRX4.WriteValueToCtrl(Of TextBox)(uctlEOGateRX4.tbORG, rcvBuf(addr - startAddress))
                Case 1324
                    uctlEOGateRX4.WriteValueToCtrl(Of TextBox)(uctlEOGateRX4.tbTYPE, rcvBuf(addr - startAddress))
                Case 1323
                    uctlEOGateRX4.WriteValueToCtrl(Of TextBox)(uctlEOGateRX4.tbFUNC, rcvBuf(addr - startAddress))
                Case 1325
                    ' RX4 DB3 at 1325 is rcvBuf(45) in a read from 1280.
                    uctlEOGateRX4.WriteValueToCtrl(Of TextBox)(uctlEOGateRX4.tbDB3, rcvBuf(addr - startAddress))
                Case 1326
                    uctlEOGateRX4.WriteValueToCtrl(Of TextBox)(uctlEOGateRX4.tbDB2, rcvBuf(addr - startAddress))
                Case 1327
                    uctlEOGateRX4.WriteValueToCtrl(Of TextBox)(uctlEOGateRX4.tbDB1, rcvBuf(addr - startAddress))
                Case 1328
                    uctlEOGateRX4.WriteValueToCtrl(Of TextBox)(uctlEOGateRX4.tbDB0, rcvBuf(addr - startAddress))
                Case 1329
                    ' RX4 ID3 at 1329 is rcvBuf(49) in a read from 1280.
                    uctlEOGateRX4.WriteValueToCtrl(Of TextBox)(uctlEOGateRX4.tbID3, rcvBuf(addr - startAddress))
                Case 1330
                    uctlEOGateRX4.WriteValueToCtrl(Of TextBox)(uctlEOGateRX4.tbID2, rcvBuf(addr - startAddress))
                Case 1331
                    uctlEOGateRX4.WriteValueToCtrl(Of TextBox)(uctlEOGateRX4.tbID1, rcvBuf(addr - startAddress))
                Case 1332
                    uctlEOGateRX4.WriteValueToCtrl(Of TextBox)(uctlEOGateRX4.tbID0, rcvBuf(addr - startAddress))
                Case 1334
                    ' RX4's response channel at 1334 is rcvBuf(54) from 1280, or rcvBuf(12) in the
                    ' RX4-only read from 1322.
                    uctlEOGateRX4.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX4.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX5 covers 1335 to 1347, which is 1283 + 52. Register 1346 is not read.
                Case 1335
                    ' RX5 ORG at 1335 is rcvBuf(55) from 1280. The gap 1335 - 1283 = 52 = 13 × 4
                    ' places it as the fifth block.
                    uctlEOGateRX5.WriteValueToCtrl(Of TextBox)(uctlEOGateRX5.tbORG, rcvBuf(addr - startAddress))
                Case 1337
                    uctlEOGateRX5.WriteValueToCtrl(Of TextBox)(uctlEOGateRX5.tbTYPE, rcvBuf(addr - startAddress))
                Case 1336
                    uctlEOGateRX5.WriteValueToCtrl(Of TextBox)(uctlEOGateRX5.tbFUNC, rcvBuf(addr - startAddress))
                Case 1338
                    ' RX5 DB3 at 1338 is rcvBuf(58) in a read from 1280.
                    uctlEOGateRX5.WriteValueToCtrl(Of TextBox)(uctlEOGateRX5.tbDB3, rcvBuf(addr - startAddress))
                Case 1339
                    uctlEOGateRX5.WriteValueToCtrl(Of TextBox)(uctlEOGateRX5.tbDB2, rcvBuf(addr - startAddress))
                Case 1340
                    uctlEOGateRX5.WriteValueToCtrl(Of TextBox)(uctlEOGateRX5.tbDB1, rcvBuf(addr - startAddress))
                Case 1341
                    uctlEOGateRX5.WriteValueToCtrl(Of TextBox)(uctlEOGateRX5.tbDB0, rcvBuf(addr - startAddress))
                Case 1342
                    ' RX5 ID3 at 1342 is rcvBuf(62) in a read from 1280.
                    uctlEOGateRX5.WriteValueToCtrl(Of TextBox)(uctlEOGateRX5.tbID3, rcvBuf(addr - startAddress))
                Case 1343
                    uctlEOGateRX5.WriteValueToCtrl(Of TextBox)(uctlEOGateRX5.tbID2, rcvBuf(addr - startAddress))
                Case 1344
                    uctlEOGateRX5.WriteValueToCtrl(Of TextBox)(uctlEOGateRX5.tbID1, rcvBuf(addr - startAddress))
                Case 1345
                    uctlEOGateRX5.WriteValueToCtrl(Of TextBox)(uctlEOGateRX5.tbID0, rcvBuf(addr - startAddress))
                Case 1347
                    ' RX5's response channel at 1347 is rcvBuf(67) in a read from 1280.
                    uctlEOGateRX5.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX5.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX6 covers 1348 to 1360, which is 1283 + 65. Register 1359 is not read.
                Case 1348
                    ' RX6 ORG at 1348 is rcvBuf(68) in a read from 1280.
                    uctlEOGateRX6.WriteValueToCtrl(Of TextBox)(uctlEOGateRX6.tbORG, rcvBuf(addr - startAddress))
                Case 1350
                    uctlEOGateRX6.WriteValueToCtrl(Of TextBox)(uctlEOGateRX6.tbTYPE, rcvBuf(addr - startAddress))
                Case 1349
                    uctlEOGateRX6.WriteValueToCtrl(Of TextBox)(uctlEOGateRX6.tbFUNC, rcvBuf(addr - startAddress))
                Case 1351
                    ' RX6 DB3 at 1351 is rcvBuf(71) in a read from 1280.
                    uctlEOGateRX6.WriteValueToCtrl(Of TextBox)(uctlEOGateRX6.tbDB3, rcvBuf(addr - startAddress))
                Case 1352
                    uctlEOGateRX6.WriteValueToCtrl(Of TextBox)(uctlEOGateRX6.tbDB2, rcvBuf(addr - startAddress))
                Case 1353
                    uctlEOGateRX6.WriteValueToCtrl(Of TextBox)(uctlEOGateRX6.tbDB1, rcvBuf(addr - startAddress))
                Case 1354
                    uctlEOGateRX6.WriteValueToCtrl(Of TextBox)(uctlEOGateRX6.tbDB0, rcvBuf(addr - startAddress))
                Case 1355
                    ' RX6 ID3 at 1355 is rcvBuf(75) in a read from 1280.
                    uctlEOGateRX6.WriteValueToCtrl(Of TextBox)(uctlEOGateRX6.tbID3, rcvBuf(addr - startAddress))
                Case 1356
                    uctlEOGateRX6.WriteValueToCtrl(Of TextBox)(uctlEOGateRX6.tbID2, rcvBuf(addr - startAddress))
                Case 1357
                    uctlEOGateRX6.WriteValueToCtrl(Of TextBox)(uctlEOGateRX6.tbID1, rcvBuf(addr - startAddress))
                Case 1358
                    uctlEOGateRX6.WriteValueToCtrl(Of TextBox)(uctlEOGateRX6.tbID0, rcvBuf(addr - startAddress))
                Case 1360
                    ' RX6's response channel at 1360 is rcvBuf(80) in a read from 1280.
                    uctlEOGateRX6.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX6.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX7 covers 1361 to 1373, which is 1283 + 78. Register 1372 is not read.
                Case 1361
                    ' RX7 ORG at 1361 is rcvBuf(81) in a read from 1280.
                    uctlEOGateRX7.WriteValueToCtrl(Of TextBox)(uctlEOGateRX7.tbORG, rcvBuf(addr - startAddress))
                Case 1363
                    uctlEOGateRX7.WriteValueToCtrl(Of TextBox)(uctlEOGateRX7.tbTYPE, rcvBuf(addr - startAddress))
                Case 1362
                    uctlEOGateRX7.WriteValueToCtrl(Of TextBox)(uctlEOGateRX7.tbFUNC, rcvBuf(addr - startAddress))
                Case 1364
                    ' RX7 DB3 at 1364 is rcvBuf(84) in a read from 1280.
                    uctlEOGateRX7.WriteValueToCtrl(Of TextBox)(uctlEOGateRX7.tbDB3, rcvBuf(addr - startAddress))
                Case 1365
                    uctlEOGateRX7.WriteValueToCtrl(Of TextBox)(uctlEOGateRX7.tbDB2, rcvBuf(addr - startAddress))
                Case 1366
                    uctlEOGateRX7.WriteValueToCtrl(Of TextBox)(uctlEOGateRX7.tbDB1, rcvBuf(addr - startAddress))
                Case 1367
                    uctlEOGateRX7.WriteValueToCtrl(Of TextBox)(uctlEOGateRX7.tbDB0, rcvBuf(addr - startAddress))
                Case 1368
                    ' RX7 ID3 at 1368 is rcvBuf(88) in a read from 1280.
                    uctlEOGateRX7.WriteValueToCtrl(Of TextBox)(uctlEOGateRX7.tbID3, rcvBuf(addr - startAddress))
                Case 1369
                    uctlEOGateRX7.WriteValueToCtrl(Of TextBox)(uctlEOGateRX7.tbID2, rcvBuf(addr - startAddress))
                Case 1370
                    uctlEOGateRX7.WriteValueToCtrl(Of TextBox)(uctlEOGateRX7.tbID1, rcvBuf(addr - startAddress))
                Case 1371
                    uctlEOGateRX7.WriteValueToCtrl(Of TextBox)(uctlEOGateRX7.tbID0, rcvBuf(addr - startAddress))
                Case 1373
                    ' RX7's response channel at 1373 is rcvBuf(93) in a read from 1280.
                    uctlEOGateRX7.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX7.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX8 covers 1374 to 1386, which is 1283 + 91. Register 1385 is not read.
                Case 1374
                    ' RX8 ORG at 1374 is rcvBuf(94) in a read from 1280.
                    uctlEOGateRX8.WriteValueToCtrl(Of TextBox)(uctlEOGateRX8.tbORG, rcvBuf(addr - startAddress))
                Case 1376
                    uctlEOGateRX8.WriteValueToCtrl(Of TextBox)(uctlEOGateRX8.tbTYPE, rcvBuf(addr - startAddress))
                Case 1375
                    uctlEOGateRX8.WriteValueToCtrl(Of TextBox)(uctlEOGateRX8.tbFUNC, rcvBuf(addr - startAddress))
                Case 1377
                    ' RX8 DB3 at 1377 is rcvBuf(97) in a read from 1280.
                    uctlEOGateRX8.WriteValueToCtrl(Of TextBox)(uctlEOGateRX8.tbDB3, rcvBuf(addr - startAddress))
                Case 1378
                    uctlEOGateRX8.WriteValueToCtrl(Of TextBox)(uctlEOGateRX8.tbDB2, rcvBuf(addr - startAddress))
                Case 1379
                    uctlEOGateRX8.WriteValueToCtrl(Of TextBox)(uctlEOGateRX8.tbDB1, rcvBuf(addr - startAddress))
                Case 1380
                    uctlEOGateRX8.WriteValueToCtrl(Of TextBox)(uctlEOGateRX8.tbDB0, rcvBuf(addr - startAddress))
                Case 1381
                    ' RX8 ID3 at 1381 is rcvBuf(101) in a read from 1280.
                    uctlEOGateRX8.WriteValueToCtrl(Of TextBox)(uctlEOGateRX8.tbID3, rcvBuf(addr - startAddress))
                Case 1382
                    uctlEOGateRX8.WriteValueToCtrl(Of TextBox)(uctlEOGateRX8.tbID2, rcvBuf(addr - startAddress))
                Case 1383
                    uctlEOGateRX8.WriteValueToCtrl(Of TextBox)(uctlEOGateRX8.tbID1, rcvBuf(addr - startAddress))
                Case 1384
                    uctlEOGateRX8.WriteValueToCtrl(Of TextBox)(uctlEOGateRX8.tbID0, rcvBuf(addr - startAddress))
                Case 1386
                    ' RX8's response channel at 1386 is rcvBuf(106) in a read from 1280.
                    uctlEOGateRX8.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX8.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX9 covers 1387 to 1399, which is 1283 + 104. Register 1398 is not read.
                Case 1387
                    ' RX9 ORG at 1387 is rcvBuf(107) in a read from 1280.
                    uctlEOGateRX9.WriteValueToCtrl(Of TextBox)(uctlEOGateRX9.tbORG, rcvBuf(addr - startAddress))
                Case 1389
                    uctlEOGateRX9.WriteValueToCtrl(Of TextBox)(uctlEOGateRX9.tbTYPE, rcvBuf(addr - startAddress))
                Case 1388
                    uctlEOGateRX9.WriteValueToCtrl(Of TextBox)(uctlEOGateRX9.tbFUNC, rcvBuf(addr - startAddress))
                Case 1390
                    ' RX9 DB3 at 1390 is rcvBuf(110) in a read from 1280.
                    uctlEOGateRX9.WriteValueToCtrl(Of TextBox)(uctlEOGateRX9.tbDB3, rcvBuf(addr - startAddress))
                Case 1391
                    uctlEOGateRX9.WriteValueToCtrl(Of TextBox)(uctlEOGateRX9.tbDB2, rcvBuf(addr - startAddress))
                Case 1392
                    uctlEOGateRX9.WriteValueToCtrl(Of TextBox)(uctlEOGateRX9.tbDB1, rcvBuf(addr - startAddress))
                Case 1393
                    uctlEOGateRX9.WriteValueToCtrl(Of TextBox)(uctlEOGateRX9.tbDB0, rcvBuf(addr - startAddress))
                Case 1394
                    ' RX9 ID3 at 1394 is rcvBuf(114) in a read from 1280.
                    uctlEOGateRX9.WriteValueToCtrl(Of TextBox)(uctlEOGateRX9.tbID3, rcvBuf(addr - startAddress))
                Case 1395
                    uctlEOGateRX9.WriteValueToCtrl(Of TextBox)(uctlEOGateRX9.tbID2, rcvBuf(addr - startAddress))
                Case 1396
                    uctlEOGateRX9.WriteValueToCtrl(Of TextBox)(uctlEOGateRX9.tbID1, rcvBuf(addr - startAddress))
                Case 1397
                    uctlEOGateRX9.WriteValueToCtrl(Of TextBox)(uctlEOGateRX9.tbID0, rcvBuf(addr - startAddress))
                Case 1399
                    ' RX9's response channel at 1399 is rcvBuf(119) in a read from 1280.
                    uctlEOGateRX9.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX9.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX10 covers 1400 to 1412, which is 1283 + 117. Register 1411 is not read.
                Case 1400
                    ' RX10 ORG at 1400 is rcvBuf(120) from 1280. A read of RX10 alone uses
                    ' startAddress 1400 and numRegisters 13, which puts this word in rcvBuf(0) and
                    ' the response channel in rcvBuf(12).
                    uctlEOGateRX10.WriteValueToCtrl(Of TextBox)(uctlEOGateRX10.tbORG, rcvBuf(addr - startAddress))
                Case 1402
                    uctlEOGateRX10.WriteValueToCtrl(Of TextBox)(uctlEOGateRX10.tbTYPE, rcvBuf(addr - startAddress))
                Case 1401
                    uctlEOGateRX10.WriteValueToCtrl(Of TextBox)(uctlEOGateRX10.tbFUNC, rcvBuf(addr - startAddress))
                Case 1403
                    ' RX10 DB3 at 1403 is rcvBuf(123) in a read from 1280.
                    uctlEOGateRX10.WriteValueToCtrl(Of TextBox)(uctlEOGateRX10.tbDB3, rcvBuf(addr - startAddress))
                Case 1404
                    uctlEOGateRX10.WriteValueToCtrl(Of TextBox)(uctlEOGateRX10.tbDB2, rcvBuf(addr - startAddress))
                Case 1405
                    uctlEOGateRX10.WriteValueToCtrl(Of TextBox)(uctlEOGateRX10.tbDB1, rcvBuf(addr - startAddress))
                Case 1406
                    uctlEOGateRX10.WriteValueToCtrl(Of TextBox)(uctlEOGateRX10.tbDB0, rcvBuf(addr - startAddress))
                Case 1407
                    ' RX10 ID3 at 1407 is rcvBuf(127) in a read from 1280.
                    uctlEOGateRX10.WriteValueToCtrl(Of TextBox)(uctlEOGateRX10.tbID3, rcvBuf(addr - startAddress))
                Case 1408
                    uctlEOGateRX10.WriteValueToCtrl(Of TextBox)(uctlEOGateRX10.tbID2, rcvBuf(addr - startAddress))
                Case 1409
                    uctlEOGateRX10.WriteValueToCtrl(Of TextBox)(uctlEOGateRX10.tbID1, rcvBuf(addr - startAddress))
                Case 1410
                    uctlEOGateRX10.WriteValueToCtrl(Of TextBox)(uctlEOGateRX10.tbID0, rcvBuf(addr - startAddress))
                Case 1412
                    ' RX10's response channel at 1412 is rcvBuf(132) from 1280. A first read of
                    ' startAddress 1280 and numRegisters 133 ends exactly here, at 1280 + 133 - 1
                    ' = 1412.
                    uctlEOGateRX10.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX10.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX11 covers 1413 to 1425, which is 1283 + 130. Register 1424 is not read.
                Case 1413
                    ' RX11 ORG at 1413 is rcvBuf(133) from 1280. A second read of startAddress
                    ' 1413 and numRegisters 130 starts here with rcvBuf(0) and ends at 1542.
                    ' Together with the 133-register read, it covers the same registers as one
                    ' 263-register read.
                    uctlEOGateRX11.WriteValueToCtrl(Of TextBox)(uctlEOGateRX11.tbORG, rcvBuf(addr - startAddress))
                Case 1415
                    uctlEOGateRX11.WriteValueToCtrl(Of TextBox)(uctlEOGateRX11.tbTYPE, rcvBuf(addr - startAddress))
                Case 1414
                    uctlEOGateRX11.WriteValueToCtrl(Of TextBox)(uctlEOGateRX11.tbFUNC, rcvBuf(addr - startAddress))
                Case 1416
                    ' RX11 DB3 at 1416 is rcvBuf(136) from 1280, or rcvBuf(3) in the second read
                    ' from 1413.
                    uctlEOGateRX11.WriteValueToCtrl(Of TextBox)(uctlEOGateRX11.tbDB3, rcvBuf(addr - startAddress))
                Case 1417
                    uctlEOGateRX11.WriteValueToCtrl(Of TextBox)(uctlEOGateRX11.tbDB2, rcvBuf(addr - startAddress))
                Case 1418
                    uctlEOGateRX11.WriteValueToCtrl(Of TextBox)(uctlEOGateRX11.tbDB1, rcvBuf(addr - startAddress))
                Case 1419
                    uctlEOGateRX11.WriteValueToCtrl(Of TextBox)(uctlEOGateRX11.tbDB0, rcvBuf(addr - startAddress))
                Case 1420
                    ' RX11 ID3 at 1420 is rcvBuf(140) in a read from 1280.
                    uctlEOGateRX11.WriteValueToCtrl(Of TextBox)(uctlEOGateRX11.tbID3, rcvBuf(addr - startAddress))
                Case 1421
                    uctlEOGateRX11.WriteValueToCtrl(Of TextBox)(uctlEOGateRX11.tbID2, rcvBuf(addr - startAddress))
                Case 1422
                    uctlEOGateRX11.WriteValueToCtrl(Of TextBox)(uctlEOGateRX11.tbID1, rcvBuf(addr - startAddress))
                Case 1423
                    uctlEOGateRX11.WriteValueToCtrl(Of TextBox)(uctlEOGateRX11.tbID0, rcvBuf(addr - startAddress))
                Case 1425
                    ' RX11's response channel at 1425 is rcvBuf(145) in a read from 1280.
                    uctlEOGateRX11.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX11.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX12 covers 1426 to 1438, which is 1283 + 143. Register 1437 is not read.
                Case 1426
                    ' RX12 ORG at 1426 is rcvBuf(146) in a read from 1280.
                    uctlEOGateRX12.WriteValueToCtrl(Of TextBox)(uctlEOGateRX12.tbORG, rcvBuf(addr - startAddress))
                Case 1428
                    uctlEOGateRX12.WriteValueToCtrl(Of TextBox)(uctlEOGateRX12.tbTYPE, rcvBuf(addr - startAddress))
                Case 1427
                    uctlEOGateRX12.WriteValueToCtrl(Of TextBox)(uctlEOGateRX12.tbFUNC, rcvBuf(addr - startAddress))
                Case 1429
                    ' RX12 DB3 at 1429 is rcvBuf(149) in a read from 1280.
                    uctlEOGateRX12.WriteValueToCtrl(Of TextBox)(uctlEOGateRX12.tbDB3, rcvBuf(addr - startAddress))
                Case 1430
                    uctlEOGateRX12.WriteValueToCtrl(Of TextBox)(uctlEOGateRX12.tbDB2, rcvBuf(addr - startAddress))
                Case 1431
                    uctlEOGateRX12.WriteValueToCtrl(Of TextBox)(uctlEOGateRX12.tbDB1, rcvBuf(addr - startAddress))
                Case 1432
                    uctlEOGateRX12.WriteValueToCtrl(Of TextBox)(uctlEOGateRX12.tbDB0, rcvBuf(addr - startAddress))
                Case 1433
                    ' RX12 ID3 at 1433 is rcvBuf(153) in a read from 1280.
                    uctlEOGateRX12.WriteValueToCtrl(Of TextBox)(uctlEOGateRX12.tbID3, rcvBuf(addr - startAddress))
                Case 1434
                    uctlEOGateRX12.WriteValueToCtrl(Of TextBox)(uctlEOGateRX12.tbID2, rcvBuf(addr - startAddress))
                Case 1435
                    uctlEOGateRX12.WriteValueToCtrl(Of TextBox)(uctlEOGateRX12.tbID1, rcvBuf(addr - startAddress))
                Case 1436
                    uctlEOGateRX12.WriteValueToCtrl(Of TextBox)(uctlEOGateRX12.tbID0, rcvBuf(addr - startAddress))
                Case 1438
                    ' RX12's response channel at 1438 is rcvBuf(158) in a read from 1280.
                    uctlEOGateRX12.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX12.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX13 covers 1439 to 1451, which is 1283 + 156. Register 1450 is not read.
                Case 1439
                    ' RX13 ORG at 1439 is rcvBuf(159) in a read from 1280.
                    uctlEOGateRX13.WriteValueToCtrl(Of TextBox)(uctlEOGateRX13.tbORG, rcvBuf(addr - startAddress))
                Case 1441
                    uctlEOGateRX13.WriteValueToCtrl(Of TextBox)(uctlEOGateRX13.tbTYPE, rcvBuf(addr - startAddress))
                Case 1440
                    uctlEOGateRX13.WriteValueToCtrl(Of TextBox)(uctlEOGateRX13.tbFUNC, rcvBuf(addr - startAddress))
                Case 1442
                    ' RX13 DB3 at 1442 is rcvBuf(162) in a read from 1280.
                    uctlEOGateRX13.WriteValueToCtrl(Of TextBox)(uctlEOGateRX13.tbDB3, rcvBuf(addr - startAddress))
                Case 1443
                    uctlEOGateRX13.WriteValueToCtrl(Of TextBox)(uctlEOGateRX13.tbDB2, rcvBuf(addr - startAddress))
                Case 1444
                    uctlEOGateRX13.WriteValueToCtrl(Of TextBox)(uctlEOGateRX13.tbDB1, rcvBuf(addr - startAddress))
                Case 1445
                    uctlEOGateRX13.WriteValueToCtrl(Of TextBox)(uctlEOGateRX13.tbDB0, rcvBuf(addr - startAddress))
                Case 1446
                    ' RX13 ID3 at 1446 is rcvBuf(166) in a read from 1280.
                    uctlEOGateRX13.WriteValueToCtrl(Of TextBox)(uctlEOGateRX13.tbID3, rcvBuf(addr - startAddress))
                Case 1447
                    uctlEOGateRX13.WriteValueToCtrl(Of TextBox)(uctlEOGateRX13.tbID2, rcvBuf(addr - startAddress))
                Case 1448
                    uctlEOGateRX13.WriteValueToCtrl(Of TextBox)(uctlEOGateRX13.tbID1, rcvBuf(addr - startAddress))
                Case 1449
                    uctlEOGateRX13.WriteValueToCtrl(Of TextBox)(uctlEOGateRX13.tbID0, rcvBuf(addr - startAddress))
                Case 1451
                    ' RX13's response channel at 1451 is rcvBuf(171) in a read from 1280.
                    uctlEOGateRX13.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX13.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX14 covers 1452 to 1464, which is 1283 + 169. Register 1463 is not read.
                Case 1452
                    ' RX14 ORG at 1452 is rcvBuf(172) in a read from 1280.
                    uctlEOGateRX14.WriteValueToCtrl(Of TextBox)(uctlEOGateRX14.tbORG, rcvBuf(addr - startAddress))
                Case 1454
                    uctlEOGateRX14.WriteValueToCtrl(Of TextBox)(uctlEOGateRX14.tbTYPE, rcvBuf(addr - startAddress))
                Case 1453
                    uctlEOGateRX14.WriteValueToCtrl(Of TextBox)(uctlEOGateRX14.tbFUNC, rcvBuf(addr - startAddress))
                Case 1455
                    ' RX14 DB3 at 1455 is rcvBuf(175) in a read from 1280.
                    uctlEOGateRX14.WriteValueToCtrl(Of TextBox)(uctlEOGateRX14.tbDB3, rcvBuf(addr - startAddress))
                Case 1456
                    uctlEOGateRX14.WriteValueToCtrl(Of TextBox)(uctlEOGateRX14.tbDB2, rcvBuf(addr - startAddress))
                Case 1457
                    uctlEOGateRX14.WriteValueToCtrl(Of TextBox)(uctlEOGateRX14.tbDB1, rcvBuf(addr - startAddress))
                Case 1458
                    uctlEOGateRX14.WriteValueToCtrl(Of TextBox)(uctlEOGateRX14.tbDB0, rcvBuf(addr - startAddress))
                Case 1459
                    ' RX14 ID3 at 1459 is rcvBuf(179) in a read from 1280.
                    uctlEOGateRX14.WriteValueToCtrl(Of TextBox)(uctlEOGateRX14.tbID3, rcvBuf(addr - startAddress))
                Case 1460
                    uctlEOGateRX14.WriteValueToCtrl(Of TextBox)(uctlEOGateRX14.tbID2, rcvBuf(addr - startAddress))
                Case 1461
                    uctlEOGateRX14.WriteValueToCtrl(Of TextBox)(uctlEOGateRX14.tbID1, rcvBuf(addr - startAddress))
                Case 1462
                    uctlEOGateRX14.WriteValueToCtrl(Of TextBox)(uctlEOGateRX14.tbID0, rcvBuf(addr - startAddress))
                Case 1464
                    ' RX14's response channel at 1464 is rcvBuf(184) in a read from 1280.
                    uctlEOGateRX14.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX14.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX15 covers 1465 to 1477, which is 1283 + 182. Register 1476 is not read.
                Case 1465
                    ' RX15 ORG at 1465 is rcvBuf(185) in a read from 1280.
                    uctlEOGateRX15.WriteValueToCtrl(Of TextBox)(uctlEOGateRX15.tbORG, rcvBuf(addr - startAddress))
                Case 1467
                    uctlEOGateRX15.WriteValueToCtrl(Of TextBox)(uctlEOGateRX15.tbTYPE, rcvBuf(addr - startAddress))
                Case 1466
                    uctlEOGateRX15.WriteValueToCtrl(Of TextBox)(uctlEOGateRX15.tbFUNC, rcvBuf(addr - startAddress))
                Case 1468
                    ' RX15 DB3 at 1468 is rcvBuf(188) in a read from 1280.
                    uctlEOGateRX15.WriteValueToCtrl(Of TextBox)(uctlEOGateRX15.tbDB3, rcvBuf(addr - startAddress))
                Case 1469
                    uctlEOGateRX15.WriteValueToCtrl(Of TextBox)(uctlEOGateRX15.tbDB2, rcvBuf(addr - startAddress))
                Case 1470
                    uctlEOGateRX15.WriteValueToCtrl(Of TextBox)(uctlEOGateRX15.tbDB1, rcvBuf(addr - startAddress))
                Case 1471
                    uctlEOGateRX15.WriteValueToCtrl(Of TextBox)(uctlEOGateRX15.tbDB0, rcvBuf(addr - startAddress))
                Case 1472
                    ' RX15 ID3 at 1472 is rcvBuf(192) in a read from 1280.
                    uctlEOGateRX15.WriteValueToCtrl(Of TextBox)(uctlEOGateRX15.tbID3, rcvBuf(addr - startAddress))
                Case 1473
                    uctlEOGateRX15.WriteValueToCtrl(Of TextBox)(uctlEOGateRX15.tbID2, rcvBuf(addr - startAddress))
                Case 1474
                    uctlEOGateRX15.WriteValueToCtrl(Of TextBox)(uctlEOGateRX15.tbID1, rcvBuf(addr - startAddress))
                Case 1475
                    uctlEOGateRX15.WriteValueToCtrl(Of TextBox)(uctlEOGateRX15.tbID0, rcvBuf(addr - startAddress))
                Case 1477
                    ' RX15's response channel at 1477 is rcvBuf(197) in a read from 1280.
                    uctlEOGateRX15.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX15.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX16 covers 1478 to 1490, which is 1283 + 195. Register 1489 is not read.
                Case 1478
                    ' RX16 ORG at 1478 is rcvBuf(198) in a read from 1280.
                    uctlEOGateRX16.WriteValueToCtrl(Of TextBox)(uctlEOGateRX16.tbORG, rcvBuf(addr - startAddress))
                Case 1480
                    uctlEOGateRX16.WriteValueToCtrl(Of TextBox)(uctlEOGateRX16.tbTYPE, rcvBuf(addr - startAddress))
                Case 1479
                    uctlEOGateRX16.WriteValueToCtrl(Of TextBox)(uctlEOGateRX16.tbFUNC, rcvBuf(addr - startAddress))
                Case 1481
                    ' RX16 DB3 at 1481 is rcvBuf(201) in a read from 1280.
                    uctlEOGateRX16.WriteValueToCtrl(Of TextBox)(uctlEOGateRX16.tbDB3, rcvBuf(addr - startAddress))
                Case 1482
                    uctlEOGateRX16.WriteValueToCtrl(Of TextBox)(uctlEOGateRX16.tbDB2, rcvBuf(addr - startAddress))
                Case 1483
                    uctlEOGateRX16.WriteValueToCtrl(Of TextBox)(uctlEOGateRX16.tbDB1, rcvBuf(addr - startAddress))
                Case 1484
                    uctlEOGateRX16.WriteValueToCtrl(Of TextBox)(uctlEOGateRX16.tbDB0, rcvBuf(addr - startAddress))
                Case 1485
                    ' RX16 ID3 at 1485 is rcvBuf(205) in a read from 1280.
                    uctlEOGateRX16.WriteValueToCtrl(Of TextBox)(uctlEOGateRX16.tbID3, rcvBuf(addr - startAddress))
                Case 1486
                    uctlEOGateRX16.WriteValueToCtrl(Of TextBox)(uctlEOGateRX16.tbID2, rcvBuf(addr - startAddress))
                Case 1487
                    uctlEOGateRX16.WriteValueToCtrl(Of TextBox)(uctlEOGateRX16.tbID1, rcvBuf(addr - startAddress))
                Case 1488
                    uctlEOGateRX16.WriteValueToCtrl(Of TextBox)(uctlEOGateRX16.tbID0, rcvBuf(addr - startAddress))
                Case 1490
                    ' RX16's response channel at 1490 is rcvBuf(210) in a read from 1280.
                    uctlEOGateRX16.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX16.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX17 covers 1491 to 1503, which is 1283 + 208. Register 1502 is not read.
                Case 1491
                    ' RX17 ORG at 1491 is rcvBuf(211) in a read from 1280.
                    uctlEOGateRX17.WriteValueToCtrl(Of TextBox)(uctlEOGateRX17.tbORG, rcvBuf(addr - startAddress))
                Case 1493
                    uctlEOGateRX17.WriteValueToCtrl(Of TextBox)(uctlEOGateRX17.tbTYPE, rcvBuf(addr - startAddress))
                Case 1492
                    uctlEOGateRX17.WriteValueToCtrl(Of TextBox)(uctlEOGateRX17.tbFUNC, rcvBuf(addr - startAddress))
                Case 1494
                    ' RX17 DB3 at 1494 is rcvBuf(214) in a read from 1280.
                    uctlEOGateRX17.WriteValueToCtrl(Of TextBox)(uctlEOGateRX17.tbDB3, rcvBuf(addr - startAddress))
                Case 1495
                    uctlEOGateRX17.WriteValueToCtrl(Of TextBox)(uctlEOGateRX17.tbDB2, rcvBuf(addr - startAddress))
                Case 1496
                    uctlEOGateRX17.WriteValueToCtrl(Of TextBox)(uctlEOGateRX17.tbDB1, rcvBuf(addr - startAddress))
                Case 1497
                    uctlEOGateRX17.WriteValueToCtrl(Of TextBox)(uctlEOGateRX17.tbDB0, rcvBuf(addr - startAddress))
                Case 1498
                    ' RX17 ID3 at 1498 is rcvBuf(218) in a read from 1280.
                    uctlEOGateRX17.WriteValueToCtrl(Of TextBox)(uctlEOGateRX17.tbID3, rcvBuf(addr - startAddress))
                Case 1499
                    uctlEOGateRX17.WriteValueToCtrl(Of TextBox)(uctlEOGateRX17.tbID2, rcvBuf(addr - startAddress))
                Case 1500
                    uctlEOGateRX17.WriteValueToCtrl(Of TextBox)(uctlEOGateRX17.tbID1, rcvBuf(addr - startAddress))
                Case 1501
                    uctlEOGateRX17.WriteValueToCtrl(Of TextBox)(uctlEOGateRX17.tbID0, rcvBuf(addr - startAddress))
                Case 1503
                    ' RX17's response channel at 1503 is rcvBuf(223) in a read from 1280.
                    uctlEOGateRX17.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX17.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX18 covers 1504 to 1516, which is 1283 + 221. Register 1515 is not read.
                Case 1504
                    ' RX18 ORG at 1504 is rcvBuf(224) in a read from 1280.
                    uctlEOGateRX18.WriteValueToCtrl(Of TextBox)(uctlEOGateRX18.tbORG, rcvBuf(addr - startAddress))
                Case 1506
                    uctlEOGateRX18.WriteValueToCtrl(Of TextBox)(uctlEOGateRX18.tbTYPE, rcvBuf(addr - startAddress))
                Case 1505
                    uctlEOGateRX18.WriteValueToCtrl(Of TextBox)(uctlEOGateRX18.tbFUNC, rcvBuf(addr - startAddress))
                Case 1507
                    ' RX18 DB3 at 1507 is rcvBuf(227) in a read from 1280.
                    uctlEOGateRX18.WriteValueToCtrl(Of TextBox)(uctlEOGateRX18.tbDB3, rcvBuf(addr - startAddress))
                Case 1508
                    uctlEOGateRX18.WriteValueToCtrl(Of TextBox)(uctlEOGateRX18.tbDB2, rcvBuf(addr - startAddress))
                Case 1509
                    uctlEOGateRX18.WriteValueToCtrl(Of TextBox)(uctlEOGateRX18.tbDB1, rcvBuf(addr - startAddress))
                Case 1510
                    uctlEOGateRX18.WriteValueToCtrl(Of TextBox)(uctlEOGateRX18.tbDB0, rcvBuf(addr - startAddress))
                Case 1511
                    ' RX18 ID3 at 1511 is rcvBuf(231) in a read from 1280.
                    uctlEOGateRX18.WriteValueToCtrl(Of TextBox)(uctlEOGateRX18.tbID3, rcvBuf(addr - startAddress))
                Case 1512
                    uctlEOGateRX18.WriteValueToCtrl(Of TextBox)(uctlEOGateRX18.tbID2, rcvBuf(addr - startAddress))
                Case 1513
                    uctlEOGateRX18.WriteValueToCtrl(Of TextBox)(uctlEOGateRX18.tbID1, rcvBuf(addr - startAddress))
                Case 1514
                    uctlEOGateRX18.WriteValueToCtrl(Of TextBox)(uctlEOGateRX18.tbID0, rcvBuf(addr - startAddress))
                Case 1516
                    ' RX18's response channel at 1516 is rcvBuf(236) in a read from 1280.
                    uctlEOGateRX18.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX18.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX19 covers 1517 to 1529, which is 1283 + 234. Register 1528 is not read.
                Case 1517
                    ' RX19 ORG at 1517 is rcvBuf(237) in a read from 1280.
                    uctlEOGateRX19.WriteValueToCtrl(Of TextBox)(uctlEOGateRX19.tbORG, rcvBuf(addr - startAddress))
                Case 1519
                    uctlEOGateRX19.WriteValueToCtrl(Of TextBox)(uctlEOGateRX19.tbTYPE, rcvBuf(addr - startAddress))
                Case 1518
                    uctlEOGateRX19.WriteValueToCtrl(Of TextBox)(uctlEOGateRX19.tbFUNC, rcvBuf(addr - startAddress))
                Case 1520
                    ' RX19 DB3 at 1520 is rcvBuf(240) in a read from 1280.
                    uctlEOGateRX19.WriteValueToCtrl(Of TextBox)(uctlEOGateRX19.tbDB3, rcvBuf(addr - startAddress))
                Case 1521
                    uctlEOGateRX19.WriteValueToCtrl(Of TextBox)(uctlEOGateRX19.tbDB2, rcvBuf(addr - startAddress))
                Case 1522
                    uctlEOGateRX19.WriteValueToCtrl(Of TextBox)(uctlEOGateRX19.tbDB1, rcvBuf(addr - startAddress))
                Case 1523
                    uctlEOGateRX19.WriteValueToCtrl(Of TextBox)(uctlEOGateRX19.tbDB0, rcvBuf(addr - startAddress))
                Case 1524
                    ' RX19 ID3 at 1524 is rcvBuf(244) in a read from 1280.
                    uctlEOGateRX19.WriteValueToCtrl(Of TextBox)(uctlEOGateRX19.tbID3, rcvBuf(addr - startAddress))
                Case 1525
                    uctlEOGateRX19.WriteValueToCtrl(Of TextBox)(uctlEOGateRX19.tbID2, rcvBuf(addr - startAddress))
                Case 1526
                    uctlEOGateRX19.WriteValueToCtrl(Of TextBox)(uctlEOGateRX19.tbID1, rcvBuf(addr - startAddress))
                Case 1527
                    uctlEOGateRX19.WriteValueToCtrl(Of TextBox)(uctlEOGateRX19.tbID0, rcvBuf(addr - startAddress))
                Case 1529
                    ' RX19's response channel at 1529 is rcvBuf(249) in a read from 1280.
                    uctlEOGateRX19.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX19.cbResponseChannel, rcvBuf(addr - startAddress))

                ' RX20 covers 1530 to 1542, which is 1283 + 247. Its response channel at 1542 is
                ' the last RX register read.
                Case 1530
                    ' RX20 ORG at 1530 is rcvBuf(250) in a read from 1280. In the second read from
                    ' 1413 it is rcvBuf(117).
                    uctlEOGateRX20.WriteValueToCtrl(Of TextBox)(uctlEOGateRX20.tbORG, rcvBuf(addr - startAddress))
                Case 1532
                    uctlEOGateRX20.WriteValueToCtrl(Of TextBox)(uctlEOGateRX20.tbTYPE, rcvBuf(addr - startAddress))
                Case 1531
                    uctlEOGateRX20.WriteValueToCtrl(Of TextBox)(uctlEOGateRX20.tbFUNC, rcvBuf(addr - startAddress))
                Case 1533
                    ' RX20 DB3 at 1533 is rcvBuf(253) in a read from 1280.
                    uctlEOGateRX20.WriteValueToCtrl(Of TextBox)(uctlEOGateRX20.tbDB3, rcvBuf(addr - startAddress))
                Case 1534
                    uctlEOGateRX20.WriteValueToCtrl(Of TextBox)(uctlEOGateRX20.tbDB2, rcvBuf(addr - startAddress))
                Case 1535
                    uctlEOGateRX20.WriteValueToCtrl(Of TextBox)(uctlEOGateRX20.tbDB1, rcvBuf(addr - startAddress))
                Case 1536
                    uctlEOGateRX20.WriteValueToCtrl(Of TextBox)(uctlEOGateRX20.tbDB0, rcvBuf(addr - startAddress))
                Case 1537
                    ' RX20 ID3 at 1537 is rcvBuf(257) in a read from 1280.
                    uctlEOGateRX20.WriteValueToCtrl(Of TextBox)(uctlEOGateRX20.tbID3, rcvBuf(addr - startAddress))
                Case 1538
                    uctlEOGateRX20.WriteValueToCtrl(Of TextBox)(uctlEOGateRX20.tbID2, rcvBuf(addr - startAddress))
                Case 1539
                    uctlEOGateRX20.WriteValueToCtrl(Of TextBox)(uctlEOGateRX20.tbID1, rcvBuf(addr - startAddress))
                Case 1540
                    uctlEOGateRX20.WriteValueToCtrl(Of TextBox)(uctlEOGateRX20.tbID0, rcvBuf(addr - startAddress))
                Case 1542
                    ' RX20's response channel at 1542 is rcvBuf(262), the highest index a
                    ' 263-register read from 1280 uses. An array of 263 entries is the smallest
                    ' that lets that read finish.
                    uctlEOGateRX20.WriteValueToCtrl(Of ComboBox)(uctlEOGateRX20.cbResponseChannel, rcvBuf(addr - startAddress))

                ' TX channels start here. Registers 1543 to 1791 are not mapped and are passed
                ' over. Each TX channel takes 11 registers with no gaps and no TYPE or FUNC field.
                ' The order is ORG, DB3 to DB0, ID3 to ID0, STATUS, then the send flag. Channel n
                ' starts at 1792 + 11 × (n - 1), so the ten channels fill 1792 to 1901, 110
                ' registers in all.
                Case 1792
                    ' TX1 ORG at 1792 is rcvBuf(0) when startAddress is 1792. A window of
                    ' startAddress 1543 and numRegisters 249 visits only 1543 to 1791. It matches
                    ' no case and never indexes rcvBuf, so it changes nothing and cannot throw on
                    ' the array.
                    uctlEOGateTX1.WriteValueToCtrl(Of TextBox)(uctlEOGateTX1.tbORG, rcvBuf(addr - startAddress))
                Case 1793
                    ' Example of a straddling read: startAddress 1540 with numRegisters 260 also
                    ' reaches TX1, putting ORG at rcvBuf(252). That array then needs entries for
                    ' the 249 unmapped registers in between. TX1 DB3 at 1793 is rcvBuf(1) from
                    ' 1792 and rcvBuf(253) in that straddling read.
                    uctlEOGateTX1.WriteValueToCtrl(Of TextBox)(uctlEOGateTX1.tbDB3, rcvBuf(addr - startAddress))
                Case 1794
                    uctlEOGateTX1.WriteValueToCtrl(Of TextBox)(uctlEOGateTX1.tbDB2, rcvBuf(addr - startAddress))
                Case 1795
                    uctlEOGateTX1.WriteValueToCtrl(Of TextBox)(uctlEOGateTX1.tbDB1, rcvBuf(addr - startAddress))
                Case 1796
                    uctlEOGateTX1.WriteValueToCtrl(Of TextBox)(uctlEOGateTX1.tbDB0, rcvBuf(addr - startAddress))
                Case 1797
                    ' TX1 ID3 at 1797 is offset 5 of the TX block, against offset 7 in an RX
                    ' block. With no TYPE or FUNC in TX, every later TX offset is two below its RX
                    ' counterpart.
                    uctlEOGateTX1.WriteValueToCtrl(Of TextBox)(uctlEOGateTX1.tbID3, rcvBuf(addr - startAddress))
                Case 1798
                    uctlEOGateTX1.WriteValueToCtrl(Of TextBox)(uctlEOGateTX1.tbID2, rcvBuf(addr - startAddress))
                Case 1799
                    uctlEOGateTX1.WriteValueToCtrl(Of TextBox)(uctlEOGateTX1.tbID1, rcvBuf(addr - startAddress))
                Case 1800
                    ' TX1 ID0 at 1800 is rcvBuf(8) from 1792. The straddling read from 1540 ends
                    ' one register earlier, at 1799, so it leaves this field unchanged.
                    uctlEOGateTX1.WriteValueToCtrl(Of TextBox)(uctlEOGateTX1.tbID0, rcvBuf(addr - startAddress))
                ' STATUS is offset 9 of the TX block and reaches its TextBox as the raw register
                ' word.
                Case 1801
                    ' TX1 STATUS at 1801 is rcvBuf(9) from 1792. It also lies past the end of the
                    ' 260-register read from 1540, which stops at 1799.
                    uctlEOGateTX1.WriteValueToCtrl(Of TextBox)(uctlEOGateTX1.tbSTATUS, rcvBuf(addr - startAddress))
                ' Unlike the learn checkboxes, which only ever receive 0 or 1, chkbSend gets the
                ' raw register word. Any value the device stores reaches WriteValueToCtrl
                ' unchanged.
                Case 1802
                    ' TX1's send flag at 1802 is rcvBuf(10) from 1792, the last entry of an
                    ' eleven-register read of TX1 alone.
                    uctlEOGateTX1.WriteValueToCtrl(Of CheckBox)(uctlEOGateTX1.chkbSend, rcvBuf(addr - startAddress))

                ' TX2 covers 1803 to 1813, which is 1792 + 11.
                Case 1803
                    ' TX2 ORG at 1803 is rcvBuf(11) from 1792, or rcvBuf(0) in a read of TX2 alone
                    ' with startAddress 1803 and numRegisters 11.
                    uctlEOGateTX2.WriteValueToCtrl(Of TextBox)(uctlEOGateTX2.tbORG, rcvBuf(addr - startAddress))
                Case 1804
                    ' TX2 DB3 at 1804 is rcvBuf(12) in a read from 1792.
                    uctlEOGateTX2.WriteValueToCtrl(Of TextBox)(uctlEOGateTX2.tbDB3, rcvBuf(addr - startAddress))
                Case 1805
                    uctlEOGateTX2.WriteValueToCtrl(Of TextBox)(uctlEOGateTX2.tbDB2, rcvBuf(addr - startAddress))
                Case 1806
                    uctlEOGateTX2.WriteValueToCtrl(Of TextBox)(uctlEOGateTX2.tbDB1, rcvBuf(addr - startAddress))
                Case 1807
                    uctlEOGateTX2.WriteValueToCtrl(Of TextBox)(uctlEOGateTX2.tbDB0, rcvBuf(addr - startAddress))
                Case 1808
                    ' TX2 ID3 at 1808 is rcvBuf(16) in a read from 1792.
                    uctlEOGateTX2.WriteValueToCtrl(Of TextBox)(uctlEOGateTX2.tbID3, rcvBuf(addr - startAddress))
                Case 1809
                    uctlEOGateTX2.WriteValueToCtrl(Of TextBox)(uctlEOGateTX2.tbID2, rcvBuf(addr - startAddress))
                Case 1810
                    uctlEOGateTX2.WriteValueToCtrl(Of TextBox)(uctlEOGateTX2.tbID1, rcvBuf(addr - startAddress))
                Case 1811
                    uctlEOGateTX2.WriteValueToCtrl(Of TextBox)(uctlEOGateTX2.tbID0, rcvBuf(addr - startAddress))
                Case 1812
                    ' TX2 STATUS at 1812 is rcvBuf(20) in a read from 1792.
                    uctlEOGateTX2.WriteValueToCtrl(Of TextBox)(uctlEOGateTX2.tbSTATUS, rcvBuf(addr - startAddress))
                Case 1813
                    ' TX2's send flag at 1813 is rcvBuf(21) from 1792. Like TX1's, it is handed
                    ' the raw register word.
                    uctlEOGateTX2.WriteValueToCtrl(Of CheckBox)(uctlEOGateTX2.chkbSend, rcvBuf(addr - startAddress))

                ' TX3 covers 1814 to 1824, which is 1792 + 22.
                Case 1814
                    ' TX3 ORG at 1814 is rcvBuf(22) in a read from 1792.
                    uctlEOGateTX3.WriteValueToCtrl(Of TextBox)(uctlEOGateTX3.tbORG, rcvBuf(addr - startAddress))
                Case 1815
                    ' TX3 DB3 at 1815 is rcvBuf(23) in a read from 1792.
                    uctlEOGateTX3.WriteValueToCtrl(Of TextBox)(uctlEOGateTX3.tbDB3, rcvBuf(addr - startAddress))
                Case 1816
                    uctlEOGateTX3.WriteValueToCtrl(Of TextBox)(uctlEOGateTX3.tbDB2, rcvBuf(addr - startAddress))
                Case 1817
                    uctlEOGateTX3.WriteValueToCtrl(Of TextBox)(uctlEOGateTX3.tbDB1, rcvBuf(addr - startAddress))
                Case 1818
                    uctlEOGateTX3.WriteValueToCtrl(Of TextBox)(uctlEOGateTX3.tbDB0, rcvBuf(addr - startAddress))
                Case 1819
                    ' TX3 ID3 at 1819 is rcvBuf(27) in a read from 1792.
                    uctlEOGateTX3.WriteValueToCtrl(Of TextBox)(uctlEOGateTX3.tbID3, rcvBuf(addr - startAddress))
                Case 1820
                    uctlEOGateTX3.WriteValueToCtrl(Of TextBox)(uctlEOGateTX3.tbID2, rcvBuf(addr - startAddress))
                Case 1821
                    uctlEOGateTX3.WriteValueToCtrl(Of TextBox)(uctlEOGateTX3.tbID1, rcvBuf(addr - startAddress))
                Case 1822
                    uctlEOGateTX3.WriteValueToCtrl(Of TextBox)(uctlEOGateTX3.tbID0, rcvBuf(addr - startAddress))
                Case 1823
                    ' TX3 STATUS at 1823 is rcvBuf(31) in a read from 1792.
                    uctlEOGateTX3.WriteValueToCtrl(Of TextBox)(uctlEOGateTX3.tbSTATUS, rcvBuf(addr - startAddress))
                Case 1824
                    ' TX3's send flag at 1824 is rcvBuf(32) in a read from 1792.
                    uctlEOGateTX3.WriteValueToCtrl(Of CheckBox)(uctlEOGateTX3.chkbSend, rcvBuf(addr - startAddress))

                ' TX4 covers 1825 to 1835, which is 1792 + 33.
                Case 1825
                    ' TX4 ORG at 1825 is rcvBuf(33) in a read from 1792.
                    uctlEOGateTX4.WriteValueToCtrl(Of TextBox)(uctlEOGateTX4.tbORG, rcvBuf(addr - startAddress))
                Case 1826
                    ' TX4 DB3 at 1826 is rcvBuf(34) in a read from 1792.
                    uctlEOGateTX4.WriteValueToCtrl(Of TextBox)(uctlEOGateTX4.tbDB3, rcvBuf(addr - startAddress))
                Case 1827
                    uctlEOGateTX4.WriteValueToCtrl(Of TextBox)(uctlEOGateTX4.tbDB2, rcvBuf(addr - startAddress))
                Case 1828
                    uctlEOGateTX4.WriteValueToCtrl(Of TextBox)(uctlEOGateTX4.tbDB1, rcvBuf(addr - startAddress))
                Case 1829
                    uctlEOGateTX4.WriteValueToCtrl(Of TextBox)(uctlEOGateTX4.tbDB0, rcvBuf(addr - startAddress))
                Case 1830
                    ' TX4 ID3 at 1830 is rcvBuf(38) in a read from 1792.
                    uctlEOGateTX4.WriteValueToCtrl(Of TextBox)(uctlEOGateTX4.tbID3, rcvBuf(addr - startAddress))
                Case 1831
                    uctlEOGateTX4.WriteValueToCtrl(Of TextBox)(uctlEOGateTX4.tbID2, rcvBuf(addr - startAddress))
                Case 1832
                    uctlEOGateTX4.WriteValueToCtrl(Of TextBox)(uctlEOGateTX4.tbID1, rcvBuf(addr - startAddress))
                Case 1833
                    uctlEOGateTX4.WriteValueToCtrl(Of TextBox)(uctlEOGateTX4.tbID0, rcvBuf(addr - startAddress))
                Case 1834
                    ' TX4 STATUS at 1834 is rcvBuf(42) in a read from 1792.
                    uctlEOGateTX4.WriteValueToCtrl(Of TextBox)(uctlEOGateTX4.tbSTATUS, rcvBuf(addr - startAddress))
                Case 1835
                    ' TX4's send flag at 1835 is rcvBuf(43) in a read from 1792.
                    uctlEOGateTX4.WriteValueToCtrl(Of CheckBox)(uctlEOGateTX4.chkbSend, rcvBuf(addr - startAddress))

                ' TX5 covers 1836 to 1846, which is 1792 + 44.
                Case 1836
                    ' TX5 ORG at 1836 is rcvBuf(44) in a read from 1792.
                    uctlEOGateTX5.WriteValueToCtrl(Of TextBox)(uctlEOGateTX5.tbORG, rcvBuf(addr - startAddress))
                Case 1837
                    ' TX5 DB3 at 1837 is rcvBuf(45) in a read from 1792.
                    uctlEOGateTX5.WriteValueToCtrl(Of TextBox)(uctlEOGateTX5.tbDB3, rcvBuf(addr - startAddress))
                Case 1838
                    uctlEOGateTX5.WriteValueToCtrl(Of TextBox)(uctlEOGateTX5.tbDB2, rcvBuf(addr - startAddress))
                Case 1839
                    uctlEOGateTX5.WriteValueToCtrl(Of TextBox)(uctlEOGateTX5.tbDB1, rcvBuf(addr - startAddress))
                Case 1840
                    uctlEOGateTX5.WriteValueToCtrl(Of TextBox)(uctlEOGateTX5.tbDB0, rcvBuf(addr - startAddress))
                Case 1841
                    ' TX5 ID3 at 1841 is rcvBuf(49) in a read from 1792.
                    uctlEOGateTX5.WriteValueToCtrl(Of TextBox)(uctlEOGateTX5.tbID3, rcvBuf(addr - startAddress))
                Case 1842
                    uctlEOGateTX5.WriteValueToCtrl(Of TextBox)(uctlEOGateTX5.tbID2, rcvBuf(addr - startAddress))
                Case 1843
                    uctlEOGateTX5.WriteValueToCtrl(Of TextBox)(uctlEOGateTX5.tbID1, rcvBuf(addr - startAddress))
                Case 1844
                    uctlEOGateTX5.WriteValueToCtrl(Of TextBox)(uctlEOGateTX5.tbID0, rcvBuf(addr - startAddress))
                Case 1845
                    ' TX5 STATUS at 1845 is rcvBuf(53) in a read from 1792.
                    uctlEOGateTX5.WriteValueToCtrl(Of TextBox)(uctlEOGateTX5.tbSTATUS, rcvBuf(addr - startAddress))
                Case 1846
                    ' TX5's send flag at 1846 is rcvBuf(54). Reading TX1 to TX5 as startAddress
                    ' 1792 with numRegisters 55 ends exactly here, at 1792 + 55 - 1 = 1846.
                    uctlEOGateTX5.WriteValueToCtrl(Of CheckBox)(uctlEOGateTX5.chkbSend, rcvBuf(addr - startAddress))

                ' TX6 covers 1847 to 1857, which is 1792 + 55.
                Case 1847
                    ' TX6 ORG at 1847 is rcvBuf(55) from 1792. The second half of the TX range,
                    ' startAddress 1847 with numRegisters 55, begins here at rcvBuf(0) and ends at
                    ' 1901.
                    uctlEOGateTX6.WriteValueToCtrl(Of TextBox)(uctlEOGateTX6.tbORG, rcvBuf(addr - startAddress))
                Case 1848
                    ' TX6 DB3 at 1848 is rcvBuf(56) from 1792, or rcvBuf(1) in the second-half
                    ' read from 1847.
                    uctlEOGateTX6.WriteValueToCtrl(Of TextBox)(uctlEOGateTX6.tbDB3, rcvBuf(addr - startAddress))
                Case 1849
                    uctlEOGateTX6.WriteValueToCtrl(Of TextBox)(uctlEOGateTX6.tbDB2, rcvBuf(addr - startAddress))
                Case 1850
                    uctlEOGateTX6.WriteValueToCtrl(Of TextBox)(uctlEOGateTX6.tbDB1, rcvBuf(addr - startAddress))
                Case 1851
                    uctlEOGateTX6.WriteValueToCtrl(Of TextBox)(uctlEOGateTX6.tbDB0, rcvBuf(addr - startAddress))
                Case 1852
                    ' TX6 ID3 at 1852 is rcvBuf(60) in a read from 1792.
                    uctlEOGateTX6.WriteValueToCtrl(Of TextBox)(uctlEOGateTX6.tbID3, rcvBuf(addr - startAddress))
                Case 1853
                    uctlEOGateTX6.WriteValueToCtrl(Of TextBox)(uctlEOGateTX6.tbID2, rcvBuf(addr - startAddress))
                Case 1854
                    uctlEOGateTX6.WriteValueToCtrl(Of TextBox)(uctlEOGateTX6.tbID1, rcvBuf(addr - startAddress))
                Case 1855
                    uctlEOGateTX6.WriteValueToCtrl(Of TextBox)(uctlEOGateTX6.tbID0, rcvBuf(addr - startAddress))
                Case 1856
                    ' TX6 STATUS at 1856 is rcvBuf(64) in a read from 1792.
                    uctlEOGateTX6.WriteValueToCtrl(Of TextBox)(uctlEOGateTX6.tbSTATUS, rcvBuf(addr - startAddress))
                Case 1857
                    ' TX6's send flag at 1857 is rcvBuf(65) from 1792, or rcvBuf(10) in the
                    ' second-half read from 1847.
                    uctlEOGateTX6.WriteValueToCtrl(Of CheckBox)(uctlEOGateTX6.chkbSend, rcvBuf(addr - startAddress))

                ' TX7 covers 1858 to 1868, which is 1792 + 66.
                Case 1858
                    ' TX7 ORG at 1858 is rcvBuf(66) in a read from 1792.
                    uctlEOGateTX7.WriteValueToCtrl(Of TextBox)(uctlEOGateTX7.tbORG, rcvBuf(addr - startAddress))
                Case 1859
                    ' TX7 DB3 at 1859 is rcvBuf(67) in a read from 1792.
                    uctlEOGateTX7.WriteValueToCtrl(Of TextBox)(uctlEOGateTX7.tbDB3, rcvBuf(addr - startAddress))
                Case 1860
                    uctlEOGateTX7.WriteValueToCtrl(Of TextBox)(uctlEOGateTX7.tbDB2, rcvBuf(addr - startAddress))
                Case 1861
                    uctlEOGateTX7.WriteValueToCtrl(Of TextBox)(uctlEOGateTX7.tbDB1, rcvBuf(addr - startAddress))
                Case 1862
                    uctlEOGateTX7.WriteValueToCtrl(Of TextBox)(uctlEOGateTX7.tbDB0, rcvBuf(addr - startAddress))
                Case 1863
                    ' TX7 ID3 at 1863 is rcvBuf(71) in a read from 1792.
                    uctlEOGateTX7.WriteValueToCtrl(Of TextBox)(uctlEOGateTX7.tbID3, rcvBuf(addr - startAddress))
                Case 1864
                    uctlEOGateTX7.WriteValueToCtrl(Of TextBox)(uctlEOGateTX7.tbID2, rcvBuf(addr - startAddress))
                Case 1865
                    uctlEOGateTX7.WriteValueToCtrl(Of TextBox)(uctlEOGateTX7.tbID1, rcvBuf(addr - startAddress))
                Case 1866
                    uctlEOGateTX7.WriteValueToCtrl(Of TextBox)(uctlEOGateTX7.tbID0, rcvBuf(addr - startAddress))
                Case 1867
                    ' TX7 STATUS at 1867 is rcvBuf(75) in a read from 1792.
                    uctlEOGateTX7.WriteValueToCtrl(Of TextBox)(uctlEOGateTX7.tbSTATUS, rcvBuf(addr - startAddress))
                Case 1868
                    ' TX7's send flag at 1868 is rcvBuf(76) in a read from 1792.
                    uctlEOGateTX7.WriteValueToCtrl(Of CheckBox)(uctlEOGateTX7.chkbSend, rcvBuf(addr - startAddress))

                ' TX8 covers 1869 to 1879, which is 1792 + 77.
                Case 1869
                    ' TX8 ORG at 1869 is rcvBuf(77) in a read from 1792.
                    uctlEOGateTX8.WriteValueToCtrl(Of TextBox)(uctlEOGateTX8.tbORG, rcvBuf(addr - startAddress))
                Case 1870
                    ' TX8 DB3 at 1870 is rcvBuf(78) in a read from 1792.
                    uctlEOGateTX8.WriteValueToCtrl(Of TextBox)(uctlEOGateTX8.tbDB3, rcvBuf(addr - startAddress))
                Case 1871
                    uctlEOGateTX8.WriteValueToCtrl(Of TextBox)(uctlEOGateTX8.tbDB2, rcvBuf(addr - startAddress))
                Case 1872
                    uctlEOGateTX8.WriteValueToCtrl(Of TextBox)(uctlEOGateTX8.tbDB1, rcvBuf(addr - startAddress))
                Case 1873
                    uctlEOGateTX8.WriteValueToCtrl(Of TextBox)(uctlEOGateTX8.tbDB0, rcvBuf(addr - startAddress))
                Case 1874
                    ' TX8 ID3 at 1874 is rcvBuf(82) in a read from 1792.
                    uctlEOGateTX8.WriteValueToCtrl(Of TextBox)(uctlEOGateTX8.tbID3, rcvBuf(addr - startAddress))
                Case 1875
                    uctlEOGateTX8.WriteValueToCtrl(Of TextBox)(uctlEOGateTX8.tbID2, rcvBuf(addr - startAddress))
                Case 1876
                    uctlEOGateTX8.WriteValueToCtrl(Of TextBox)(uctlEOGateTX8.tbID1, rcvBuf(addr - startAddress))
                Case 1877
                    uctlEOGateTX8.WriteValueToCtrl(Of TextBox)(uctlEOGateTX8.tbID0, rcvBuf(addr - startAddress))
                Case 1878
                    ' TX8 STATUS at 1878 is rcvBuf(86) in a read from 1792.
                    uctlEOGateTX8.WriteValueToCtrl(Of TextBox)(uctlEOGateTX8.tbSTATUS, rcvBuf(addr - startAddress))
                Case 1879
                    ' TX8's send flag at 1879 is rcvBuf(87) in a read from 1792.
                    uctlEOGateTX8.WriteValueToCtrl(Of CheckBox)(uctlEOGateTX8.chkbSend, rcvBuf(addr - startAddress))

                ' TX9 covers 1880 to 1890, which is 1792 + 88.
                Case 1880
                    ' TX9 ORG at 1880 is rcvBuf(88) in a read from 1792.
                    uctlEOGateTX9.WriteValueToCtrl(Of TextBox)(uctlEOGateTX9.tbORG, rcvBuf(addr - startAddress))
                Case 1881
                    ' TX9 DB3 at 1881 is rcvBuf(89) in a read from 1792.
                    uctlEOGateTX9.WriteValueToCtrl(Of TextBox)(uctlEOGateTX9.tbDB3, rcvBuf(addr - startAddress))
                Case 1882
                    uctlEOGateTX9.WriteValueToCtrl(Of TextBox)(uctlEOGateTX9.tbDB2, rcvBuf(addr - startAddress))
                Case 1883
                    uctlEOGateTX9.WriteValueToCtrl(Of TextBox)(uctlEOGateTX9.tbDB1, rcvBuf(addr - startAddress))
                Case 1884
                    uctlEOGateTX9.WriteValueToCtrl(Of TextBox)(uctlEOGateTX9.tbDB0, rcvBuf(addr - startAddress))
                Case 1885
                    ' TX9 ID3 at 1885 is rcvBuf(93) in a read from 1792.
                    uctlEOGateTX9.WriteValueToCtrl(Of TextBox)(uctlEOGateTX9.tbID3, rcvBuf(addr - startAddress))
                Case 1886
                    uctlEOGateTX9.WriteValueToCtrl(Of TextBox)(uctlEOGateTX9.tbID2, rcvBuf(addr - startAddress))
                Case 1887
                    uctlEOGateTX9.WriteValueToCtrl(Of TextBox)(uctlEOGateTX9.tbID1, rcvBuf(addr - startAddress))
                Case 1888
                    uctlEOGateTX9.WriteValueToCtrl(Of TextBox)(uctlEOGateTX9.tbID0, rcvBuf(addr - startAddress))
                Case 1889
                    ' TX9 STATUS at 1889 is rcvBuf(97) in a read from 1792.
                    uctlEOGateTX9.WriteValueToCtrl(Of TextBox)(uctlEOGateTX9.tbSTATUS, rcvBuf(addr - startAddress))
                Case 1890
                    ' TX9's send flag at 1890 is rcvBuf(98) in a read from 1792.
                    uctlEOGateTX9.WriteValueToCtrl(Of CheckBox)(uctlEOGateTX9.chkbSend, rcvBuf(addr - startAddress))

                ' TX10 covers 1891 to 1901, which is 1792 + 99.
                Case 1891
                    ' TX10 ORG at 1891 is rcvBuf(99) from 1792, or rcvBuf(0) in a read of TX10
                    ' alone with startAddress 1891 and numRegisters 11.
                    uctlEOGateTX10.WriteValueToCtrl(Of TextBox)(uctlEOGateTX10.tbORG, rcvBuf(addr - startAddress))
                Case 1892
                    ' TX10 DB3 at 1892 is rcvBuf(100) in a read from 1792.
                    uctlEOGateTX10.WriteValueToCtrl(Of TextBox)(uctlEOGateTX10.tbDB3, rcvBuf(addr - startAddress))
                Case 1893
                    uctlEOGateTX10.WriteValueToCtrl(Of TextBox)(uctlEOGateTX10.tbDB2, rcvBuf(addr - startAddress))
                Case 1894
                    uctlEOGateTX10.WriteValueToCtrl(Of TextBox)(uctlEOGateTX10.tbDB1, rcvBuf(addr - startAddress))
                Case 1895
                    uctlEOGateTX10.WriteValueToCtrl(Of TextBox)(uctlEOGateTX10.tbDB0, rcvBuf(addr - startAddress))
                Case 1896
                    ' TX10 ID3 at 1896 is rcvBuf(104) in a read from 1792.
                    uctlEOGateTX10.WriteValueToCtrl(Of TextBox)(uctlEOGateTX10.tbID3, rcvBuf(addr - startAddress))
                Case 1897
                    uctlEOGateTX10.WriteValueToCtrl(Of TextBox)(uctlEOGateTX10.tbID2, rcvBuf(addr - startAddress))
                Case 1898
                    uctlEOGateTX10.WriteValueToCtrl(Of TextBox)(uctlEOGateTX10.tbID1, rcvBuf(addr - startAddress))
                Case 1899
                    uctlEOGateTX10.WriteValueToCtrl(Of TextBox)(uctlEOGateTX10.tbID0, rcvBuf(addr - startAddress))
                Case 1900
                    ' TX10 STATUS at 1900 is rcvBuf(108) in a read from 1792.
                    uctlEOGateTX10.WriteValueToCtrl(Of TextBox)(uctlEOGateTX10.tbSTATUS, rcvBuf(addr - startAddress))
                ' 1901 is the last mapped register. Higher addresses in the window are passed over
                ' without effect.
                Case 1901
                    ' TX10's send flag at 1901 is rcvBuf(109), the last entry a 110-register read
                    ' from 1792 needs. A numRegisters of 111 would also visit 1902, which matches
                    ' no case, so an extra array entry for it is never read.
                    uctlEOGateTX10.WriteValueToCtrl(Of CheckBox)(uctlEOGateTX10.chkbSend, rcvBuf(addr - startAddress))

            End Select
        Next
    End Sub
End Class
