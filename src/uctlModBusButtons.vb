''' <summary>
''' Buttons and checkbox start hidden, so these handlers fire only once shown.
''' </summary>
Public Class uctlModBusButtons

    Private Sub btRead1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRead1.Click

    End Sub

    Private Sub cbMonitor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMonitor.CheckedChanged

    End Sub
End Class
