''' <summary>
''' Plain data holders for register ranges, template wrappers and register entries, with no logic
''' beyond storing values. ValveActuators groups XML_Register slots for eight numbered sets of
''' set-point, temperature, window and mode selections, plus three alarms. Each of its getters
''' creates an empty XML_Register on the first read and then keeps returning that same instance, so
''' a read never yields Nothing, while a setter replaces the stored reference. The Cnt classes are
''' unvalidated Int32 ranges, each template wrapper holds a single template, and XML_Register keeps
''' every field except Index as a String.
''' </summary>
<Serializable()> _
Public Class ValveActuators
    ''' <summary>
    ''' Slots for set 1. Each stays Nothing until its getter runs or a setter assigns it, so a newly
    ''' constructed ValveActuators holds no XML_Register objects at all.
    ''' </summary>
    Private m_VASetPointSelection1 As XML_Register
    Private m_VATempSelection1 As XML_Register
    Private m_VAWindowSelection1 As XML_Register
    Private m_VAModeSelection1 As XML_Register

    ''' <summary>
    ''' Set 2 has the same four roles as set 1. The trailing digit in the field name is the only
    ''' thing that tells the eight sets apart, because no array or index links them.
    ''' </summary>
    Private m_VASetPointSelection2 As XML_Register
    Private m_VATempSelection2 As XML_Register
    Private m_VAWindowSelection2 As XML_Register
    Private m_VAModeSelection2 As XML_Register

    ''' <summary>
    ''' Set 3 fields. Like every slot here they are private, so outside code reaches them through
    ''' the cp-prefixed properties and their create-on-read behaviour.
    ''' </summary>
    Private m_VASetPointSelection3 As XML_Register
    Private m_VATempSelection3 As XML_Register
    Private m_VAWindowSelection3 As XML_Register
    Private m_VAModeSelection3 As XML_Register

    ''' <summary>
    ''' Set 4 fields. Nothing in the class loops over the sets, so each set needs its own four
    ''' fields and four properties written out in full.
    ''' </summary>
    Private m_VASetPointSelection4 As XML_Register
    Private m_VATempSelection4 As XML_Register
    Private m_VAWindowSelection4 As XML_Register
    Private m_VAModeSelection4 As XML_Register

    Private m_VASetPointSelection5 As XML_Register
    Private m_VATempSelection5 As XML_Register
    Private m_VAWindowSelection5 As XML_Register
    Private m_VAModeSelection5 As XML_Register

    Private m_VASetPointSelection6 As XML_Register
    Private m_VATempSelection6 As XML_Register
    Private m_VAWindowSelection6 As XML_Register
    Private m_VAModeSelection6 As XML_Register

    Private m_VASetPointSelection7 As XML_Register
    Private m_VATempSelection7 As XML_Register
    Private m_VAWindowSelection7 As XML_Register
    Private m_VAModeSelection7 As XML_Register

    Private m_VASetPointSelection8 As XML_Register
    Private m_VATempSelection8 As XML_Register
    Private m_VAWindowSelection8 As XML_Register
    Private m_VAModeSelection8 As XML_Register

    ''' <summary>
    ''' Alarm slots exist once per instance rather than once per set, so they carry no numeric
    ''' suffix.
    ''' </summary>
    Private m_VAAlarmBattery As XML_Register
    Private m_VAAlarmError As XML_Register
    Private m_VAAlarmCommunication As XML_Register

    ''' <summary>
    ''' Lazy getter. If the slot is Nothing, it is filled with a new XML_Register (Index 0, all
    ''' string fields Nothing) and that instance is returned, so edits made through the returned
    ''' object are kept in this ValveActuators.
    ''' </summary>
    Public Property cpVASetPointSelection1() As XML_Register
        Get
            ' This test also covers a setter that stored Nothing. For example, setting
            ' cpVASetPointSelection1 = Nothing and then reading it gives a new empty XML_Register,
            ' not Nothing.
            If m_VASetPointSelection1 Is Nothing Then
                m_VASetPointSelection1 = New XML_Register()
            End If
            Return m_VASetPointSelection1
        End Get
        Set(ByVal value As XML_Register)
            ' Stores the caller's reference as it is. The caller and this object then share one
            ' XML_Register, so later edits by either side are visible to the other.
            m_VASetPointSelection1 = value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same create-on-first-read rule as cpVASetPointSelection1. Reading it twice in a row
    ''' returns the identical object, so comparing the two results with Is gives True.
    ''' </summary>
    Public Property cpVATempSelection1() As XML_Register
        Get
            If m_VATempSelection1 Is Nothing Then
                m_VATempSelection1 = New XML_Register()
            End If
            Return m_VATempSelection1
        End Get
        Set(ByVal value As XML_Register)
            m_VATempSelection1 = value
        End Set
    End Property

    Public Property cpVAWindowSelection1() As XML_Register
        Get
            If m_VAWindowSelection1 Is Nothing Then
                m_VAWindowSelection1 = New XML_Register()
            End If
            Return m_VAWindowSelection1
        End Get
        Set(ByVal value As XML_Register)
            m_VAWindowSelection1 = value
        End Set
    End Property

    ''' <summary>
    ''' Closes set 1. The four properties of every set are declared in the order set point,
    ''' temperature, window, mode, and sets 2 to 8 repeat that order.
    ''' </summary>
    Public Property cpVAModeSelection1() As XML_Register
        Get
            If m_VAModeSelection1 Is Nothing Then
                m_VAModeSelection1 = New XML_Register()
            End If
            Return m_VAModeSelection1
        End Get
        Set(ByVal value As XML_Register)
            m_VAModeSelection1 = value
        End Set
    End Property

    ''' <summary>
    ''' Set 2 starts here. Its getters create objects independently of set 1, so reading only set 1
    ''' properties leaves every set 2 slot still Nothing.
    ''' </summary>
    Public Property cpVASetPointSelection2() As XML_Register
        Get
            If m_VASetPointSelection2 Is Nothing Then
                m_VASetPointSelection2 = New XML_Register()
            End If
            Return m_VASetPointSelection2
        End Get
        Set(ByVal value As XML_Register)
            m_VASetPointSelection2 = value
        End Set
    End Property

    ''' <summary>
    ''' The XML_Register this getter creates has Name, Address, Value and its other strings set to
    ''' Nothing, not to any text, until someone assigns them.
    ''' </summary>
    Public Property cpVATempSelection2() As XML_Register
        Get
            If m_VATempSelection2 Is Nothing Then
                m_VATempSelection2 = New XML_Register()
            End If
            Return m_VATempSelection2
        End Get
        Set(ByVal value As XML_Register)
            m_VATempSelection2 = value
        End Set
    End Property

    Public Property cpVAWindowSelection2() As XML_Register
        Get
            If m_VAWindowSelection2 Is Nothing Then
                m_VAWindowSelection2 = New XML_Register()
            End If
            Return m_VAWindowSelection2
        End Get
        Set(ByVal value As XML_Register)
            m_VAWindowSelection2 = value
        End Set
    End Property

    Public Property cpVAModeSelection2() As XML_Register
        Get
            If m_VAModeSelection2 Is Nothing Then
                m_VAModeSelection2 = New XML_Register()
            End If
            Return m_VAModeSelection2
        End Get
        Set(ByVal value As XML_Register)
            m_VAModeSelection2 = value
        End Set
    End Property

    ''' <summary>
    ''' Set 3 begins here. The eight sets differ only in which private field each property guards.
    ''' </summary>
    Public Property cpVASetPointSelection3() As XML_Register
        Get
            If m_VASetPointSelection3 Is Nothing Then
                m_VASetPointSelection3 = New XML_Register()
            End If
            Return m_VASetPointSelection3
        End Get
        Set(ByVal value As XML_Register)
            m_VASetPointSelection3 = value
        End Set
    End Property

    Public Property cpVATempSelection3() As XML_Register
        Get
            If m_VATempSelection3 Is Nothing Then
                m_VATempSelection3 = New XML_Register()
            End If
            Return m_VATempSelection3
        End Get
        Set(ByVal value As XML_Register)
            m_VATempSelection3 = value
        End Set
    End Property

    Public Property cpVAWindowSelection3() As XML_Register
        Get
            If m_VAWindowSelection3 Is Nothing Then
                m_VAWindowSelection3 = New XML_Register()
            End If
            Return m_VAWindowSelection3
        End Get
        Set(ByVal value As XML_Register)
            m_VAWindowSelection3 = value
        End Set
    End Property

    Public Property cpVAModeSelection3() As XML_Register
        Get
            If m_VAModeSelection3 Is Nothing Then
                m_VAModeSelection3 = New XML_Register()
            End If
            Return m_VAModeSelection3
        End Get
        Set(ByVal value As XML_Register)
            m_VAModeSelection3 = value
        End Set
    End Property

    ''' <summary>
    ''' A getter only ever creates the one slot it guards. Reading cpVASetPointSelection4 does not
    ''' create the temperature, window or mode slots of set 4.
    ''' </summary>
    Public Property cpVASetPointSelection4() As XML_Register
        Get
            If m_VASetPointSelection4 Is Nothing Then
                m_VASetPointSelection4 = New XML_Register()
            End If
            Return m_VASetPointSelection4
        End Get
        Set(ByVal value As XML_Register)
            m_VASetPointSelection4 = value
        End Set
    End Property

    Public Property cpVATempSelection4() As XML_Register
        Get
            If m_VATempSelection4 Is Nothing Then
                m_VATempSelection4 = New XML_Register()
            End If
            Return m_VATempSelection4
        End Get
        Set(ByVal value As XML_Register)
            m_VATempSelection4 = value
        End Set
    End Property

    Public Property cpVAWindowSelection4() As XML_Register
        Get
            If m_VAWindowSelection4 Is Nothing Then
                m_VAWindowSelection4 = New XML_Register()
            End If
            Return m_VAWindowSelection4
        End Get
        Set(ByVal value As XML_Register)
            m_VAWindowSelection4 = value
        End Set
    End Property

    Public Property cpVAModeSelection4() As XML_Register
        Get
            If m_VAModeSelection4 Is Nothing Then
                m_VAModeSelection4 = New XML_Register()
            End If
            Return m_VAModeSelection4
        End Get
        Set(ByVal value As XML_Register)
            m_VAModeSelection4 = value
        End Set
    End Property

    ''' <summary>
    ''' Any of these setters accepts Nothing. The next read then creates a fresh empty register, and
    ''' this object no longer refers to whatever Index, Name or Value the old one held.
    ''' </summary>
    Public Property cpVASetPointSelection5() As XML_Register
        Get
            If m_VASetPointSelection5 Is Nothing Then
                m_VASetPointSelection5 = New XML_Register()
            End If
            Return m_VASetPointSelection5
        End Get
        Set(ByVal value As XML_Register)
            m_VASetPointSelection5 = value
        End Set
    End Property

    Public Property cpVATempSelection5() As XML_Register
        Get
            If m_VATempSelection5 Is Nothing Then
                m_VATempSelection5 = New XML_Register()
            End If
            Return m_VATempSelection5
        End Get
        Set(ByVal value As XML_Register)
            m_VATempSelection5 = value
        End Set
    End Property

    Public Property cpVAWindowSelection5() As XML_Register
        Get
            If m_VAWindowSelection5 Is Nothing Then
                m_VAWindowSelection5 = New XML_Register()
            End If
            Return m_VAWindowSelection5
        End Get
        Set(ByVal value As XML_Register)
            m_VAWindowSelection5 = value
        End Set
    End Property

    Public Property cpVAModeSelection5() As XML_Register
        Get
            If m_VAModeSelection5 Is Nothing Then
                m_VAModeSelection5 = New XML_Register()
            End If
            Return m_VAModeSelection5
        End Get
        Set(ByVal value As XML_Register)
            m_VAModeSelection5 = value
        End Set
    End Property

    Public Property cpVASetPointSelection6() As XML_Register
        Get
            If m_VASetPointSelection6 Is Nothing Then
                m_VASetPointSelection6 = New XML_Register()
            End If
            Return m_VASetPointSelection6
        End Get
        Set(ByVal value As XML_Register)
            m_VASetPointSelection6 = value
        End Set
    End Property

    Public Property cpVATempSelection6() As XML_Register
        Get
            If m_VATempSelection6 Is Nothing Then
                m_VATempSelection6 = New XML_Register()
            End If
            Return m_VATempSelection6
        End Get
        Set(ByVal value As XML_Register)
            m_VATempSelection6 = value
        End Set
    End Property

    Public Property cpVAWindowSelection6() As XML_Register
        Get
            If m_VAWindowSelection6 Is Nothing Then
                m_VAWindowSelection6 = New XML_Register()
            End If
            Return m_VAWindowSelection6
        End Get
        Set(ByVal value As XML_Register)
            m_VAWindowSelection6 = value
        End Set
    End Property

    Public Property cpVAModeSelection6() As XML_Register
        Get
            If m_VAModeSelection6 Is Nothing Then
                m_VAModeSelection6 = New XML_Register()
            End If
            Return m_VAModeSelection6
        End Get
        Set(ByVal value As XML_Register)
            m_VAModeSelection6 = value
        End Set
    End Property

    ''' <summary>
    ''' The getter writes its field, so simply reading this property changes the object's state: the
    ''' slot goes from Nothing to a created register.
    ''' </summary>
    Public Property cpVASetPointSelection7() As XML_Register
        Get
            If m_VASetPointSelection7 Is Nothing Then
                m_VASetPointSelection7 = New XML_Register()
            End If
            Return m_VASetPointSelection7
        End Get
        Set(ByVal value As XML_Register)
            m_VASetPointSelection7 = value
        End Set
    End Property

    Public Property cpVATempSelection7() As XML_Register
        Get
            If m_VATempSelection7 Is Nothing Then
                m_VATempSelection7 = New XML_Register()
            End If
            Return m_VATempSelection7
        End Get
        Set(ByVal value As XML_Register)
            m_VATempSelection7 = value
        End Set
    End Property

    Public Property cpVAWindowSelection7() As XML_Register
        Get
            If m_VAWindowSelection7 Is Nothing Then
                m_VAWindowSelection7 = New XML_Register()
            End If
            Return m_VAWindowSelection7
        End Get
        Set(ByVal value As XML_Register)
            m_VAWindowSelection7 = value
        End Set
    End Property

    Public Property cpVAModeSelection7() As XML_Register
        Get
            If m_VAModeSelection7 Is Nothing Then
                m_VAModeSelection7 = New XML_Register()
            End If
            Return m_VAModeSelection7
        End Get
        Set(ByVal value As XML_Register)
            m_VAModeSelection7 = value
        End Set
    End Property

    ''' <summary>
    ''' Set point of set 8, the last numbered set. It follows exactly the pattern of
    ''' cpVASetPointSelection1.
    ''' </summary>
    Public Property cpVASetPointSelection8() As XML_Register
        Get
            If m_VASetPointSelection8 Is Nothing Then
                m_VASetPointSelection8 = New XML_Register()
            End If
            Return m_VASetPointSelection8
        End Get
        Set(ByVal value As XML_Register)
            m_VASetPointSelection8 = value
        End Set
    End Property

    Public Property cpVATempSelection8() As XML_Register
        Get
            If m_VATempSelection8 Is Nothing Then
                m_VATempSelection8 = New XML_Register()
            End If
            Return m_VATempSelection8
        End Get
        Set(ByVal value As XML_Register)
            m_VATempSelection8 = value
        End Set
    End Property

    Public Property cpVAWindowSelection8() As XML_Register
        Get
            If m_VAWindowSelection8 Is Nothing Then
                m_VAWindowSelection8 = New XML_Register()
            End If
            Return m_VAWindowSelection8
        End Get
        Set(ByVal value As XML_Register)
            m_VAWindowSelection8 = value
        End Set
    End Property

    Public Property cpVAModeSelection8() As XML_Register
        Get
            If m_VAModeSelection8 Is Nothing Then
                m_VAModeSelection8 = New XML_Register()
            End If
            Return m_VAModeSelection8
        End Get
        Set(ByVal value As XML_Register)
            m_VAModeSelection8 = value
        End Set
    End Property

    ''' <summary>
    ''' The alarm properties use the same lazy getter as the numbered sets. Once read, each of the
    ''' three alarms is its own separate XML_Register instance.
    ''' </summary>
    Public Property cpVAAlarmBattery() As XML_Register
        Get
            If m_VAAlarmBattery Is Nothing Then
                m_VAAlarmBattery = New XML_Register()
            End If
            Return m_VAAlarmBattery
        End Get
        Set(ByVal value As XML_Register)
            m_VAAlarmBattery = value
        End Set
    End Property

    Public Property cpVAAlarmError() As XML_Register
        Get
            If m_VAAlarmError Is Nothing Then
                m_VAAlarmError = New XML_Register()
            End If
            Return m_VAAlarmError
        End Get
        Set(ByVal value As XML_Register)
            m_VAAlarmError = value
        End Set
    End Property

    Public Property cpVAAlarmCommunication() As XML_Register
        Get
            ' As with every getter here, the check and the creation both act on this one field, so
            ' reading the property is what performs the write to m_VAAlarmCommunication.
            If m_VAAlarmCommunication Is Nothing Then
                m_VAAlarmCommunication = New XML_Register()
            End If
            Return m_VAAlarmCommunication
        End Get
        Set(ByVal value As XML_Register)
            m_VAAlarmCommunication = value
        End Set
    End Property
End Class

''' <summary>
''' A Start/Last pair of Int32 values, both 0 until set. Nothing checks that Start is at most Last
''' or that either value is non-negative, so callers get back exactly what they stored. Unlike
''' ValveActuators, this class is not marked Serializable.
''' </summary>
Public Class CoilsCnt

    Private m_Start As Int32
    Private m_Last As Int32

