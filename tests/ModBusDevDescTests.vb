Imports LorraBex

Public Class ModBusDevDescTests

    ' Stand-in for the serial master: answers every holding-register read with the firmware build
    ' in register 0 and zeros elsewhere, and notes where each request ended.
    Private Class FakeMaster
        Implements Modbus.Device.IModbusSerialMaster
        Public Firmware As UShort
        Public LastEnd As Integer
        Public Function ReadHoldingRegisters(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal numberOfPoints As UShort) As UShort() Implements Modbus.Device.IModbusSerialMaster.ReadHoldingRegisters
            Dim r(numberOfPoints - 1) As UShort
            If startAddress = 0 Then r(0) = Firmware
            LastEnd = startAddress + numberOfPoints
            Return r
        End Function
        Public Function ReadInputRegisters(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal numberOfPoints As UShort) As UShort() Implements Modbus.Device.IModbusSerialMaster.ReadInputRegisters
            Return Nothing
        End Function
        Public Function ReadCoils(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal numberOfPoints As UShort) As Boolean() Implements Modbus.Device.IModbusSerialMaster.ReadCoils
            Return Nothing
        End Function
        Public Sub WriteMultipleRegisters(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal data As UShort()) Implements Modbus.Device.IModbusSerialMaster.WriteMultipleRegisters
        End Sub
        Public Sub WriteMultipleCoils(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal data As Boolean()) Implements Modbus.Device.IModbusSerialMaster.WriteMultipleCoils
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    <Fact>
    Public Sub FirmwareRegisterRoundTripsThroughTheCommonPanel()
        Dim dev As New ModBusDevDesc()
        dev.AnalyzeConfiguration(ModBusDevDesc.T_ADDRESS_CONFIGREG.MB_FIRMWARE_CR, 1, New UShort() {6935})
        Assert.Equal(CUShort(6935), dev.ReadConfiguration(ModBusDevDesc.T_ADDRESS_CONFIGREG.MB_FIRMWARE_CR, 1)(0))
    End Sub

    <Theory>
    <InlineData(6934, 372)>
    <InlineData(6935, 496)>
    Public Sub ConfigReadEndsWhereTheFirmwareReadInBlockZeroSays(ByVal fw As Integer, ByVal last As Integer)
        Dim dev As New ModBusDevDesc()
        Dim fake As New FakeMaster With {.Firmware = CUShort(fw)}
        master = fake
        LorraBex.My.MyProject.Forms.frmMain.g_ModBusDevDesc = dev
        g_lastReq.sendState = T_STATE.REQ_IDLE
        Do
            Assert.Equal(1, dev.sio_readConfigurationParam(1))
        Loop While g_lastReq.cntCharsToRead > 0
        Assert.Equal(last, fake.LastEnd)
        LorraBex.My.MyProject.Forms.frmMain.Tm_PollDevice.Stop()
    End Sub

End Class
