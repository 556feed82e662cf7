' Holds one device's parameter set as a tree of section objects plus a name and an integer
' address, and is marked serializable so it can be stored and reloaded as a whole. Every section
' property follows one lazy pattern: the getter builds a default instance when the backing field
' is Nothing, so callers can reach into any section without null checks, and the setter replaces
' the whole section object.
Imports System.Xml.Serialization

<Serializable()> _
Public Class ParameterTemplate

    Private m_Name As String

    Private m_Address As Integer

    ''' <summary>
    ''' Common, Setpoints and Buttons are built when the template is constructed; the other sections
    ''' stay Nothing until their property is first read.
    ''' </summary>
    Private m_Common As Common = New Common

    Private m_LCD As LCD

    Private m_Setpoints As Setpoints = New Setpoints

    Private m_ExternalValues As ExternalValues

    Private m_Occupancy As Occupancy

    Private m_FanCoils As FanCoils

    Private m_Buttons As Buttons = New Buttons

    Private m_Messages As Messages

    Private m_Inputs As Inputs

    Private m_Controllers As Controllers

    ''' <summary>
    ''' Name and Address are stored exactly as given, with no check for empty text or for the
    ''' address range.
    ''' </summary>
    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal value As String)
            m_Name = value
        End Set
    End Property

    Public Property Address() As Integer
        Get
            Return m_Address
        End Get
        Set(ByVal value As Integer)
            m_Address = value
        End Set
    End Property

    Public Property Common() As Common
        Get
            ' A section set to Nothing is replaced by a new default on the next read, so these
            ' getters can change state and never return Nothing; the same holds for every section
            ' property below.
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
            ' Until this getter first runs the LCD section does not exist; a single read is enough
            ' to make it part of the template.
            If m_LCD Is Nothing Then
                m_LCD = New LCD
            End If
            Return m_LCD
        End Get
        Set(ByVal value As LCD)
            m_LCD = value
        End Set
    End Property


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

    ''' <summary>
    ''' Buttons is already created by its field initializer, so this branch only runs after Nothing
    ''' has been assigned through the setter.
    ''' </summary>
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

    Public Property Controllers() As Controllers
        Get
            If m_Controllers Is Nothing Then
                m_Controllers = New Controllers
            End If
            Return m_Controllers
        End Get
        Set(ByVal value As Controllers)
            m_Controllers = value
        End Set
    End Property


    End Class
