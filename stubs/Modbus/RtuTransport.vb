' Stand-in for the Modbus library's RTU transport: sends a request with its CRC-16, reads the reply
' in exact byte counts and checks it (slave address, function code, CRC, exception reply).
Imports System.IO

Namespace Modbus.IO
    Public Class RtuTransport
        Private ReadOnly line As Func(Of Stream)

        Public Sub New(ByVal line As Func(Of Stream))
            Me.line = line
        End Sub

        ' Sends the request and returns the whole reply. A read reply carries dataBytes after its
        ' byte count; a write reply echoes the start address and quantity.
        Public Function Request(ByVal frame As List(Of Byte), ByVal dataBytes As Integer) As Byte()
            Dim s = line()
            Dim bytes = WithCrc(frame.ToArray())
            s.Write(bytes, 0, bytes.Length)
            Dim reply = ReadExact(s, 2)
            If reply(1) = (frame(1) Or &H80) Then
                reply = reply.Concat(ReadExact(s, 3)).ToArray()         ' exception code and CRC
            ElseIf reply(1) <> frame(1) Then
                Throw New IOException("Reply has function code " & reply(1) & ", request had " & frame(1) & ".")
            ElseIf frame(1) <= 4 Then
                reply = reply.Concat(ReadExact(s, 1)).ToArray()         ' byte count
                reply = reply.Concat(ReadExact(s, reply(2) + 2)).ToArray()
                If reply(2) <> dataBytes Then Throw New IOException("Reply has " & reply(2) & " data bytes, expected " & dataBytes & ".")
            Else
                reply = reply.Concat(ReadExact(s, 6)).ToArray()
            End If
            If Crc(reply, reply.Length) <> 0 Then Throw New IOException("CRC mismatch in reply.")
            If reply(0) <> frame(0) Then Throw New IOException("Reply from slave " & reply(0) & ", asked slave " & frame(0) & ".")
            If reply(1) <> frame(1) Then Throw New SlaveException(reply(1), reply(2))
            Return reply
        End Function

        ' CRC-16 of Modbus RTU: polynomial &HA001, start &HFFFF. Over a frame that ends in its own
        ' CRC (low byte first) the result is 0.
        Public Shared Function Crc(ByVal bytes As Byte(), ByVal count As Integer) As UShort
            Dim c As Integer = &HFFFF
            For i = 0 To count - 1
                c = c Xor bytes(i)
                For b = 1 To 8
                    c = If((c And 1) = 1, (c >> 1) Xor &HA001, c >> 1)
                Next
            Next
            Return CUShort(c)
        End Function

        Public Shared Function WithCrc(ByVal frame As Byte()) As Byte()
            Dim c = Crc(frame, frame.Length)
            Return frame.Concat({CByte(c And &HFF), CByte(c >> 8)}).ToArray()
        End Function

        ' A stream that ends before the count is in means nothing (more) came: a timeout. A serial
        ' port throws TimeoutException itself after its ReadTimeout.
        Public Shared Function ReadExact(ByVal s As Stream, ByVal count As Integer) As Byte()
            Dim bytes(count - 1) As Byte
            Dim n = 0
            While n < count
                Dim got = s.Read(bytes, n, count - n)
                If got = 0 Then Throw New TimeoutException("No reply (" & n & " of " & count & " bytes).")
                n += got
            End While
            Return bytes
        End Function
    End Class
End Namespace
