''' <summary>
''' Fan-coil settings panel. Each field maps to one register word or coil, read and written one
''' control at a time through WriteValueToCtrl and ReadValueFromCtrl.
''' </summary>
Public Class uctlFanCoil

    ''' <summary>
    ''' Loads one register word into the given control and always returns True. A combo box takes
    ''' the word as its index. lblStageOutValue shows the fan stage with the texts of
    ''' uctlController.assembleFanStage: 0 to 3 are "Aus" to "Stufe 3", and 65280 to 65283 the same
    ''' stages chosen automatically.
    ''' </summary>
    Public Function WriteValueToCtrl(ByVal ctrl As Control, ByVal value As UInt16) As Boolean
        Dim stages() As String = {"Aus", "Stufe 1", "Stufe 2", "Stufe 3"}
        Select Case TypeName(ctrl)
            Case "Label"
                If value <= 3 Then
                    ctrl.Text = stages(value)
                ElseIf value >= 65280 And value <= 65283 Then
                    ctrl.Text = "Auto " & stages(value - 65280)
                Else
                    ctrl.Text = value
                End If

            Case "ComboBox"
                Dim cb As ComboBox = CType(ctrl, ComboBox)
                ' A word past the item list selects item 0 and shows a message box.
                If value >= cb.Items.Count Then
                    cb.SelectedIndex = 0
                    MsgBox("ComboBox FanCoil IN")
                Else
                    cb.SelectedIndex = value
                End If
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Returns a combo box's SelectedIndex (-1 with no selection), and 0 for any other control.
    ''' </summary>
    Public Function ReadValueFromCtrl(ByVal ctrl As Control) As Integer
        If TypeName(ctrl) = "ComboBox" Then Return CType(ctrl, ComboBox).SelectedIndex
        Return 0
    End Function

    Public Sub DisableControls()
        cbFanStages.Enabled = False
        cbLowestFanStage.Enabled = False
        cbStageReset.Enabled = False
        cbShowFan.Enabled = False
        cbShowStageAuto.Enabled = False
        cbStageIn.Enabled = False
        cbLockFanIn.Enabled = False
    End Sub

    ''' <summary>
    ''' Enables the same controls DisableControls disables. fw is the firmware build the caller
    ''' passes; no field of this panel is known to need build 6935, so it does not gate any.
    ''' </summary>
    Public Sub EnableControls(ByVal fw As Integer)
        cbFanStages.Enabled = True
        cbLowestFanStage.Enabled = True
        cbStageReset.Enabled = True
        cbShowFan.Enabled = True
        cbShowStageAuto.Enabled = True
        cbStageIn.Enabled = True
        cbLockFanIn.Enabled = True
    End Sub

End Class
