''' <summary>
''' Pairs a template name with a Setpoints object. Unlike the other containers, neither property
''' creates anything on read, so both return Nothing until assigned.
''' </summary>
<Serializable()> _
Public Class DeviceTemplate

    Private m_Name As String
    Private m_Setpoints As Setpoints

    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal value As String)
            m_Name = value
        End Set
    End Property
    Public Property Setpoints() As Setpoints
        Get
            ' There is no get-or-create here, so check for Nothing before use.
            Return m_Setpoints
        End Get
        Set(ByVal value As Setpoints)
            m_Setpoints = value
        End Set
    End Property

    Sub AnalyzeConfiguration(ByVal startAddress As Integer, ByVal numRegisters As Integer)

        Dim Index As Integer = 0

        For Index = startAddress To (startAddress + numRegisters)

        Next

    End Sub

End Class
