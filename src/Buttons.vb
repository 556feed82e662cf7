' Holds a fixed set of XML_Register objects as one serializable settings record: a Clip entry and
' button entries numbered 1 and 4 through 31, a matching Nud set with the same numbers, six Invert
' entries and a LockButtons entry. Each private field sits behind a public read/write property
' whose getter creates a default XML_Register on first read, so the properties never return
' Nothing and callers can set members on the result directly. The setters store whatever reference
' they are given, including Nothing. No member reads or writes another, so the properties can be
' read or assigned in any order.
Option Strict On
Option Explicit On
Option Infer Off

Imports System
Imports System.Xml.Serialization
Imports System.IO.Ports
Imports System.Net.Sockets
Imports Microsoft.VisualBasic
Imports Modbus
Imports Modbus.Data
Imports Modbus.Message

''' <summary>
''' The Serializable attribute lets runtime serialization copy the private fields directly without
''' running the property getters. A member that was never read before saving is therefore written as
''' Nothing, not as a default XML_Register. XmlSerializer works through the public properties
''' instead and relies on the implicit parameterless constructor, which this class has because it
''' declares no constructor.
''' </summary>
<Serializable()> _
Public Class Buttons

#Region "private"
    ''' <summary>
    ''' Every backing field starts as Nothing and is filled only when its property getter first
    ''' runs. Code inside this class that reads a field directly, rather than through its property,
    ''' can still get Nothing.
    ''' </summary>
    Private m_Clip As XML_Register = Nothing
    ''' <summary>
    ''' Button numbering goes from 1 straight to 4, here and in the Nud group below. There are no
    ''' fields for 2 or 3, so any code that maps a number to one of these members must not expect
    ''' those two values.
    ''' </summary>
    Private m_Button1 As XML_Register = Nothing
    Private m_Button4 As XML_Register = Nothing
    Private m_Button5 As XML_Register = Nothing
    Private m_Button6 As XML_Register = Nothing
    Private m_Button7 As XML_Register = Nothing
    Private m_Button8 As XML_Register = Nothing
    Private m_Button9 As XML_Register = Nothing
    Private m_Button10 As XML_Register = Nothing
    Private m_Button11 As XML_Register = Nothing
    Private m_Button12 As XML_Register = Nothing
    Private m_Button13 As XML_Register = Nothing
    Private m_Button14 As XML_Register = Nothing
    Private m_Button15 As XML_Register = Nothing
    Private m_Button16 As XML_Register = Nothing
    Private m_Button17 As XML_Register = Nothing
    Private m_Button18 As XML_Register = Nothing
    Private m_Button19 As XML_Register = Nothing
    Private m_Button20 As XML_Register = Nothing
    Private m_Button21 As XML_Register = Nothing
    Private m_Button22 As XML_Register = Nothing
    Private m_Button23 As XML_Register = Nothing
    Private m_Button24 As XML_Register = Nothing
    Private m_Button25 As XML_Register = Nothing
    Private m_Button26 As XML_Register = Nothing
    Private m_Button27 As XML_Register = Nothing
    Private m_Button28 As XML_Register = Nothing
    Private m_Button29 As XML_Register = Nothing
    Private m_Button30 As XML_Register = Nothing
    ''' <summary>
    ''' Counting m_Clip, this first group holds 30 fields: Clip, Button1, and Button4 to Button31.
    ''' </summary>
    Private m_Button31 As XML_Register = Nothing

    ''' <summary>
    ''' The Nud group copies the first group number for number, 30 fields in all. If one group's
    ''' numbering changes, make the same change here so that each cpButtonN still has a cpNudButtonN
    ''' with the same number.
    ''' </summary>
    Private m_nudClip As XML_Register = Nothing
    Private m_nudButton1 As XML_Register = Nothing
    Private m_nudButton4 As XML_Register = Nothing
    Private m_nudButton5 As XML_Register = Nothing
    Private m_nudButton6 As XML_Register = Nothing
    Private m_nudButton7 As XML_Register = Nothing
    Private m_nudButton8 As XML_Register = Nothing
    Private m_nudButton9 As XML_Register = Nothing
    Private m_nudButton10 As XML_Register = Nothing
    Private m_nudButton11 As XML_Register = Nothing
    Private m_nudButton12 As XML_Register = Nothing
    Private m_nudButton13 As XML_Register = Nothing
    Private m_nudButton14 As XML_Register = Nothing
    Private m_nudButton15 As XML_Register = Nothing
    Private m_nudButton16 As XML_Register = Nothing
    Private m_nudButton17 As XML_Register = Nothing
    Private m_nudButton18 As XML_Register = Nothing
    Private m_nudButton19 As XML_Register = Nothing
    Private m_nudButton20 As XML_Register = Nothing
    Private m_nudButton21 As XML_Register = Nothing
    Private m_nudButton22 As XML_Register = Nothing
    Private m_nudButton23 As XML_Register = Nothing
    Private m_nudButton24 As XML_Register = Nothing
    Private m_nudButton25 As XML_Register = Nothing
    Private m_nudButton26 As XML_Register = Nothing
    Private m_nudButton27 As XML_Register = Nothing
    Private m_nudButton28 As XML_Register = Nothing
    Private m_nudButton29 As XML_Register = Nothing
    Private m_nudButton30 As XML_Register = Nothing
    Private m_nudButton31 As XML_Register = Nothing

    ''' <summary>
    ''' Six of the last seven fields carry a cb prefix that their property names leave out. For
    ''' example, m_cbInvertLight is exposed as cpInvertLight.
    ''' </summary>
    Private m_cbInvertLight As XML_Register = Nothing
    Private m_cbInvertLightDimm As XML_Register = Nothing
    Private m_cbInvertShutter As XML_Register = Nothing
    Private m_cbInvertUniversal As XML_Register = Nothing
    Private m_cbInvertValue As XML_Register = Nothing
    Private m_cbInvertScene As XML_Register = Nothing
    ''' <summary>
    ''' Stored and exposed in the same way as the button fields, with no link in this class to any
    ''' of the button or Invert entries.
    ''' </summary>
    Private m_LockButtons As XML_Register = Nothing
#End Region
#Region "property"
    ''' <summary>
    ''' Every property in this region has the same shape. The getter creates the backing
    ''' XML_Register when the field is Nothing and returns the stored reference, and the setter
    ''' overwrites the field without checks. XML_Register is a reference type, so the getter hands
    ''' out the stored object itself, and changes made to it through the getter stay in this
    ''' instance.
    ''' </summary>
    Public Property cpClip() As XML_Register
        Get
            ' Example: on a new Buttons, the first cpClip read finds m_Clip is Nothing, then
            ' creates, stores and returns a new XML_Register. A second read returns that same
            ' object, so comparing the two results with Is gives True.
            If m_Clip Is Nothing Then m_Clip = New XML_Register
            Return m_Clip
        End Get
        Set(ByVal value As XML_Register)
            ' Assigning Nothing is allowed. The next read then creates a fresh default
            ' XML_Register, and whatever the earlier object held is no longer reachable through
            ' this property. Assigning one XML_Register to two properties makes them share that
            ' object, so a change made through one shows through the other.
            m_Clip = value
        End Set
    End Property
    ''' <summary>
    ''' cpButton1 is the only button entry below 4. The property that follows it is cpButton4.
    ''' </summary>
    Public Property cpButton1() As XML_Register
        Get
            If m_Button1 Is Nothing Then m_Button1 = New XML_Register
            Return m_Button1
        End Get
        Set(ByVal value As XML_Register)
            m_Button1 = value
        End Set
    End Property
    ''' <summary>
    ''' Reading a property has a side effect: the first read of an unset member stores a new object.
    ''' Code that only inspects values, such as a serializer walking the public properties,
    ''' therefore leaves every member filled afterwards.
    ''' </summary>
    Public Property cpButton4() As XML_Register
        Get
            If m_Button4 Is Nothing Then m_Button4 = New XML_Register
            Return m_Button4
        End Get
        Set(ByVal value As XML_Register)
            m_Button4 = value
        End Set
    End Property
    ''' <summary>
    ''' When written with XmlSerializer, each public read/write property becomes an element named
    ''' after the property. Because the getters create objects on demand, an element is written for
    ''' every member, even those nobody set.
    ''' </summary>
    Public Property cpButton5() As XML_Register
        Get
            If m_Button5 Is Nothing Then m_Button5 = New XML_Register
            Return m_Button5
        End Get
        Set(ByVal value As XML_Register)
            m_Button5 = value
        End Set
    End Property
    ''' <summary>
    ''' When loading with XmlSerializer, an element found in the input is built as a new
    ''' XML_Register and passed to the setter. A missing element leaves the field Nothing until its
    ''' first read creates a default.
    ''' </summary>
    Public Property cpButton6() As XML_Register
        Get
            If m_Button6 Is Nothing Then m_Button6 = New XML_Register
            Return m_Button6
        End Get
        Set(ByVal value As XML_Register)
            m_Button6 = value
        End Set
    End Property
    ''' <summary>
    ''' Under XmlSerializer the property name is the element name. If a property is renamed, data
    ''' saved under the old name no longer reaches the setter, and that member falls back to a fresh
    ''' default.
    ''' </summary>
    Public Property cpButton7() As XML_Register
        Get
            If m_Button7 Is Nothing Then m_Button7 = New XML_Register
            Return m_Button7
        End Get
        Set(ByVal value As XML_Register)
            m_Button7 = value
        End Set
    End Property
    Public Property cpButton8() As XML_Register
        Get
            If m_Button8 Is Nothing Then m_Button8 = New XML_Register
            Return m_Button8
        End Get
        Set(ByVal value As XML_Register)
            m_Button8 = value
        End Set
    End Property
    Public Property cpButton9() As XML_Register
        Get
            If m_Button9 Is Nothing Then m_Button9 = New XML_Register
            Return m_Button9
        End Get
        Set(ByVal value As XML_Register)
            m_Button9 = value
        End Set
    End Property
    Public Property cpButton10() As XML_Register
        Get
            If m_Button10 Is Nothing Then m_Button10 = New XML_Register
            Return m_Button10
        End Get
        Set(ByVal value As XML_Register)
            m_Button10 = value
        End Set
    End Property
    Public Property cpButton11() As XML_Register
        Get
            If m_Button11 Is Nothing Then m_Button11 = New XML_Register
            Return m_Button11
        End Get
        Set(ByVal value As XML_Register)
            m_Button11 = value
        End Set
    End Property
    Public Property cpButton12() As XML_Register
        Get
            If m_Button12 Is Nothing Then m_Button12 = New XML_Register
            Return m_Button12
        End Get
        Set(ByVal value As XML_Register)
            m_Button12 = value
        End Set
    End Property
    Public Property cpButton13() As XML_Register
        Get
            If m_Button13 Is Nothing Then m_Button13 = New XML_Register
            Return m_Button13
        End Get
        Set(ByVal value As XML_Register)
            m_Button13 = value
        End Set
    End Property
    Public Property cpButton14() As XML_Register
        Get
            If m_Button14 Is Nothing Then m_Button14 = New XML_Register
            Return m_Button14
        End Get
        Set(ByVal value As XML_Register)
            m_Button14 = value
        End Set
    End Property
    Public Property cpButton15() As XML_Register
        Get
            If m_Button15 Is Nothing Then m_Button15 = New XML_Register
            Return m_Button15
        End Get
        Set(ByVal value As XML_Register)
            m_Button15 = value
        End Set
    End Property
    ''' <summary>
    ''' Adding a button means adding a field and a property with the same lazy getter and plain
    ''' setter. For a matching Nud entry, add a second pair in the Nud region. Nothing else in this
    ''' class lists or loops over the members.
    ''' </summary>
    Public Property cpButton16() As XML_Register
        Get
            If m_Button16 Is Nothing Then m_Button16 = New XML_Register
            Return m_Button16
        End Get
        Set(ByVal value As XML_Register)
            m_Button16 = value
        End Set
    End Property
    Public Property cpButton17() As XML_Register
        Get
            If m_Button17 Is Nothing Then m_Button17 = New XML_Register
            Return m_Button17
        End Get
        Set(ByVal value As XML_Register)
            m_Button17 = value
        End Set
    End Property
    Public Property cpButton18() As XML_Register
        Get
            If m_Button18 Is Nothing Then m_Button18 = New XML_Register
            Return m_Button18
        End Get
        Set(ByVal value As XML_Register)
            m_Button18 = value
        End Set
    End Property
    Public Property cpButton19() As XML_Register
        Get
            If m_Button19 Is Nothing Then m_Button19 = New XML_Register
            Return m_Button19
        End Get
        Set(ByVal value As XML_Register)
            m_Button19 = value
        End Set
    End Property
    Public Property cpButton20() As XML_Register
        Get
            If m_Button20 Is Nothing Then m_Button20 = New XML_Register
            Return m_Button20
        End Get
        Set(ByVal value As XML_Register)
            m_Button20 = value
        End Set
    End Property
    Public Property cpButton21() As XML_Register
        Get
            If m_Button21 Is Nothing Then m_Button21 = New XML_Register
            Return m_Button21
        End Get
        Set(ByVal value As XML_Register)
            m_Button21 = value
        End Set
    End Property
    Public Property cpButton22() As XML_Register
        Get
            If m_Button22 Is Nothing Then m_Button22 = New XML_Register
            Return m_Button22
        End Get
        Set(ByVal value As XML_Register)
            m_Button22 = value
        End Set
    End Property
    Public Property cpButton23() As XML_Register
        Get
            If m_Button23 Is Nothing Then m_Button23 = New XML_Register
            Return m_Button23
        End Get
        Set(ByVal value As XML_Register)
            m_Button23 = value
        End Set
    End Property
    Public Property cpButton24() As XML_Register
        Get
            If m_Button24 Is Nothing Then m_Button24 = New XML_Register
            Return m_Button24
        End Get
        Set(ByVal value As XML_Register)
            m_Button24 = value
        End Set
    End Property
    Public Property cpButton25() As XML_Register
        Get
            If m_Button25 Is Nothing Then m_Button25 = New XML_Register
            Return m_Button25
        End Get
        Set(ByVal value As XML_Register)
            m_Button25 = value
        End Set
    End Property
    Public Property cpButton26() As XML_Register
        Get
            If m_Button26 Is Nothing Then m_Button26 = New XML_Register
            Return m_Button26
        End Get
        Set(ByVal value As XML_Register)
            m_Button26 = value
        End Set
    End Property
    Public Property cpButton27() As XML_Register
        Get
            If m_Button27 Is Nothing Then m_Button27 = New XML_Register
            Return m_Button27
        End Get
        Set(ByVal value As XML_Register)
            m_Button27 = value
        End Set
    End Property
    Public Property cpButton28() As XML_Register
        Get
            If m_Button28 Is Nothing Then m_Button28 = New XML_Register
            Return m_Button28
        End Get
        Set(ByVal value As XML_Register)
            m_Button28 = value
        End Set
    End Property
    Public Property cpButton29() As XML_Register
        Get
            If m_Button29 Is Nothing Then m_Button29 = New XML_Register
            Return m_Button29
        End Get
        Set(ByVal value As XML_Register)
            m_Button29 = value
        End Set
    End Property
    Public Property cpButton30() As XML_Register
        Get
            If m_Button30 Is Nothing Then m_Button30 = New XML_Register
            Return m_Button30
        End Get
        Set(ByVal value As XML_Register)
            m_Button30 = value
        End Set
    End Property
    ''' <summary>
    ''' Last of the button properties; 31 is the highest number in either numbered group.
    ''' </summary>
    Public Property cpButton31() As XML_Register
        Get
            If m_Button31 Is Nothing Then m_Button31 = New XML_Register
            Return m_Button31
        End Get
        Set(ByVal value As XML_Register)
            m_Button31 = value
        End Set
    End Property

    ''' <summary>
    ''' The Nud properties repeat the same lazy pattern over their own fields. None of them touches
    ''' a button field, so a Nud entry and the button entry with the same number can change
    ''' independently.
    ''' </summary>
    Public Property cpNudClip() As XML_Register
        Get
            If m_nudClip Is Nothing Then m_nudClip = New XML_Register
            Return m_nudClip
        End Get
        Set(ByVal value As XML_Register)
            m_nudClip = value
        End Set
    End Property
    ''' <summary>
    ''' As with cpButton1, the next Nud entry after this one is number 4.
    ''' </summary>
    Public Property cpNudButton1() As XML_Register
        Get
            If m_nudButton1 Is Nothing Then m_nudButton1 = New XML_Register
            Return m_nudButton1
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton1 = value
        End Set
    End Property
    Public Property cpNudButton4() As XML_Register
        Get
            If m_nudButton4 Is Nothing Then m_nudButton4 = New XML_Register
            Return m_nudButton4
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton4 = value
        End Set
    End Property
    Public Property cpNudButton5() As XML_Register
        Get
            If m_nudButton5 Is Nothing Then m_nudButton5 = New XML_Register
            Return m_nudButton5
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton5 = value
        End Set
    End Property
    Public Property cpNudButton6() As XML_Register
        Get
            If m_nudButton6 Is Nothing Then m_nudButton6 = New XML_Register
            Return m_nudButton6
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton6 = value
        End Set
    End Property
    Public Property cpNudButton7() As XML_Register
        Get
            If m_nudButton7 Is Nothing Then m_nudButton7 = New XML_Register
            Return m_nudButton7
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton7 = value
        End Set
    End Property
    Public Property cpNudButton8() As XML_Register
        Get
            If m_nudButton8 Is Nothing Then m_nudButton8 = New XML_Register
            Return m_nudButton8
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton8 = value
        End Set
    End Property
    Public Property cpNudButton9() As XML_Register
        Get
            If m_nudButton9 Is Nothing Then m_nudButton9 = New XML_Register
            Return m_nudButton9
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton9 = value
        End Set
    End Property
    Public Property cpNudButton10() As XML_Register
        Get
            If m_nudButton10 Is Nothing Then m_nudButton10 = New XML_Register
            Return m_nudButton10
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton10 = value
        End Set
    End Property
    Public Property cpNudButton11() As XML_Register
        Get
            If m_nudButton11 Is Nothing Then m_nudButton11 = New XML_Register
            Return m_nudButton11
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton11 = value
        End Set
    End Property
    Public Property cpNudButton12() As XML_Register
        Get
            If m_nudButton12 Is Nothing Then m_nudButton12 = New XML_Register
            Return m_nudButton12
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton12 = value
        End Set
    End Property
    Public Property cpNudButton13() As XML_Register
        Get
            If m_nudButton13 Is Nothing Then m_nudButton13 = New XML_Register
            Return m_nudButton13
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton13 = value
        End Set
    End Property
    Public Property cpNudButton14() As XML_Register
        Get
            If m_nudButton14 Is Nothing Then m_nudButton14 = New XML_Register
            Return m_nudButton14
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton14 = value
        End Set
    End Property
    Public Property cpNudButton15() As XML_Register
        Get
            If m_nudButton15 Is Nothing Then m_nudButton15 = New XML_Register
            Return m_nudButton15
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton15 = value
        End Set
    End Property
    Public Property cpNudButton16() As XML_Register
        Get
            If m_nudButton16 Is Nothing Then m_nudButton16 = New XML_Register
            Return m_nudButton16
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton16 = value
        End Set
    End Property
    Public Property cpNudButton17() As XML_Register
        Get
            If m_nudButton17 Is Nothing Then m_nudButton17 = New XML_Register
            Return m_nudButton17
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton17 = value
        End Set
    End Property
    Public Property cpNudButton18() As XML_Register
        Get
            If m_nudButton18 Is Nothing Then m_nudButton18 = New XML_Register
            Return m_nudButton18
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton18 = value
        End Set
    End Property
    Public Property cpNudButton19() As XML_Register
        Get
            If m_nudButton19 Is Nothing Then m_nudButton19 = New XML_Register
            Return m_nudButton19
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton19 = value
        End Set
    End Property
    Public Property cpNudButton20() As XML_Register
        Get
            If m_nudButton20 Is Nothing Then m_nudButton20 = New XML_Register
            Return m_nudButton20
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton20 = value
        End Set
    End Property
    Public Property cpNudButton21() As XML_Register
        Get
            If m_nudButton21 Is Nothing Then m_nudButton21 = New XML_Register
            Return m_nudButton21
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton21 = value
        End Set
    End Property
    Public Property cpNudButton22() As XML_Register
        Get
            If m_nudButton22 Is Nothing Then m_nudButton22 = New XML_Register
            Return m_nudButton22
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton22 = value
        End Set
    End Property
    Public Property cpNudButton23() As XML_Register
        Get
            If m_nudButton23 Is Nothing Then m_nudButton23 = New XML_Register
            Return m_nudButton23
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton23 = value
        End Set
    End Property
    Public Property cpNudButton24() As XML_Register
        Get
            If m_nudButton24 Is Nothing Then m_nudButton24 = New XML_Register
            Return m_nudButton24
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton24 = value
        End Set
    End Property
    Public Property cpNudButton25() As XML_Register
        Get
            If m_nudButton25 Is Nothing Then m_nudButton25 = New XML_Register
            Return m_nudButton25
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton25 = value
        End Set
    End Property
    Public Property cpNudButton26() As XML_Register
        Get
            If m_nudButton26 Is Nothing Then m_nudButton26 = New XML_Register
            Return m_nudButton26
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton26 = value
        End Set
    End Property
    Public Property cpNudButton27() As XML_Register
        Get
            If m_nudButton27 Is Nothing Then m_nudButton27 = New XML_Register
            Return m_nudButton27
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton27 = value
        End Set
    End Property
    Public Property cpNudButton28() As XML_Register
        Get
            If m_nudButton28 Is Nothing Then m_nudButton28 = New XML_Register
            Return m_nudButton28
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton28 = value
        End Set
    End Property
    Public Property cpNudButton29() As XML_Register
        Get
            If m_nudButton29 Is Nothing Then m_nudButton29 = New XML_Register
            Return m_nudButton29
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton29 = value
        End Set
    End Property
    Public Property cpNudButton30() As XML_Register
        Get
            If m_nudButton30 Is Nothing Then m_nudButton30 = New XML_Register
            Return m_nudButton30
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton30 = value
        End Set
    End Property
    ''' <summary>
    ''' Last of the Nud properties, closing the group of 30 that matches the 30 Clip and button
    ''' properties above.
    ''' </summary>
    Public Property cpNudButton31() As XML_Register
        Get
            ' The getter checks only for Nothing. A stored XML_Register with default contents is
            ' kept and returned as it is, not replaced.
            If m_nudButton31 Is Nothing Then m_nudButton31 = New XML_Register
            Return m_nudButton31
        End Get
        Set(ByVal value As XML_Register)
            m_nudButton31 = value
        End Set
    End Property

    ''' <summary>
    ''' The public name drops the field's cb prefix. Property-based serialization therefore uses
    ''' cpInvertLight, while the field stays m_cbInvertLight.
    ''' </summary>
    Public Property cpInvertLight() As XML_Register
        Get
            If m_cbInvertLight Is Nothing Then m_cbInvertLight = New XML_Register
            Return m_cbInvertLight
        End Get
        Set(ByVal value As XML_Register)
            m_cbInvertLight = value
        End Set
    End Property
    ''' <summary>
    ''' Separate from cpInvertLight. Setting one neither reads nor changes the other, and each has
    ''' its own lazily created object.
    ''' </summary>
    Public Property cpInvertLightDimm() As XML_Register
        Get
            If m_cbInvertLightDimm Is Nothing Then m_cbInvertLightDimm = New XML_Register
            Return m_cbInvertLightDimm
        End Get
        Set(ByVal value As XML_Register)
            m_cbInvertLightDimm = value
        End Set
    End Property
    Public Property cpInvertShutter() As XML_Register
        Get
            If m_cbInvertShutter Is Nothing Then m_cbInvertShutter = New XML_Register
            Return m_cbInvertShutter
        End Get
        Set(ByVal value As XML_Register)
            m_cbInvertShutter = value
        End Set
    End Property
    Public Property cpInvertUniversal() As XML_Register
        Get
            If m_cbInvertUniversal Is Nothing Then m_cbInvertUniversal = New XML_Register
            Return m_cbInvertUniversal
        End Get
        Set(ByVal value As XML_Register)
            m_cbInvertUniversal = value
        End Set
    End Property
    Public Property cpInvertValue() As XML_Register
        Get
            If m_cbInvertValue Is Nothing Then m_cbInvertValue = New XML_Register
            Return m_cbInvertValue
        End Get
        Set(ByVal value As XML_Register)
            m_cbInvertValue = value
        End Set
    End Property
    Public Property cpInvertScene() As XML_Register
        Get
            If m_cbInvertScene Is Nothing Then m_cbInvertScene = New XML_Register
            Return m_cbInvertScene
        End Get
        Set(ByVal value As XML_Register)
            m_cbInvertScene = value
        End Set
    End Property
    ''' <summary>
    ''' Like every property here, this holds an XML_Register rather than a Boolean. Any on or off
    ''' state lives inside that object, not in this class.
    ''' </summary>
    Public Property cpLockButtons() As XML_Register
        Get
            If m_LockButtons Is Nothing Then m_LockButtons = New XML_Register
            Return m_LockButtons
        End Get
        Set(ByVal value As XML_Register)
            ' As with the other setters, nothing is checked here. Nothing, or an instance shared
            ' with another property, is stored exactly as given.
            m_LockButtons = value
        End Set
    End Property

#End Region
End Class
