''' <summary>
''' Ties a name and an integer address to thirteen setting sections, from EOCommon and Common
''' through Setpoints, FanCoils and TimeTable, as one serializable template. The constructor builds
''' every section up front, so a new template serializes with all sections present, while the
''' registers inside sections such as Common stay Nothing until read. Each section property still
''' uses get-or-create, so a section set to Nothing comes back as a new, empty one on the next read.
''' Name and Address are plain values with no checks.
''' </summary>
<Serializable()> _
Public Class EOParameterTemplate

    ''' <summary>
    ''' Name stays Nothing and Address stays 0 until set; neither is validated or tied to the
    ''' sections.
    ''' </summary>
    Private m_Name As String
    Private m_Address As Integer

    ''' <summary>
    ''' One field per section. The constructor fills all thirteen, so these are Nothing only after a
    ''' setter assigns Nothing.
    ''' </summary>
    Private m_EOCommon As EOCommon
    Private m_EOSensors As EOSensors
    Private m_Common As Common
    Private m_LCD As LCD
    Private m_Setpoints As Setpoints
    Private m_ExternalValues As ExternalValues
    Private m_Occupancy As Occupancy
    Private m_FanCoils As FanCoils
    Private m_Buttons As Buttons
    Private m_Messages As Messages
    Private m_Inputs As Inputs
    Private m_ValveActuators As ValveActuators
    Private m_TimeTable As TimeTable

    ''' <summary>
    ''' Creates every section eagerly. The getters' Nothing checks then matter only after a setter
    ''' clears a section, or when fields are restored from a stream that stored Nothing.
    ''' </summary>
    Public Sub New()
        m_EOCommon = New EOCommon
        m_EOSensors = New EOSensors
        m_Common = New Common
        m_LCD = New LCD
        m_Setpoints = New Setpoints
        m_ExternalValues = New ExternalValues
        m_Occupancy = New Occupancy
        m_FanCoils = New FanCoils
        m_Buttons = New Buttons
        m_Messages = New Messages
        m_Inputs = New Inputs
        m_ValveActuators = New ValveActuators
        m_TimeTable = New TimeTable
    End Sub

    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal value As String)
            m_Name = value
        End Set
    End Property

    ''' <summary>
    ''' Address is an Integer with no range check; any value, including a negative one, is stored as
    ''' given.
    ''' </summary>
    Public Property Address() As Integer
        Get
            Return m_Address
        End Get
        Set(ByVal value As Integer)
            m_Address = value
        End Set
    End Property

    Public Property EOCommon() As EOCommon
        Get
            If m_EOCommon Is Nothing Then
                m_EOCommon = New EOCommon
            End If
            Return m_EOCommon
        End Get
        Set(ByVal value As EOCommon)
            ' Replacing a section swaps the whole object: registers read from the old EOCommon
            ' stay with it and are no longer part of this template.
            m_EOCommon = value
        End Set
    End Property

    Public Property EOSensors() As EOSensors
        Get
            If m_EOSensors Is Nothing Then
                m_EOSensors = New EOSensors
            End If
            Return m_EOSensors
        End Get
        Set(ByVal value As EOSensors)
            m_EOSensors = value
        End Set
    End Property

    Public Property Common() As Common
        Get
            If m_Common Is Nothing Then
                m_Common = New Common
            End If
            Return m_Common
        End Get
        Set(ByVal value As Common)
            m_Common = value
        End Set
    End Property
    Public Property LCD() As LCD
        Get
            If m_LCD Is Nothing Then
                m_LCD = New LCD
            End If
            Return m_LCD
        End Get
        Set(ByVal value As LCD)
            m_LCD = value
        End Set
    End Property
    ''' <summary>
    ''' This template builds its own Setpoints, whereas DeviceTemplate returns Nothing for an unset
    ''' Setpoints; code that moves Setpoints between the two should check for Nothing.
    ''' </summary>
    Public Property Setpoints() As Setpoints
        Get
            If m_Setpoints Is Nothing Then
                m_Setpoints = New Setpoints
            End If
            Return m_Setpoints
        End Get
        Set(ByVal value As Setpoints)
            m_Setpoints = value
        End Set
    End Property
    Public Property ExternalValues() As ExternalValues
        Get
            If m_ExternalValues Is Nothing Then
                m_ExternalValues = New ExternalValues
            End If
            Return m_ExternalValues
        End Get
        Set(ByVal value As ExternalValues)
            m_ExternalValues = value
        End Set
    End Property
    Public Property Occupancy() As Occupancy
        Get
            If m_Occupancy Is Nothing Then
                m_Occupancy = New Occupancy
            End If
            Return m_Occupancy
        End Get
        Set(ByVal value As Occupancy)
            m_Occupancy = value
        End Set
    End Property
    Public Property FanCoils() As FanCoils
        Get
            If m_FanCoils Is Nothing Then
                m_FanCoils = New FanCoils
            End If
            Return m_FanCoils
        End Get
        Set(ByVal value As FanCoils)
            m_FanCoils = value
        End Set
    End Property
    Public Property Buttons() As Buttons
        Get
            If m_Buttons Is Nothing Then
                m_Buttons = New Buttons
            End If
            Return m_Buttons
        End Get
        Set(ByVal value As Buttons)
            m_Buttons = value
        End Set
    End Property
    Public Property Messages() As Messages
        Get
            If m_Messages Is Nothing Then
                m_Messages = New Messages
            End If
            Return m_Messages
        End Get
        Set(ByVal value As Messages)
            m_Messages = value
        End Set
    End Property
    Public Property Inputs() As Inputs
        Get
            If m_Inputs Is Nothing Then
                m_Inputs = New Inputs
            End If
            Return m_Inputs
        End Get
        Set(ByVal value As Inputs)
            m_Inputs = value
        End Set
    End Property
    Public Property ValveActuators() As ValveActuators
        Get
            If m_ValveActuators Is Nothing Then
                m_ValveActuators = New ValveActuators
            End If
            Return m_ValveActuators
        End Get
        Set(ByVal value As ValveActuators)
            m_ValveActuators = value
        End Set
    End Property
    ''' <summary>
    ''' Last section. Adding one means a field, a New call in the constructor and a get-or-create
    ''' property like this one, so that it is present both on new templates and after being cleared.
    ''' </summary>
    Public Property TimeTable() As TimeTable
        Get
            If m_TimeTable Is Nothing Then
                m_TimeTable = New TimeTable
            End If
            Return m_TimeTable
        End Get
        Set(ByVal value As TimeTable)
            m_TimeTable = value
        End Set
    End Property

End Class
