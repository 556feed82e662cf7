' Mirrors 16-bit register values of the Controls module onto this control's check boxes and status
' labels, and reads the two editable registers back. WriteValueToCtrl uses a TextBox as a key: its
' Name picks one register, and bits 0 to 9 of the value either tick ten check boxes (two input
' registers) or paint ten labels green or white (eight output registers). ReadValueFromCtrl does
' the reverse for the two input registers only, summing the checked boxes into a number that it
' also writes into the TextBox. EnableControls and DisableControls switch those twenty boxes
' between edit and read-only use. The ten Light channel boxes' handlers set the shared
' ValueChanged flag, including when WriteValueToCtrl flips a box from code.
Partial Class uctlSpecButton
    Inherits UserControl

    '''<summary>
    '''Function to write a register value to the CheckBoxes or status labels
    '''</summary>
    '''<param name="ctrl">The TextBox whose name selects the register</param>
    '''<param name="value">The value the controls should show</param>
    '''<returns>True when processed</returns>
    Public Function WriteValueToCtrl(ByVal ctrl As Control, ByVal value As UShort) As Boolean

        ' Holds the runtime type name that gates the whole method; only the exact string "TextBox"
        ' leads to any change of the display.
        Dim strTyp As String = Nothing

        'Determine the type of the control we want to write
        strTyp = TypeName(ctrl)

        '====== TextBox ======
        Select Case strTyp
            ' TypeName gives the exact runtime class name, so a control derived from TextBox
            ' yields its own class name and is ignored here. A Nothing argument yields "Nothing"
            ' and is ignored as well, with no exception.
            Case "TextBox"

                ' The TextBox's Name, not its Text, selects the register; the number to show comes
                ' only from the value parameter. A name that matches no case leaves every control
                ' unchanged, and the method still returns True.
                Select Case ctrl.Name
                    '----- Light menu input register of module Controls -----
                    Case "txtMenuLight"
                        ' Each test isolates one bit. Taking value Mod 2^n keeps bits 0 to n-1,
                        ' and comparing with 2^(n-1) asks whether the highest kept bit is set. Bit
                        ' 0 uses = 1, which for a remainder of 0 or 1 is the same as >= 1.
                        ' Example: value 5 (binary 101) checks channel 1, clears channel 2 (5 Mod
                        ' 4 = 1 < 2) and checks channel 3 (5 Mod 8 = 5 >= 4).
                        If (value Mod 2) = 1 Then
                            ' Setting Checked from code raises CheckedChanged only when the state
                            ' actually flips. For the Light channels this write therefore also
                            ' sets ValueChanged through the handlers further down, while writing
                            ' the same state again raises nothing.
                            cbxOnLightCh1.Checked = True
                        Else
                            cbxOnLightCh1.Checked = False
                        End If

                        ' Bit 1, weight 2: value 6 gives 6 Mod 4 = 2, so channel 2 is checked;
                        ' value 5 gives 1, so it is cleared.
                        If (value Mod 4 >= 2) Then
                            cbxOnLightCh2.Checked = True
                        Else
                            cbxOnLightCh2.Checked = False
                        End If

                        ' Bit 2, weight 4: value 12 gives 12 Mod 8 = 4, so channel 3 is checked.
                        If (value Mod 8 >= 4) Then
                            cbxOnLightCh3.Checked = True
                        Else
                            cbxOnLightCh3.Checked = False
                        End If

                        If (value Mod 16 >= 8) Then
                            cbxOnLightCh4.Checked = True
                        Else
                            cbxOnLightCh4.Checked = False
                        End If

                        If (value Mod 32 >= 16) Then
                            cbxOnLightCh5.Checked = True
                        Else
                            cbxOnLightCh5.Checked = False
                        End If

                        If (value Mod 64 >= 32) Then
                            cbxOnLightCh6.Checked = True
                        Else
                            cbxOnLightCh6.Checked = False
                        End If

                        If (value Mod 128 >= 64) Then
                            cbxOnLightCh7.Checked = True
                        Else
                            cbxOnLightCh7.Checked = False
                        End If

                        ' Bit 7, weight 128: value 384 gives 384 Mod 256 = 128, so channel 8 is
                        ' checked.
                        If (value Mod 256 >= 128) Then
                            cbxOnLightCh8.Checked = True
                        Else
                            cbxOnLightCh8.Checked = False
                        End If

                        If (value Mod 512 >= 256) Then
                            cbxOnLightCh9.Checked = True
                        Else
                            cbxOnLightCh9.Checked = False
                        End If

                        ' Bit 9, weight 512, is the last bit shown. Bits 10 to 15 of the UShort
                        ' are never tested, so value 1025 displays the same as 1 (1025 Mod 1024 =
                        ' 1).
                        If (value Mod 1024 >= 512) Then
                            cbxOnLightCh10.Checked = True
                        Else
                            cbxOnLightCh10.Checked = False
                        End If

                    '----- Universal menu input register of module Controls -----
                    Case "txtMenuUniversal"
                        ' Applies the same bit-to-box mapping as the Light register to the
                        ' Universal check boxes. None of the handlers below listens to these
                        ' boxes, so writing them does not set ValueChanged through this control's
                        ' own handlers.
                        If (value Mod 2) = 1 Then
                            cbxOnUniCh1.Checked = True
                        Else
                            cbxOnUniCh1.Checked = False
                        End If

                        ' Bit 1 of the Universal register drives channel 2, just as in the Light
                        ' case.
                        If (value Mod 4 >= 2) Then
                            cbxOnUniCh2.Checked = True
                        Else
                            cbxOnUniCh2.Checked = False
                        End If

                        If (value Mod 8 >= 4) Then
                            cbxOnUniCh3.Checked = True
                        Else
                            cbxOnUniCh3.Checked = False
                        End If

                        If (value Mod 16 >= 8) Then
                            cbxOnUniCh4.Checked = True
                        Else
                            cbxOnUniCh4.Checked = False
                        End If

                        If (value Mod 32 >= 16) Then
                            cbxOnUniCh5.Checked = True
                        Else
                            cbxOnUniCh5.Checked = False
                        End If

                        If (value Mod 64 >= 32) Then
                            cbxOnUniCh6.Checked = True
                        Else
                            cbxOnUniCh6.Checked = False
                        End If

                        If (value Mod 128 >= 64) Then
                            cbxOnUniCh7.Checked = True
                        Else
                            cbxOnUniCh7.Checked = False
                        End If

                        If (value Mod 256 >= 128) Then
                            cbxOnUniCh8.Checked = True
                        Else
                            cbxOnUniCh8.Checked = False
                        End If

                        If (value Mod 512 >= 256) Then
                            cbxOnUniCh9.Checked = True
                        Else
                            cbxOnUniCh9.Checked = False
                        End If

                        ' Channel 10 again reads bit 9. Value 1023 (all ten low bits set) checks
                        ' every Universal box, and any higher bits make no difference.
                        If (value Mod 1024 >= 512) Then
                            cbxOnUniCh10.Checked = True
                        Else
                            cbxOnUniCh10.Checked = False
                        End If

