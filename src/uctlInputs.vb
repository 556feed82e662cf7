''' <summary>
''' Settings panel for the four digital inputs: function and mode of each, and its state.
''' </summary>
Public Class uctlInputs

    ''' <summary>
    ''' Shows one input-state register in its label: 0 is "Aus", anything else "Ein". Always
    ''' returns True; other controls are left unchanged.
    ''' </summary>
    Public Function WriteValueToCtrl(ByVal ctrl As Control, ByVal value As UInt16) As Boolean
        If TypeName(ctrl) = "Label" Then
            If value = 0 Then
                ctrl.Text = "Aus"
            Else
                ctrl.Text = "Ein"
            End If
        End If
        Return True
    End Function

    Public Sub DisableControls()
        cbInputFunction1.Enabled = False
        cbInputFunction2.Enabled = False
        cbInputFunction3.Enabled = False
        cbInputFunction4.Enabled = False
        cbInputMode1.Enabled = False
        cbInputMode2.Enabled = False
        cbInputMode3.Enabled = False
        cbInputMode4.Enabled = False
    End Sub

    Public Sub EnableControls()
        cbInputFunction1.Enabled = True
        cbInputFunction2.Enabled = True
        cbInputFunction3.Enabled = True
        cbInputFunction4.Enabled = True
        cbInputMode1.Enabled = True
        cbInputMode2.Enabled = True
        cbInputMode3.Enabled = True
        cbInputMode4.Enabled = True
    End Sub

End Class
