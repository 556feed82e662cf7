Partial Class frmMain

    ''' <summary>
    ''' Applies the language file from the Language folder beside the program whose LCID is the one
    ''' chosen at the login. Keys read "App.frmMain.&lt;control&gt;.&lt;property&gt;". Without the
    ''' folder or without a file of that LCID, the designer texts stay. The folder is sought beside
    ''' the starting program (BaseDirectory); My.Application.Info.DirectoryPath would name the
    ''' shadow copy of LorraBex under the test runner.
    ''' </summary>
    Private Sub LoadLanguage()
        Dim langs As New Languages
        langs.FolderPath = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Language")
        langs.FileExtension = "xml"
        langs.LoadLanguages()
        For Each lang As Language In langs.Values
            If lang.LCID = g_intLanguageLCID Then lang.LoadLanguageToForm(Me, "App", ToolTip1)
        Next
    End Sub

End Class