#Region "No Edit Mode"
                    '----- Light Output of module Controls -----
                    Case "txtMenuLightOut"
                        ' Output registers are display only. Each set bit paints its label green
                        ' and each clear bit paints it white. No check box or flag is touched, so
                        ' these cases never mark the value as changed. They use >= 1 for bit 0,
                        ' which is equivalent to the = 1 form of the input cases.
                        If (value Mod 2) >= 1 Then
                            lblOnLightCh1.BackColor = Color.Green
                        Else
                            lblOnLightCh1.BackColor = Color.White
                        End If

                        ' Example: value 3 gives 3 Mod 4 = 3 >= 2, so channel 2 turns green along
                        ' with channel 1.
                        If (value Mod 4) >= 2 Then
                            lblOnLightCh2.BackColor = Color.Green
                        Else
                            lblOnLightCh2.BackColor = Color.White
                        End If

                        If (value Mod 8) >= 4 Then
                            lblOnLightCh3.BackColor = Color.Green
                        Else
                            lblOnLightCh3.BackColor = Color.White
                        End If

                        If (value Mod 16) >= 8 Then
                            lblOnLightCh4.BackColor = Color.Green
                        Else
                            lblOnLightCh4.BackColor = Color.White
                        End If

                        If (value Mod 32) >= 16 Then
                            lblOnLightCh5.BackColor = Color.Green
                        Else
                            lblOnLightCh5.BackColor = Color.White
                        End If

                        If (value Mod 64) >= 32 Then
                            lblOnLightCh6.BackColor = Color.Green
                        Else
                            lblOnLightCh6.BackColor = Color.White
                        End If

                        If (value Mod 128) >= 64 Then
                            lblOnLightCh7.BackColor = Color.Green
                        Else
                            lblOnLightCh7.BackColor = Color.White
                        End If

                        If (value Mod 256) >= 128 Then
                            lblOnLightCh8.BackColor = Color.Green
                        Else
                            lblOnLightCh8.BackColor = Color.White
                        End If

                        If (value Mod 512) >= 256 Then
                            lblOnLightCh9.BackColor = Color.Green
                        Else
                            lblOnLightCh9.BackColor = Color.White
                        End If

                        ' As with the inputs, only bits 0 to 9 matter. Value 512 lights channel 10
                        ' alone: 512 Mod 512 = 0 leaves channel 9 white, 512 Mod 1024 = 512 makes
                        ' channel 10 green, and every lower remainder is 0.
                        If (value Mod 1024) >= 512 Then
                            lblOnLightCh10.BackColor = Color.Green
                        Else
                            lblOnLightCh10.BackColor = Color.White
                        End If

                    '----- Universal Output of module Controls -----
                    Case "txtMenuUniversalOut"
                        ' Universal output labels follow the same bit order, from bit 0 on channel
                        ' 1 up to bit 9 on channel 10.
                        If (value Mod 2) >= 1 Then
                            lblOnUniCh1.BackColor = Color.Green
                        Else
                            lblOnUniCh1.BackColor = Color.White
                        End If

                        If (value Mod 4) >= 2 Then
                            lblOnUniCh2.BackColor = Color.Green
                        Else
                            lblOnUniCh2.BackColor = Color.White
                        End If

                        If (value Mod 8) >= 4 Then
                            lblOnUniCh3.BackColor = Color.Green
                        Else
                            lblOnUniCh3.BackColor = Color.White
                        End If

                        If (value Mod 16) >= 8 Then
                            lblOnUniCh4.BackColor = Color.Green
                        Else
                            lblOnUniCh4.BackColor = Color.White
                        End If

                        If (value Mod 32) >= 16 Then
                            lblOnUniCh5.BackColor = Color.Green
                        Else
                            lblOnUniCh5.BackColor = Color.White
                        End If

                        If (value Mod 64) >= 32 Then
                            lblOnUniCh6.BackColor = Color.Green
                        Else
                            lblOnUniCh6.BackColor = Color.White
                        End If

                        If (value Mod 128) >= 64 Then
                            lblOnUniCh7.BackColor = Color.Green
                        Else
                            lblOnUniCh7.BackColor = Color.White
                        End If

                        If (value Mod 256) >= 128 Then
                            lblOnUniCh8.BackColor = Color.Green
                        Else
                            lblOnUniCh8.BackColor = Color.White
                        End If

                        If (value Mod 512) >= 256 Then
                            lblOnUniCh9.BackColor = Color.Green
                        Else
                            lblOnUniCh9.BackColor = Color.White
                        End If

                        If (value Mod 1024) >= 512 Then
                            lblOnUniCh10.BackColor = Color.Green
                        Else
                            lblOnUniCh10.BackColor = Color.White
                        End If

                    '----- Scene Output of module Controls -----
                    Case "txtMenuSceneOut"
                        ' Scene labels: value 0 turns all ten white, because every remainder is 0
                        ' and no threshold is reached.
                        If (value Mod 2) >= 1 Then
                            lblSceneCh1.BackColor = Color.Green
                        Else
                            lblSceneCh1.BackColor = Color.White
                        End If

                        If (value Mod 4) >= 2 Then
                            lblSceneCh2.BackColor = Color.Green
                        Else
                            lblSceneCh2.BackColor = Color.White
                        End If

                        If (value Mod 8) >= 4 Then
                            lblSceneCh3.BackColor = Color.Green
                        Else
                            lblSceneCh3.BackColor = Color.White
                        End If

                        If (value Mod 16) >= 8 Then
                            lblSceneCh4.BackColor = Color.Green
                        Else
                            lblSceneCh4.BackColor = Color.White
                        End If

                        If (value Mod 32) >= 16 Then
                            lblSceneCh5.BackColor = Color.Green
                        Else
                            lblSceneCh5.BackColor = Color.White
                        End If

                        If (value Mod 64) >= 32 Then
                            lblSceneCh6.BackColor = Color.Green
                        Else
                            lblSceneCh6.BackColor = Color.White
                        End If

                        If (value Mod 128) >= 64 Then
                            lblSceneCh7.BackColor = Color.Green
                        Else
                            lblSceneCh7.BackColor = Color.White
                        End If

                        If (value Mod 256) >= 128 Then
                            lblSceneCh8.BackColor = Color.Green
                        Else
                            lblSceneCh8.BackColor = Color.White
                        End If

                        If (value Mod 512) >= 256 Then
                            lblSceneCh9.BackColor = Color.Green
                        Else
                            lblSceneCh9.BackColor = Color.White
                        End If

                        If (value Mod 1024) >= 512 Then
                            lblSceneCh10.BackColor = Color.Green
                        Else
                            lblSceneCh10.BackColor = Color.White
                        End If

                    '----- Universal Up Output of module Controls -----
                    Case "txtMenuUniversalUpOut"
                        ' Up and Down outputs are separate registers with separate label sets.
                        ' Each call repaints only the set named by the TextBox and leaves the
                        ' other set as it was, so both must be written to refresh both.
                        If (value Mod 2) >= 1 Then
                            lblUniUpCh1.BackColor = Color.Green
                        Else
                            lblUniUpCh1.BackColor = Color.White
                        End If

                        If (value Mod 4) >= 2 Then
                            lblUniUpCh2.BackColor = Color.Green
                        Else
                            lblUniUpCh2.BackColor = Color.White
                        End If

                        If (value Mod 8) >= 4 Then
                            lblUniUpCh3.BackColor = Color.Green
                        Else
                            lblUniUpCh3.BackColor = Color.White
                        End If

                        If (value Mod 16) >= 8 Then
                            lblUniUpCh4.BackColor = Color.Green
                        Else
                            lblUniUpCh4.BackColor = Color.White
                        End If

                        If (value Mod 32) >= 16 Then
                            lblUniUpCh5.BackColor = Color.Green
                        Else
                            lblUniUpCh5.BackColor = Color.White
                        End If

                        If (value Mod 64) >= 32 Then
                            lblUniUpCh6.BackColor = Color.Green
                        Else
                            lblUniUpCh6.BackColor = Color.White
                        End If

                        If (value Mod 128) >= 64 Then
                            lblUniUpCh7.BackColor = Color.Green
                        Else
                            lblUniUpCh7.BackColor = Color.White
                        End If

                        If (value Mod 256) >= 128 Then
                            lblUniUpCh8.BackColor = Color.Green
                        Else
                            lblUniUpCh8.BackColor = Color.White
                        End If

                        If (value Mod 512) >= 256 Then
                            lblUniUpCh9.BackColor = Color.Green
                        Else
                            lblUniUpCh9.BackColor = Color.White
                        End If

                        If (value Mod 1024) >= 512 Then
                            lblUniUpCh10.BackColor = Color.Green
                        Else
                            lblUniUpCh10.BackColor = Color.White
                        End If

                    '----- Universal Down Output of module Controls -----
                    Case "txtMenuUniversalDownOut"
                        ' Example: value 768 paints channels 9 and 10 green, because 768 Mod 512 =
                        ' 256 >= 256 and 768 Mod 1024 = 768 >= 512. Every lower remainder (768 Mod
                        ' 256 and below) is 0, so channels 1 to 8 turn white.
                        If (value Mod 2) >= 1 Then
                            lblUniDownCh1.BackColor = Color.Green
                        Else
                            lblUniDownCh1.BackColor = Color.White
                        End If

                        If (value Mod 4) >= 2 Then
                            lblUniDownCh2.BackColor = Color.Green
                        Else
                            lblUniDownCh2.BackColor = Color.White
                        End If

                        If (value Mod 8) >= 4 Then
                            lblUniDownCh3.BackColor = Color.Green
                        Else
                            lblUniDownCh3.BackColor = Color.White
                        End If

                        If (value Mod 16) >= 8 Then
                            lblUniDownCh4.BackColor = Color.Green
                        Else
                            lblUniDownCh4.BackColor = Color.White
                        End If

                        If (value Mod 32) >= 16 Then
                            lblUniDownCh5.BackColor = Color.Green
                        Else
                            lblUniDownCh5.BackColor = Color.White
                        End If

                        If (value Mod 64) >= 32 Then
                            lblUniDownCh6.BackColor = Color.Green
                        Else
                            lblUniDownCh6.BackColor = Color.White
                        End If

                        If (value Mod 128) >= 64 Then
                            lblUniDownCh7.BackColor = Color.Green
                        Else
                            lblUniDownCh7.BackColor = Color.White
                        End If

                        If (value Mod 256) >= 128 Then
                            lblUniDownCh8.BackColor = Color.Green
                        Else
                            lblUniDownCh8.BackColor = Color.White
                        End If

                        If (value Mod 512) >= 256 Then
                            lblUniDownCh9.BackColor = Color.Green
                        Else
                            lblUniDownCh9.BackColor = Color.White
                        End If

                        If (value Mod 1024) >= 512 Then
                            lblUniDownCh10.BackColor = Color.Green
                        Else
                            lblUniDownCh10.BackColor = Color.White
                        End If

                    '----- Light Dim Plus Output of module Controls -----
                    Case "txtLightDimPlusOut"
                        ' Light Dim Plus output uses the lblStateLightDimPlus labels with the same
                        ' ten-bit test deciding each color.
                        If (value Mod 2) >= 1 Then
                            lblStateLightDimPlusCh1.BackColor = Color.Green
                        Else
                            lblStateLightDimPlusCh1.BackColor = Color.White
                        End If

                        If (value Mod 4) >= 2 Then
                            lblStateLightDimPlusCh2.BackColor = Color.Green
                        Else
                            lblStateLightDimPlusCh2.BackColor = Color.White
                        End If

                        If (value Mod 8) >= 4 Then
                            lblStateLightDimPlusCh3.BackColor = Color.Green
                        Else
                            lblStateLightDimPlusCh3.BackColor = Color.White
                        End If

                        If (value Mod 16) >= 8 Then
                            lblStateLightDimPlusCh4.BackColor = Color.Green
                        Else
                            lblStateLightDimPlusCh4.BackColor = Color.White
                        End If

                        If (value Mod 32) >= 16 Then
                            lblStateLightDimPlusCh5.BackColor = Color.Green
                        Else
                            lblStateLightDimPlusCh5.BackColor = Color.White
                        End If

                        If (value Mod 64) >= 32 Then
                            lblStateLightDimPlusCh6.BackColor = Color.Green
                        Else
                            lblStateLightDimPlusCh6.BackColor = Color.White
                        End If

                        If (value Mod 128) >= 64 Then
                            lblStateLightDimPlusCh7.BackColor = Color.Green
                        Else
                            lblStateLightDimPlusCh7.BackColor = Color.White
                        End If

                        If (value Mod 256) >= 128 Then
                            lblStateLightDimPlusCh8.BackColor = Color.Green
                        Else
                            lblStateLightDimPlusCh8.BackColor = Color.White
                        End If

                        If (value Mod 512) >= 256 Then
                            lblStateLightDimPlusCh9.BackColor = Color.Green
                        Else
                            lblStateLightDimPlusCh9.BackColor = Color.White
                        End If

                        If (value Mod 1024) >= 512 Then
                            lblStateLightDimPlusCh10.BackColor = Color.Green
                        Else
                            lblStateLightDimPlusCh10.BackColor = Color.White
                        End If

                    '----- Light Dim Minus Output of module Controls -----
                    Case "txtLightDimMinusOut"
                        ' Light Dim Minus output is a separate register that repaints only its own
                        ' ten labels.
                        If (value Mod 2) >= 1 Then
                            lblStateLightDimMinusCh1.BackColor = Color.Green
                        Else
                            lblStateLightDimMinusCh1.BackColor = Color.White
                        End If

                        If (value Mod 4) >= 2 Then
                            lblStateLightDimMinusCh2.BackColor = Color.Green
                        Else
                            lblStateLightDimMinusCh2.BackColor = Color.White
                        End If

                        If (value Mod 8) >= 4 Then
                            lblStateLightDimMinusCh3.BackColor = Color.Green
                        Else
                            lblStateLightDimMinusCh3.BackColor = Color.White
                        End If

                        If (value Mod 16) >= 8 Then
                            lblStateLightDimMinusCh4.BackColor = Color.Green
                        Else
                            lblStateLightDimMinusCh4.BackColor = Color.White
                        End If

                        If (value Mod 32) >= 16 Then
                            lblStateLightDimMinusCh5.BackColor = Color.Green
                        Else
                            lblStateLightDimMinusCh5.BackColor = Color.White
                        End If

                        If (value Mod 64) >= 32 Then
                            lblStateLightDimMinusCh6.BackColor = Color.Green
                        Else
                            lblStateLightDimMinusCh6.BackColor = Color.White
                        End If

                        If (value Mod 128) >= 64 Then
                            lblStateLightDimMinusCh7.BackColor = Color.Green
                        Else
                            lblStateLightDimMinusCh7.BackColor = Color.White
                        End If

                        If (value Mod 256) >= 128 Then
                            lblStateLightDimMinusCh8.BackColor = Color.Green
                        Else
                            lblStateLightDimMinusCh8.BackColor = Color.White
                        End If

                        If (value Mod 512) >= 256 Then
                            lblStateLightDimMinusCh9.BackColor = Color.Green
                        Else
                            lblStateLightDimMinusCh9.BackColor = Color.White
                        End If

                        If (value Mod 1024) >= 512 Then
                            lblStateLightDimMinusCh10.BackColor = Color.Green
                        Else
                            lblStateLightDimMinusCh10.BackColor = Color.White
                        End If

                    '----- Shutter Dim Plus Output of module Controls -----
                    Case "txtShutterDimPlusOut"
                        ' Shutter Dim outputs mirror the light dim cases, each with its own label
                        ' set.
                        If (value Mod 2) >= 1 Then
                            lblStateShutterDimPlusCh1.BackColor = Color.Green
                        Else
                            lblStateShutterDimPlusCh1.BackColor = Color.White
                        End If

                        If (value Mod 4) >= 2 Then
                            lblStateShutterDimPlusCh2.BackColor = Color.Green
                        Else
                            lblStateShutterDimPlusCh2.BackColor = Color.White
                        End If

                        If (value Mod 8) >= 4 Then
                            lblStateShutterDimPlusCh3.BackColor = Color.Green
                        Else
                            lblStateShutterDimPlusCh3.BackColor = Color.White
                        End If

                        If (value Mod 16) >= 8 Then
                            lblStateShutterDimPlusCh4.BackColor = Color.Green
                        Else
                            lblStateShutterDimPlusCh4.BackColor = Color.White
                        End If

                        If (value Mod 32) >= 16 Then
                            lblStateShutterDimPlusCh5.BackColor = Color.Green
                        Else
                            lblStateShutterDimPlusCh5.BackColor = Color.White
                        End If

                        If (value Mod 64) >= 32 Then
                            lblStateShutterDimPlusCh6.BackColor = Color.Green
                        Else
                            lblStateShutterDimPlusCh6.BackColor = Color.White
                        End If

                        If (value Mod 128) >= 64 Then
                            lblStateShutterDimPlusCh7.BackColor = Color.Green
                        Else
                            lblStateShutterDimPlusCh7.BackColor = Color.White
                        End If

                        If (value Mod 256) >= 128 Then
                            lblStateShutterDimPlusCh8.BackColor = Color.Green
                        Else
                            lblStateShutterDimPlusCh8.BackColor = Color.White
                        End If

                        If (value Mod 512) >= 256 Then
                            lblStateShutterDimPlusCh9.BackColor = Color.Green
                        Else
                            lblStateShutterDimPlusCh9.BackColor = Color.White
                        End If

                        If (value Mod 1024) >= 512 Then
                            lblStateShutterDimPlusCh10.BackColor = Color.Green
                        Else
                            lblStateShutterDimPlusCh10.BackColor = Color.White
                        End If

                    '----- Shutter Dim Minus Output of module Controls -----
                    Case "txtShutterDimMinusOut"
                        ' Shutter Dim Minus: value 1 paints only channel 1 green, since every
                        ' other remainder is 1 and stays below its threshold.
                        If (value Mod 2) >= 1 Then
                            lblStateShutterDimMinusCh1.BackColor = Color.Green
                        Else
                            lblStateShutterDimMinusCh1.BackColor = Color.White
                        End If

                        If (value Mod 4) >= 2 Then
                            lblStateShutterDimMinusCh2.BackColor = Color.Green
                        Else
                            lblStateShutterDimMinusCh2.BackColor = Color.White
                        End If

                        If (value Mod 8) >= 4 Then
                            lblStateShutterDimMinusCh3.BackColor = Color.Green
                        Else
                            lblStateShutterDimMinusCh3.BackColor = Color.White
                        End If

                        If (value Mod 16) >= 8 Then
                            lblStateShutterDimMinusCh4.BackColor = Color.Green
                        Else
                            lblStateShutterDimMinusCh4.BackColor = Color.White
                        End If

                        If (value Mod 32) >= 16 Then
                            lblStateShutterDimMinusCh5.BackColor = Color.Green
                        Else
                            lblStateShutterDimMinusCh5.BackColor = Color.White
                        End If

                        If (value Mod 64) >= 32 Then
                            lblStateShutterDimMinusCh6.BackColor = Color.Green
                        Else
                            lblStateShutterDimMinusCh6.BackColor = Color.White
                        End If

                        If (value Mod 128) >= 64 Then
                            lblStateShutterDimMinusCh7.BackColor = Color.Green
                        Else
                            lblStateShutterDimMinusCh7.BackColor = Color.White
                        End If

                        If (value Mod 256) >= 128 Then
                            lblStateShutterDimMinusCh8.BackColor = Color.Green
                        Else
                            lblStateShutterDimMinusCh8.BackColor = Color.White
                        End If

                        If (value Mod 512) >= 256 Then
                            lblStateShutterDimMinusCh9.BackColor = Color.Green
                        Else
                            lblStateShutterDimMinusCh9.BackColor = Color.White
                        End If

                        If (value Mod 1024) >= 512 Then
                            lblStateShutterDimMinusCh10.BackColor = Color.Green
                        Else
                            lblStateShutterDimMinusCh10.BackColor = Color.White
                        End If
