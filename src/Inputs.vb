''' <summary>
''' The four register entries of one wireless sensor, each created empty on first read.
''' </summary>
<Serializable()> _
Public Class EOSensor

    ''' <summary>
    ''' Each entry field stays Nothing until its getter runs or the setter assigns it. Serializing
    ''' an instance therefore keeps unread entries as Nothing, and the getter fills them after
    ''' deserialization on first read.
    ''' </summary>
    Private m_SensorAlarm As XML_Register
    Private m_VisualMode As XML_Register
    Private m_DataX10 As XML_Register
    Private m_VisualData As XML_Register

    ''' <summary>
    ''' The getter never returns Nothing, so a caller cannot use it to test whether the alarm entry
    ''' was ever set. Reading it just to check creates and keeps a new empty register.
    ''' </summary>
    Public Property cpSensorAlarm() As XML_Register
        Get
            ' The Nothing check runs on every read. Only the first read allocates, and later reads
            ' return that same instance until the setter replaces it.
            If m_SensorAlarm Is Nothing Then
                m_SensorAlarm = New XML_Register
            End If
            Return m_SensorAlarm
        End Get
        Set(ByVal value As XML_Register)
            ' XML_Register is a class, so this stores a reference rather than a copy. Assigning
            ' one register to two sensors makes later changes through either visible through both.
            ' Assigning Nothing makes the next read create a fresh empty register.
            m_SensorAlarm = value
        End Set
    End Property
    Public Property cpVisualMode() As XML_Register
        Get
            ' Same lazy pattern as cpSensorAlarm. Reading cpVisualMode alone creates only this one
            ' register and leaves the other three fields as Nothing.
            If m_VisualMode Is Nothing Then
                m_VisualMode = New XML_Register
            End If
            Return m_VisualMode
        End Get
        Set(ByVal value As XML_Register)
            ' Storing Nothing here clears only the visual mode entry. The other three entries of
            ' the sensor keep their current references.
            m_VisualMode = value
        End Set
    End Property
    ''' <summary>
    ''' cpDataX10 is stored like the other entries. This class does no scaling or conversion of its
    ''' value.
    ''' </summary>
    Public Property cpDataX10() As XML_Register
        Get
            ' Reading cpDataX10 on a new sensor creates an empty register, the same way as the
            ' other three entries.
            If m_DataX10 Is Nothing Then
                m_DataX10 = New XML_Register
            End If
            Return m_DataX10
        End Get
        Set(ByVal value As XML_Register)
            m_DataX10 = value
        End Set
    End Property
    Public Property cpVisualData() As XML_Register
        Get
            ' Each entry has its own field and its own check. For example, reading cpVisualData
            ' and then cpSensorAlarm on a new sensor creates two separate registers.
            If m_VisualData Is Nothing Then
                m_VisualData = New XML_Register
            End If
            Return m_VisualData
        End Get
        Set(ByVal value As XML_Register)
            ' As with the other setters, this replaces the reference held for the visual data
            ' entry. Nothing is copied or checked.
            m_VisualData = value
        End Set
    End Property

End Class