#Region "Property"
    Public Property Start() As Int32
        Get
            Return Me.m_Start
        End Get
        Set(ByVal Value As Int32)
            Me.m_Start = Value
        End Set
    End Property

    Public Property Last() As Int32
        Get
            Return Me.m_Last
        End Get
        Set(ByVal Value As Int32)
            Me.m_Last = Value
        End Set
    End Property
#End Region
End Class

''' <summary>
''' Same shape as CoilsCnt but a distinct type. An instance of one cannot be passed where the other
''' is expected without copying the fields across.
''' </summary>
Public Class ConfigCoilsCnt

    Private m_Start As Int32
    Private m_Last As Int32

#Region "Property"
    Public Property Start() As Int32
        Get
            Return Me.m_Start
        End Get
        Set(ByVal Value As Int32)
            Me.m_Start = Value
        End Set
    End Property

    Public Property Last() As Int32
        Get
            Return Me.m_Last
        End Get
        Set(ByVal Value As Int32)
            Me.m_Last = Value
        End Set
    End Property
#End Region
End Class

''' <summary>
''' A Start/Last range with an extra WriteStart value. WriteStart is stored on its own and is
''' neither derived from nor checked against Start or Last.
''' </summary>
Public Class ConfigRegisterCnt
    Private m_Start As Int32
    Private m_Last As Int32
    ''' <summary>
    ''' Defaults to 0 like the other fields. For example, after setting Start = 10 and Last = 20,
    ''' WriteStart still reads 0 until it is assigned.
    ''' </summary>
    Private m_WriteStart As Int32

