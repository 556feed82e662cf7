''' <summary>
''' General settings panel: device options, clock, external temperature and humidity, and the
''' measured values. Each field maps to one register word or coil, read and written one control at
''' a time through WriteValueToCtrl and ReadValueFromCtrl.
''' </summary>
Public Class uctlCommon

    ''' <summary>
    ''' The S/L device type from the template (Common.ccSLDeviceType), shown in tbDeviceType.
    ''' </summary>
    Public Property SLDeviceType() As String
        Get
            Return tbDeviceType.Text
        End Get
        Set(ByVal value As String)
            tbDeviceType.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Loads one register word into the given control and always returns True. A number field
    ''' without decimals (clock, location, pass code...) takes the word unchanged; one with a decimal
    ''' place takes tenths, signed when its Minimum is below zero (offsets, external temperature).
    ''' Each is clamped to the field's range. Labels show signed tenths; the text boxes (firmware
    ''' build, device type, parameter version) show the word as a number.
    ''' </summary>
    Public Function WriteValueToCtrl(ByVal ctrl As Control, ByVal value As UInt16) As Boolean
        Select Case TypeName(ctrl)
            Case "NumericUpDown"
                Dim nud As NumericUpDown = CType(ctrl, NumericUpDown)
                Dim v As Decimal
                If nud.DecimalPlaces = 0 Then
                    v = value
                ElseIf nud.Minimum < 0 Then
                    ' 65526 is -1.0.
                    v = Wandeln.ConvertUShortToShort(value) / 10
                Else
                    ' 455 is 45.5.
                    v = value / 10
                End If
                If v > nud.Maximum Then v = nud.Maximum
                If v < nud.Minimum Then v = nud.Minimum
                nud.Value = v

            Case "Label"
                ' Temperature and humidity, signed tenths: 215 shows 21.5.
                ctrl.Text = Wandeln.ConvertUShortToShort(value) / 10

            Case "TextBox"
                ctrl.Text = value

            Case "ComboBox"
                Dim cb As ComboBox = CType(ctrl, ComboBox)
                ' A word past the item list selects item 0 and shows a message box.
                If value >= cb.Items.Count Then
                    cb.SelectedIndex = 0
                    MsgBox("ComboBox Common IN")
                Else
                    cb.SelectedIndex = value
                End If
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Reads one control back as a register word, in the encoding WriteValueToCtrl expects. A combo
    ''' box gives its SelectedIndex (-1 with no selection). A text box gives its number, or 0 when it is
    ''' empty or not a number; so an empty tbFirmware makes the firmware checks take the short
    ''' register ranges.
    ''' </summary>
    Public Function ReadValueFromCtrl(ByVal ctrl As Control) As Integer
        Select Case TypeName(ctrl)
            Case "NumericUpDown"
                Dim nud As NumericUpDown = CType(ctrl, NumericUpDown)
                If nud.DecimalPlaces = 0 Then Return CInt(nud.Value)
                ' -1.0 gives 65526.
                If nud.Minimum < 0 Then Return Wandeln.ConvertShortToUShort(CShort(nud.Value * 10))
                Return CInt(nud.Value * 10)

            Case "TextBox"
                Dim number As Integer = 0
                Integer.TryParse(ctrl.Text, number)
                Return number

            Case "ComboBox"
                Return CType(ctrl, ComboBox).SelectedIndex
        End Select
        Return 0
    End Function

    Public Sub DisableControls()
        tbParaVersionOut.Enabled = False
        cbIoVersion.Enabled = False
        cbEnableDevice.Enabled = False
        cbShowIndex.Enabled = False
        cbShowIndex0.Enabled = False
        cbDateDisplay.Enabled = False
        cbTimeDisplay.Enabled = False
        cbTimeMode.Enabled = False
        cbDevRotation.Enabled = False
        cbShowTemp.Enabled = False
        cbTempResolution.Enabled = False
        cbUnitTemperature.Enabled = False
        cbShowHumid.Enabled = False
        cbHumidResolution.Enabled = False
        nudTempOffset.Enabled = False
        nudHumidOffset.Enabled = False
        nudLocation.Enabled = False
        nudMinRespTime.Enabled = False
        nudLockExt.Enabled = False
        nudButtonVolume.Enabled = False
        nudPassCode.Enabled = False
        cbOperationModeMenu.Enabled = False
        cbOperationModeReset.Enabled = False

        nudSecond.Enabled = False
        nudMinute.Enabled = False
        nudHour.Enabled = False
        nudDay.Enabled = False
        nudMonth.Enabled = False
        nudYear.Enabled = False
        nudExtTemp.Enabled = False
        nudExtHumid.Enabled = False
        cbLockSetpoint.Enabled = False
        cbOperationModeIR.Enabled = False
    End Sub

    ''' <summary>
    ''' Enables the same controls DisableControls disables. The operation-mode input (holding
    ''' register 1109, above END_HOLDREG_A) exists only from firmware build 6935 (5.2) on; below that
    ''' it keeps its previous state.
    ''' </summary>
    Public Sub EnableControls(ByVal fw As Integer)
        tbParaVersionOut.Enabled = True
        cbIoVersion.Enabled = True
        cbEnableDevice.Enabled = True
        cbShowIndex.Enabled = True
        cbShowIndex0.Enabled = True
        cbDateDisplay.Enabled = True
        cbTimeDisplay.Enabled = True
        cbTimeMode.Enabled = True
        cbDevRotation.Enabled = True
        cbShowTemp.Enabled = True
        cbTempResolution.Enabled = True
        cbUnitTemperature.Enabled = True
        cbShowHumid.Enabled = True
        cbHumidResolution.Enabled = True
        nudTempOffset.Enabled = True
        nudHumidOffset.Enabled = True
        nudLocation.Enabled = True
        nudMinRespTime.Enabled = True
        nudLockExt.Enabled = True
        nudButtonVolume.Enabled = True
        nudPassCode.Enabled = True
        cbOperationModeMenu.Enabled = True
        cbOperationModeReset.Enabled = True

        nudSecond.Enabled = True
        nudMinute.Enabled = True
        nudHour.Enabled = True
        nudDay.Enabled = True
        nudMonth.Enabled = True
        nudYear.Enabled = True
        nudExtTemp.Enabled = True
        nudExtHumid.Enabled = True
        cbLockSetpoint.Enabled = True
        If fw >= 6935 Then
            cbOperationModeIR.Enabled = True
        End If
    End Sub

End Class
