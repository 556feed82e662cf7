''' <summary>
''' Shows which keys can carry which functions (the button "INFO: Zeige Tastenzuordnung" on the
''' keys page).
''' </summary>
Public Class frmButtonInfo

    Private Sub btClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btClose.Click
        Me.Close()
    End Sub

End Class