#Region "Property"
    Public Property Start() As Int32
        Get
            Return Me.m_Start
        End Get
        Set(ByVal Value As Int32)
            Me.m_Start = Value
        End Set
    End Property

    Public Property Last() As Int32
        Get
            Return Me.m_Last
        End Get
        Set(ByVal Value As Int32)
            Me.m_Last = Value
        End Set
    End Property

    Public Property WriteStart() As Int32
        Get
            Return Me.m_WriteStart
        End Get
        Set(ByVal Value As Int32)
            Me.m_WriteStart = Value
        End Set
    End Property
#End Region
End Class

''' <summary>
''' Holds one DeviceTemplate. Unlike EOParameterTemplates and MBParameterTemplates, its getter does
''' not create an instance, so DeviceTemplate reads Nothing until assigned.
''' </summary>
<Serializable()> _
Public Class DeviceTemplates
    'Class for loading devicetemplates from the devicetemplates.xml file

    Private m_DeviceTemplate As DeviceTemplate
#Region "Property"
    Public Property DeviceTemplate() As DeviceTemplate
        Get
            Return Me.m_DeviceTemplate
        End Get
        Set(ByVal Value As DeviceTemplate)
            Me.m_DeviceTemplate = Value
        End Set
    End Property
#End Region
End Class

