''' <summary>
''' A user control that edits the Modbus serial settings of frmMain.SerialPort1 and opens or closes
''' that port. Each selection handler writes its value straight into the shared port, so settings
''' must be chosen before opening. Opening locks every setting control and calls
''' frmMain.ShowButtons. Closing unlocks them and calls frmMain.HideButtons.
''' </summary>
Public Class uctlModBusParam

    Public Sub InitModbusParameters()
        ' Assigning SelectedIndex raises SelectedIndexChanged when the index actually changes,
        ' which pushes the value into the port; index 1 of cbParity selects Even.
        Me.cbParity.SelectedIndex = 1
        Me.cbBaudRate.SelectedIndex = 1
        Me.nudDevAddress.Value = 1
        Me.cbChooseComPort.SelectedIndex = 0
        Me.cbMode.Enabled = True
    End Sub

    Private Function cbOpenComPort_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbOpenComPort.SelectedIndexChanged
        If cbOpenComPort.SelectedIndex = 0 Then            ' Schnittstelle schliessen
            frmMain.SerialPort1.Close()

            lblComStatus.Text = frmMain.utfComStatus(1)

            Me.cbChooseComPort.Enabled = True
            frmMain.HideButtons()

            Me.cbParity.Enabled = True
            Me.cbBaudRate.Enabled = True
            Me.cbChooseComPort.Enabled = True
            Me.cbMode.Enabled = True
            Me.nudDevAddress.Enabled = True

        ElseIf cbOpenComPort.SelectedIndex = 1 Then        ' Schnittstelle oeffnen
            ' Convert.ToInt32 rounds the decimal, so the accepted addresses are 1 through 127.
            If Convert.ToInt32(nudDevAddress.Value) > 0 And Convert.ToInt32(nudDevAddress.Value) <= 127 Then

                Try
                    frmMain.SerialPort1.Open()           ' Schnittstelle oeffnen

                    If frmMain.SerialPort1.IsOpen Then                  ' wenn Schnittstelle geoeffnet dann Status anzeigen
                        lblComStatus.Text = frmMain.utfComStatus(0)


                        Me.cbChooseComPort.Enabled = False
                        frmMain.ShowButtons()

                        Me.cbParity.Enabled = False
                        Me.cbBaudRate.Enabled = False
                        Me.cbChooseComPort.Enabled = False
                        Me.cbMode.Enabled = False
                        Me.nudDevAddress.Enabled = False

                    End If

                Catch ex As Exception
                    ' Resetting the index to 0 re-enters this handler and runs the close branch,
                    ' restoring the status text and unlocking the controls.
                    cbOpenComPort.SelectedIndex = 0
                    MsgBox("Schnittstelle konnte nicht geöffnet werden!")
                End Try

            Else
                MsgBox("Bitte eine gültige Adresse eingeben (1-127)")
                ' As above, setting the index to 0 routes through the close branch before the
                ' explicit return.
                cbOpenComPort.SelectedIndex = 0
                Return 0
            End If
        End If

    End Function

    Private Sub cbParity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbParity.SelectedIndexChanged
        ' An index outside 0 to 2 leaves the port's parity unchanged.
        Select Case cbParity.SelectedIndex
            Case 0
                frmMain.SerialPort1.Parity = IO.Ports.Parity.None
            Case 1
                frmMain.SerialPort1.Parity = IO.Ports.Parity.Even
            Case 2
                frmMain.SerialPort1.Parity = IO.Ports.Parity.Odd
        End Select
    End Sub

    Private Sub cbBaudRate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBaudRate.SelectedIndexChanged
        ' The selected item is implicitly converted to the integer baud rate, so each list entry
        ' must be numeric.
        frmMain.SerialPort1.BaudRate = Me.cbBaudRate.SelectedItem
    End Sub

    Private Sub cbChooseComPort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbChooseComPort.SelectedIndexChanged
        frmMain.SerialPort1.PortName = cbChooseComPort.SelectedItem
    End Sub

    Private Sub cbMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMode.SelectedIndexChanged
    End Sub
End Class
