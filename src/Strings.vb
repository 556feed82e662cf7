' Holds translatable text entries, each a StringResource with a key, current text and original
' text, gathered in Strings, which looks entries up by their Key. Text can mark line breaks with
' ¶, and the Formatted methods expand them on request. Lookups through the indexer do not throw:
' an unknown key yields a placeholder entry instead.
Option Explicit On
Option Strict On
Imports System.Collections.ObjectModel
#Region " Class StringResource "
Public Class StringResource

#Region " Private Declartions "

    Private mstrKey As String
    Private mstrText As String
    Private mstrOrgText As String

#End Region

#Region " Public Properties "

    Public Property Key() As String
        Get
            Return Me.mstrKey
        End Get
        Set(ByVal Value As String)
            Me.mstrKey = Value
        End Set
    End Property

    Public Property Text() As String
        Get
            Return Me.mstrText
        End Get
        Set(ByVal Value As String)
            Me.mstrText = Value
        End Set
    End Property

    Public Property OrgText() As String
        Get
            Return Me.mstrOrgText
        End Get
        Set(ByVal Value As String)
            Me.mstrOrgText = Value
        End Set
    End Property

#End Region

#Region " Public Functions "

    ''' <summary>
    ''' Example: "One¶Two" becomes "One" &amp; vbCr &amp; "Two". FormattedControlText puts vbCrLf
    ''' there instead.
    ''' </summary>
    Public Function FormattedText() As String
        Return Replace(Me.mstrText, "¶", vbCr)
    End Function

    Public Function FormattedControlText() As String
        Return Replace(Me.mstrText, "¶", vbCrLf)
    End Function

    Public Overrides Function ToString() As String
        Return Me.mstrKey & ": " & Me.mstrText
    End Function

#End Region

#Region " Constructors "

    Public Sub New(ByVal Key As String, ByVal Text As String, ByVal OrgText As String)
        Me.mstrKey = Key
        Me.mstrText = Text
        Me.mstrOrgText = OrgText
    End Sub

    ''' <summary>
    ''' OrgText stays Nothing with this constructor.
    ''' </summary>
    Public Sub New(ByVal Key As String, ByVal Text As String)
        Me.mstrKey = Key
        Me.mstrText = Text
    End Sub

    Public Sub New()
    End Sub

#End Region

End Class
#End Region

#Region " Class Strings "
<Serializable()> Public Class Strings
    Inherits KeyedCollection(Of String, StringResource)

#Region " Public Properties "

    Default Public Overloads Property Item(ByVal key As String) As StringResource
        Get
            Dim objString As StringResource
            Try
                ' Dictionary is Nothing while the collection is empty, and a missing key throws
                ' KeyNotFoundException, so both cases land in the Catch. The fallback entry has
                ' the key "ERROR" and the text "LANGUAGE ERROR: " plus the requested key, and it
                ' is not added to the collection.
                objString = Me.Dictionary(key)
            Catch exc As Exception
                objString = New StringResource("ERROR", "LANGUAGE ERROR: " & key, "LANGUAGE ERROR: " & key)
            End Try
            Return objString
        End Get
        Set(ByVal value As StringResource)
            ' An existing entry is replaced at its own index, which keeps the order. Otherwise the
            ' value is appended under its own Key, not under the key argument.
            If Me.Contains(key) Then
                Me.SetItem(Me.IndexOf(MyBase.Item(key)), value)
            Else
                Me.Add(value)
            End If
        End Set
    End Property

#End Region

#Region " Public Functions "

    ''' <summary>
    ''' Add throws ArgumentException if an entry with this key already exists.
    ''' </summary>
    Public Sub AddItem(ByVal key As String, ByVal text As String)
        Dim objString As New StringResource(key, text)
        Me.Add(objString)
    End Sub

#End Region

#Region " Abtract Class Overrides "

    ''' <summary>
    ''' KeyedCollection indexes each added item by this value, so Key must be set before the item is
    ''' added.
    ''' </summary>
    Protected Overrides Function GetKeyForItem(ByVal item As StringResource) As String
        Return item.Key
    End Function

#End Region

#Region " Constructors "
#End Region

End Class
#End Region
