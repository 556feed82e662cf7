''' <summary>
''' Drives the EnOcean side without a device. The English SR start builds the topic tree and panels,
''' a send interval survives a read-and-write round trip on its panel, and selecting a setpoint
''' topic leaves only that panel visible. Time-table and valve-actuator values pass from one panel
''' into EnOceanDevDesc and back out into a fresh panel. A setpoint action's value is kept, clamped
''' to the setpoint's range and read as signed tenths.
''' </summary>
Public Class EnOceanTests

    <Fact>
    Public Sub SrStartBuildsTreeAndTopicShowsOnlyItsPanel()
        Dim login As New LorraBex.frmLogin()
        login.Show()
        login.btEnglishSR.PerformClick()

        Dim main = LorraBex.My.MyProject.Forms.frmMain
        main.Show()
        Assert.Equal("Sensor 20", main.tvTopics.Nodes("Sensors").Nodes("Sensor20").Text)
        Dim common = Assert.Single(main.pnlCommon.Controls.OfType(Of LorraBex.uctlEnOceanCommon)())
        ' A value read from the panel in tenths goes back as it was.
        Dim interval As Decimal = common.nudSendIntervall.Value
        ' WriteValueToCtrl returns True for the word that ReadValueFromCtrl produced from the same
        ' control.
        Assert.True(common.WriteValueToCtrl(common.nudSendIntervall, common.ReadValueFromCtrl(common.nudSendIntervall)))
        Assert.Equal(interval, common.nudSendIntervall.Value)

        main.tvTopics.SelectedNode = main.tvTopics.Nodes("Setpoints").Nodes("Setpoint3")
        Dim shown = main.SplitContainer1.Panel2.Controls.Cast(Of Control)().Where(Function(c) c.Visible)
        Assert.Equal("3", DirectCast(Assert.Single(shown), LorraBex.uctlSetpoint).lblIndex.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub TimeTableAndValveActuatorValuesGoThroughTheTemplate()
        Dim dev As New LorraBex.EnOceanDevDesc()
        Dim tt1 As New LorraBex.uctlTimeTable(), tt2 As New LorraBex.uctlTimeTable()
        tt1.cbHours15.SelectedIndex = 7
        tt1.chkbSunday15.Checked = True
        ' dev takes tt1's values and then fills tt2, so tt2 shows only what passed through dev.
        dev.GetValueFromTimeTableControls(tt1)
        dev.FillTimeTableControls(tt2)
        Assert.Equal(7, tt2.cbHours15.SelectedIndex)
        Assert.True(tt2.chkbSunday15.Checked)
        ' Opening the topic again keeps a setpoint action's value, within the setpoint's range.
        tt2.SetPoint1MIN = 5
        tt2.SetPoint1MAX = 30
        tt2.cbAction1.SelectedIndex = 1
        tt2.nudActionIndex1.Value = 21.5D
        tt2.RefreshElements()
        Assert.Equal(21.5D, tt2.nudActionIndex1.Value)
        ' A setpoint reads as signed tenths.
        Assert.Equal(215US, tt2.ReadValueFromCtrl(tt2.nudActionIndex1))
        tt2.nudActionIndex1.Value = -1.5D
        ' -1.5 is -15 tenths, stored as 65536 - 15 = 65521.
        Assert.Equal(65521US, tt2.ReadValueFromCtrl(tt2.nudActionIndex1))
        tt2.nudActionIndex1.Value = 21.5D
        ' Lowering the maximum to 20 pulls the kept 21.5 down to 20 on refresh.
        tt2.SetPoint1MAX = 20
        tt2.RefreshElements()
        Assert.Equal(20D, tt2.nudActionIndex1.Value)

        Dim va1 As New LorraBex.uctlValveActuator(), va2 As New LorraBex.uctlValveActuator()
        va1.cbVAModeSelection8.SelectedIndex = 1
        va1.cbVAAlarmBattery.SelectedIndex = 1
        dev.GetValueFromValveActuatorControls(va1)
        dev.FillValveActuatorControls(va2)
        Assert.Equal(1, va2.cbVAModeSelection8.SelectedIndex)
        Assert.Equal(1, va2.cbVAAlarmBattery.SelectedIndex)
    End Sub

End Class
