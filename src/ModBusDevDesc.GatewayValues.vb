Partial Public Class ModBusDevDesc
    Implements IDevDesc

#Region "ModBus RTU Functions"
    ''' <summary>
    ''' Gets a selected part of the device profile
    ''' </summary>
    Public Function ReadEOGATE_RX(ByVal startAddress As Integer, ByVal numRegisters As Integer) As UShort()
        'Will only "return" whatever intersects with the EO_GATE_RX registers, but starts the result at startAddress
        Dim result As UShort() = New UShort(numRegisters - 1) {}
        For i As Integer = startAddress To startAddress + numRegisters - 1
            ' Address 1280 is tested before every range in the chain, so it always returns
            ' base.EOGateSetLRNChannel, even if one of the MB_EOGATE ranges were laid out to
            ' include 1280. Moving this test below the ranges would let the first matching range
            ' answer instead. The chain stops at the first branch that matches, so each later
            ' range also depends on no earlier branch overlapping it.
            If i = 1280 Then
                ' The slot is the address minus startAddress, never the address itself, so result
                ' always starts at startAddress, even when the first requested addresses match
                ' nothing and stay 0.
                result(i - startAddress) = base.EOGateSetLRNChannel
            ElseIf (i >= MB_EOGATE_ORG_RX1) And (i < MB_EOGATE_FUNC_RX1) Then
                'set EO Gate RX1 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX1.ReadValueFromCtrl(uctlEOGateRX1.tbORG, i - MB_EOGATE_ORG_RX1)
            ElseIf (i >= MB_EOGATE_FUNC_RX1) And (i < MB_EOGATE_TYPE_RX1) Then
                'set EO Gate RX1 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX1.ReadValueFromCtrl(uctlEOGateRX1.tbFUNC, i - MB_EOGATE_FUNC_RX1)
            ElseIf (i >= MB_EOGATE_TYPE_RX1) And (i < MB_EOGATE_DB3_RX1) Then
                'set EO Gate RX1 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX1.ReadValueFromCtrl(uctlEOGateRX1.tbTYPE, i - MB_EOGATE_TYPE_RX1)
            ElseIf (i >= MB_EOGATE_ID3_RX1) And (i < MB_EOGATE_ID2_RX1) Then
                'set EO Gate RX1 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX1.ReadValueFromCtrl(uctlEOGateRX1.tbID3, i - MB_EOGATE_ID3_RX1)
            ElseIf (i >= MB_EOGATE_ID2_RX1) And (i < MB_EOGATE_ID1_RX1) Then
                'set EO Gate RX1 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX1.ReadValueFromCtrl(uctlEOGateRX1.tbID2, i - MB_EOGATE_ID2_RX1)
            ElseIf (i >= MB_EOGATE_ID1_RX1) And (i < MB_EOGATE_ID0_RX1) Then
                'set EO Gate RX1 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX1.ReadValueFromCtrl(uctlEOGateRX1.tbID1, i - MB_EOGATE_ID1_RX1)
            ElseIf (i >= MB_EOGATE_ID0_RX1) And (i < MB_EOGATE_RECEIVING_TIME_RX1) Then
                'set EO Gate RX1 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX1.ReadValueFromCtrl(uctlEOGateRX1.tbID0, i - MB_EOGATE_ID0_RX1)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX1) Then
                'set EO Gate RX1 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX1.ReadValueFromCtrl(uctlEOGateRX1.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX1)


            ElseIf (i >= MB_EOGATE_ORG_RX2) And (i < MB_EOGATE_FUNC_RX2) Then
                'set EO Gate RX2 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX2.ReadValueFromCtrl(uctlEOGateRX2.tbORG, i - MB_EOGATE_ORG_RX2)
            ElseIf (i >= MB_EOGATE_FUNC_RX2) And (i < MB_EOGATE_TYPE_RX2) Then
                'set EO Gate RX2 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX2.ReadValueFromCtrl(uctlEOGateRX2.tbFUNC, i - MB_EOGATE_FUNC_RX2)
            ElseIf (i >= MB_EOGATE_TYPE_RX2) And (i < MB_EOGATE_DB3_RX2) Then
                'set EO Gate RX2 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX2.ReadValueFromCtrl(uctlEOGateRX2.tbTYPE, i - MB_EOGATE_TYPE_RX2)
            ElseIf (i >= MB_EOGATE_ID3_RX2) And (i < MB_EOGATE_ID2_RX2) Then
                'set EO Gate RX2 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX2.ReadValueFromCtrl(uctlEOGateRX2.tbID3, i - MB_EOGATE_ID3_RX2)
            ElseIf (i >= MB_EOGATE_ID2_RX2) And (i < MB_EOGATE_ID1_RX2) Then
                'set EO Gate RX2 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX2.ReadValueFromCtrl(uctlEOGateRX2.tbID2, i - MB_EOGATE_ID2_RX2)
            ElseIf (i >= MB_EOGATE_ID1_RX2) And (i < MB_EOGATE_ID0_RX2) Then
                'set EO Gate RX2 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX2.ReadValueFromCtrl(uctlEOGateRX2.tbID1, i - MB_EOGATE_ID1_RX2)
            ElseIf (i >= MB_EOGATE_ID0_RX2) And (i < MB_EOGATE_RECEIVING_TIME_RX2) Then
                'set EO Gate RX2 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX2.ReadValueFromCtrl(uctlEOGateRX2.tbID0, i - MB_EOGATE_ID0_RX2)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX2) Then
                'set EO Gate RX2 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX2.ReadValueFromCtrl(uctlEOGateRX2.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX2)

            ElseIf (i >= MB_EOGATE_ORG_RX3) And (i < MB_EOGATE_FUNC_RX3) Then
                'set EO Gate RX3 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX3.ReadValueFromCtrl(uctlEOGateRX3.tbORG, i - MB_EOGATE_ORG_RX3)
            ElseIf (i >= MB_EOGATE_FUNC_RX3) And (i < MB_EOGATE_TYPE_RX3) Then
                'set EO Gate RX3 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX3.ReadValueFromCtrl(uctlEOGateRX3.tbFUNC, i - MB_EOGATE_FUNC_RX3)
            ElseIf (i >= MB_EOGATE_TYPE_RX3) And (i < MB_EOGATE_DB3_RX3) Then
                'set EO Gate RX3 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX3.ReadValueFromCtrl(uctlEOGateRX3.tbTYPE, i - MB_EOGATE_TYPE_RX3)
            ElseIf (i >= MB_EOGATE_ID3_RX3) And (i < MB_EOGATE_ID2_RX3) Then
                'set EO Gate RX3 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX3.ReadValueFromCtrl(uctlEOGateRX3.tbID3, i - MB_EOGATE_ID3_RX3)
            ElseIf (i >= MB_EOGATE_ID2_RX3) And (i < MB_EOGATE_ID1_RX3) Then
                'set EO Gate RX3 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX3.ReadValueFromCtrl(uctlEOGateRX3.tbID2, i - MB_EOGATE_ID2_RX3)
            ElseIf (i >= MB_EOGATE_ID1_RX3) And (i < MB_EOGATE_ID0_RX3) Then
                'set EO Gate RX3 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX3.ReadValueFromCtrl(uctlEOGateRX3.tbID1, i - MB_EOGATE_ID1_RX3)
            ElseIf (i >= MB_EOGATE_ID0_RX3) And (i < MB_EOGATE_RECEIVING_TIME_RX3) Then
                'set EO Gate RX3 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX3.ReadValueFromCtrl(uctlEOGateRX3.tbID0, i - MB_EOGATE_ID0_RX3)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX3) Then
                'set EO Gate RX3 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX3.ReadValueFromCtrl(uctlEOGateRX3.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX3)

            ElseIf (i >= MB_EOGATE_ORG_RX4) And (i < MB_EOGATE_FUNC_RX4) Then
                'set EO Gate RX4 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX4.ReadValueFromCtrl(uctlEOGateRX4.tbORG, i - MB_EOGATE_ORG_RX4)
            ElseIf (i >= MB_EOGATE_FUNC_RX4) And (i < MB_EOGATE_TYPE_RX4) Then
                'set EO Gate RX4 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX4.ReadValueFromCtrl(uctlEOGateRX4.tbFUNC, i - MB_EOGATE_FUNC_RX4)
            ElseIf (i >= MB_EOGATE_TYPE_RX4) And (i < MB_EOGATE_DB3_RX4) Then
                'set EO Gate RX4 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX4.ReadValueFromCtrl(uctlEOGateRX4.tbTYPE, i - MB_EOGATE_TYPE_RX4)
            ElseIf (i >= MB_EOGATE_ID3_RX4) And (i < MB_EOGATE_ID2_RX4) Then
                'set EO Gate RX4 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX4.ReadValueFromCtrl(uctlEOGateRX4.tbID3, i - MB_EOGATE_ID3_RX4)
            ElseIf (i >= MB_EOGATE_ID2_RX4) And (i < MB_EOGATE_ID1_RX4) Then
                'set EO Gate RX4 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX4.ReadValueFromCtrl(uctlEOGateRX4.tbID2, i - MB_EOGATE_ID2_RX4)
            ElseIf (i >= MB_EOGATE_ID1_RX4) And (i < MB_EOGATE_ID0_RX4) Then
                'set EO Gate RX4 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX4.ReadValueFromCtrl(uctlEOGateRX4.tbID1, i - MB_EOGATE_ID1_RX4)
            ElseIf (i >= MB_EOGATE_ID0_RX4) And (i < MB_EOGATE_RECEIVING_TIME_RX4) Then
                'set EO Gate RX4 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX4.ReadValueFromCtrl(uctlEOGateRX4.tbID0, i - MB_EOGATE_ID0_RX4)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX4) Then
                'set EO Gate RX4 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX4.ReadValueFromCtrl(uctlEOGateRX4.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX4)

            ElseIf (i >= MB_EOGATE_ORG_RX5) And (i < MB_EOGATE_FUNC_RX5) Then
                'set EO Gate RX5 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX5.ReadValueFromCtrl(uctlEOGateRX5.tbORG, i - MB_EOGATE_ORG_RX5)
            ElseIf (i >= MB_EOGATE_FUNC_RX5) And (i < MB_EOGATE_TYPE_RX5) Then
                'set EO Gate RX5 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX5.ReadValueFromCtrl(uctlEOGateRX5.tbFUNC, i - MB_EOGATE_FUNC_RX5)
            ElseIf (i >= MB_EOGATE_TYPE_RX5) And (i < MB_EOGATE_DB3_RX5) Then
                'set EO Gate RX5 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX5.ReadValueFromCtrl(uctlEOGateRX5.tbTYPE, i - MB_EOGATE_TYPE_RX5)
            ElseIf (i >= MB_EOGATE_ID3_RX5) And (i < MB_EOGATE_ID2_RX5) Then
                'set EO Gate RX5 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX5.ReadValueFromCtrl(uctlEOGateRX5.tbID3, i - MB_EOGATE_ID3_RX5)
            ElseIf (i >= MB_EOGATE_ID2_RX5) And (i < MB_EOGATE_ID1_RX5) Then
                'set EO Gate RX5 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX5.ReadValueFromCtrl(uctlEOGateRX5.tbID2, i - MB_EOGATE_ID2_RX5)
            ElseIf (i >= MB_EOGATE_ID1_RX5) And (i < MB_EOGATE_ID0_RX5) Then
                'set EO Gate RX5 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX5.ReadValueFromCtrl(uctlEOGateRX5.tbID1, i - MB_EOGATE_ID1_RX5)
            ElseIf (i >= MB_EOGATE_ID0_RX5) And (i < MB_EOGATE_RECEIVING_TIME_RX5) Then
                'set EO Gate RX5 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX5.ReadValueFromCtrl(uctlEOGateRX5.tbID0, i - MB_EOGATE_ID0_RX5)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX5) Then
                'set EO Gate RX5 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX5.ReadValueFromCtrl(uctlEOGateRX5.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX5)

            ElseIf (i >= MB_EOGATE_ORG_RX6) And (i < MB_EOGATE_FUNC_RX6) Then
                'set EO Gate RX6 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX6.ReadValueFromCtrl(uctlEOGateRX6.tbORG, i - MB_EOGATE_ORG_RX6)
            ElseIf (i >= MB_EOGATE_FUNC_RX6) And (i < MB_EOGATE_TYPE_RX6) Then
                'set EO Gate RX6 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX6.ReadValueFromCtrl(uctlEOGateRX6.tbFUNC, i - MB_EOGATE_FUNC_RX6)
            ElseIf (i >= MB_EOGATE_TYPE_RX6) And (i < MB_EOGATE_DB3_RX6) Then
                'set EO Gate RX6 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX6.ReadValueFromCtrl(uctlEOGateRX6.tbTYPE, i - MB_EOGATE_TYPE_RX6)
            ElseIf (i >= MB_EOGATE_ID3_RX6) And (i < MB_EOGATE_ID2_RX6) Then
                'set EO Gate RX6 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX6.ReadValueFromCtrl(uctlEOGateRX6.tbID3, i - MB_EOGATE_ID3_RX6)
            ElseIf (i >= MB_EOGATE_ID2_RX6) And (i < MB_EOGATE_ID1_RX6) Then
                'set EO Gate RX6 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX6.ReadValueFromCtrl(uctlEOGateRX6.tbID2, i - MB_EOGATE_ID2_RX6)
            ElseIf (i >= MB_EOGATE_ID1_RX6) And (i < MB_EOGATE_ID0_RX6) Then
                'set EO Gate RX6 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX6.ReadValueFromCtrl(uctlEOGateRX6.tbID1, i - MB_EOGATE_ID1_RX6)
            ElseIf (i >= MB_EOGATE_ID0_RX6) And (i < MB_EOGATE_RECEIVING_TIME_RX6) Then
                'set EO Gate RX6 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX6.ReadValueFromCtrl(uctlEOGateRX6.tbID0, i - MB_EOGATE_ID0_RX6)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX6) Then
                'set EO Gate RX6 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX6.ReadValueFromCtrl(uctlEOGateRX6.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX6)

            ElseIf (i >= MB_EOGATE_ORG_RX7) And (i < MB_EOGATE_FUNC_RX7) Then
                'set EO Gate RX7 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX7.ReadValueFromCtrl(uctlEOGateRX7.tbORG, i - MB_EOGATE_ORG_RX7)
            ElseIf (i >= MB_EOGATE_FUNC_RX7) And (i < MB_EOGATE_TYPE_RX7) Then
                'set EO Gate RX7 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX7.ReadValueFromCtrl(uctlEOGateRX7.tbFUNC, i - MB_EOGATE_FUNC_RX7)
            ElseIf (i >= MB_EOGATE_TYPE_RX7) And (i < MB_EOGATE_DB3_RX7) Then
                'set EO Gate RX7 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX7.ReadValueFromCtrl(uctlEOGateRX7.tbTYPE, i - MB_EOGATE_TYPE_RX7)
            ElseIf (i >= MB_EOGATE_ID3_RX7) And (i < MB_EOGATE_ID2_RX7) Then
                'set EO Gate RX7 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX7.ReadValueFromCtrl(uctlEOGateRX7.tbID3, i - MB_EOGATE_ID3_RX7)
            ElseIf (i >= MB_EOGATE_ID2_RX7) And (i < MB_EOGATE_ID1_RX7) Then
                'set EO Gate RX7 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX7.ReadValueFromCtrl(uctlEOGateRX7.tbID2, i - MB_EOGATE_ID2_RX7)
            ElseIf (i >= MB_EOGATE_ID1_RX7) And (i < MB_EOGATE_ID0_RX7) Then
                'set EO Gate RX7 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX7.ReadValueFromCtrl(uctlEOGateRX7.tbID1, i - MB_EOGATE_ID1_RX7)
            ElseIf (i >= MB_EOGATE_ID0_RX7) And (i < MB_EOGATE_RECEIVING_TIME_RX7) Then
                'set EO Gate RX7 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX7.ReadValueFromCtrl(uctlEOGateRX7.tbID0, i - MB_EOGATE_ID0_RX7)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX7) Then
                'set EO Gate RX7 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX7.ReadValueFromCtrl(uctlEOGateRX7.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX7)

            ElseIf (i >= MB_EOGATE_ORG_RX8) And (i < MB_EOGATE_FUNC_RX8) Then
                'set EO Gate RX8 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX8.ReadValueFromCtrl(uctlEOGateRX8.tbORG, i - MB_EOGATE_ORG_RX8)
            ElseIf (i >= MB_EOGATE_FUNC_RX8) And (i < MB_EOGATE_TYPE_RX8) Then
                'set EO Gate RX8 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX8.ReadValueFromCtrl(uctlEOGateRX8.tbFUNC, i - MB_EOGATE_FUNC_RX8)
            ElseIf (i >= MB_EOGATE_TYPE_RX8) And (i < MB_EOGATE_DB3_RX8) Then
                'set EO Gate RX8 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX8.ReadValueFromCtrl(uctlEOGateRX8.tbTYPE, i - MB_EOGATE_TYPE_RX8)
            ElseIf (i >= MB_EOGATE_ID3_RX8) And (i < MB_EOGATE_ID2_RX8) Then
                'set EO Gate RX8 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX8.ReadValueFromCtrl(uctlEOGateRX8.tbID3, i - MB_EOGATE_ID3_RX8)
            ElseIf (i >= MB_EOGATE_ID2_RX8) And (i < MB_EOGATE_ID1_RX8) Then
                'set EO Gate RX8 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX8.ReadValueFromCtrl(uctlEOGateRX8.tbID2, i - MB_EOGATE_ID2_RX8)
            ElseIf (i >= MB_EOGATE_ID1_RX8) And (i < MB_EOGATE_ID0_RX8) Then
                'set EO Gate RX8 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX8.ReadValueFromCtrl(uctlEOGateRX8.tbID1, i - MB_EOGATE_ID1_RX8)
            ElseIf (i >= MB_EOGATE_ID0_RX8) And (i < MB_EOGATE_RECEIVING_TIME_RX8) Then
                'set EO Gate RX8 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX8.ReadValueFromCtrl(uctlEOGateRX8.tbID0, i - MB_EOGATE_ID0_RX8)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX8) Then
                'set EO Gate RX8 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX8.ReadValueFromCtrl(uctlEOGateRX8.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX8)

            ElseIf (i >= MB_EOGATE_ORG_RX9) And (i < MB_EOGATE_FUNC_RX9) Then
                'set EO Gate RX9 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX9.ReadValueFromCtrl(uctlEOGateRX9.tbORG, i - MB_EOGATE_ORG_RX9)
            ElseIf (i >= MB_EOGATE_FUNC_RX9) And (i < MB_EOGATE_TYPE_RX9) Then
                'set EO Gate RX9 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX9.ReadValueFromCtrl(uctlEOGateRX9.tbFUNC, i - MB_EOGATE_FUNC_RX9)
            ElseIf (i >= MB_EOGATE_TYPE_RX9) And (i < MB_EOGATE_DB3_RX9) Then
                'set EO Gate RX9 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX9.ReadValueFromCtrl(uctlEOGateRX9.tbTYPE, i - MB_EOGATE_TYPE_RX9)
            ElseIf (i >= MB_EOGATE_ID3_RX9) And (i < MB_EOGATE_ID2_RX9) Then
                'set EO Gate RX9 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX9.ReadValueFromCtrl(uctlEOGateRX9.tbID3, i - MB_EOGATE_ID3_RX9)
            ElseIf (i >= MB_EOGATE_ID2_RX9) And (i < MB_EOGATE_ID1_RX9) Then
                'set EO Gate RX9 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX9.ReadValueFromCtrl(uctlEOGateRX9.tbID2, i - MB_EOGATE_ID2_RX9)
            ElseIf (i >= MB_EOGATE_ID1_RX9) And (i < MB_EOGATE_ID0_RX9) Then
                'set EO Gate RX9 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX9.ReadValueFromCtrl(uctlEOGateRX9.tbID1, i - MB_EOGATE_ID1_RX9)
            ElseIf (i >= MB_EOGATE_ID0_RX9) And (i < MB_EOGATE_RECEIVING_TIME_RX9) Then
                'set EO Gate RX9 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX9.ReadValueFromCtrl(uctlEOGateRX9.tbID0, i - MB_EOGATE_ID0_RX9)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX9) Then
                'set EO Gate RX9 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX9.ReadValueFromCtrl(uctlEOGateRX9.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX9)


            ElseIf (i >= MB_EOGATE_ORG_RX10) And (i < MB_EOGATE_FUNC_RX10) Then
                ' set EO Gate RX10 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX10.ReadValueFromCtrl(uctlEOGateRX10.tbORG, i - MB_EOGATE_ORG_RX10)
            ElseIf (i >= MB_EOGATE_FUNC_RX10) And (i < MB_EOGATE_TYPE_RX10) Then
                ' set EO Gate RX10 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX10.ReadValueFromCtrl(uctlEOGateRX10.tbFUNC, i - MB_EOGATE_FUNC_RX10)
            ElseIf (i >= MB_EOGATE_TYPE_RX10) And (i < MB_EOGATE_DB3_RX10) Then
                ' set EO Gate RX10 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX10.ReadValueFromCtrl(uctlEOGateRX10.tbTYPE, i - MB_EOGATE_TYPE_RX10)
            ElseIf (i >= MB_EOGATE_ID3_RX10) And (i < MB_EOGATE_ID2_RX10) Then
                ' set EO Gate RX10 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX10.ReadValueFromCtrl(uctlEOGateRX10.tbID3, i - MB_EOGATE_ID3_RX10)
            ElseIf (i >= MB_EOGATE_ID2_RX10) And (i < MB_EOGATE_ID1_RX10) Then
                ' set EO Gate RX10 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX10.ReadValueFromCtrl(uctlEOGateRX10.tbID2, i - MB_EOGATE_ID2_RX10)
            ElseIf (i >= MB_EOGATE_ID1_RX10) And (i < MB_EOGATE_ID0_RX10) Then
                ' set EO Gate RX10 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX10.ReadValueFromCtrl(uctlEOGateRX10.tbID1, i - MB_EOGATE_ID1_RX10)
            ElseIf (i >= MB_EOGATE_ID0_RX10) And (i < MB_EOGATE_RECEIVING_TIME_RX10) Then
                ' set EO Gate RX10 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX10.ReadValueFromCtrl(uctlEOGateRX10.tbID0, i - MB_EOGATE_ID0_RX10)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX10) Then
                ' set EO Gate RX10 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX10.ReadValueFromCtrl(uctlEOGateRX10.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX10)



            ElseIf (i >= MB_EOGATE_ORG_RX11) And (i < MB_EOGATE_FUNC_RX11) Then
                ' set EO Gate RX11 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX11.ReadValueFromCtrl(uctlEOGateRX11.tbORG, i - MB_EOGATE_ORG_RX11)
            ElseIf (i >= MB_EOGATE_FUNC_RX11) And (i < MB_EOGATE_TYPE_RX11) Then
                ' set EO Gate RX11 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX11.ReadValueFromCtrl(uctlEOGateRX11.tbFUNC, i - MB_EOGATE_FUNC_RX11)
            ElseIf (i >= MB_EOGATE_TYPE_RX11) And (i < MB_EOGATE_DB3_RX11) Then
                ' set EO Gate RX11 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX11.ReadValueFromCtrl(uctlEOGateRX11.tbTYPE, i - MB_EOGATE_TYPE_RX11)
            ElseIf (i >= MB_EOGATE_ID3_RX11) And (i < MB_EOGATE_ID2_RX11) Then
                ' set EO Gate RX11 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX11.ReadValueFromCtrl(uctlEOGateRX11.tbID3, i - MB_EOGATE_ID3_RX11)
            ElseIf (i >= MB_EOGATE_ID2_RX11) And (i < MB_EOGATE_ID1_RX11) Then
                ' set EO Gate RX11 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX11.ReadValueFromCtrl(uctlEOGateRX11.tbID2, i - MB_EOGATE_ID2_RX11)
            ElseIf (i >= MB_EOGATE_ID1_RX11) And (i < MB_EOGATE_ID0_RX11) Then
                ' set EO Gate RX11 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX11.ReadValueFromCtrl(uctlEOGateRX11.tbID1, i - MB_EOGATE_ID1_RX11)
            ElseIf (i >= MB_EOGATE_ID0_RX11) And (i < MB_EOGATE_RECEIVING_TIME_RX11) Then
                ' set EO Gate RX11 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX11.ReadValueFromCtrl(uctlEOGateRX11.tbID0, i - MB_EOGATE_ID0_RX11)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX11) Then
                ' set EO Gate RX11 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX11.ReadValueFromCtrl(uctlEOGateRX11.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX11)

            ElseIf (i >= MB_EOGATE_ORG_RX12) And (i < MB_EOGATE_FUNC_RX12) Then
                ' set EO Gate RX12 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX12.ReadValueFromCtrl(uctlEOGateRX12.tbORG, i - MB_EOGATE_ORG_RX12)
            ElseIf (i >= MB_EOGATE_FUNC_RX12) And (i < MB_EOGATE_TYPE_RX12) Then
                ' set EO Gate RX12 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX12.ReadValueFromCtrl(uctlEOGateRX12.tbFUNC, i - MB_EOGATE_FUNC_RX12)
            ElseIf (i >= MB_EOGATE_TYPE_RX12) And (i < MB_EOGATE_DB3_RX12) Then
                ' set EO Gate RX12 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX12.ReadValueFromCtrl(uctlEOGateRX12.tbTYPE, i - MB_EOGATE_TYPE_RX12)
            ElseIf (i >= MB_EOGATE_ID3_RX12) And (i < MB_EOGATE_ID2_RX12) Then
                ' set EO Gate RX12 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX12.ReadValueFromCtrl(uctlEOGateRX12.tbID3, i - MB_EOGATE_ID3_RX12)
            ElseIf (i >= MB_EOGATE_ID2_RX12) And (i < MB_EOGATE_ID1_RX12) Then
                ' set EO Gate RX12 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX12.ReadValueFromCtrl(uctlEOGateRX12.tbID2, i - MB_EOGATE_ID2_RX12)
            ElseIf (i >= MB_EOGATE_ID1_RX12) And (i < MB_EOGATE_ID0_RX12) Then
                ' set EO Gate RX12 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX12.ReadValueFromCtrl(uctlEOGateRX12.tbID1, i - MB_EOGATE_ID1_RX12)
            ElseIf (i >= MB_EOGATE_ID0_RX12) And (i < MB_EOGATE_RECEIVING_TIME_RX12) Then
                ' set EO Gate RX12 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX12.ReadValueFromCtrl(uctlEOGateRX12.tbID0, i - MB_EOGATE_ID0_RX12)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX12) Then
                ' set EO Gate RX12 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX12.ReadValueFromCtrl(uctlEOGateRX12.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX12)


            ElseIf (i >= MB_EOGATE_ORG_RX13) And (i < MB_EOGATE_FUNC_RX13) Then
                ' set EO Gate RX13 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX13.ReadValueFromCtrl(uctlEOGateRX13.tbORG, i - MB_EOGATE_ORG_RX13)
            ElseIf (i >= MB_EOGATE_FUNC_RX13) And (i < MB_EOGATE_TYPE_RX13) Then
                ' set EO Gate RX13 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX13.ReadValueFromCtrl(uctlEOGateRX13.tbFUNC, i - MB_EOGATE_FUNC_RX13)
            ElseIf (i >= MB_EOGATE_TYPE_RX13) And (i < MB_EOGATE_DB3_RX13) Then
                ' set EO Gate RX13 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX13.ReadValueFromCtrl(uctlEOGateRX13.tbTYPE, i - MB_EOGATE_TYPE_RX13)
            ElseIf (i >= MB_EOGATE_ID3_RX13) And (i < MB_EOGATE_ID2_RX13) Then
                ' set EO Gate RX13 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX13.ReadValueFromCtrl(uctlEOGateRX13.tbID3, i - MB_EOGATE_ID3_RX13)
            ElseIf (i >= MB_EOGATE_ID2_RX13) And (i < MB_EOGATE_ID1_RX13) Then
                ' set EO Gate RX13 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX13.ReadValueFromCtrl(uctlEOGateRX13.tbID2, i - MB_EOGATE_ID2_RX13)
            ElseIf (i >= MB_EOGATE_ID1_RX13) And (i < MB_EOGATE_ID0_RX13) Then
                ' set EO Gate RX13 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX13.ReadValueFromCtrl(uctlEOGateRX13.tbID1, i - MB_EOGATE_ID1_RX13)
            ElseIf (i >= MB_EOGATE_ID0_RX13) And (i < MB_EOGATE_RECEIVING_TIME_RX13) Then
                ' set EO Gate RX13 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX13.ReadValueFromCtrl(uctlEOGateRX13.tbID0, i - MB_EOGATE_ID0_RX13)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX13) Then
                ' set EO Gate RX13 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX13.ReadValueFromCtrl(uctlEOGateRX13.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX13)
                

            ElseIf (i >= MB_EOGATE_ORG_RX14) And (i < MB_EOGATE_FUNC_RX14) Then
                ' set EO Gate RX14 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX14.ReadValueFromCtrl(uctlEOGateRX14.tbORG, i - MB_EOGATE_ORG_RX14)
            ElseIf (i >= MB_EOGATE_FUNC_RX14) And (i < MB_EOGATE_TYPE_RX14) Then
                ' set EO Gate RX14 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX14.ReadValueFromCtrl(uctlEOGateRX14.tbFUNC, i - MB_EOGATE_FUNC_RX14)
            ElseIf (i >= MB_EOGATE_TYPE_RX14) And (i < MB_EOGATE_DB3_RX14) Then
                ' set EO Gate RX14 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX14.ReadValueFromCtrl(uctlEOGateRX14.tbTYPE, i - MB_EOGATE_TYPE_RX14)
            ElseIf (i >= MB_EOGATE_ID3_RX14) And (i < MB_EOGATE_ID2_RX14) Then
                ' set EO Gate RX14 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX14.ReadValueFromCtrl(uctlEOGateRX14.tbID3, i - MB_EOGATE_ID3_RX14)
            ElseIf (i >= MB_EOGATE_ID2_RX14) And (i < MB_EOGATE_ID1_RX14) Then
                ' set EO Gate RX14 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX14.ReadValueFromCtrl(uctlEOGateRX14.tbID2, i - MB_EOGATE_ID2_RX14)
            ElseIf (i >= MB_EOGATE_ID1_RX14) And (i < MB_EOGATE_ID0_RX14) Then
                ' set EO Gate RX14 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX14.ReadValueFromCtrl(uctlEOGateRX14.tbID1, i - MB_EOGATE_ID1_RX14)
            ElseIf (i >= MB_EOGATE_ID0_RX14) And (i < MB_EOGATE_RECEIVING_TIME_RX14) Then
                ' set EO Gate RX14 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX14.ReadValueFromCtrl(uctlEOGateRX14.tbID0, i - MB_EOGATE_ID0_RX14)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX14) Then
                ' set EO Gate RX14 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX14.ReadValueFromCtrl(uctlEOGateRX14.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX14)

            ElseIf (i >= MB_EOGATE_ORG_RX15) And (i < MB_EOGATE_FUNC_RX15) Then
                ' set EO Gate RX15 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX15.ReadValueFromCtrl(uctlEOGateRX15.tbORG, i - MB_EOGATE_ORG_RX15)
            ElseIf (i >= MB_EOGATE_FUNC_RX15) And (i < MB_EOGATE_TYPE_RX15) Then
                ' set EO Gate RX15 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX15.ReadValueFromCtrl(uctlEOGateRX15.tbFUNC, i - MB_EOGATE_FUNC_RX15)
            ElseIf (i >= MB_EOGATE_TYPE_RX15) And (i < MB_EOGATE_DB3_RX15) Then
                ' set EO Gate RX15 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX15.ReadValueFromCtrl(uctlEOGateRX15.tbTYPE, i - MB_EOGATE_TYPE_RX15)
            ElseIf (i >= MB_EOGATE_ID3_RX15) And (i < MB_EOGATE_ID2_RX15) Then
                ' set EO Gate RX15 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX15.ReadValueFromCtrl(uctlEOGateRX15.tbID3, i - MB_EOGATE_ID3_RX15)
            ElseIf (i >= MB_EOGATE_ID2_RX15) And (i < MB_EOGATE_ID1_RX15) Then
                ' set EO Gate RX15 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX15.ReadValueFromCtrl(uctlEOGateRX15.tbID2, i - MB_EOGATE_ID2_RX15)
            ElseIf (i >= MB_EOGATE_ID1_RX15) And (i < MB_EOGATE_ID0_RX15) Then
                ' set EO Gate RX15 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX15.ReadValueFromCtrl(uctlEOGateRX15.tbID1, i - MB_EOGATE_ID1_RX15)
            ElseIf (i >= MB_EOGATE_ID0_RX15) And (i < MB_EOGATE_RECEIVING_TIME_RX15) Then
                ' set EO Gate RX15 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX15.ReadValueFromCtrl(uctlEOGateRX15.tbID0, i - MB_EOGATE_ID0_RX15)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX15) Then
                ' set EO Gate RX15 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX15.ReadValueFromCtrl(uctlEOGateRX15.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX15)

            ElseIf (i >= MB_EOGATE_ORG_RX16) And (i < MB_EOGATE_FUNC_RX16) Then
                ' set EO Gate RX16 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX16.ReadValueFromCtrl(uctlEOGateRX16.tbORG, i - MB_EOGATE_ORG_RX16)
            ElseIf (i >= MB_EOGATE_FUNC_RX16) And (i < MB_EOGATE_TYPE_RX16) Then
                ' set EO Gate RX16 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX16.ReadValueFromCtrl(uctlEOGateRX16.tbFUNC, i - MB_EOGATE_FUNC_RX16)
            ElseIf (i >= MB_EOGATE_TYPE_RX16) And (i < MB_EOGATE_DB3_RX16) Then
                ' set EO Gate RX16 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX16.ReadValueFromCtrl(uctlEOGateRX16.tbTYPE, i - MB_EOGATE_TYPE_RX16)
            ElseIf (i >= MB_EOGATE_ID3_RX16) And (i < MB_EOGATE_ID2_RX16) Then
                ' set EO Gate RX16 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX16.ReadValueFromCtrl(uctlEOGateRX16.tbID3, i - MB_EOGATE_ID3_RX16)
            ElseIf (i >= MB_EOGATE_ID2_RX16) And (i < MB_EOGATE_ID1_RX16) Then
                ' set EO Gate RX16 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX16.ReadValueFromCtrl(uctlEOGateRX16.tbID2, i - MB_EOGATE_ID2_RX16)
            ElseIf (i >= MB_EOGATE_ID1_RX16) And (i < MB_EOGATE_ID0_RX16) Then
                ' set EO Gate RX16 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX16.ReadValueFromCtrl(uctlEOGateRX16.tbID1, i - MB_EOGATE_ID1_RX16)
            ElseIf (i >= MB_EOGATE_ID0_RX16) And (i < MB_EOGATE_RECEIVING_TIME_RX16) Then
                ' set EO Gate RX16 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX16.ReadValueFromCtrl(uctlEOGateRX16.tbID0, i - MB_EOGATE_ID0_RX16)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX16) Then
                ' set EO Gate RX16 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX16.ReadValueFromCtrl(uctlEOGateRX16.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX16)

            ElseIf (i >= MB_EOGATE_ORG_RX17) And (i < MB_EOGATE_FUNC_RX17) Then
                ' set EO Gate RX17 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX17.ReadValueFromCtrl(uctlEOGateRX17.tbORG, i - MB_EOGATE_ORG_RX17)
            ElseIf (i >= MB_EOGATE_FUNC_RX17) And (i < MB_EOGATE_TYPE_RX17) Then
                ' set EO Gate RX17 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX17.ReadValueFromCtrl(uctlEOGateRX17.tbFUNC, i - MB_EOGATE_FUNC_RX17)
            ElseIf (i >= MB_EOGATE_TYPE_RX17) And (i < MB_EOGATE_DB3_RX17) Then
                ' set EO Gate RX17 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX17.ReadValueFromCtrl(uctlEOGateRX17.tbTYPE, i - MB_EOGATE_TYPE_RX17)
            ElseIf (i >= MB_EOGATE_ID3_RX17) And (i < MB_EOGATE_ID2_RX17) Then
                ' set EO Gate RX17 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX17.ReadValueFromCtrl(uctlEOGateRX17.tbID3, i - MB_EOGATE_ID3_RX17)
            ElseIf (i >= MB_EOGATE_ID2_RX17) And (i < MB_EOGATE_ID1_RX17) Then
                ' set EO Gate RX17 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX17.ReadValueFromCtrl(uctlEOGateRX17.tbID2, i - MB_EOGATE_ID2_RX17)
            ElseIf (i >= MB_EOGATE_ID1_RX17) And (i < MB_EOGATE_ID0_RX17) Then
                ' set EO Gate RX17 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX17.ReadValueFromCtrl(uctlEOGateRX17.tbID1, i - MB_EOGATE_ID1_RX17)
            ElseIf (i >= MB_EOGATE_ID0_RX17) And (i < MB_EOGATE_RECEIVING_TIME_RX17) Then
                ' set EO Gate RX17 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX17.ReadValueFromCtrl(uctlEOGateRX17.tbID0, i - MB_EOGATE_ID0_RX17)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX17) Then
                ' set EO Gate RX17 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX17.ReadValueFromCtrl(uctlEOGateRX17.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX17)


            ElseIf (i >= MB_EOGATE_ORG_RX18) And (i < MB_EOGATE_FUNC_RX18) Then
                ' set EO Gate RX18 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX18.ReadValueFromCtrl(uctlEOGateRX18.tbORG, i - MB_EOGATE_ORG_RX18)
            ElseIf (i >= MB_EOGATE_FUNC_RX18) And (i < MB_EOGATE_TYPE_RX18) Then
                ' set EO Gate RX18 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX18.ReadValueFromCtrl(uctlEOGateRX18.tbFUNC, i - MB_EOGATE_FUNC_RX18)
            ElseIf (i >= MB_EOGATE_TYPE_RX18) And (i < MB_EOGATE_DB3_RX18) Then
                ' set EO Gate RX18 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX18.ReadValueFromCtrl(uctlEOGateRX18.tbTYPE, i - MB_EOGATE_TYPE_RX18)
            ElseIf (i >= MB_EOGATE_ID3_RX18) And (i < MB_EOGATE_ID2_RX18) Then
                ' set EO Gate RX18 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX18.ReadValueFromCtrl(uctlEOGateRX18.tbID3, i - MB_EOGATE_ID3_RX18)
            ElseIf (i >= MB_EOGATE_ID2_RX18) And (i < MB_EOGATE_ID1_RX18) Then
                ' set EO Gate RX18 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX18.ReadValueFromCtrl(uctlEOGateRX18.tbID2, i - MB_EOGATE_ID2_RX18)
            ElseIf (i >= MB_EOGATE_ID1_RX18) And (i < MB_EOGATE_ID0_RX18) Then
                ' set EO Gate RX18 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX18.ReadValueFromCtrl(uctlEOGateRX18.tbID1, i - MB_EOGATE_ID1_RX18)
            ElseIf (i >= MB_EOGATE_ID0_RX18) And (i < MB_EOGATE_RECEIVING_TIME_RX18) Then
                ' set EO Gate RX18 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX18.ReadValueFromCtrl(uctlEOGateRX18.tbID0, i - MB_EOGATE_ID0_RX18)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX18) Then
                ' set EO Gate RX18 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX18.ReadValueFromCtrl(uctlEOGateRX18.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX18)

            ElseIf (i >= MB_EOGATE_ORG_RX19) And (i < MB_EOGATE_FUNC_RX19) Then
                ' set EO Gate RX19 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX19.ReadValueFromCtrl(uctlEOGateRX19.tbORG, i - MB_EOGATE_ORG_RX19)
            ElseIf (i >= MB_EOGATE_FUNC_RX19) And (i < MB_EOGATE_TYPE_RX19) Then
                ' set EO Gate RX19 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX19.ReadValueFromCtrl(uctlEOGateRX19.tbFUNC, i - MB_EOGATE_FUNC_RX19)
            ElseIf (i >= MB_EOGATE_TYPE_RX19) And (i < MB_EOGATE_DB3_RX19) Then
                ' set EO Gate RX19 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX19.ReadValueFromCtrl(uctlEOGateRX19.tbTYPE, i - MB_EOGATE_TYPE_RX19)
            ElseIf (i >= MB_EOGATE_ID3_RX19) And (i < MB_EOGATE_ID2_RX19) Then
                ' set EO Gate RX19 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX19.ReadValueFromCtrl(uctlEOGateRX19.tbID3, i - MB_EOGATE_ID3_RX19)
            ElseIf (i >= MB_EOGATE_ID2_RX19) And (i < MB_EOGATE_ID1_RX19) Then
                ' set EO Gate RX19 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX19.ReadValueFromCtrl(uctlEOGateRX19.tbID2, i - MB_EOGATE_ID2_RX19)
            ElseIf (i >= MB_EOGATE_ID1_RX19) And (i < MB_EOGATE_ID0_RX19) Then
                ' set EO Gate RX19 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX19.ReadValueFromCtrl(uctlEOGateRX19.tbID1, i - MB_EOGATE_ID1_RX19)
            ElseIf (i >= MB_EOGATE_ID0_RX19) And (i < MB_EOGATE_RECEIVING_TIME_RX19) Then
                ' set EO Gate RX19 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX19.ReadValueFromCtrl(uctlEOGateRX19.tbID0, i - MB_EOGATE_ID0_RX19)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX19) Then
                ' set EO Gate RX19 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX19.ReadValueFromCtrl(uctlEOGateRX19.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX19)

            ElseIf (i >= MB_EOGATE_ORG_RX20) And (i < MB_EOGATE_FUNC_RX20) Then
                ' set EO Gate RX20 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX20.ReadValueFromCtrl(uctlEOGateRX20.tbORG, i - MB_EOGATE_ORG_RX20)
            ElseIf (i >= MB_EOGATE_FUNC_RX20) And (i < MB_EOGATE_TYPE_RX20) Then
                ' set EO Gate RX20 stored received data FUNC value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX20.ReadValueFromCtrl(uctlEOGateRX20.tbFUNC, i - MB_EOGATE_FUNC_RX20)
            ElseIf (i >= MB_EOGATE_TYPE_RX20) And (i < MB_EOGATE_DB3_RX20) Then
                ' set EO Gate RX20 stored received data TYPE value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX20.ReadValueFromCtrl(uctlEOGateRX20.tbTYPE, i - MB_EOGATE_TYPE_RX20)
            ElseIf (i >= MB_EOGATE_ID3_RX20) And (i < MB_EOGATE_ID2_RX20) Then
                ' set EO Gate RX20 stored received data ID3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX20.ReadValueFromCtrl(uctlEOGateRX20.tbID3, i - MB_EOGATE_ID3_RX20)
            ElseIf (i >= MB_EOGATE_ID2_RX20) And (i < MB_EOGATE_ID1_RX20) Then
                ' set EO Gate RX20 stored received data ID2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX20.ReadValueFromCtrl(uctlEOGateRX20.tbID2, i - MB_EOGATE_ID2_RX20)
            ElseIf (i >= MB_EOGATE_ID1_RX20) And (i < MB_EOGATE_ID0_RX20) Then
                ' set EO Gate RX20 stored received data ID1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX20.ReadValueFromCtrl(uctlEOGateRX20.tbID1, i - MB_EOGATE_ID1_RX20)
            ElseIf (i >= MB_EOGATE_ID0_RX20) And (i < MB_EOGATE_RECEIVING_TIME_RX20) Then
                ' set EO Gate RX20 stored received data ID0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX20.ReadValueFromCtrl(uctlEOGateRX20.tbID0, i - MB_EOGATE_ID0_RX20)
            ElseIf (i = MB_EOGATE_RESPONSE_CHANNEL_RX20) Then
                ' set EO Gate RX20 stored received data response channel value to EO gate ctrl
                result(i - startAddress) = uctlEOGateRX20.ReadValueFromCtrl(uctlEOGateRX20.cbResponseChannel, i - MB_EOGATE_RESPONSE_CHANNEL_RX20)

            ElseIf (i >= MB_EOGATE_ORG_TX1) And (i < MB_EOGATE_DB3_TX1) Then
                'set EO Gate TX1 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX1.ReadValueFromCtrl(uctlEOGateTX1.tbORG, i - MB_EOGATE_ORG_TX1)
            ElseIf (i >= MB_EOGATE_DB3_TX1) And (i < MB_EOGATE_DB2_TX1) Then
                'set EO Gate TX1 stored received data DB3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX1.ReadValueFromCtrl(uctlEOGateTX1.tbDB3, i - MB_EOGATE_DB3_TX1)
            ElseIf (i >= MB_EOGATE_DB2_TX1) And (i < MB_EOGATE_DB1_TX1) Then
                'set EO Gate TX1 stored received data DB2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX1.ReadValueFromCtrl(uctlEOGateTX1.tbDB2, i - MB_EOGATE_DB2_TX1)
            ElseIf (i >= MB_EOGATE_DB1_TX1) And (i < MB_EOGATE_DB0_TX1) Then
                'set EO Gate TX1 stored received data DB1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX1.ReadValueFromCtrl(uctlEOGateTX1.tbDB1, i - MB_EOGATE_DB1_TX1)
            ElseIf (i >= MB_EOGATE_DB0_TX1) And (i < MB_EOGATE_STATUS_TX1) Then
                'set EO Gate TX1 stored received data DB0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX1.ReadValueFromCtrl(uctlEOGateTX1.tbDB0, i - MB_EOGATE_DB0_TX1)
            ElseIf (i >= MB_EOGATE_STATUS_TX1) And (i < MB_EOGATE_SEND_TX1) Then
                'set EO Gate TX1 stored received data STATUS value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX1.ReadValueFromCtrl(uctlEOGateTX1.tbSTATUS, i - MB_EOGATE_STATUS_TX1)
            ElseIf (i >= MB_EOGATE_SEND_TX1) And (i < MB_EOGATE_ORG_TX2) Then
                'set EO Gate TX1 stored received data SEND value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX1.ReadValueFromCtrl(uctlEOGateTX1.chkbSend, i - MB_EOGATE_SEND_TX1)


            ElseIf (i >= MB_EOGATE_ORG_TX2) And (i < MB_EOGATE_DB3_TX2) Then
                'set EO Gate TX2 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX2.ReadValueFromCtrl(uctlEOGateTX2.tbORG, i - MB_EOGATE_ORG_TX2)
            ElseIf (i >= MB_EOGATE_DB3_TX2) And (i < MB_EOGATE_DB2_TX2) Then
                'set EO Gate TX2 stored received data DB3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX2.ReadValueFromCtrl(uctlEOGateTX2.tbDB3, i - MB_EOGATE_DB3_TX2)
            ElseIf (i >= MB_EOGATE_DB2_TX2) And (i < MB_EOGATE_DB1_TX2) Then
                'set EO Gate TX2 stored received data DB2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX2.ReadValueFromCtrl(uctlEOGateTX2.tbDB2, i - MB_EOGATE_DB2_TX2)
            ElseIf (i >= MB_EOGATE_DB1_TX2) And (i < MB_EOGATE_DB0_TX2) Then
                'set EO Gate TX2 stored received data DB1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX2.ReadValueFromCtrl(uctlEOGateTX2.tbDB1, i - MB_EOGATE_DB1_TX2)
            ElseIf (i >= MB_EOGATE_DB0_TX2) And (i < MB_EOGATE_STATUS_TX2) Then
                'set EO Gate TX2 stored received data DB0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX2.ReadValueFromCtrl(uctlEOGateTX2.tbDB0, i - MB_EOGATE_DB0_TX2)
            ElseIf (i >= MB_EOGATE_STATUS_TX2) And (i < MB_EOGATE_SEND_TX2) Then
                'set EO Gate TX2 stored received data STATUS value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX2.ReadValueFromCtrl(uctlEOGateTX2.tbSTATUS, i - MB_EOGATE_STATUS_TX2)
            ElseIf (i >= MB_EOGATE_SEND_TX2) And (i < MB_EOGATE_ORG_TX3) Then
                'set EO Gate TX2 stored received data SEND value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX2.ReadValueFromCtrl(uctlEOGateTX2.chkbSend, i - MB_EOGATE_SEND_TX2)

            ElseIf (i >= MB_EOGATE_ORG_TX3) And (i < MB_EOGATE_DB3_TX3) Then
                'set EO Gate TX3 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX3.ReadValueFromCtrl(uctlEOGateTX3.tbORG, i - MB_EOGATE_ORG_TX3)
            ElseIf (i >= MB_EOGATE_DB3_TX3) And (i < MB_EOGATE_DB2_TX3) Then
                'set EO Gate TX3 stored received data DB3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX3.ReadValueFromCtrl(uctlEOGateTX3.tbDB3, i - MB_EOGATE_DB3_TX3)
            ElseIf (i >= MB_EOGATE_DB2_TX3) And (i < MB_EOGATE_DB1_TX3) Then
                'set EO Gate TX3 stored received data DB2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX3.ReadValueFromCtrl(uctlEOGateTX3.tbDB2, i - MB_EOGATE_DB2_TX3)
            ElseIf (i >= MB_EOGATE_DB1_TX3) And (i < MB_EOGATE_DB0_TX3) Then
                'set EO Gate TX3 stored received data DB1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX3.ReadValueFromCtrl(uctlEOGateTX3.tbDB1, i - MB_EOGATE_DB1_TX3)
            ElseIf (i >= MB_EOGATE_DB0_TX3) And (i < MB_EOGATE_STATUS_TX3) Then
                'set EO Gate TX3 stored received data DB0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX3.ReadValueFromCtrl(uctlEOGateTX3.tbDB0, i - MB_EOGATE_DB0_TX3)
            ElseIf (i >= MB_EOGATE_STATUS_TX3) And (i < MB_EOGATE_SEND_TX3) Then
                'set EO Gate TX3 stored received data STATUS value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX3.ReadValueFromCtrl(uctlEOGateTX3.tbSTATUS, i - MB_EOGATE_STATUS_TX3)
            ElseIf (i >= MB_EOGATE_SEND_TX3) And (i < MB_EOGATE_ORG_TX4) Then
                'set EO Gate TX3 stored received data SEND value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX3.ReadValueFromCtrl(uctlEOGateTX3.chkbSend, i - MB_EOGATE_SEND_TX3)

            ElseIf (i >= MB_EOGATE_ORG_TX4) And (i < MB_EOGATE_DB3_TX4) Then
                'set EO Gate TX4 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX4.ReadValueFromCtrl(uctlEOGateTX4.tbORG, i - MB_EOGATE_ORG_TX4)
            ElseIf (i >= MB_EOGATE_DB3_TX4) And (i < MB_EOGATE_DB2_TX4) Then
                'set EO Gate TX4 stored received data DB3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX4.ReadValueFromCtrl(uctlEOGateTX4.tbDB3, i - MB_EOGATE_DB3_TX4)
            ElseIf (i >= MB_EOGATE_DB2_TX4) And (i < MB_EOGATE_DB1_TX4) Then
                'set EO Gate TX4 stored received data DB2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX4.ReadValueFromCtrl(uctlEOGateTX4.tbDB2, i - MB_EOGATE_DB2_TX4)
            ElseIf (i >= MB_EOGATE_DB1_TX4) And (i < MB_EOGATE_DB0_TX4) Then
                'set EO Gate TX4 stored received data DB1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX4.ReadValueFromCtrl(uctlEOGateTX4.tbDB1, i - MB_EOGATE_DB1_TX4)
            ElseIf (i >= MB_EOGATE_DB0_TX4) And (i < MB_EOGATE_STATUS_TX4) Then
                'set EO Gate TX4 stored received data DB0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX4.ReadValueFromCtrl(uctlEOGateTX4.tbDB0, i - MB_EOGATE_DB0_TX4)
            ElseIf (i >= MB_EOGATE_STATUS_TX4) And (i < MB_EOGATE_SEND_TX4) Then
                'set EO Gate TX4 stored received data STATUS value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX4.ReadValueFromCtrl(uctlEOGateTX4.tbSTATUS, i - MB_EOGATE_STATUS_TX4)
            ElseIf (i >= MB_EOGATE_SEND_TX4) And (i < MB_EOGATE_ORG_TX5) Then
                'set EO Gate TX4 stored received data SEND value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX4.ReadValueFromCtrl(uctlEOGateTX4.chkbSend, i - MB_EOGATE_SEND_TX4)

            ElseIf (i >= MB_EOGATE_ORG_TX5) And (i < MB_EOGATE_DB3_TX5) Then
                'set EO Gate TX5 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX5.ReadValueFromCtrl(uctlEOGateTX5.tbORG, i - MB_EOGATE_ORG_TX5)
            ElseIf (i >= MB_EOGATE_DB3_TX5) And (i < MB_EOGATE_DB2_TX5) Then
                'set EO Gate TX5 stored received data DB3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX5.ReadValueFromCtrl(uctlEOGateTX5.tbDB3, i - MB_EOGATE_DB3_TX5)
            ElseIf (i >= MB_EOGATE_DB2_TX5) And (i < MB_EOGATE_DB1_TX5) Then
                'set EO Gate TX5 stored received data DB2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX5.ReadValueFromCtrl(uctlEOGateTX5.tbDB2, i - MB_EOGATE_DB2_TX5)
            ElseIf (i >= MB_EOGATE_DB1_TX5) And (i < MB_EOGATE_DB0_TX5) Then
                'set EO Gate TX5 stored received data DB1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX5.ReadValueFromCtrl(uctlEOGateTX5.tbDB1, i - MB_EOGATE_DB1_TX5)
            ElseIf (i >= MB_EOGATE_DB0_TX5) And (i < MB_EOGATE_STATUS_TX5) Then
                'set EO Gate TX5 stored received data DB0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX5.ReadValueFromCtrl(uctlEOGateTX5.tbDB0, i - MB_EOGATE_DB0_TX5)
            ElseIf (i >= MB_EOGATE_STATUS_TX5) And (i < MB_EOGATE_SEND_TX5) Then
                'set EO Gate TX5 stored received data STATUS value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX5.ReadValueFromCtrl(uctlEOGateTX5.tbSTATUS, i - MB_EOGATE_STATUS_TX5)
            ElseIf (i >= MB_EOGATE_SEND_TX5) And (i < MB_EOGATE_ORG_TX6) Then
                'set EO Gate TX5 stored received data SEND value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX5.ReadValueFromCtrl(uctlEOGateTX5.chkbSend, i - MB_EOGATE_SEND_TX5)

            ElseIf (i >= MB_EOGATE_ORG_TX6) And (i < MB_EOGATE_DB3_TX6) Then
                'set EO Gate TX6 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX6.ReadValueFromCtrl(uctlEOGateTX6.tbORG, i - MB_EOGATE_ORG_TX6)
            ElseIf (i >= MB_EOGATE_DB3_TX6) And (i < MB_EOGATE_DB2_TX6) Then
                'set EO Gate TX6 stored received data DB3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX6.ReadValueFromCtrl(uctlEOGateTX6.tbDB3, i - MB_EOGATE_DB3_TX6)
            ElseIf (i >= MB_EOGATE_DB2_TX6) And (i < MB_EOGATE_DB1_TX6) Then
                'set EO Gate TX6 stored received data DB2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX6.ReadValueFromCtrl(uctlEOGateTX6.tbDB2, i - MB_EOGATE_DB2_TX6)
            ElseIf (i >= MB_EOGATE_DB1_TX6) And (i < MB_EOGATE_DB0_TX6) Then
                'set EO Gate TX6 stored received data DB1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX6.ReadValueFromCtrl(uctlEOGateTX6.tbDB1, i - MB_EOGATE_DB1_TX6)
            ElseIf (i >= MB_EOGATE_DB0_TX6) And (i < MB_EOGATE_STATUS_TX6) Then
                'set EO Gate TX6 stored received data DB0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX6.ReadValueFromCtrl(uctlEOGateTX6.tbDB0, i - MB_EOGATE_DB0_TX6)
            ElseIf (i >= MB_EOGATE_STATUS_TX6) And (i < MB_EOGATE_SEND_TX6) Then
                'set EO Gate TX6 stored received data STATUS value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX6.ReadValueFromCtrl(uctlEOGateTX6.tbSTATUS, i - MB_EOGATE_STATUS_TX6)
            ElseIf (i >= MB_EOGATE_SEND_TX6) And (i < MB_EOGATE_ORG_TX7) Then
                'set EO Gate TX6 stored received data SEND value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX6.ReadValueFromCtrl(uctlEOGateTX6.chkbSend, i - MB_EOGATE_SEND_TX6)

            ElseIf (i >= MB_EOGATE_ORG_TX7) And (i < MB_EOGATE_DB3_TX7) Then
                'set EO Gate TX7 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX7.ReadValueFromCtrl(uctlEOGateTX7.tbORG, i - MB_EOGATE_ORG_TX7)
            ElseIf (i >= MB_EOGATE_DB3_TX7) And (i < MB_EOGATE_DB2_TX7) Then
                'set EO Gate TX7 stored received data DB3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX7.ReadValueFromCtrl(uctlEOGateTX7.tbDB3, i - MB_EOGATE_DB3_TX7)
            ElseIf (i >= MB_EOGATE_DB2_TX7) And (i < MB_EOGATE_DB1_TX7) Then
                'set EO Gate TX7 stored received data DB2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX7.ReadValueFromCtrl(uctlEOGateTX7.tbDB2, i - MB_EOGATE_DB2_TX7)
            ElseIf (i >= MB_EOGATE_DB1_TX7) And (i < MB_EOGATE_DB0_TX7) Then
                'set EO Gate TX7 stored received data DB1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX7.ReadValueFromCtrl(uctlEOGateTX7.tbDB1, i - MB_EOGATE_DB1_TX7)
            ElseIf (i >= MB_EOGATE_DB0_TX7) And (i < MB_EOGATE_STATUS_TX7) Then
                'set EO Gate TX7 stored received data DB0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX7.ReadValueFromCtrl(uctlEOGateTX7.tbDB0, i - MB_EOGATE_DB0_TX7)
            ElseIf (i >= MB_EOGATE_STATUS_TX7) And (i < MB_EOGATE_SEND_TX7) Then
                'set EO Gate TX7 stored received data STATUS value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX7.ReadValueFromCtrl(uctlEOGateTX7.tbSTATUS, i - MB_EOGATE_STATUS_TX7)
            ElseIf (i >= MB_EOGATE_SEND_TX7) And (i < MB_EOGATE_ORG_TX8) Then
                'set EO Gate TX7 stored received data SEND value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX7.ReadValueFromCtrl(uctlEOGateTX7.chkbSend, i - MB_EOGATE_SEND_TX7)

            ElseIf (i >= MB_EOGATE_ORG_TX8) And (i < MB_EOGATE_DB3_TX8) Then
                'set EO Gate TX8 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX8.ReadValueFromCtrl(uctlEOGateTX8.tbORG, i - MB_EOGATE_ORG_TX8)
            ElseIf (i >= MB_EOGATE_DB3_TX8) And (i < MB_EOGATE_DB2_TX8) Then
                'set EO Gate TX8 stored received data DB3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX8.ReadValueFromCtrl(uctlEOGateTX8.tbDB3, i - MB_EOGATE_DB3_TX8)
            ElseIf (i >= MB_EOGATE_DB2_TX8) And (i < MB_EOGATE_DB1_TX8) Then
                'set EO Gate TX8 stored received data DB2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX8.ReadValueFromCtrl(uctlEOGateTX8.tbDB2, i - MB_EOGATE_DB2_TX8)
            ElseIf (i >= MB_EOGATE_DB1_TX8) And (i < MB_EOGATE_DB0_TX8) Then
                'set EO Gate TX8 stored received data DB1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX8.ReadValueFromCtrl(uctlEOGateTX8.tbDB1, i - MB_EOGATE_DB1_TX8)
            ElseIf (i >= MB_EOGATE_DB0_TX8) And (i < MB_EOGATE_STATUS_TX8) Then
                'set EO Gate TX8 stored received data DB0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX8.ReadValueFromCtrl(uctlEOGateTX8.tbDB0, i - MB_EOGATE_DB0_TX8)
            ElseIf (i >= MB_EOGATE_STATUS_TX8) And (i < MB_EOGATE_SEND_TX8) Then
                'set EO Gate TX8 stored received data STATUS value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX8.ReadValueFromCtrl(uctlEOGateTX8.tbSTATUS, i - MB_EOGATE_STATUS_TX8)
            ElseIf (i >= MB_EOGATE_SEND_TX8) And (i < MB_EOGATE_ORG_TX9) Then
                'set EO Gate TX8 stored received data SEND value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX8.ReadValueFromCtrl(uctlEOGateTX8.chkbSend, i - MB_EOGATE_SEND_TX8)

            ElseIf (i >= MB_EOGATE_ORG_TX9) And (i < MB_EOGATE_DB3_TX9) Then
                'set EO Gate TX9 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX9.ReadValueFromCtrl(uctlEOGateTX9.tbORG, i - MB_EOGATE_ORG_TX9)
            ElseIf (i >= MB_EOGATE_DB3_TX9) And (i < MB_EOGATE_DB2_TX9) Then
                'set EO Gate TX9 stored received data DB3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX9.ReadValueFromCtrl(uctlEOGateTX9.tbDB3, i - MB_EOGATE_DB3_TX9)
            ElseIf (i >= MB_EOGATE_DB2_TX9) And (i < MB_EOGATE_DB1_TX9) Then
                'set EO Gate TX9 stored received data DB2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX9.ReadValueFromCtrl(uctlEOGateTX9.tbDB2, i - MB_EOGATE_DB2_TX9)
            ElseIf (i >= MB_EOGATE_DB1_TX9) And (i < MB_EOGATE_DB0_TX9) Then
                'set EO Gate TX9 stored received data DB1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX9.ReadValueFromCtrl(uctlEOGateTX9.tbDB1, i - MB_EOGATE_DB1_TX9)
            ElseIf (i >= MB_EOGATE_DB0_TX9) And (i < MB_EOGATE_STATUS_TX9) Then
                'set EO Gate TX9 stored received data DB0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX9.ReadValueFromCtrl(uctlEOGateTX9.tbDB0, i - MB_EOGATE_DB0_TX9)
            ElseIf (i >= MB_EOGATE_STATUS_TX9) And (i < MB_EOGATE_SEND_TX9) Then
                'set EO Gate TX9 stored received data STATUS value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX9.ReadValueFromCtrl(uctlEOGateTX9.tbSTATUS, i - MB_EOGATE_STATUS_TX9)
            ElseIf (i >= MB_EOGATE_SEND_TX9) And (i < MB_EOGATE_ORG_TX10) Then
                'set EO Gate TX9 stored received data SEND value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX9.ReadValueFromCtrl(uctlEOGateTX9.chkbSend, i - MB_EOGATE_SEND_TX9)

            ElseIf (i >= MB_EOGATE_ORG_TX10) And (i < MB_EOGATE_DB3_TX10) Then
                'set EO Gate TX10 stored received data ORG value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX10.ReadValueFromCtrl(uctlEOGateTX10.tbORG, i - MB_EOGATE_ORG_TX10)
            ElseIf (i >= MB_EOGATE_DB3_TX10) And (i < MB_EOGATE_DB2_TX10) Then
                'set EO Gate TX10 stored received data DB3 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX10.ReadValueFromCtrl(uctlEOGateTX10.tbDB3, i - MB_EOGATE_DB3_TX10)
            ElseIf (i >= MB_EOGATE_DB2_TX10) And (i < MB_EOGATE_DB1_TX10) Then
                'set EO Gate TX10 stored received data DB2 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX10.ReadValueFromCtrl(uctlEOGateTX10.tbDB2, i - MB_EOGATE_DB2_TX10)
            ElseIf (i >= MB_EOGATE_DB1_TX10) And (i < MB_EOGATE_DB0_TX10) Then
                'set EO Gate TX10 stored received data DB1 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX10.ReadValueFromCtrl(uctlEOGateTX10.tbDB1, i - MB_EOGATE_DB1_TX10)
            ElseIf (i >= MB_EOGATE_DB0_TX10) And (i < MB_EOGATE_STATUS_TX10) Then
                'set EO Gate TX10 stored received data DB0 value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX10.ReadValueFromCtrl(uctlEOGateTX10.tbDB0, i - MB_EOGATE_DB0_TX10)
            ElseIf (i >= MB_EOGATE_STATUS_TX10) And (i < MB_EOGATE_SEND_TX10) Then
                'set EO Gate TX10 stored received data STATUS value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX10.ReadValueFromCtrl(uctlEOGateTX10.tbSTATUS, i - MB_EOGATE_STATUS_TX10)
            ElseIf ((i >= MB_EOGATE_SEND_TX10) And (i < MB_END_EOGATE_RX)) Then
                'set EO Gate TX10 stored received data SEND value to EO gate ctrl
                result(i - startAddress) = uctlEOGateTX10.ReadValueFromCtrl(uctlEOGateTX10.chkbSend, i - MB_EOGATE_SEND_TX10)

            End If

        Next
        ' result always holds numRegisters entries in address order from startAddress. The values
        ' are read from the on-screen panels at the moment this method runs. Nothing here catches
        ' exceptions, so if ReadValueFromCtrl fails the whole read is abandoned and no partial
        ' array is returned.
        Return result
    End Function
#End Region
End Class 'ModBusDevDesc
