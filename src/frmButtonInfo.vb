''' <summary>
''' Zeigt, welche Tasten welche Funktionen tragen können (Schaltfläche "INFO: Zeige Tastenzuordnung"
''' auf der Tasten-Seite).
''' </summary>
Public Class frmButtonInfo

    Private Sub btClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btClose.Click
        Me.Close()
    End Sub

End Class
