''' <summary>
''' One channel of the EnOcean gateway. The same page serves the 20 receive and the 10 send
''' channels; lblRXTX ("RX"/"TX") tells them apart and shows the fields only one direction uses.
''' Each field is one register word.
''' </summary>
Public Class uctlEOGateRX

    Public Sub New()
        InitializeComponent()
        cbResponseChannel.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Writes one register word into a control: a TextBox shows the number, a CheckBox is ticked for
    ''' any value but 0, a ComboBox takes it as its index (past the list: item 0 and a message).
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
    ''' Reads a control as a register word. offset is the register's place in the field. Only the send
    ''' range from DB0 spans several registers: offsets 1 to 4 on tbDB0 are the registers ID3 to ID0
    ''' that follow. A ticked CheckBox gives 1.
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
    ''' Receive channels show FUNC, TYPE, response channel and learn; send channels status and send.
    ''' </summary>
    Private Sub lblRXTX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblRXTX.TextChanged
        Dim rx As Boolean = (lblRXTX.Text = "RX")
        pnlRXOnly.Visible = rx
        pnlTXOnly.Visible = Not rx
    End Sub

    ''' <summary>
    ''' The learn channel (register 1280, base.EOGateSetLRNChannel) is the number of the ticked receive
    ''' channel; unticking this channel sets it back to 0 (none).
    ''' </summary>
    Private Sub chkbLearn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkbLearn.CheckedChanged
        If chkbLearn.Checked Then
            base.EOGateSetLRNChannel = CInt(lblIndex.Text)
        ElseIf base.EOGateSetLRNChannel = CInt(lblIndex.Text) Then
            base.EOGateSetLRNChannel = 0
        End If
    End Sub

End Class
