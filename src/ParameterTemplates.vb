''' <summary>
''' Serializable wrapper around a single ParameterTemplate; its getter creates a default template on
''' first read, so the property never returns Nothing.
''' </summary>
<Serializable()> _
Public Class ParameterTemplates


    Private m_ParameterTemplate As ParameterTemplate

    Public Property ParameterTemplate() As ParameterTemplate
        Get
            If m_ParameterTemplate Is Nothing Then
                m_ParameterTemplate = New ParameterTemplate
            End If
            Return m_ParameterTemplate
        End Get
        Set(ByVal value As ParameterTemplate)
            m_ParameterTemplate = value
        End Set
    End Property


End Class
