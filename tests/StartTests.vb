' Forms use per-thread default instances, so the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub LoginChoiceOpensMainWindowWithTreeAndPanels()
        Dim login As New LorraBex.frmLogin()
        login.Show()
        login.btGermanModbus.PerformClick()
        ' 1031 is the LCID of German (Germany).
        Assert.Equal(1031, LorraBex.base.g_intLanguageLCID)
        Assert.Equal(LorraBex.base.T_DEVICE.MODBUS, LorraBex.base.g_device)

        Dim main = LorraBex.My.MyProject.Forms.frmMain
        main.Show()
        Assert.Same(main.SplitContainer1.Panel1, main.tvTopics.Parent)
        ' Once open, the topic tree sits in the left split panel with Common selected, and the
        ' right panel already holds controls.
        Assert.Equal("Common", main.tvTopics.SelectedNode.Name)
        Assert.True(main.SplitContainer1.Panel2.Controls.Count > 0)
        Assert.False(main.btRead1.Visible)
        main.Close()
    End Sub

End Class