''' <summary>
''' Holds one EOParameterTemplate, which is created on first read if none has been assigned, so the
''' getter never returns Nothing.
''' </summary>
<Serializable()> _
Public Class EOParameterTemplates
    'Class for loading EO parameter templates from the devicetemplates.xml file
    Private m_EOParameterTemplate As EOParameterTemplate

#Region "Property"
    Public Property EOParameterTemplate() As EOParameterTemplate
        Get
            ' If a setter stored Nothing, the next read undoes it by building a new
            ' EOParameterTemplate.
            If (m_EOParameterTemplate Is Nothing) Then
                m_EOParameterTemplate = New EOParameterTemplate
            End If
            Return Me.m_EOParameterTemplate
        End Get
        Set(ByVal Value As EOParameterTemplate)
            Me.m_EOParameterTemplate = Value
        End Set
    End Property
#End Region
End Class

''' <summary>
''' A Start/Last Int32 pair, built the same way as InputRegisterCnt and MessageRegisterCnt, with
''' both fields defaulting to 0 and no range checks.
''' </summary>
Public Class HoldingRegisterCnt
    Private m_Start As Int32
    Private m_Last As Int32

#Region "Property"
    Public Property Start() As Int32
        Get
            Return Me.m_Start
        End Get
        Set(ByVal Value As Int32)
            Me.m_Start = Value
        End Set
    End Property

    Public Property Last() As Int32
        Get
            Return Me.m_Last
        End Get
        Set(ByVal Value As Int32)
            Me.m_Last = Value
        End Set
    End Property
