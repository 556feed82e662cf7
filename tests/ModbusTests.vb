Imports System.IO
Imports Modbus
Imports Modbus.Device

' The Modbus RTU master the program uses, against the room controller stand-in over an in-memory line.
Public Class ModbusTests
    Private ReadOnly device As New RoomDevice.Slave(1)
    Private ReadOnly line As New Wire With {.Answer = AddressOf device.Answer}
    Private ReadOnly master As New ModbusSerialMaster(line)

    <Fact>
    Public Sub RegistersWrittenReadBack()
        master.WriteMultipleRegisters(1, 1110, {1, 65535, 258})
        Assert.Equal(New UShort() {0, 1, 65535, 258}, master.ReadHoldingRegisters(1, 1109, 4))
        device.Inputs(768) = 42
        Assert.Equal(New UShort() {42, 0}, master.ReadInputRegisters(1, 768, 2))
    End Sub

    <Fact>
    Public Sub CoilsWrittenReadBack()
        Dim coils = {True, False, True, True, False, False, False, False, True, True}
        master.WriteMultipleCoils(1, 256, coils)
        Assert.Equal({False}.Concat(coils), master.ReadCoils(1, 255, 11))
    End Sub

    <Fact>
    Public Sub CrcMismatchThrowsIOException()
        Dim sent As Byte() = Nothing
        line.Answer = Function(frame)
                          sent = frame
                          Dim reply = device.Answer(frame)
                          reply(3) = reply(3) Xor 1
                          Return reply
                      End Function
        Assert.Throws(Of IOException)(Sub() master.ReadHoldingRegisters(1, 0, 10))
        Assert.Equal(New Byte() {1, 3, 0, 0, 0, 10, &HC5, &HCD}, sent)   ' the CRC of a known frame
    End Sub

    <Fact>
    Public Sub ExceptionReplyThrowsSlaveException()
        Assert.Throws(Of SlaveException)(Sub() master.ReadHoldingRegisters(1, 2047, 2))
    End Sub

    <Fact>
    Public Sub SilentDeviceTimesOut()
        Assert.Throws(Of TimeoutException)(Sub() master.ReadCoils(2, 0, 1))
    End Sub
End Class
