''' <summary>
''' Forwards this control's button and checkbox events to the device descriptor and timer held on
''' frmMain: one read call, a polling read that the checkbox turns on and off, and two writes that
''' differ only by the argument 0 or 1.
''' </summary>
Public Class uctlModBusButtons

    Private Sub btRead1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRead1.Click
        ' Passes False with WAIT_INTERVALL, where the monitor checkbox passes True with
        ' POLL_INTERVALL.
        frmMain.g_ModBusDevDesc.StartReadDevice(False, WAIT_INTERVALL)
    End Sub

    Private Sub cbMonitor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMonitor.CheckedChanged
        If cbMonitor.Checked Then
            ' Checking the box starts reading again on every change to checked, even if polling is
            ' already running.
            frmMain.g_ModBusDevDesc.StartReadDevice(True, POLL_INTERVALL)
        ElseIf frmMain.Tm_PollDevice.Enabled Then
            ' StopReadDevice unchecks the box itself, which lands here with the timer already off.
            frmMain.StopReadDevice()
        End If
    End Sub

    Private Sub btWriteParams_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWriteParams.Click
        ' This button passes 0 and btWriteValues passes 1; StartWriteValues gets no other input
        ' from here.
        frmMain.g_ModBusDevDesc.StartWriteValues(0)
    End Sub

    Private Sub btWriteValues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWriteValues.Click
        frmMain.g_ModBusDevDesc.StartWriteValues(1)
    End Sub
End Class
