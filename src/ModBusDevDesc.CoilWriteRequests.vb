' Sends coil values to a Modbus slave in chunks of at most 16 coils per call, one method for the
' configuration coils starting at address 0 and one for the coils starting at START_COILS.
' Progress is kept in the shared g_lastReq record across calls. The first call in a new send state
' resets the start address, and later calls continue from nextAddrToWrite. The main form's
' Tm_WriteValues timer is stopped during each write and restarted only on success. Each call
' returns 1 after a chunk is written and 0 after an exception.
Imports System.Xml.Serialization
Imports Modbus.Device
Imports System.IO.Ports
Partial Public Class ModBusDevDesc
    Implements IDevDesc


    Public Function sio_writeConfigCoils(ByVal slaveId As Integer)
        ' Switching into this state restarts at address 0. While the state is unchanged, each call
        ' continues where the previous chunk ended, and cntCharsToWrite holds how many coils
        ' remain.
        If g_lastReq.sendState <> T_STATE.REQ_WRITE_CONFIG_COILS Then
            g_lastReq.nextAddrToWrite = 0
            g_lastReq.cntCharsToWrite = END_CFGCOILS - g_lastReq.nextAddrToWrite
            g_lastReq.sendState = T_STATE.REQ_WRITE_CONFIG_COILS
        End If
        Dim nCoils As UShort = END_CFGCOILS - g_lastReq.nextAddrToWrite
        ' For example, with 20 coils remaining, the first call writes 16 and the next writes 4.
        If nCoils > 16 Then nCoils = 16

        Dim coils() As Boolean
        Try
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            coils = frmMain.g_ModBusDevDesc.ReadConfigCoils(g_lastReq.nextAddrToWrite, nCoils)
            master.WriteMultipleCoils(slaveId, g_lastReq.nextAddrToWrite, coils)
            ' The address advances only after WriteMultipleCoils returns, so a failed chunk leaves
            ' nextAddrToWrite at that chunk's start.
            g_lastReq.nextAddrToWrite = g_lastReq.nextAddrToWrite + nCoils
            g_lastReq.cntCharsToWrite = END_CFGCOILS - g_lastReq.nextAddrToWrite
            frmMain.Tm_WriteValues.Start()
            frmMain.Tm_WriteValues.Enabled = True
            Return 1
        Catch
            MsgBox("Timeout Write Coils")
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False
            StopWriteValues()
            Return 0
        End Try
    End Function

    Public Function sio_writeCoils(ByVal slaveId As Integer)
        ' This uses the same chunking as the configuration coils, but restarts at START_COILS and
        ' ends at END_COILS.
        If g_lastReq.sendState <> T_STATE.REQ_WRITE_COILS Then
            g_lastReq.nextAddrToWrite = START_COILS
            g_lastReq.cntCharsToWrite = END_COILS - g_lastReq.nextAddrToWrite
            g_lastReq.sendState = T_STATE.REQ_WRITE_COILS
        End If
        Dim nCoils As UShort = END_COILS - g_lastReq.nextAddrToWrite
        If nCoils > 16 Then nCoils = 16

        Dim coils() As Boolean
        Try
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            coils = frmMain.g_ModBusDevDesc.ReadCoils(g_lastReq.nextAddrToWrite, nCoils)
            master.WriteMultipleCoils(slaveId, g_lastReq.nextAddrToWrite, coils)
            g_lastReq.nextAddrToWrite = g_lastReq.nextAddrToWrite + nCoils
            g_lastReq.cntCharsToWrite = END_COILS - g_lastReq.nextAddrToWrite
            frmMain.Tm_WriteValues.Start()
            frmMain.Tm_WriteValues.Enabled = True
            Return 1
        Catch
            MsgBox("Timeout Write Coils")
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False
            StopWriteValues()
            Return 0
        End Try
    End Function

End Class