#End Region
                End Select
        End Select

        ' True is returned for every input, including a non-TextBox control, Nothing or an unknown
        ' name. The result therefore cannot tell a caller whether anything was displayed.
        Return True

    End Function

    '''<summary>
    '''Read the value from the CheckBoxes
    '''</summary>
    '''<param name="ctrl">The TextBox whose name selects the register</param>
    '''<returns>value from the control, 0 with an incorrect input</returns>
    Public Function ReadValueFromCtrl(ByVal ctrl As Control) As UShort

        ' Reverses the input cases of WriteValueToCtrl: each checked box adds its bit weight, with
        ' channel n contributing 2^(n-1). Example: channels 1, 3 and 10 checked give 1 + 4 + 512 =
        ' 517, and passing 517 back to WriteValueToCtrl restores the same boxes.
        Dim strTyp As String = Nothing
        Dim strCtrlName As String
        ' iVal starts at 0, so the sum stays 0 when no box is checked or when the name is outside
        ' the two input registers. The maximum is 1023, well inside UShort, so the additions
        ' cannot overflow.
        Dim iVal As UShort = 0

        strCtrlName = Nothing

        'Determine the type of the control we want to write
        strTyp = TypeName(ctrl)

        '====== TextBox ======
        Select Case strTyp
            ' Only an exact TextBox is processed; any other type goes to Case Else.
            Case "TextBox"

                ' Only the two input registers are read back. The output register names fall
                ' through this Select with iVal still 0.
                Select Case ctrl.Name
                    '----- Light menu input register of module Controls -----
                    Case "txtMenuLight"
                        If (cbxOnLightCh1.Checked = True) Then
                            ' Plain assignment works in place of += because this is the first term
                            ' and iVal is still 0 here.
                            iVal = 1
                        End If

                        If (cbxOnLightCh2.Checked = True) Then
                            ' Each later box adds its weight to the running sum; the order of the
                            ' tests does not affect the total.
                            iVal += 2
                        End If

                        If (cbxOnLightCh3.Checked = True) Then
                            iVal += 4
                        End If

                        If (cbxOnLightCh4.Checked = True) Then
                            iVal += 8
                        End If

                        If (cbxOnLightCh5.Checked = True) Then
                            iVal += 16
                        End If

                        If (cbxOnLightCh6.Checked = True) Then
                            iVal += 32
                        End If

                        If (cbxOnLightCh7.Checked = True) Then
                            iVal += 64
                        End If

                        If (cbxOnLightCh8.Checked = True) Then
                            iVal += 128
                        End If

                        If (cbxOnLightCh9.Checked = True) Then
                            iVal += 256
                        End If

                        If (cbxOnLightCh10.Checked = True) Then
                            iVal += 512
                        End If

                    '----- Universal menu input register of module Controls -----
                    Case "txtMenuUniversal"
                        If (cbxOnUniCh1.Checked = True) Then
                            ' As in the Light case, assignment is enough for the first term
                            ' because iVal is still 0.
                            iVal = 1
                        End If

                        If (cbxOnUniCh2.Checked = True) Then
                            iVal += 2
                        End If

                        If (cbxOnUniCh3.Checked = True) Then
                            iVal += 4
                        End If

                        If (cbxOnUniCh4.Checked = True) Then
                            iVal += 8
                        End If

                        If (cbxOnUniCh5.Checked = True) Then
                            iVal += 16
                        End If

                        If (cbxOnUniCh6.Checked = True) Then
                            iVal += 32
                        End If

                        If (cbxOnUniCh7.Checked = True) Then
                            iVal += 64
                        End If

                        If (cbxOnUniCh8.Checked = True) Then
                            iVal += 128
                        End If

                        If (cbxOnUniCh9.Checked = True) Then
                            iVal += 256
                        End If

                        If (cbxOnUniCh10.Checked = True) Then
                            ' Channel 10 adds 512, the highest weight, so the largest possible
                            ' result is 1023.
                            iVal += 512
                        End If

                End Select


                ' The sum is written into the TextBox so that it shows the number the boxes
                ' encode. This happens for every TextBox, so one with an unmatched name, such as
                ' an output register, gets its text replaced with "0".
                ctrl.Text = CStr(iVal)

                ' The result is parsed back from the text just written. That text is the decimal
                ' form of a number from 0 to 1023, so CUShort returns the same value as iVal.
                Return CUShort(ctrl.Text)

            Case Else
                ' Any control that is not exactly a TextBox, including Nothing, yields 0 and keeps
                ' its text. The value 0 alone therefore cannot distinguish an unsupported control
                ' from a register whose boxes are all clear.
                Return 0

        End Select

    End Function

    '''<summary>
    '''The CheckBoxes are disabled (read only)
    '''</summary>
    '''<remarks>for the NoEdit mode</remarks>
    Public Sub DisableControls()
        ' Only the twenty input check boxes are switched. The output labels take no input, so
        ' nothing else needs disabling. Disabled boxes can still be set from code by
        ' WriteValueToCtrl, so the display keeps updating in read-only mode.
        cbxOnLightCh1.Enabled = False
        cbxOnLightCh2.Enabled = False
        cbxOnLightCh3.Enabled = False
        cbxOnLightCh4.Enabled = False
        cbxOnLightCh5.Enabled = False
        cbxOnLightCh6.Enabled = False
        cbxOnLightCh7.Enabled = False
        cbxOnLightCh8.Enabled = False
        cbxOnLightCh9.Enabled = False
        cbxOnLightCh10.Enabled = False

        ' The Universal input boxes are locked together with the Light boxes, so both editable
        ' registers become read-only at once.
        cbxOnUniCh1.Enabled = False
        cbxOnUniCh2.Enabled = False
        cbxOnUniCh3.Enabled = False
        cbxOnUniCh4.Enabled = False
        cbxOnUniCh5.Enabled = False
        cbxOnUniCh6.Enabled = False
        cbxOnUniCh7.Enabled = False
        cbxOnUniCh8.Enabled = False
        cbxOnUniCh9.Enabled = False
        cbxOnUniCh10.Enabled = False
    End Sub

    '''<summary>
    '''The CheckBoxes are enabled
    '''</summary>
    '''<remarks>for the Edit mode</remarks>
    Public Sub EnableControls()
        ' Counterpart of DisableControls over the same twenty boxes. The two methods must list the
        ' same controls, or a box would stay locked or editable across mode switches.
        cbxOnLightCh1.Enabled = True
        cbxOnLightCh2.Enabled = True
        cbxOnLightCh3.Enabled = True
        cbxOnLightCh4.Enabled = True
        cbxOnLightCh5.Enabled = True
        cbxOnLightCh6.Enabled = True
        cbxOnLightCh7.Enabled = True
        cbxOnLightCh8.Enabled = True
        cbxOnLightCh9.Enabled = True
        cbxOnLightCh10.Enabled = True

        ' Unlocks the Universal input boxes together with the Light ones.
        cbxOnUniCh1.Enabled = True
        cbxOnUniCh2.Enabled = True
        cbxOnUniCh3.Enabled = True
        cbxOnUniCh4.Enabled = True
        cbxOnUniCh5.Enabled = True
        cbxOnUniCh6.Enabled = True
        cbxOnUniCh7.Enabled = True
        cbxOnUniCh8.Enabled = True
        cbxOnUniCh9.Enabled = True
        cbxOnUniCh10.Enabled = True
    End Sub

    '''<summary>
    '''Event handler for when the state of Light On Channel Bit 1 changes
    '''</summary>
    Private Sub cbxOnLightCh1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnLightCh1.CheckedChanged
        ' ValueChanged is shared state of the control, and these handlers only ever set it to
        ' True. Any flip of a Light box, whether made by the user or by WriteValueToCtrl, marks
        ' the value as changed until something else resets the flag.
        ValueChanged = True
    End Sub

    '''<summary>
    '''Event handler for when the state of Light On Channel Bit 2 changes
    '''</summary>
    Private Sub cbxOnLightCh2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnLightCh2.CheckedChanged
        ' Same as channel 1, for the box carrying weight 2.
        ValueChanged = True
    End Sub

    '''<summary>
    '''Event handler for when the state of Light On Channel Bit 3 changes
    '''</summary>
    Private Sub cbxOnLightCh3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnLightCh3.CheckedChanged
        ' Same as channel 1, for the box carrying weight 4.
        ValueChanged = True
    End Sub

    '''<summary>
    '''Event handler for when the state of Light On Channel Bit 4 changes
    '''</summary>
    Private Sub cbxOnLightCh4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnLightCh4.CheckedChanged
        ' Same as channel 1, for the box carrying weight 8.
        ValueChanged = True
    End Sub

    '''<summary>
    '''Event handler for when the state of Light On Channel Bit 5 changes
    '''</summary>
    Private Sub cbxOnLightCh5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnLightCh5.CheckedChanged
        ' Same as channel 1, for the box carrying weight 16.
        ValueChanged = True
    End Sub

    '''<summary>
    '''Event handler for when the state of Light On Channel Bit 6 changes
    '''</summary>
    Private Sub cbxOnLightCh6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnLightCh6.CheckedChanged
        ' Same as channel 1, for the box carrying weight 32.
        ValueChanged = True
    End Sub

    '''<summary>
    '''Event handler for when the state of Light On Channel Bit 7 changes
    '''</summary>
    Private Sub cbxOnLightCh7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnLightCh7.CheckedChanged
        ' Same as channel 1, for the box carrying weight 64.
        ValueChanged = True
    End Sub

    '''<summary>
    '''Event handler for when the state of Light On Channel Bit 8 changes
    '''</summary>
    Private Sub cbxOnLightCh8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnLightCh8.CheckedChanged
        ' Same as channel 1, for the box carrying weight 128.
        ValueChanged = True
    End Sub

    '''<summary>
    '''Event handler for when the state of Light On Channel Bit 9 changes
    '''</summary>
    Private Sub cbxOnLightCh9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnLightCh9.CheckedChanged
        ' Same as channel 1, for the box carrying weight 256.
        ValueChanged = True
    End Sub

    '''<summary>
    '''Event handler for when the state of Light On Channel Bit 10 changes
    '''</summary>
    Private Sub cbxOnLightCh10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnLightCh10.CheckedChanged
        ' Same as channel 1, for the box carrying weight 512, the highest bit of the register.
        ValueChanged = True
    End Sub

    ''' <summary>
    ''' Sets ValueChanged like the Light handlers but has no Handles clause, so it runs only when
    ''' bound with AddHandler or called directly.
    ''' </summary>
    Private Sub cbxOnShCh1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ValueChanged = True
    End Sub

    ''' <summary>
    ''' Same body as cbxOnShCh1_CheckedChanged, and likewise bound by no Handles clause.
    ''' </summary>
    Private Sub cbxOnShCh3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ValueChanged = True
    End Sub

    ''' <summary>
    ''' Same body as cbxOnShCh1_CheckedChanged, and likewise bound by no Handles clause.
    ''' </summary>
    Private Sub cbxOnShCh2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ValueChanged = True
    End Sub

End Class