#End Region
End Class

''' <summary>
''' Another unvalidated Start/Last pair. Unlike ValveActuators and XML_Register, it is not marked
''' Serializable.
''' </summary>
Public Class InputRegisterCnt

    Private m_Start As Int32
    Private m_Last As Int32

#Region "Property"
    Public Property Start() As Int32
        Get
            Return Me.m_Start
        End Get
        Set(ByVal Value As Int32)
            Me.m_Start = Value
        End Set
    End Property

    Public Property Last() As Int32
        Get
            Return Me.m_Last
        End Get
        Set(ByVal Value As Int32)
            Me.m_Last = Value
        End Set
    End Property
#End Region
End Class

''' <summary>
''' Holds one MBParameterTemplate, created on first read. Its property is named ParameterTemplate
''' rather than after its type, unlike the other two wrappers.
''' </summary>
<Serializable()> _
Public Class MBParameterTemplates
    'Class for loading modbus parameter templates from the devicetemplates.xml file
    Private m_ParameterTemplate As MBParameterTemplate

#Region "Property"
    Public Property ParameterTemplate() As MBParameterTemplate
        Get
            ' Same create-if-Nothing step as in EOParameterTemplates, so a stored Nothing is
            ' replaced on the next read.
            If (m_ParameterTemplate Is Nothing) Then
                m_ParameterTemplate = New MBParameterTemplate
            End If
            Return Me.m_ParameterTemplate
        End Get
        Set(ByVal Value As MBParameterTemplate)
            Me.m_ParameterTemplate = Value
        End Set
    End Property