''' <summary>
''' Holds up to twenty sensors in fixed slots numbered 1 to 20, whereas the Controllers slots start
''' at 0. Code that maps a zero-based index to a slot must add one. For example, index 0 is
''' EOSensor1 and index 19 is EOSensor20.
''' </summary>
<Serializable()> _
Public Class EOSensors
    ''' <summary>
    ''' Count is stored unchecked, like Controllers.Count. Nothing keeps it within 0 to 20, and
    ''' changing it creates or removes no sensor.
    ''' </summary>
    Private m_Count As Integer
    ''' <summary>
    ''' The twenty slot fields are separate members rather than an array. Code that picks a slot
    ''' from a number must choose the matching property, with one case per slot.
    ''' </summary>
    Private m_EOSensor1 As EOSensor
    Private m_EOSensor2 As EOSensor
    Private m_EOSensor3 As EOSensor
    Private m_EOSensor4 As EOSensor
    Private m_EOSensor5 As EOSensor
    Private m_EOSensor6 As EOSensor
    Private m_EOSensor7 As EOSensor
    Private m_EOSensor8 As EOSensor
    Private m_EOSensor9 As EOSensor
    Private m_EOSensor10 As EOSensor
    Private m_EOSensor11 As EOSensor
    Private m_EOSensor12 As EOSensor
    Private m_EOSensor13 As EOSensor
    Private m_EOSensor14 As EOSensor
    Private m_EOSensor15 As EOSensor
    Private m_EOSensor16 As EOSensor
    Private m_EOSensor17 As EOSensor
    Private m_EOSensor18 As EOSensor
    Private m_EOSensor19 As EOSensor
    Private m_EOSensor20 As EOSensor
   ''' <summary>
   ''' Count and the slots are independent. For example, setting Count to 3 keeps any sensors
   ''' already created in slots 4 to 20. Reading EOSensor5 while Count is 3 still creates and
   ''' returns a sensor.
   ''' </summary>
   Public Property Count() As Integer
        Get
            ' Returns the stored value as it is. It is not derived from how many slots hold a
            ' sensor.
            Return m_Count
        End Get
        Set(ByVal value As Integer)
            ' Setting Count to 0 removes no sensor. Every slot that was filled remains readable
            ' with its registers.
            m_Count = value
        End Set
    End Property
    ''' <summary>
    ''' Each slot creates its sensor on first read. For example, reading EOSensor20.cpSensorAlarm
    ''' creates one EOSensor and one XML_Register, and leaves slots 1 to 19 as Nothing. A loop over
    ''' all twenty slots leaves twenty sensors, each without registers until its own properties are
    ''' read.
    ''' </summary>
    Public Property EOSensor1() As EOSensor
        Get
            If m_EOSensor1 Is Nothing Then
                m_EOSensor1 = New EOSensor
            End If
            Return m_EOSensor1
        End Get
        Set(ByVal value As EOSensor)
            ' Assigning Nothing empties the slot. The next read returns a new sensor with no
            ' entries, not the old one.
            m_EOSensor1 = value
        End Set
    End Property
    ''' <summary>
    ''' Slots 2 to 20 repeat the pattern of slot 1, each with its own field. A change to the lazy
    ''' creation rule has to be repeated in all twenty getters to keep the slots consistent.
    ''' </summary>
    Public Property EOSensor2() As EOSensor
        Get
            If m_EOSensor2 Is Nothing Then
                m_EOSensor2 = New EOSensor
            End If
            Return m_EOSensor2
        End Get
        Set(ByVal value As EOSensor)
            ' Assigning the same EOSensor object to slot 2 and another slot makes both properties
            ' return one shared instance. Register changes made through either slot then show in
            ' both.
            m_EOSensor2 = value
        End Set
    End Property
    Public Property EOSensor3() As EOSensor
        Get
            If m_EOSensor3 Is Nothing Then
                m_EOSensor3 = New EOSensor
            End If
            Return m_EOSensor3
        End Get
        Set(ByVal value As EOSensor)
            m_EOSensor3 = value
        End Set
    End Property
    ''' <summary>
    ''' Slot 4 corresponds to zero-based index 3.
    ''' </summary>
    Public Property EOSensor4() As EOSensor
        Get
            If m_EOSensor4 Is Nothing Then
                m_EOSensor4 = New EOSensor
            End If
            Return m_EOSensor4
        End Get
        Set(ByVal value As EOSensor)
            m_EOSensor4 = value
        End Set
    End Property
    Public Property EOSensor5() As EOSensor
        Get
            If m_EOSensor5 Is Nothing Then
                m_EOSensor5 = New EOSensor
            End If
            Return m_EOSensor5
        End Get
        Set(ByVal value As EOSensor)
            m_EOSensor5 = value
        End Set
    End Property
    ''' <summary>
    ''' Reading slot 6 creates only the EOSensor. Its four registers stay Nothing until they are
    ''' read through the returned sensor.
    ''' </summary>
    Public Property EOSensor6() As EOSensor
        Get
            If m_EOSensor6 Is Nothing Then
                m_EOSensor6 = New EOSensor
            End If
            Return m_EOSensor6
        End Get
        Set(ByVal value As EOSensor)
            m_EOSensor6 = value
        End Set
    End Property
    Public Property EOSensor7() As EOSensor
        Get
            If m_EOSensor7 Is Nothing Then
                m_EOSensor7 = New EOSensor
            End If
            Return m_EOSensor7
        End Get
        Set(ByVal value As EOSensor)
            m_EOSensor7 = value
        End Set
    End Property
    Public Property EOSensor8() As EOSensor
        Get
            If m_EOSensor8 Is Nothing Then
                m_EOSensor8 = New EOSensor
            End If
            Return m_EOSensor8
        End Get
        Set(ByVal value As EOSensor)
            m_EOSensor8 = value
        End Set
    End Property
    ''' <summary>
    ''' Slot 9 corresponds to zero-based index 8.
    ''' </summary>
    Public Property EOSensor9() As EOSensor
        Get
            If m_EOSensor9 Is Nothing Then
                m_EOSensor9 = New EOSensor
            End If
            Return m_EOSensor9
        End Get
        Set(ByVal value As EOSensor)
            m_EOSensor9 = value
        End Set
    End Property
    Public Property EOSensor10() As EOSensor
        Get
            If m_EOSensor10 Is Nothing Then
                m_EOSensor10 = New EOSensor
            End If
            Return m_EOSensor10
        End Get
        Set(ByVal value As EOSensor)
            m_EOSensor10 = value
        End Set
    End Property
    Public Property EOSensor11() As EOSensor
        Get
            If m_EOSensor11 Is Nothing Then
                m_EOSensor11 = New EOSensor
            End If
            Return m_EOSensor11
        End Get
        Set(ByVal value As EOSensor)
            m_EOSensor11 = value
        End Set
    End Property
    ''' <summary>
    ''' Each read of an empty slot allocates a new sensor. Reading slot 12 twice returns the same
    ''' object, because the first read stored it in the field.
    ''' </summary>
    Public Property EOSensor12() As EOSensor
        Get
            If m_EOSensor12 Is Nothing Then
                m_EOSensor12 = New EOSensor
            End If
            Return m_EOSensor12
        End Get
        Set(ByVal value As EOSensor)
            m_EOSensor12 = value
        End Set
    End Property
    Public Property EOSensor13() As EOSensor
        Get
            If m_EOSensor13 Is Nothing Then
                m_EOSensor13 = New EOSensor
            End If
            Return m_EOSensor13
        End Get
        Set(ByVal value As EOSensor)
            m_EOSensor13 = value
        End Set
    End Property
    Public Property EOSensor14() As EOSensor
        Get
            If m_EOSensor14 Is Nothing Then
                m_EOSensor14 = New EOSensor
            End If
            Return m_EOSensor14
        End Get
        Set(ByVal value As EOSensor)
            m_EOSensor14 = value
        End Set
    End Property
    ''' <summary>
    ''' Slot 15 corresponds to zero-based index 14.
    ''' </summary>
    Public Property EOSensor15() As EOSensor
        Get
            If m_EOSensor15 Is Nothing Then
                m_EOSensor15 = New EOSensor
            End If
            Return m_EOSensor15
        End Get
        Set(ByVal value As EOSensor)
            m_EOSensor15 = value
        End Set
    End Property
    Public Property EOSensor16() As EOSensor
        Get
            If m_EOSensor16 Is Nothing Then
                m_EOSensor16 = New EOSensor
            End If
            Return m_EOSensor16
        End Get
        Set(ByVal value As EOSensor)
            m_EOSensor16 = value
        End Set
    End Property
    Public Property EOSensor17() As EOSensor
        Get
            If m_EOSensor17 Is Nothing Then
                m_EOSensor17 = New EOSensor
            End If
            Return m_EOSensor17
        End Get
        Set(ByVal value As EOSensor)
            m_EOSensor17 = value
        End Set
    End Property
    ''' <summary>
    ''' Slots that were never read stay Nothing in the serialized form. After deserialization, those
    ''' slots are created empty again on first read.
    ''' </summary>
    Public Property EOSensor18() As EOSensor
        Get
            If m_EOSensor18 Is Nothing Then
                m_EOSensor18 = New EOSensor
            End If
            Return m_EOSensor18
        End Get
        Set(ByVal value As EOSensor)
            m_EOSensor18 = value
        End Set
    End Property
    Public Property EOSensor19() As EOSensor
        Get
            If m_EOSensor19 Is Nothing Then
                m_EOSensor19 = New EOSensor
            End If
            Return m_EOSensor19
        End Get
        Set(ByVal value As EOSensor)
            m_EOSensor19 = value
        End Set
    End Property
    ''' <summary>
    ''' Slot 20 is the last slot, for zero-based index 19. No property exists for a larger index,
    ''' even when Count is set above 20.
    ''' </summary>
    Public Property EOSensor20() As EOSensor
        Get
            If m_EOSensor20 Is Nothing Then
                m_EOSensor20 = New EOSensor
            End If
            Return m_EOSensor20
        End Get
        Set(ByVal value As EOSensor)
            ' As in slot 1, assigning Nothing clears slot 20. The next read creates a new sensor
            ' without the old registers.
            m_EOSensor20 = value
        End Set
    End Property

End Class
