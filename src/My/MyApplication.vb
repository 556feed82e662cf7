Namespace My
    ' The start: the login chooses language, device family and rights, then the main window opens.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.LorraBex.frmMain
        End Sub

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            frmLogin.ShowDialog()
            ' Closing the login without a choice leaves the language unset and ends the program.
            e.Cancel = (g_intLanguageLCID = 0)
        End Sub

    End Class
End Namespace
