' Stand-in for the room controller: a console program that answers Modbus RTU on a serial port
' (19200 baud, 8 data bits, even parity, 1 stop bit) from the tables of Slave.
' Arguments: port name, slave address, optional preset file with lines "address=value" (holding
' register), "input:address=value" (input register) or "coil:address=1|0".
Imports System.IO
Imports System.IO.Ports

Module Program
    Sub Main(ByVal args As String())
        Dim device As New Slave(CByte(args(1)))
        If args.Length > 2 Then
            For Each line In File.ReadAllLines(args(2))
                Dim parts = line.Split("="c)
                If parts.Length <> 2 Then Continue For
                Dim key = parts(0).Trim().ToLower()
                If key.StartsWith("input:") Then
                    device.Inputs(CInt(key.Substring(6))) = CUShort(parts(1))
                ElseIf key.StartsWith("coil:") Then
                    device.Coils(CInt(key.Substring(5))) = CInt(parts(1)) <> 0
                Else
                    device.Holding(CInt(key)) = CUShort(parts(1))
                End If
            Next
        End If
        Dim port As New SerialPort(args(0), 19200, Parity.Even, 8, StopBits.One)
        port.Open()
        Console.WriteLine("Room controller stand-in: slave " & device.Address & " on " & args(0))
        device.Serve(port.BaseStream)
    End Sub
End Module
