' Register encodings of the occupancy, gateway and controller panels, and Wandeln's 16-bit
' reinterpretation. Combo words past the item list open a MsgBox, so they are not run here.
Public Class PanelTestsB

    <Fact>
    Public Sub WandelnReinterpretsTwosComplementAtTheBoundaries()
        ' 65535 - 65536 = -1 and 32768 maps to -32768, so every word from 32768 up reads as
        ' negative while 32767 stays positive.
        Assert.Equal(-1S, LorraBex.Wandeln.ConvertUShortToShort(65535))
        Assert.Equal(Short.MinValue, LorraBex.Wandeln.ConvertUShortToShort(32768))
        Assert.Equal(32767S, LorraBex.Wandeln.ConvertUShortToShort(32767))
        Assert.Equal(65535US, LorraBex.Wandeln.ConvertShortToUShort(-1))
        Assert.Equal(32768US, LorraBex.Wandeln.ConvertShortToUShort(Short.MinValue))
        ' The reverse adds 65536 to negatives: -125 + 65536 = 65411.
        Assert.Equal(65411US, LorraBex.Wandeln.ConvertShortToUShort(-125))
    End Sub

    <Fact>
    Public Sub OccupancyDelayIsRawAndClamped()
        Dim p As New LorraBex.uctlOccupancy()
        p.WriteValueToCtrl(p.nudTriggerLoweringDelay, 30)
        Assert.Equal(30D, p.nudTriggerLoweringDelay.Value)
        Assert.Equal(30US, p.ReadValueFromCtrl(p.nudTriggerLoweringDelay))
        ' 65535 is above the control's Maximum, so the write clamps to Maximum instead of failing.
        p.WriteValueToCtrl(p.nudTriggerLoweringDelay, 65535)
        Assert.Equal(p.nudTriggerLoweringDelay.Maximum, p.nudTriggerLoweringDelay.Value)
        p.WriteValueToCtrl(p.cbLockOccup, 1)
        Assert.Equal(1US, p.ReadValueFromCtrl(p.cbLockOccup))
    End Sub

    <Fact>
    Public Sub GateTxDb0RangeReadsIdRegistersAndSendIsOne()
        Dim p As New LorraBex.uctlEOGateRX()
        p.lblRXTX.Text = "TX"
        p.WriteValueToCtrl(Of TextBox)(p.tbDB0, 17)
        p.WriteValueToCtrl(Of TextBox)(p.tbID3, 161)
        p.WriteValueToCtrl(Of TextBox)(p.tbID0, 4)
        ' Writing 5 to the Send box reads back as 1, because the checkbox keeps only on or off.
        p.WriteValueToCtrl(Of CheckBox)(p.chkbSend, 5)
        ' With the label at TX, offset 1 from tbDB0 yields ID3 and offset 4 yields ID0, so one
        ' base control plus an offset reaches the ID registers.
        Assert.Equal(17US, p.ReadValueFromCtrl(p.tbDB0, 0))
        Assert.Equal(161US, p.ReadValueFromCtrl(p.tbDB0, 1))
        Assert.Equal(4US, p.ReadValueFromCtrl(p.tbDB0, 4))
        Assert.Equal(1US, p.ReadValueFromCtrl(p.chkbSend, 0))
    End Sub

    <Fact>
    Public Sub GateLearnCheckboxSetsAndClearsTheLearnChannel()
        Dim p As New LorraBex.uctlEOGateRX()
        p.lblIndex.Text = "7"
        ' The learn channel is shared state, so it is reset first and the checks below depend only
        ' on these writes.
        LorraBex.base.EOGateSetLRNChannel = 0
        ' Checking Learn stores the number shown in lblIndex, here 7, and unchecking puts 0 back.
        p.WriteValueToCtrl(Of CheckBox)(p.chkbLearn, 1)
        Assert.Equal(7, LorraBex.base.EOGateSetLRNChannel)
        p.WriteValueToCtrl(Of CheckBox)(p.chkbLearn, 0)
        Assert.Equal(0, LorraBex.base.EOGateSetLRNChannel)
    End Sub

    <Fact>
    Public Sub ControllerOffsetIsBiasedAndFanStageShowsText()
        Dim p As New LorraBex.uctlController()
        p.WriteValueToCtrl(p.nudOffsetIn, 32748)
        ' The offset word is biased: 32748 shows as -2, so the word is the displayed value plus
        ' 32750, and reading returns the raw word.
        Assert.Equal(-2D, p.nudOffsetIn.Value)
        Assert.Equal(32748, p.ReadValueFromCtrl(p.nudOffsetIn))
        p.WriteValueToCtrl(p.nudBaseIn, 215)
        Assert.Equal(215, p.ReadValueFromCtrl(p.nudBaseIn))
        ' The fan-out word is shown as text rather than as a number.
        p.WriteValueToCtrl(p.lblFanOutValue, 65282)
        Assert.Equal("Auto Stufe 2", p.lblFanOutValue.Text)
    End Sub

End Class
