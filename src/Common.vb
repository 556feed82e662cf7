	
''' <summary>
''' Groups the device-wide settings of one template as 24 XML_Register objects, one per private
''' field, each exposed through a read/write property. Every getter builds its register on the first
''' read and keeps it. Callers can therefore write straight into the returned object without
''' checking for Nothing, and later reads return that same instance. Setters store whatever
''' reference they are given, including Nothing, which the next read replaces with a new empty
''' register. The constructor allocates nothing, so a register that is never read or assigned stays
''' Nothing in its field.
''' </summary>
<Serializable()> _
Public Class Common

    ''' <summary>
    ''' Each field starts as Nothing and is filled either by its setter or by the first read of its
    ''' property. A formatter driven by the Serializable attribute writes the fields, not the
    ''' properties, so an unread register is stored as Nothing and comes back as Nothing until its
    ''' getter runs again.
    ''' </summary>
    Private m_ParaVersion As XML_Register
    Private m_IoVersion As XML_Register
    Private m_Location As XML_Register
    Private m_MinRespTime As XML_Register
    Private m_DateDisplay As XML_Register
    Private m_TimeDisplay As XML_Register
    Private m_TimeMode As XML_Register
    Private m_DevRotate As XML_Register
    Private m_ButtonVolume As XML_Register
    Private m_LockExt As XML_Register
    Private m_TempOffset As XML_Register
    Private m_HumidOffset As XML_Register
    Private m_PassCode As XML_Register
    Private m_ModeMenu As XML_Register
    Private m_ModeReset As XML_Register
    Private m_SLDeviceType As XML_Register
    Private m_ShowTemp As XML_Register
    Private m_ShowHumid As XML_Register
    Private m_TempResolution As XML_Register
    Private m_HumidResolution As XML_Register
    Private m_EnableDevice As XML_Register
    Private m_UnitTemperature As XML_Register
    Private m_ShowIndex As XML_Register
    Private m_ShowIndex0 As XML_Register

    ''' <summary>
    ''' Allocates nothing: all 24 registers are created by their getters, so a freshly built Common
    ''' holds only Nothing references.
    ''' </summary>
    Public Sub New()
        'nothing
    End Sub

    ''' <summary>
    ''' The getter never returns Nothing, and reading it twice gives the same XML_Register, so a
    ''' change made through the first reference is seen through the second.
    ''' </summary>
    Public Property ipParaVersion() As XML_Register
        Get
            ' The Is Nothing test runs on every read, but New runs only while the field is empty;
            ' once a register is stored, reads have no side effect.
            If m_ParaVersion Is Nothing Then
                m_ParaVersion = New XML_Register
            End If
            Return m_ParaVersion
        End Get
        Set(ByVal Value As XML_Register)
            ' Stores the caller's reference itself, so the Common and the caller share one
            ' XML_Register. Assigning Nothing is accepted and only clears the field until the next
            ' read recreates it.
            m_ParaVersion = Value
        End Set
    End Property

    Public Property cpIoVersion() As XML_Register
        Get
            If m_IoVersion Is Nothing Then
                m_IoVersion = New XML_Register
            End If
            Return m_IoVersion
        End Get
        Set(ByVal Value As XML_Register)
            m_IoVersion = Value
        End Set
    End Property

    Public Property cpLocation() As XML_Register
        Get
            ' Example: after cpLocation = Nothing, a reference r obtained earlier is detached. The
            ' next read of cpLocation creates a new register, and edits to r no longer reach this
            ' Common.
            If m_Location Is Nothing Then
                m_Location = New XML_Register
            End If
            Return m_Location
        End Get
        Set(ByVal Value As XML_Register)
            m_Location = Value
        End Set
    End Property

    Public Property cpMinRespTime() As XML_Register
        Get
            If m_MinRespTime Is Nothing Then
                m_MinRespTime = New XML_Register
            End If
            Return m_MinRespTime
        End Get
        Set(ByVal Value As XML_Register)
            m_MinRespTime = Value
        End Set
    End Property

    Public Property cpDateDisplay() As XML_Register
        Get
            ' Because the getter writes the field, merely looking at a property (for example, to
            ' display it) changes what gets serialized: the register is then stored as an empty
            ' object rather than Nothing.
            If m_DateDisplay Is Nothing Then
                m_DateDisplay = New XML_Register
            End If
            Return m_DateDisplay
        End Get
        Set(ByVal Value As XML_Register)
            m_DateDisplay = Value
        End Set
    End Property

    Public Property cpTimeDisplay() As XML_Register
        Get
            If m_TimeDisplay Is Nothing Then
                m_TimeDisplay = New XML_Register
            End If
            Return m_TimeDisplay
        End Get
        Set(ByVal Value As XML_Register)
            m_TimeDisplay = Value
        End Set
    End Property

    Public Property cpTimeMode() As XML_Register
        Get
            If m_TimeMode Is Nothing Then
                m_TimeMode = New XML_Register
            End If
            Return m_TimeMode
        End Get
        Set(ByVal Value As XML_Register)
            m_TimeMode = Value
        End Set
    End Property

    Public Property cpDevRotate() As XML_Register
        Get
            If m_DevRotate Is Nothing Then
                m_DevRotate = New XML_Register
            End If
            Return m_DevRotate
        End Get
        Set(ByVal Value As XML_Register)
            m_DevRotate = Value
        End Set
    End Property

    Public Property cpButtonVolume() As XML_Register
        Get
            If m_ButtonVolume Is Nothing Then
                m_ButtonVolume = New XML_Register
            End If
            Return m_ButtonVolume
        End Get
        Set(ByVal Value As XML_Register)
            m_ButtonVolume = Value
        End Set
    End Property

    Public Property cpLockExt() As XML_Register
        Get
            If m_LockExt Is Nothing Then
                m_LockExt = New XML_Register
            End If
            Return m_LockExt
        End Get
        Set(ByVal Value As XML_Register)
            m_LockExt = Value
        End Set
    End Property

    ''' <summary>
    ''' This class checks no register's value, type or range; any XML_Register can be assigned to
    ''' any property here.
    ''' </summary>
    Public Property cpTempOffset() As XML_Register
        Get
            If m_TempOffset Is Nothing Then
                m_TempOffset = New XML_Register
            End If
            Return m_TempOffset
        End Get
        Set(ByVal Value As XML_Register)
            m_TempOffset = Value
        End Set
    End Property

    Public Property cpHumidOffset() As XML_Register
        Get
            If m_HumidOffset Is Nothing Then
                m_HumidOffset = New XML_Register
            End If
            Return m_HumidOffset
        End Get
        Set(ByVal Value As XML_Register)
            m_HumidOffset = Value
        End Set
    End Property

    Public Property cpPassCode() As XML_Register
        Get
            If m_PassCode Is Nothing Then
                m_PassCode = New XML_Register
            End If
            Return m_PassCode
        End Get
        Set(ByVal Value As XML_Register)
            m_PassCode = Value
        End Set
    End Property

    Public Property cpModeMenu() As XML_Register
        Get
            If m_ModeMenu Is Nothing Then
                m_ModeMenu = New XML_Register
            End If
            Return m_ModeMenu
        End Get
        Set(ByVal Value As XML_Register)
            m_ModeMenu = Value
        End Set
    End Property

    Public Property cpModeReset() As XML_Register
        Get
            If m_ModeReset Is Nothing Then
                m_ModeReset = New XML_Register
            End If
            Return m_ModeReset
        End Get
        Set(ByVal Value As XML_Register)
            m_ModeReset = Value
        End Set
    End Property

    ''' <summary>
    ''' The properties from here on use the cc prefix instead of cp, but the getter and setter
    ''' follow the same pattern as the ones above.
    ''' </summary>
    Public Property ccSLDeviceType() As XML_Register
        Get
            If m_SLDeviceType Is Nothing Then
                m_SLDeviceType = New XML_Register
            End If
            Return m_SLDeviceType
        End Get
        Set(ByVal Value As XML_Register)
            m_SLDeviceType = Value
        End Set
    End Property

    Public Property ccShowTemp() As XML_Register
        Get
            If m_ShowTemp Is Nothing Then
                m_ShowTemp = New XML_Register
            End If
            Return m_ShowTemp
        End Get
        Set(ByVal Value As XML_Register)
            m_ShowTemp = Value
        End Set
    End Property

    Public Property ccShowHumid() As XML_Register
        Get
            If m_ShowHumid Is Nothing Then
                m_ShowHumid = New XML_Register
            End If
            Return m_ShowHumid
        End Get
        Set(ByVal Value As XML_Register)
            m_ShowHumid = Value
        End Set
    End Property

    Public Property ccTempResolution() As XML_Register
        Get
            If m_TempResolution Is Nothing Then
                m_TempResolution = New XML_Register
            End If
            Return m_TempResolution
        End Get
        Set(ByVal Value As XML_Register)
            m_TempResolution = Value
        End Set
    End Property

    Public Property ccHumidResolution() As XML_Register
        Get
            If m_HumidResolution Is Nothing Then
                m_HumidResolution = New XML_Register
            End If
            Return m_HumidResolution
        End Get
        Set(ByVal Value As XML_Register)
            m_HumidResolution = Value
        End Set
    End Property

    Public Property ccEnableDevice() As XML_Register
        Get
            If m_EnableDevice Is Nothing Then
                m_EnableDevice = New XML_Register
            End If
            Return m_EnableDevice
        End Get
        Set(ByVal Value As XML_Register)
            m_EnableDevice = Value
        End Set
    End Property

    Public Property ccUnitTemperature() As XML_Register
        Get
            If m_UnitTemperature Is Nothing Then
                m_UnitTemperature = New XML_Register
            End If
            Return m_UnitTemperature
        End Get
        Set(ByVal Value As XML_Register)
            m_UnitTemperature = Value
        End Set
    End Property

    Public Property ccShowIndex() As XML_Register
        Get
            If m_ShowIndex Is Nothing Then
                m_ShowIndex = New XML_Register
            End If
            Return m_ShowIndex
        End Get
        Set(ByVal Value As XML_Register)
            m_ShowIndex = Value
        End Set
    End Property

    ''' <summary>
    ''' Last of the 24. A new setting needs its own field plus a property repeating this
    ''' get-or-create shape; otherwise it would read as Nothing on a new Common.
    ''' </summary>
    Public Property ccShowIndex0() As XML_Register
        Get
            If m_ShowIndex0 Is Nothing Then
                m_ShowIndex0 = New XML_Register
            End If
            Return m_ShowIndex0
        End Get
        Set(ByVal Value As XML_Register)
            m_ShowIndex0 = Value
        End Set
    End Property

End Class