#End Region
End Class

''' <summary>
''' The last of the Start/Last pairs. Its setters are public, so any code holding a reference can
''' change the range at any time.
''' </summary>
Public Class MessageRegisterCnt

    Private m_Start As Int32
    Private m_Last As Int32

#Region "Property"
    Public Property Start() As Int32
        Get
            Return Me.m_Start
        End Get
        Set(ByVal Value As Int32)
            Me.m_Start = Value
        End Set
    End Property

    Public Property Last() As Int32
        Get
            Return Me.m_Last
        End Get
        Set(ByVal Value As Int32)
            Me.m_Last = Value
        End Set
    End Property
#End Region
End Class

''' <summary>
''' One register or parameter entry. Index is the only numeric field, and everything else is kept as
''' text, so any parsing or conversion is left to the code that reads these values.
''' </summary>
<Serializable()> _
Public Class XML_Register
    'Structure for loading registers or parameter values from the thanosmemorymap.xml file
    Private m_Index As Int32
    ''' <summary>
    ''' Type is a free String rather than REGISTER_TYPES, so any text can be stored here, and the
    ''' class does not map it to the enum.
    ''' </summary>
    Private m_Type As String
    Private m_Name As String
    ''' <summary>
    ''' Address is kept as text. For example, Address = "12" followed by Address &amp; "1" gives
    ''' "121", so it has to be converted with CInt or similar before any arithmetic.
    ''' </summary>
    Private m_Address As String
    Private m_datatype As String
    ''' <summary>
    ''' CalcValue and Value are separate strings with no link between them in this class, so setting
    ''' one leaves the other unchanged.
    ''' </summary>
    Private m_CalcValue As String
    Private m_Value As String

