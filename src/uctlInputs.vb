''' <summary>
''' Settings panel for the four digital inputs: function and mode of each, and its state.
''' </summary>
Public Class uctlInputs

    ''' <summary>
    ''' Loads one register word into the given control and always returns True. A state label shows
    ''' 0 as "Aus" and anything else as "Ein"; a combo box takes the word as its index.
    ''' </summary>
    Public Function WriteValueToCtrl(ByVal ctrl As Control, ByVal value As UInt16) As Boolean
        Select Case TypeName(ctrl)
            Case "Label"
                If value = 0 Then
                    ctrl.Text = "Aus"
                Else
                    ctrl.Text = "Ein"
                End If

            Case "ComboBox"
                Dim cb As ComboBox = CType(ctrl, ComboBox)
                ' A word past the item list selects item 0 and shows a message box.
                If value >= cb.Items.Count Then
                    cb.SelectedIndex = 0
                    MsgBox("ComboBox Inputs IN")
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
