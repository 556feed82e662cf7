' Stand-in for the room controller's Modbus side: answers RTU requests (function codes 1, 3, 4, 15,
' 16) for its own slave address from register and coil tables in memory, so what is written reads
' back. Addresses outside the tables get exception reply 2, other function codes exception reply 1;
' a frame for another slave or with a bad CRC gets no answer.
Imports System.IO
Imports Modbus.IO

Public Class Slave
    Public ReadOnly Address As Byte
    Public ReadOnly Holding(2047) As UShort
    Public ReadOnly Inputs(2047) As UShort
    Public ReadOnly Coils(511) As Boolean

    Public Sub New(ByVal address As Byte)
        Me.Address = address
    End Sub

    ' Answers requests on the line until it fails or ends.
    Public Sub Serve(ByVal line As Stream)
        Do
            Dim frame = RtuTransport.ReadExact(line, 7)
            If frame(1) = 15 OrElse frame(1) = 16 Then
                frame = frame.Concat(RtuTransport.ReadExact(line, frame(6) + 2)).ToArray()
            Else
                frame = frame.Concat(RtuTransport.ReadExact(line, 1)).ToArray()
            End If
            Dim reply = Answer(frame)
            line.Write(reply, 0, reply.Length)
        Loop
    End Sub

    ' The reply to one request frame (empty when the device stays silent).
    Public Function Answer(ByVal frame As Byte()) As Byte()
        If frame(0) <> Address OrElse RtuTransport.Crc(frame, frame.Length) <> 0 Then Return New Byte() {}
        Dim functionCode = frame(1)
        Dim start = frame(2) * 256 + frame(3)
        Dim count = frame(4) * 256 + frame(5)
        Dim reply As New List(Of Byte) From {Address, functionCode}
        Select Case functionCode
            Case 3, 4
                Dim table = If(functionCode = 3, Holding, Inputs)
                If start + count > table.Length Then Return Fault(functionCode, 2)
                reply.Add(CByte(count * 2))
                For i = start To start + count - 1
                    reply.Add(CByte(table(i) >> 8))
                    reply.Add(CByte(table(i) And &HFF))
                Next
            Case 1
                If start + count > Coils.Length Then Return Fault(functionCode, 2)
                Dim bits((count + 7) \ 8 - 1) As Byte
                For i = 0 To count - 1
                    If Coils(start + i) Then bits(i \ 8) = bits(i \ 8) Or CByte(1 << (i Mod 8))
                Next
                reply.Add(CByte(bits.Length))
                reply.AddRange(bits)
            Case 16
                If start + count > Holding.Length Then Return Fault(functionCode, 2)
                For i = 0 To count - 1
                    Holding(start + i) = CUShort(frame(7 + 2 * i) * 256 + frame(8 + 2 * i))
                Next
                reply.AddRange(frame.Skip(2).Take(4))
            Case 15
                If start + count > Coils.Length Then Return Fault(functionCode, 2)
                For i = 0 To count - 1
                    Coils(start + i) = ((frame(7 + i \ 8) >> (i Mod 8)) And 1) = 1
                Next
                reply.AddRange(frame.Skip(2).Take(4))
            Case Else
                Return Fault(functionCode, 1)
        End Select
        Return RtuTransport.WithCrc(reply.ToArray())
    End Function

    Private Function Fault(ByVal functionCode As Byte, ByVal exceptionCode As Byte) As Byte()
        Return RtuTransport.WithCrc({Address, CByte(functionCode Or &H80), exceptionCode})
    End Function
End Class
