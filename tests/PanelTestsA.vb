' The panels' register encodings and firmware gate. The combo branch for a word past the item list
' opens a MsgBox, so it is not run here.
Public Class PanelTestsA

    <Fact>
    Public Sub CommonKeepsEncodingsAndGatesOperationModeOnBuild6935()
        Dim p As New LorraBex.uctlCommon()
        ' 65526 read as signed is -10, shown in tenths as -1.0, and it reads back unchanged.
        p.WriteValueToCtrl(p.nudExtTemp, 65526)
        Assert.Equal(-1D, p.nudExtTemp.Value)
        Assert.Equal(65526, p.ReadValueFromCtrl(p.nudExtTemp))
        p.WriteValueToCtrl(p.nudHour, 23)
        Assert.Equal(23, p.ReadValueFromCtrl(p.nudHour))
        p.WriteValueToCtrl(p.tbFirmware, 6934)
        Assert.Equal(6934, p.ReadValueFromCtrl(p.tbFirmware))

        p.DisableControls()
        ' Firmware 6934 from the text box enables the common controls but not the operation mode,
        ' which needs build 6935.
        p.EnableControls(p.ReadValueFromCtrl(p.tbFirmware))
        Assert.True(p.cbShowTemp.Enabled)
        Assert.False(p.cbOperationModeIR.Enabled)
        p.EnableControls(6935)
        Assert.True(p.cbOperationModeIR.Enabled)
    End Sub

    <Fact>
    Public Sub SetpointOffsetIsBiasedTenthsInputsClampEmptyCharIsSpace()
        Dim p As New LorraBex.uctlSetpoint()
        ' The offset carries a bias of 32768: 32748 - 32768 = -20 tenths, which is -2.0.
        p.WriteValueToCtrl(p.nudOffsetInput, 32748)
        Assert.Equal(-2D, p.nudOffsetInput.Value)
        Assert.Equal(32748, p.ReadValueFromCtrl(p.nudOffsetInput))
        ' A word beyond the control's range is clamped to its Maximum.
        p.WriteValueToCtrl(p.nudBaseInput, 65535)
        Assert.Equal(p.nudBaseInput.Maximum, p.nudBaseInput.Value)
        ' Character 0 reads back as 32, a space.
        p.WriteValueToCtrl(p.tbUnitChar1, 0)
        Assert.Equal(32, p.ReadValueFromCtrl(p.tbUnitChar1))
    End Sub

    <Fact>
    Public Sub FanCoilShowsAutoStagesAndReadsStageIndex()
        Dim p As New LorraBex.uctlFanCoil()
        ' 65282 is &HFF02, which is shown as auto stage 2.
        p.WriteValueToCtrl(p.lblStageOutValue, 65282)
        Assert.Equal("Auto Stufe 2", p.lblStageOutValue.Text)
        p.WriteValueToCtrl(p.cbStageIn, 4)
        Assert.Equal(4, p.ReadValueFromCtrl(p.cbStageIn))
    End Sub

    <Fact>
    Public Sub InputsShowStateAsAusEin()
        Dim p As New LorraBex.uctlInputs()
        p.WriteValueToCtrl(p.lblInput1OutState, 1)
        Assert.Equal("Ein", p.lblInput1OutState.Text)
        p.WriteValueToCtrl(p.lblInput1OutState, 0)
        Assert.Equal("Aus", p.lblInput1OutState.Text)
    End Sub

    <Fact>
    Public Sub MessagesPackTwoCharactersPerRegister()
        Dim p As New LorraBex.uctlMessages()
        ' Each register packs two characters, high byte first: &H4861 is Ha, &H6C6C is ll, and
        ' &H6F00 is o followed by a 0 that adds nothing.
        p.WriteValueToCtrl(p.tbMessage3, &H4861, 0)
        p.WriteValueToCtrl(p.tbMessage3, &H6C6C, 1)
        p.WriteValueToCtrl(p.tbMessage3, &H6F00, 2)
        Assert.Equal("Hallo", p.tbMessage3.Text)
        ' When read back, the empty low byte becomes a space, giving &H6F20, and register 6, which
        ' lies past the text, is two spaces.
        Assert.Equal(&H6F20, p.ReadValueFromCtrl(p.tbMessage3, 2))
        Assert.Equal(&H2020, p.ReadValueFromCtrl(p.tbMessage3, 6))
    End Sub

End Class
