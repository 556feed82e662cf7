' Stores strings by index through the default Item property; the constructors and ChangeSize
' allocate the array, so resizing also clears it.
Option Strict On
Option Explicit On 

Public Class UserTextField
    Private mStringArray(count) As String
    Private count As Integer

    Default Public Property Item(ByVal i As Integer) As String
        Get
            Return mStringArray(i)
        End Get
        Set(ByVal value As String)
            mStringArray(i) = value
        End Set
    End Property

    Public Sub ChangeSize(ByVal cnt As Integer)

        count = cnt
        ' Without Preserve the old strings are lost; indices run from 0 to cnt, so cnt 5 gives six
        ' slots.
        ReDim mStringArray(count)

    End Sub

    Public Sub New(ByVal cnt As Integer)

        count = cnt
        ReDim mStringArray(count)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

    End Sub

    Public Sub New()

        count = 20
        ReDim mStringArray(count)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

    End Sub


End Class
