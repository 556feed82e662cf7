''' <summary>
''' Shows the main window for the EnOcean device under a language code and checks its texts: 1033,
''' English (United States), gives English button and status texts, and 1031, German, leaves the
''' German texts in place.
''' </summary>
Public Class LanguageTests

    <Fact>
    Public Sub EnglishStartShowsEnglishTextsOnMainWindow()
        LorraBex.base.g_intLanguageLCID = 1033
        LorraBex.base.g_device = LorraBex.base.T_DEVICE.ENOCEAN
        Dim main = LorraBex.My.MyProject.Forms.frmMain
        main.Show()
        Assert.Equal("Read", main.btRead1.Text)
        Assert.Equal("Write values", main.btWriteValues.Text)
        ' Index 1 holds the text for a closed interface.
        Assert.Equal("Interface closed", main.utfComStatus(1))
        main.Close()
    End Sub

    <Fact>
    Public Sub LanguageWithoutFileKeepsDesignerTexts()
        LorraBex.base.g_intLanguageLCID = 1031
        LorraBex.base.g_device = LorraBex.base.T_DEVICE.ENOCEAN
        Dim main = LorraBex.My.MyProject.Forms.frmMain
        main.Show()
        Assert.Equal("Auslesen", main.btRead1.Text)
        Assert.Equal("Schnittstelle geschlossen", main.utfComStatus(1))
        main.Close()
    End Sub

End Class
