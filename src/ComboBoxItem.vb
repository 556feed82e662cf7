''' <summary>
''' Pairs display text with an Integer value; until set they are Nothing and 0, so the item shows as
''' blank text.
''' </summary>
Public Class ComboBoxItem

    Private mstrText As String

    Private mintValue As Integer

    Public Property Text() As String
        Get
            Return mstrText
        End Get
        Set(ByVal value As String)
            mstrText = value
        End Set
    End Property


    Public Property Value() As Integer
        Get
            Return mintValue
        End Get
        Set(ByVal value As Integer)
            mintValue = value
        End Set
    End Property


    'Dit moet, want dit bepaalt de tekst dat in de combobox staat
    Public Overrides Function ToString() As String
        Return mstrText
    End Function

End Class
