''' <summary>
''' Reinterprets a 16-bit register word as two's complement (65535 &lt;-&gt; -1), without overflow.
''' </summary>
Public Module Wandeln

    Public Function ConvertUShortToShort(ByVal value As UShort) As Short
        If value > 32767 Then Return CShort(CInt(value) - 65536)
        Return CShort(value)
    End Function

    Public Function ConvertShortToUShort(ByVal value As Short) As UShort
        If value < 0 Then Return CUShort(CInt(value) + 65536)
        Return CUShort(value)
    End Function

End Module
