''' <summary>
''' Holds two XML_Register settings behind get-or-create properties: a read never returns Nothing,
''' and the first read stores the new register for later reads.
''' </summary>
<Serializable()> _
Public Class EOCommon

    Private m_SendIntervall As XML_Register
    Private m_MdsLoweringTime As XML_Register

    Public Property cpSendIntervall() As XML_Register
        Get
            If m_SendIntervall Is Nothing Then
                m_SendIntervall = New XML_Register
            End If
            Return m_SendIntervall
        End Get
        Set(ByVal value As XML_Register)
            ' Keeps the passed reference; Nothing is allowed and is recreated on the next read.
            m_SendIntervall = value
        End Set
    End Property

    Public Property cpMdsLoweringTime() As XML_Register
        Get
            If m_MdsLoweringTime Is Nothing Then
                m_MdsLoweringTime = New XML_Register
            End If
            Return m_MdsLoweringTime
        End Get
        Set(ByVal value As XML_Register)
            m_MdsLoweringTime = value
        End Set
    End Property

End Class
