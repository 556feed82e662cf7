''' <summary>
''' Präsenz-Seite: Konfiguration (über die Vorlage), Eingangsregister 1031/1032, Sperr-Coil 262 und
''' Ausgangsregister 792. Register werden einzeln über WriteValueToCtrl/ReadValueFromCtrl gelesen
''' und geschrieben.
''' </summary>
Public Class uctlOccupancy

    ''' <summary>
    ''' Schreibt einen Registerwert in ein Control. NumericUpDown nimmt den Rohwert (Verzögerung ohne
    ''' Zehntel), auf Minimum..Maximum begrenzt. ComboBox setzt den Index; ein Index außerhalb der
    ''' Liste wählt Eintrag 0 und zeigt eine Meldung. Label zeigt den Rohwert.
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
    ''' Liest ein Control als Registerwert zurück: NumericUpDown den Wert, ComboBox den Index.
    ''' Ohne Auswahl (-1) wirft die Umwandlung nach UInt16 eine OverflowException.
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
