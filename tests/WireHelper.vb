Imports System.IO

' An in-memory serial line: each frame the master writes is answered at once; the reply waits to
' be read, and an empty reply reads as end of stream (a silent device).
Friend Class Wire
    Inherits MemoryStream
    Public Answer As Func(Of Byte(), Byte())
    Public Overrides Sub Write(ByVal buffer As Byte(), ByVal offset As Integer, ByVal count As Integer)
        Dim reply = Answer(buffer.Skip(offset).Take(count).ToArray())
        SetLength(0)
        MyBase.Write(reply, 0, reply.Length)
        Position = 0
    End Sub
End Class
