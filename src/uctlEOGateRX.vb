''' <summary>
''' Ein Kanal des EnOcean-Gateways. Dieselbe Seite dient den 20 Empfangs- und den 10 Sendekanälen;
''' lblRXTX ("RX"/"TX") unterscheidet sie und blendet die nur für eine Richtung belegten Felder ein.
''' Jedes Feld ist ein Registerwort.
''' </summary>
Public Class uctlEOGateRX

    Public Sub New()
        InitializeComponent()
        cbResponseChannel.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Schreibt ein Registerwort in ein Control: TextBox zeigt die Zahl, CheckBox ist bei jedem Wert
    ''' ungleich 0 gesetzt, ComboBox setzt den Index (außerhalb der Liste Eintrag 0 und Meldung).
    ''' </summary>
    Public Function WriteValueToCtrl(Of T As Control)(ByVal ctrl As T, ByVal value As UInt16) As Boolean
        Select Case TypeName(ctrl)
            Case "TextBox"
                ctrl.Text = CStr(value)
            Case "CheckBox"
                Dim chkb As CheckBox = CType(CObj(ctrl), CheckBox)
                chkb.Checked = CBool(value)
            Case "ComboBox"
                Dim cb As ComboBox = CType(CObj(ctrl), ComboBox)
                If value >= cb.Items.Count Then
                    cb.SelectedIndex = 0
                    MsgBox("ComboBox EOGate IN")
                Else
                    cb.SelectedIndex = value
                End If
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Liest ein Control als Registerwort. offset ist die Lage des Registers im Feld. Nur der
    ''' Sendebereich ab DB0 umfasst mehrere Register: Offset 1 bis 4 auf tbDB0 sind die folgenden
    ''' Register ID3 bis ID0. Eine gesetzte CheckBox ergibt 1.
    ''' </summary>
    Public Function ReadValueFromCtrl(ByVal ctrl As Control, ByVal offset As Integer) As UInt16
        If ctrl Is tbDB0 AndAlso offset > 0 Then
            ctrl = New Control() {tbDB0, tbID3, tbID2, tbID1, tbID0}(offset)
        End If
        Select Case TypeName(ctrl)
            Case "TextBox"
                Return CUShort(Val(ctrl.Text))
            Case "CheckBox"
                If CType(ctrl, CheckBox).Checked Then Return 1
            Case "ComboBox"
                Return CUShort(CType(ctrl, ComboBox).SelectedIndex)
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' Empfangskanäle zeigen FUNC, TYPE, Antwortkanal und Anlernen, Sendekanäle Status und Senden.
    ''' </summary>
    Private Sub lblRXTX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblRXTX.TextChanged
        Dim rx As Boolean = (lblRXTX.Text = "RX")
        pnlRXOnly.Visible = rx
        pnlTXOnly.Visible = Not rx
    End Sub

    ''' <summary>
    ''' Der Anlernkanal (Register 1280, base.EOGateSetLRNChannel) ist die Nummer des angehakten
    ''' Empfangskanals; das Abhaken des eigenen Kanals setzt ihn auf 0 (keiner).
    ''' </summary>
    Private Sub chkbLearn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkbLearn.CheckedChanged
        If chkbLearn.Checked Then
            base.EOGateSetLRNChannel = CInt(lblIndex.Text)
        ElseIf base.EOGateSetLRNChannel = CInt(lblIndex.Text) Then
            base.EOGateSetLRNChannel = 0
        End If
    End Sub

End Class
