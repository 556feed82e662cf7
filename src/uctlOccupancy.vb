''' <summary>
''' Occupancy page: configuration (through the template), input registers 1031/1032, lock coil 262
''' and output register 792. Registers are read and written one at a time through
''' WriteValueToCtrl/ReadValueFromCtrl.
''' </summary>
Public Class uctlOccupancy

    ''' <summary>
    ''' Writes a register word into a control. A NumericUpDown takes the raw value (the delay has no
    ''' tenths), clamped to Minimum..Maximum. A ComboBox takes it as its index; an index past the list
    ''' selects item 0 and shows a message. A Label shows the raw value.
    ''' </summary>
    Public Function WriteValueToCtrl(ByVal ctrl As Control, ByVal value As UInt16) As Boolean
        Select Case TypeName(ctrl)
            Case "NumericUpDown"
                Dim tCtrl As NumericUpDown = ctrl
                If value > tCtrl.Maximum Then
                    tCtrl.Value = tCtrl.Maximum
                ElseIf value < tCtrl.Minimum Then
                    tCtrl.Value = tCtrl.Minimum
                Else
                    tCtrl.Value = CInt(value)
                End If
            Case "ComboBox"
                Dim tCtrl As ComboBox = ctrl
                If value >= tCtrl.Items.Count Then
                    tCtrl.SelectedIndex = 0
                    MsgBox("ComboBox Occupancy IN")
                Else
                    tCtrl.SelectedIndex = value
                End If
            Case "Label"
                ctrl.Text = CStr(value)
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Reads a control back as a register word: a NumericUpDown its value, a ComboBox its index.
    ''' With no selection (-1) the conversion to UInt16 throws an OverflowException.
    ''' </summary>
    Public Function ReadValueFromCtrl(ByVal ctrl As Control) As UInt16
        Select Case TypeName(ctrl)
            Case "NumericUpDown"
                Dim tCtrl As NumericUpDown = ctrl
                Return Convert.ToUInt16(tCtrl.Value)
            Case "ComboBox"
                Dim tCtrl As ComboBox = ctrl
                Return tCtrl.SelectedIndex
        End Select
        Return 0
    End Function

    Public Sub DisableControls()
        nudOccupBypass.Enabled = False
        cbOccupReset.Enabled = False
        cbShowOccup.Enabled = False
        nudOccupLoweringValue.Enabled = False
        cbUseSetpOffsAtUnoccupiedMode.Enabled = False
        cbOccupIn.Enabled = False
        nudTriggerLoweringDelay.Enabled = False
        cbLockOccup.Enabled = False
    End Sub

    Public Sub EnableControls()
        nudOccupBypass.Enabled = True
        cbOccupReset.Enabled = True
        cbShowOccup.Enabled = True
        nudOccupLoweringValue.Enabled = True
        cbUseSetpOffsAtUnoccupiedMode.Enabled = True
        cbOccupIn.Enabled = True
        nudTriggerLoweringDelay.Enabled = True
        cbLockOccup.Enabled = True
    End Sub

End Class
