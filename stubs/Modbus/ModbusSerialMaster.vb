' Stand-in for the Modbus library's RTU master: the five requests LorraBex makes (function codes
' 1, 3, 4, 15 and 16), sent and checked by Modbus.IO.RtuTransport.
Imports System.IO
Imports System.IO.Ports
Imports Modbus.IO

Namespace Modbus.Device
    Public Class ModbusSerialMaster
        Implements IModbusSerialMaster

        Private ReadOnly transport As RtuTransport

        ' Over any stream (the tests use an in-memory one).
        Public Sub New(ByVal line As Stream)
            transport = New RtuTransport(Function() line)
        End Sub

        Private Sub New(ByVal transport As RtuTransport)
            Me.transport = transport
        End Sub

        ' The port may open, close and reopen later: each request uses the stream it has then.
        ' SerialPort waits forever by default, so a silent device gets 1 s to answer instead.
        Public Shared Function CreateRtu(ByVal port As SerialPort) As ModbusSerialMaster
            If port.ReadTimeout = SerialPort.InfiniteTimeout Then port.ReadTimeout = 1000
            If port.WriteTimeout = SerialPort.InfiniteTimeout Then port.WriteTimeout = 1000
            Return New ModbusSerialMaster(New RtuTransport(Function() port.BaseStream))
        End Function

        ''' <summary>
        ''' The library throws ArgumentException when numberOfPoints is 0 or above 125, but this
        ''' stub sends any count and checks only the reply.
        ''' </summary>
        Public Function ReadHoldingRegisters(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal numberOfPoints As UShort) As UShort() Implements IModbusSerialMaster.ReadHoldingRegisters
            Return ReadRegisters(3, slaveAddress, startAddress, numberOfPoints)
        End Function

        Public Function ReadInputRegisters(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal numberOfPoints As UShort) As UShort() Implements IModbusSerialMaster.ReadInputRegisters
            Return ReadRegisters(4, slaveAddress, startAddress, numberOfPoints)
        End Function

        Public Function ReadCoils(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal numberOfPoints As UShort) As Boolean() Implements IModbusSerialMaster.ReadCoils
            Dim reply = transport.Request(Head(slaveAddress, 1, startAddress, numberOfPoints), (numberOfPoints + 7) \ 8)
            Dim coils(numberOfPoints - 1) As Boolean
            For i = 0 To numberOfPoints - 1
                coils(i) = ((reply(3 + i \ 8) >> (i Mod 8)) And 1) = 1
            Next
            Return coils
        End Function

        ''' <summary>
        ''' This stub does not check data, whereas the library throws ArgumentNullException for
        ''' Nothing and ArgumentException for an empty array or more than 123 registers.
        ''' </summary>
        Public Sub WriteMultipleRegisters(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal data As UShort()) Implements IModbusSerialMaster.WriteMultipleRegisters
            Dim request = Head(slaveAddress, 16, startAddress, data.Length)
            request.Add(CByte(data.Length * 2))
            For Each value In data
                request.Add(CByte(value >> 8))
                request.Add(CByte(value And &HFF))
            Next
            transport.Request(request, 0)
        End Sub

        Public Sub WriteMultipleCoils(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal data As Boolean()) Implements IModbusSerialMaster.WriteMultipleCoils
            Dim bits((data.Length + 7) \ 8 - 1) As Byte
            For i = 0 To data.Length - 1
                If data(i) Then bits(i \ 8) = bits(i \ 8) Or CByte(1 << (i Mod 8))
            Next
            Dim request = Head(slaveAddress, 15, startAddress, data.Length)
            request.Add(CByte(bits.Length))
            request.AddRange(bits)
            transport.Request(request, 0)
        End Sub

        ' The port belongs to the caller, so there is nothing to release.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Private Function ReadRegisters(ByVal functionCode As Byte, ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal count As UShort) As UShort()
            ' Each request is tried once here, whereas the library retries a failed or timed-out
            ' request up to its Retries count, 3 by default.
            Dim reply = transport.Request(Head(slaveAddress, functionCode, startAddress, count), count * 2)
            Dim registers(count - 1) As UShort
            For i = 0 To count - 1
                registers(i) = CUShort(reply(3 + 2 * i) * 256 + reply(4 + 2 * i))
            Next
            Return registers
        End Function

        ' Slave address, function code, start address and quantity, high byte first.
        Private Shared Function Head(ByVal slaveAddress As Byte, ByVal functionCode As Byte, ByVal startAddress As UShort, ByVal count As Integer) As List(Of Byte)
            Return New List(Of Byte) From {slaveAddress, functionCode, CByte(startAddress >> 8), CByte(startAddress And &HFF), CByte(count >> 8), CByte(count And &HFF)}
        End Function
    End Class
End Namespace
