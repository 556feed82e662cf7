' Holds nineteen XML_Register slots for one external value: three unit-character slots, fourteen
' title slots, a resolution slot and a show-display slot. Each slot is a private field behind a
' public read/write property. The getter creates a fresh XML_Register the first time it finds the
' field empty, so callers can chain into any slot without a null check. ExternalValues keeps six
' instances of this class, each built the same lazy way, and MBParameterTemplate in turn owns one
' ExternalValues.
Imports System.Xml.Serialization

''' <summary>
''' Serializable marks the class for field-based runtime serialization, which copies the private m_
''' fields directly and bypasses the lazy getters. A slot that was never read is therefore written
''' as Nothing, and it comes back as Nothing until its getter runs again.
''' </summary>
<System.Serializable()> Public Class ExternalValue

    ''' <summary>
    ''' Backing field for cpUnitChar1; it stays Nothing until the getter or setter first touches it.
    ''' </summary>
    Private m_UnitChar1 As XML_Register
    ''' <summary>
    ''' The first read allocates an empty XML_Register and stores it. Every later read returns that
    ''' same instance, so changes made through it persist on this object.
    ''' </summary>
    Public Property cpUnitChar1() As XML_Register
        Get
            ' Testing the field rather than a flag means a slot cleared by assigning Nothing is
            ' re-created with a new empty XML_Register on the next read, dropping whatever the old
            ' instance held.
            If m_UnitChar1 Is Nothing Then
                m_UnitChar1 = New XML_Register
            End If
            Return Me.m_UnitChar1
        End Get
        Set(ByVal value As XML_Register)
            ' The setter takes the value as given, Nothing included. Only the reference is stored,
            ' so assigning an XML_Register that another owner also holds makes both see the same
            ' object.
            Me.m_UnitChar1 = value
        End Set
    End Property

    Private m_UnitChar2 As XML_Register
    ''' <summary>
    ''' Same lazy pattern as cpUnitChar1; the three unit slots are independent fields, so filling
    ''' one never creates the others.
    ''' </summary>
    Public Property cpUnitChar2() As XML_Register
        Get
            If m_UnitChar2 Is Nothing Then
                m_UnitChar2 = New XML_Register
            End If
            Return Me.m_UnitChar2
        End Get
        Set(ByVal value As XML_Register)
            Me.m_UnitChar2 = value
        End Set
    End Property

    Private m_UnitChar3 As XML_Register
    Public Property cpUnitChar3() As XML_Register
        Get
            If m_UnitChar3 Is Nothing Then
                m_UnitChar3 = New XML_Register
            End If
            Return Me.m_UnitChar3
        End Get
        Set(ByVal value As XML_Register)
            Me.m_UnitChar3 = value
        End Set
    End Property

    ''' <summary>
    ''' Title slots 1 to 14 repeat the pattern with their own fields. Nothing here enforces any
    ''' order among them, and reading one title creates only its own slot.
    ''' </summary>
    Private m_ExtValueTitle1 As XML_Register
    Public Property cpExtValueTitle1() As XML_Register
        Get
            If m_ExtValueTitle1 Is Nothing Then
                m_ExtValueTitle1 = New XML_Register
            End If
            Return Me.m_ExtValueTitle1
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ExtValueTitle1 = value
        End Set
    End Property

    Private m_ExtValueTitle2 As XML_Register
    Public Property cpExtValueTitle2() As XML_Register
        Get
            If m_ExtValueTitle2 Is Nothing Then
                m_ExtValueTitle2 = New XML_Register
            End If
            Return Me.m_ExtValueTitle2
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ExtValueTitle2 = value
        End Set
    End Property

    Private m_ExtValueTitle3 As XML_Register
    Public Property cpExtValueTitle3() As XML_Register
        Get
            If m_ExtValueTitle3 Is Nothing Then
                m_ExtValueTitle3 = New XML_Register
            End If
            Return Me.m_ExtValueTitle3
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ExtValueTitle3 = value
        End Set
    End Property

    Private m_ExtValueTitle4 As XML_Register
    Public Property cpExtValueTitle4() As XML_Register
        Get
            If m_ExtValueTitle4 Is Nothing Then
                m_ExtValueTitle4 = New XML_Register
            End If
            Return Me.m_ExtValueTitle4
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ExtValueTitle4 = value
        End Set
    End Property

    Private m_ExtValueTitle5 As XML_Register
    Public Property cpExtValueTitle5() As XML_Register
        Get
            If m_ExtValueTitle5 Is Nothing Then
                m_ExtValueTitle5 = New XML_Register
            End If
            Return Me.m_ExtValueTitle5
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ExtValueTitle5 = value
        End Set
    End Property

    Private m_ExtValueTitle6 As XML_Register
    Public Property cpExtValueTitle6() As XML_Register
        Get
            If m_ExtValueTitle6 Is Nothing Then
                m_ExtValueTitle6 = New XML_Register
            End If
            Return Me.m_ExtValueTitle6
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ExtValueTitle6 = value
        End Set
    End Property

    Private m_ExtValueTitle7 As XML_Register
    Public Property cpExtValueTitle7() As XML_Register
        Get
            If m_ExtValueTitle7 Is Nothing Then
                m_ExtValueTitle7 = New XML_Register
            End If
            Return Me.m_ExtValueTitle7
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ExtValueTitle7 = value
        End Set
    End Property

    Private m_ExtValueTitle8 As XML_Register
    Public Property cpExtValueTitle8() As XML_Register
        Get
            If m_ExtValueTitle8 Is Nothing Then
                m_ExtValueTitle8 = New XML_Register
            End If
            Return Me.m_ExtValueTitle8
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ExtValueTitle8 = value
        End Set
    End Property

    Private m_ExtValueTitle9 As XML_Register
    Public Property cpExtValueTitle9() As XML_Register
        Get
            If m_ExtValueTitle9 Is Nothing Then
                m_ExtValueTitle9 = New XML_Register
            End If
            Return Me.m_ExtValueTitle9
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ExtValueTitle9 = value
        End Set
    End Property

    Private m_ExtValueTitle10 As XML_Register
    Public Property cpExtValueTitle10() As XML_Register
        Get
            If m_ExtValueTitle10 Is Nothing Then
                m_ExtValueTitle10 = New XML_Register
            End If
            Return Me.m_ExtValueTitle10
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ExtValueTitle10 = value
        End Set
    End Property

    Private m_ExtValueTitle11 As XML_Register
    Public Property cpExtValueTitle11() As XML_Register
        Get
            If m_ExtValueTitle11 Is Nothing Then
                m_ExtValueTitle11 = New XML_Register
            End If
            Return Me.m_ExtValueTitle11
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ExtValueTitle11 = value
        End Set
    End Property

    Private m_ExtValueTitle12 As XML_Register
    Public Property cpExtValueTitle12() As XML_Register
        Get
            If m_ExtValueTitle12 Is Nothing Then
                m_ExtValueTitle12 = New XML_Register
            End If
            Return Me.m_ExtValueTitle12
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ExtValueTitle12 = value
        End Set
    End Property

    Private m_ExtValueTitle13 As XML_Register
    Public Property cpExtValueTitle13() As XML_Register
        Get
            If m_ExtValueTitle13 Is Nothing Then
                m_ExtValueTitle13 = New XML_Register
            End If
            Return Me.m_ExtValueTitle13
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ExtValueTitle13 = value
        End Set
    End Property

    Private m_ExtValueTitle14 As XML_Register
    Public Property cpExtValueTitle14() As XML_Register
        Get
            If m_ExtValueTitle14 Is Nothing Then
                m_ExtValueTitle14 = New XML_Register
            End If
            Return Me.m_ExtValueTitle14
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ExtValueTitle14 = value
        End Set
    End Property

    ''' <summary>
    ''' cpResolution stores its XML_Register as is; no other member of this class refers to it or
    ''' relates it to the title or unit slots.
    ''' </summary>
    Private m_Resolution As XML_Register
    Public Property cpResolution() As XML_Register
        Get
            If m_Resolution Is Nothing Then
                m_Resolution = New XML_Register
            End If
            Return Me.m_Resolution
        End Get
        Set(ByVal value As XML_Register)
            Me.m_Resolution = value
        End Set
    End Property

    ''' <summary>
    ''' cpShowDisplay follows the same lazy rule; reading it just to inspect it still leaves a new
    ''' empty XML_Register stored in m_ShowDisplay.
    ''' </summary>
    Private m_ShowDisplay As XML_Register
    Public Property cpShowDisplay() As XML_Register
        Get
            If m_ShowDisplay Is Nothing Then
                m_ShowDisplay = New XML_Register
            End If
            Return Me.m_ShowDisplay
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ShowDisplay = value
        End Set
    End Property

End Class
