' Parameter file: save from the panels, load back into them (issue 6).
Public Class SaveLoadTests

    <Fact>
    Public Sub LoadShowsSavedValuesAgain()
        Dim login As New LorraBex.frmLogin()
        login.Show()
        ' The main form is opened through the login choice, as at startup.
        login.btGermanModbus.PerformClick()
        Dim main = LorraBex.My.MyProject.Forms.frmMain
        main.Show()
        Dim sp = main.SplitContainer1.Panel2.Controls.OfType(Of LorraBex.uctlSetpoint)().First()
        Dim file = IO.Path.GetTempFileName()
        Try
            ' Values are set, saved, then overwritten, so the assertions after loading pass only
            ' if the values came from the file.
            sp.nudBase.Value = 21.5D
            sp.cbModify.SelectedIndex = 1
            ' An umlaut checks that non-ASCII text survives the file.
            sp.tbSetpointTitle1.Text = "Büro"
            Assert.True(main.g_ModBusDevDesc.SaveParameters(file))
            sp.nudBase.Value = 18D
            sp.cbModify.SelectedIndex = 0
            sp.tbSetpointTitle1.Text = "x"
            Assert.True(main.g_ModBusDevDesc.LoadParameters(file))
            Assert.Equal(21.5D, sp.nudBase.Value)
            Assert.Equal(1, sp.cbModify.SelectedIndex)
            Assert.Equal("Büro", sp.tbSetpointTitle1.Text)
        Finally
            IO.File.Delete(file)
            ' Closing the default-instance main form keeps it from carrying over into the next
            ' test.
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FileWithoutParametersIsRefused()
        Dim file = IO.Path.GetTempFileName()
        ' A file with only a Language element and no parameters must be refused.
        IO.File.WriteAllText(file, "<Language />")
        Try
            Assert.False(New LorraBex.ModBusDevDesc().LoadParameters(file))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

End Class
