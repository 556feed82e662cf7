' Converts each button's 16-bit register value into the state of its screen controls and back
' again. WriteValueToCtrl branches on the control's runtime type name. A named combo box gets its
' paired numeric up-down set from calculateChannel and its own index from a helper, while a
' TextBox only hands the value to interpreteButton. ReadValueFromCtrl reverses this by adding a
' helper's setting to the numeric value times 256. Both methods overwrite the shared old* fields
' with the control state they have just written or read, so those fields always hold the last
' exchanged baseline for each button.
Option Strict On
Imports System.Runtime.InteropServices

Partial Public Class uctlButtons
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Returns True on every path that does not throw, even when the control type or name matches
    ''' no branch. Callers therefore cannot use the result to tell whether anything was written. The
    ''' value arrives unsplit: the named branches hand it whole to calculateChannel and to an index
    ''' helper, and the TextBox branch hands it whole to interpreteButton.
    ''' </summary>
    Public Function WriteValueToCtrl(ByVal ctrl As System.Windows.Forms.Control, ByVal value As UShort) As Boolean
        Dim Cname As String = Nothing
        Dim CBset As ComboBox

        ' TypeName gives the exact runtime class name, so only a control whose class is exactly
        ' ComboBox or TextBox is handled. An instance of a class derived from either has a
        ' different name and falls through with no change.
        Cname = TypeName(ctrl)
        Select Case Cname
            Case "ComboBox"
                CBset = CType(ctrl, ComboBox)
                ' Every named branch keeps the same order. It sets the numeric up-down first, then
                ' computes the combo index while passing that same numeric up-down, then records
                ' both into old* fields and sets both fore colours to black. With the numeric
                ' assignment first, the index helper is handed a control that already shows the
                ' new channel. Setting NumericUpDown.Value outside Minimum..Maximum, or
                ' SelectedIndex outside -1..Items.Count-1, throws ArgumentOutOfRangeException, so
                ' helper results must fit the ranges the controls allow.
                Select Case ctrl.Name()
                ' cbClip is paired with nudClip and uses calculateButtonIndex, like cbButton8
                ' onward, rather than the menu variant used for cbButton1 and cbButton4 to
                ' cbButton7.
                Case "cbClip"
                    nudClip.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudClip)
                    ' The old* fields are read back from the controls after assignment, so they
                    ' hold what the controls actually accepted. CInt converts the Decimal Value
                    ' and rounds any fraction to even.
                    oldNudClip = CInt(nudClip.Value)
                    ' Both controls of the pair get their fore colour reset to black each time a
                    ' value is written into them here.
                    nudClip.ForeColor = Color.Black
                    oldClip = CBset.SelectedIndex
                    cbClip.ForeColor = Color.Black
                ' cbButton1 and cbButton4 through cbButton7 take their index from
                ' calculateMenuIndex. ReadValueFromCtrl uses calculateMenuSetting for the same
                ' names, so these five controls go through the menu pair of helpers in both
                ' directions.
                Case "cbButton1"
                    nudButton1.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateMenuIndex(value, nudButton1)
                    oldNudButton1 = CInt(nudButton1.Value)
                    nudButton1.ForeColor = Color.Black
                    oldButton1 = CBset.SelectedIndex
                    cbButton1.ForeColor = Color.Black
                Case "cbButton4"
                    nudButton4.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateMenuIndex(value, nudButton4)
                    oldNudButton4 = CInt(nudButton4.Value)
                    nudButton4.ForeColor = Color.Black
                    oldButton4 = CBset.SelectedIndex
                    cbButton4.ForeColor = Color.Black
                Case "cbButton5"
                    nudButton5.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateMenuIndex(value, nudButton5)
                    oldNudButton5 = CInt(nudButton5.Value)
                    nudButton5.ForeColor = Color.Black
                    oldButton5 = CBset.SelectedIndex
                    cbButton5.ForeColor = Color.Black
                Case "cbButton6"
                    nudButton6.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateMenuIndex(value, nudButton6)
                    oldNudButton6 = CInt(nudButton6.Value)
                    nudButton6.ForeColor = Color.Black
                    oldButton6 = CBset.SelectedIndex
                    cbButton6.ForeColor = Color.Black
                Case "cbButton7"
                    nudButton7.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateMenuIndex(value, nudButton7)
                    oldNudButton7 = CInt(nudButton7.Value)
                    nudButton7.ForeColor = Color.Black
                    oldButton7 = CBset.SelectedIndex
                    cbButton7.ForeColor = Color.Black
                ' From cbButton8 through cbButton31 every branch uses calculateButtonIndex and
                ' differs only in the control and field names. A new button needs its own Case
                ' here and in ReadValueFromCtrl, with its own numeric up-down and old* fields;
                ' otherwise it falls into Case Else in both methods.
                Case "cbButton8"
                    nudButton8.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton8)
                    oldNudButton8 = CInt(nudButton8.Value)
                    nudButton8.ForeColor = Color.Black
                    oldButton8 = CBset.SelectedIndex
                    cbButton8.ForeColor = Color.Black
                Case "cbButton9"
                    nudButton9.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton9)
                    oldNudButton9 = CInt(nudButton9.Value)
                    nudButton9.ForeColor = Color.Black
                    oldButton9 = CBset.SelectedIndex
                    cbButton9.ForeColor = Color.Black
                Case "cbButton10"
                    nudButton10.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton10)
                    oldNudButton10 = CInt(nudButton10.Value)
                    nudButton10.ForeColor = Color.Black
                    oldButton10 = CBset.SelectedIndex
                    cbButton10.ForeColor = Color.Black
                Case "cbButton11"
                    nudButton11.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton11)
                    oldNudButton11 = CInt(nudButton11.Value)
                    nudButton11.ForeColor = Color.Black
                    oldButton11 = CBset.SelectedIndex
                    cbButton11.ForeColor = Color.Black
                Case "cbButton12"
                    nudButton12.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton12)
                    oldNudButton12 = CInt(nudButton12.Value)
                    nudButton12.ForeColor = Color.Black
                    oldButton12 = CBset.SelectedIndex
                    cbButton12.ForeColor = Color.Black
                Case "cbButton13"
                    nudButton13.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton13)
                    oldNudButton13 = CInt(nudButton13.Value)
                    nudButton13.ForeColor = Color.Black
                    oldButton13 = CBset.SelectedIndex
                    cbButton13.ForeColor = Color.Black
                Case "cbButton14"
                    nudButton14.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton14)
                    oldNudButton14 = CInt(nudButton14.Value)
                    nudButton14.ForeColor = Color.Black
                    oldButton14 = CBset.SelectedIndex
                    cbButton14.ForeColor = Color.Black
                Case "cbButton15"
                    nudButton15.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton15)
                    oldNudButton15 = CInt(nudButton15.Value)
                    nudButton15.ForeColor = Color.Black
                    oldButton15 = CBset.SelectedIndex
                    cbButton15.ForeColor = Color.Black
                Case "cbButton16"
                    nudButton16.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton16)
                    oldNudButton16 = CInt(nudButton16.Value)
                    nudButton16.ForeColor = Color.Black
                    oldButton16 = CBset.SelectedIndex
                    cbButton16.ForeColor = Color.Black
                Case "cbButton17"
                    nudButton17.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton17)
                    oldNudButton17 = CInt(nudButton17.Value)
                    nudButton17.ForeColor = Color.Black
                    oldButton17 = CBset.SelectedIndex
                    cbButton17.ForeColor = Color.Black
                Case "cbButton18"
                    nudButton18.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton18)
                    oldNudButton18 = CInt(nudButton18.Value)
                    nudButton18.ForeColor = Color.Black
                    oldButton18 = CBset.SelectedIndex
                    cbButton18.ForeColor = Color.Black
                Case "cbButton19"
                    nudButton19.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton19)
                    oldNudButton19 = CInt(nudButton19.Value)
                    nudButton19.ForeColor = Color.Black
                    oldButton19 = CBset.SelectedIndex
                    cbButton19.ForeColor = Color.Black
                Case "cbButton20"
                    nudButton20.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton20)
                    oldNudButton20 = CInt(nudButton20.Value)
                    nudButton20.ForeColor = Color.Black
                    oldButton20 = CBset.SelectedIndex
                    cbButton20.ForeColor = Color.Black
                Case "cbButton21"
                    nudButton21.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton21)
                    oldNudButton21 = CInt(nudButton21.Value)
                    nudButton21.ForeColor = Color.Black
                    oldButton21 = CBset.SelectedIndex
                    cbButton21.ForeColor = Color.Black
                Case "cbButton22"
                    nudButton22.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton22)
                    oldNudButton22 = CInt(nudButton22.Value)
                    nudButton22.ForeColor = Color.Black
                    oldButton22 = CBset.SelectedIndex
                    cbButton22.ForeColor = Color.Black
                Case "cbButton23"
                    nudButton23.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton23)
                    oldNudButton23 = CInt(nudButton23.Value)
                    nudButton23.ForeColor = Color.Black
                    oldButton23 = CBset.SelectedIndex
                    cbButton23.ForeColor = Color.Black
                Case "cbButton24"
                    nudButton24.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton24)
                    oldNudButton24 = CInt(nudButton24.Value)
                    nudButton24.ForeColor = Color.Black
                    oldButton24 = CBset.SelectedIndex
                    cbButton24.ForeColor = Color.Black
                Case "cbButton25"
                    nudButton25.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton25)
                    oldNudButton25 = CInt(nudButton25.Value)
                    nudButton25.ForeColor = Color.Black
                    oldButton25 = CBset.SelectedIndex
                    cbButton25.ForeColor = Color.Black
                Case "cbButton26"
                    nudButton26.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton26)
                    oldNudButton26 = CInt(nudButton26.Value)
                    nudButton26.ForeColor = Color.Black
                    oldButton26 = CBset.SelectedIndex
                    cbButton26.ForeColor = Color.Black
                Case "cbButton27"
                    nudButton27.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton27)
                    oldNudButton27 = CInt(nudButton27.Value)
                    nudButton27.ForeColor = Color.Black
                    oldButton27 = CBset.SelectedIndex
                    cbButton27.ForeColor = Color.Black
                Case "cbButton28"
                    nudButton28.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton28)
                    oldNudButton28 = CInt(nudButton28.Value)
                    nudButton28.ForeColor = Color.Black
                    oldButton28 = CBset.SelectedIndex
                    cbButton28.ForeColor = Color.Black
                Case "cbButton29"
                    nudButton29.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton29)
                    oldNudButton29 = CInt(nudButton29.Value)
                    nudButton29.ForeColor = Color.Black
                    oldButton29 = CBset.SelectedIndex
                    cbButton29.ForeColor = Color.Black
                Case "cbButton30"
                    nudButton30.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton30)
                    oldNudButton30 = CInt(nudButton30.Value)
                    nudButton30.ForeColor = Color.Black
                    oldButton30 = CBset.SelectedIndex
                    cbButton30.ForeColor = Color.Black
                Case "cbButton31"
                    nudButton31.Value = calculateChannel(value)
                    CBset.SelectedIndex = calculateButtonIndex(value, nudButton31)
                    oldNudButton31 = CInt(nudButton31.Value)
                    nudButton31.ForeColor = Color.Black
                    oldButton31 = CBset.SelectedIndex
                    cbButton31.ForeColor = Color.Black
                ' Any other combo box is treated as a plain list with no channel, and the value
                ' itself is the index. With 4 items, value 2 selects index 2, while value 4 or
                ' more selects index 0 and shows a message box. Because value is a UShort it is
                ' never negative, so only the upper bound is checked.
                Case Else
                    If value >= CBset.Items.Count Then
                        CBset.SelectedIndex = 0
                        MsgBox("ComboBox Tasten IN")
                    Else
                        ' The UShort widens implicitly to Integer, which Option Strict On allows.
                        CBset.SelectedIndex = value
                    End If
                End Select
            Case "TextBox"
                ' Only the value is passed on, not ctrl, so interpreteButton is not told which
                ' text box triggered the call.
                interpreteButton(value)
        End Select

        Return True
    End Function

    ''' <summary>
    ''' Packs the state of the given combo box and its paired numeric up-down into one UShort. As a
    ''' side effect it overwrites that button's old* fields with the current state, so reading also
    ''' moves the baseline that WriteValueToCtrl last set. Controls whose type name is not ComboBox
    ''' return 0.
    ''' </summary>
    Public Function ReadValueFromCtrl(ByVal ctrl As System.Windows.Forms.Control) As UShort
        Dim Cname As String = Nothing
        Dim item As String
        Dim CBset As ComboBox

        item = Nothing
        Cname = TypeName(ctrl)
        Select Case Cname
            Case "ComboBox"
                CBset = CType(ctrl, ComboBox)
                ' Each named branch returns setting + channel * 256. Here setting is
                ' calculateButtonSetting or calculateMenuSetting applied to SelectedIndex, and
                ' channel is the numeric up-down Value. For example, a setting of 5 with channel 3
                ' gives 5 + 768 = 773. The sum is a Decimal, and CUShort rounds it and throws
                ' OverflowException if it lies outside 0..65535, as with a channel of 256 or more.
                Select Case ctrl.Name
                    Case "cbClip"
                        ' The old* fields are captured before the return, so they match exactly
                        ' the state that was packed into the result.
                        oldNudClip = CInt(nudClip.Value)
                        oldClip = CBset.SelectedIndex
                        ' cbClip uses calculateButtonSetting here, matching calculateButtonIndex
                        ' on the writing side.
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudClip.Value * 256))
                    Case "cbButton1"
                        oldNudButton1 = CInt(nudButton1.Value)
                        oldButton1 = CBset.SelectedIndex
                        ' cbButton1 and cbButton4 to cbButton7 use calculateMenuSetting, mirroring
                        ' calculateMenuIndex in WriteValueToCtrl. Every name from cbButton8 on
                        ' uses calculateButtonSetting.
                        Return CUShort(calculateMenuSetting(CBset.SelectedIndex) + (nudButton1.Value * 256))
                    Case "cbButton4"
                        oldNudButton4 = CInt(nudButton4.Value)
                        oldButton4 = CBset.SelectedIndex
                        Return CUShort(calculateMenuSetting(CBset.SelectedIndex) + (nudButton4.Value * 256))
                    Case "cbButton5"
                        oldNudButton5 = CInt(nudButton5.Value)
                        oldButton5 = CBset.SelectedIndex
                        Return CUShort(calculateMenuSetting(CBset.SelectedIndex) + (nudButton5.Value * 256))
                    Case "cbButton6"
                        oldNudButton6 = CInt(nudButton6.Value)
                        oldButton6 = CBset.SelectedIndex
                        Return CUShort(calculateMenuSetting(CBset.SelectedIndex) + (nudButton6.Value * 256))
                    Case "cbButton7"
                        oldNudButton7 = CInt(nudButton7.Value)
                        oldButton7 = CBset.SelectedIndex
                        Return CUShort(calculateMenuSetting(CBset.SelectedIndex) + (nudButton7.Value * 256))
                    Case "cbButton8"
                        oldNudButton8 = CInt(nudButton8.Value)
                        oldButton8 = CBset.SelectedIndex
                        ' Branches from cbButton8 through cbButton31 are identical apart from
                        ' names; a change to the packing formula must be repeated in each of them
                        ' and in cbClip.
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton8.Value * 256))
                    Case "cbButton9"
                        oldNudButton9 = CInt(nudButton9.Value)
                        oldButton9 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton9.Value * 256))
                    Case "cbButton10"
                        oldNudButton10 = CInt(nudButton10.Value)
                        oldButton10 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton10.Value * 256))
                    Case "cbButton11"
                        oldNudButton11 = CInt(nudButton11.Value)
                        oldButton11 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton11.Value * 256))
                    Case "cbButton12"
                        oldNudButton12 = CInt(nudButton12.Value)
                        oldButton12 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton12.Value * 256))
                    Case "cbButton13"
                        oldNudButton13 = CInt(nudButton13.Value)
                        oldButton13 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton13.Value * 256))
                    Case "cbButton14"
                        oldNudButton14 = CInt(nudButton14.Value)
                        oldButton14 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton14.Value * 256))
                    Case "cbButton15"
                        oldNudButton15 = CInt(nudButton15.Value)
                        oldButton15 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton15.Value * 256))
                    Case "cbButton16"
                        oldNudButton16 = CInt(nudButton16.Value)
                        oldButton16 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton16.Value * 256))
                    Case "cbButton17"
                        oldNudButton17 = CInt(nudButton17.Value)
                        oldButton17 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton17.Value * 256))
                    Case "cbButton18"
                        oldNudButton18 = CInt(nudButton18.Value)
                        oldButton18 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton18.Value * 256))
                    Case "cbButton19"
                        oldNudButton19 = CInt(nudButton19.Value)
                        oldButton19 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton19.Value * 256))
                    Case "cbButton20"
                        oldNudButton20 = CInt(nudButton20.Value)
                        oldButton20 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton20.Value * 256))
                    Case "cbButton21"
                        oldNudButton21 = CInt(nudButton21.Value)
                        oldButton21 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton21.Value * 256))
                    Case "cbButton22"
                        oldNudButton22 = CInt(nudButton22.Value)
                        oldButton22 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton22.Value * 256))
                    Case "cbButton23"
                        oldNudButton23 = CInt(nudButton23.Value)
                        oldButton23 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton23.Value * 256))
                    Case "cbButton24"
                        oldNudButton24 = CInt(nudButton24.Value)
                        oldButton24 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton24.Value * 256))
                    Case "cbButton25"
                        oldNudButton25 = CInt(nudButton25.Value)
                        oldButton25 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton25.Value * 256))
                    Case "cbButton26"
                        oldNudButton26 = CInt(nudButton26.Value)
                        oldButton26 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton26.Value * 256))
                    Case "cbButton27"
                        oldNudButton27 = CInt(nudButton27.Value)
                        oldButton27 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton27.Value * 256))
                    Case "cbButton28"
                        oldNudButton28 = CInt(nudButton28.Value)
                        oldButton28 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton28.Value * 256))
                    Case "cbButton29"
                        oldNudButton29 = CInt(nudButton29.Value)
                        oldButton29 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton29.Value * 256))
                    Case "cbButton30"
                        oldNudButton30 = CInt(nudButton30.Value)
                        oldButton30 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton30.Value * 256))
                    Case "cbButton31"
                        oldNudButton31 = CInt(nudButton31.Value)
                        oldButton31 = CBset.SelectedIndex
                        Return CUShort(calculateButtonSetting(CBset.SelectedIndex) + (nudButton31.Value * 256))
                    ' Unnamed combo boxes return their SelectedIndex unchanged, the reverse of the
                    ' Case Else in WriteValueToCtrl. With nothing selected SelectedIndex is -1,
                    ' which CUShort cannot convert, so an OverflowException is raised.
                    Case Else
                        Return CUShort(CBset.SelectedIndex)
                End Select
        End Select
        ' Reached for any control whose type name is not ComboBox, TextBox included, so text box
        ' contents are not read back through this method. A genuine packed value of 0 and an
        ' unhandled control look the same to the caller.
        Return 0
    End Function

End Class