#Region "Property"
    ''' <summary>
    ''' Index defaults to 0 for every new XML_Register, including those ValveActuators creates
    ''' lazily, so a value of 0 on its own does not show that an entry was loaded.
    ''' </summary>
    Public Property Index() As Int32
        Get
            Return Me.m_Index
        End Get
        Set(ByVal Value As Int32)
            Me.m_Index = Value
        End Set
    End Property
    Public Property Type() As String
        Get
            Return Me.m_Type
        End Get
        Set(ByVal Value As String)
            Me.m_Type = Value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return Me.m_Name
        End Get
        Set(ByVal Value As String)
            Me.m_Name = Value
        End Set
    End Property

    Public Property Address() As String
        Get
            Return Me.m_Address
        End Get
        Set(ByVal Value As String)
            Me.m_Address = Value
        End Set
    End Property

    Public Property Datatype() As String
        Get
            Return Me.m_datatype
        End Get
        Set(ByVal Value As String)
            Me.m_datatype = Value
        End Set
    End Property

    Public Property CalcValue() As String
        Get
            Return Me.m_CalcValue
        End Get
        Set(ByVal Value As String)
            Me.m_CalcValue = Value
        End Set
    End Property

    ''' <summary>
    ''' The property and its setter parameter are both named Value. Inside the setter, Value refers
    ''' to the parameter, so Me.m_Value receives the incoming text.
    ''' </summary>
    Public Property Value() As String
        Get
            Return Me.m_Value
        End Get
        Set(ByVal Value As String)
            Me.m_Value = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Nested, so outside code refers to it as XML_Register.REGISTER_TYPES. Datatype and Type are
    ''' Strings, so XML_Register itself does not tie any field to this enum.
    ''' </summary>
    Public Enum REGISTER_TYPES As Integer
        ''' <summary>
        ''' The values are explicit, so CInt(XML_Register.REGISTER_TYPES.INT16) is 0 and UINT16
        ''' converts to 1.
        ''' </summary>
        INT16 = 0
        UINT16 = 1
    End Enum
End Class
