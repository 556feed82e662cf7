''' <summary>
''' Settings panel for one setpoint (lblIndex shows which). Each field maps to one register word or
''' coil, read and written one control at a time through WriteValueToCtrl and ReadValueFromCtrl.
''' </summary>
Public Class uctlSetpoint

    ''' <summary>
    ''' Loads one register word into the given control and always returns True. The offset input
    ''' takes tenths with a bias of 32768, as uctlController.nudOffsetIn does (32778 is 1.0, 32748
    ''' is -2.0); the other number fields take unsigned tenths. Each is clamped to the field's
    ''' range. The output labels show signed tenths. The unit and title boxes take one character
    ''' code each, 0 leaving the box empty.
    ''' </summary>
    Public Function WriteValueToCtrl(ByVal ctrl As Control, ByVal value As UInt16) As Boolean
        Select Case TypeName(ctrl)
            Case "NumericUpDown"
                Dim nud As NumericUpDown = CType(ctrl, NumericUpDown)
                Dim v As Decimal
                If ctrl.Name = "nudOffsetInput" Then
                    v = (CInt(value) - 32768) / 10
                Else
                    v = value / 10
                End If
                If v > nud.Maximum Then v = nud.Maximum
                If v < nud.Minimum Then v = nud.Minimum
                nud.Value = v

            Case "Label"
                ctrl.Text = Wandeln.ConvertUShortToShort(value) / 10

            Case "TextBox"
                If value = 0 Then
                    ctrl.Text = ""
                Else
                    ctrl.Text = Chr(value)
                End If

            Case "ComboBox"
                Dim cb As ComboBox = CType(ctrl, ComboBox)
                ' A word past the item list selects item 0 and shows a message box.
                If value >= cb.Items.Count Then
                    cb.SelectedIndex = 0
                    MsgBox("ComboBox Setpoint IN")
                Else
                    cb.SelectedIndex = value
                End If
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Reads one control back as a register word, in the encoding WriteValueToCtrl expects. A combo
    ''' box gives its SelectedIndex (-1 with no selection); an empty unit or title box gives 32, a
    ''' space.
    ''' </summary>
    Public Function ReadValueFromCtrl(ByVal ctrl As Control) As Integer
        Select Case TypeName(ctrl)
            Case "NumericUpDown"
                Dim nud As NumericUpDown = CType(ctrl, NumericUpDown)
                If ctrl.Name = "nudOffsetInput" Then
                    Return CInt(nud.Value * 10 + 32768)
                End If
                Return CInt(nud.Value * 10)

            Case "TextBox"
                Return Asc(ctrl.Text.PadRight(1))

            Case "ComboBox"
                Return CType(ctrl, ComboBox).SelectedIndex
        End Select
        Return 0
    End Function

    Public Sub DisableControls()
        nudUpperRange.Enabled = False
        nudLowerRange.Enabled = False
        nudBase.Enabled = False
        nudStepSize.Enabled = False
        cbResolutionStp.Enabled = False
        cbModify.Enabled = False
        cbShowEffective.Enabled = False
        cbShowOffset.Enabled = False
        tbUnitChar1.Enabled = False
        tbUnitChar2.Enabled = False
        tbUnitChar3.Enabled = False
        tbSetpointTitle1.Enabled = False
        tbSetpointTitle2.Enabled = False
        tbSetpointTitle3.Enabled = False
        tbSetpointTitle4.Enabled = False

        nudOffsetInput.Enabled = False
        nudBaseInput.Enabled = False
    End Sub

    ''' <summary>
    ''' Enables the same controls DisableControls disables. fw is the firmware build the caller
    ''' passes; no field of this panel is known to need build 6935, so it does not gate any.
    ''' </summary>
    Public Sub EnableControls(ByVal fw As Integer)
        nudUpperRange.Enabled = True
        nudLowerRange.Enabled = True
        nudBase.Enabled = True
        nudStepSize.Enabled = True
        cbResolutionStp.Enabled = True
        cbModify.Enabled = True
        cbShowEffective.Enabled = True
        cbShowOffset.Enabled = True
        tbUnitChar1.Enabled = True
        tbUnitChar2.Enabled = True
        tbUnitChar3.Enabled = True
        tbSetpointTitle1.Enabled = True
        tbSetpointTitle2.Enabled = True
        tbSetpointTitle3.Enabled = True
        tbSetpointTitle4.Enabled = True

        nudOffsetInput.Enabled = True
        nudBaseInput.Enabled = True
    End Sub

End Class
