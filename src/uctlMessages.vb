''' <summary>
''' Panel for the eight text messages and the choice of the message shown. A message is 14
''' characters in seven registers, two characters per register: the first in the high byte, the
''' second in the low byte. So "Hallo" is 48 61 | 6C 6C | 6F 20 | 20 20 ... in registers 0 to 6.
''' </summary>
Public Class uctlMessages

    ''' <summary>
    ''' Loads one register word into the given control and always returns True. For a message box,
    ''' index is the register position 0 to 6 inside the message, and the word sets characters
    ''' 2 * index and 2 * index + 1 (a zero byte becomes a space; trailing spaces are dropped). For
    ''' cbShowMessage the word is the item index and index is not used.
    ''' </summary>
    Public Function WriteValueToCtrl(ByVal ctrl As Control, ByVal value As UInt16, ByVal index As Integer) As Boolean
        Select Case TypeName(ctrl)
            Case "TextBox"
                Dim chars() As Char = ctrl.Text.PadRight(14).ToCharArray()
                Dim hi As Integer = value \ 256
                Dim lo As Integer = value Mod 256
                chars(2 * index) = If(hi = 0, " "c, Chr(hi))
                chars(2 * index + 1) = If(lo = 0, " "c, Chr(lo))
                ctrl.Text = New String(chars).TrimEnd()

            Case "ComboBox"
                Dim cb As ComboBox = CType(ctrl, ComboBox)
                ' A word past the item list selects item 0 and shows a message box.
                If value >= cb.Items.Count Then
                    cb.SelectedIndex = 0
                    MsgBox("ComboBox Messages IN")
                Else
                    cb.SelectedIndex = value
                End If
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Reads register index (0 to 6) of a message box, padding the text with spaces to 14
    ''' characters, or the SelectedIndex of cbShowMessage (-1 with no selection).
    ''' </summary>
    Public Function ReadValueFromCtrl(ByVal ctrl As Control, ByVal index As Integer) As Integer
        Select Case TypeName(ctrl)
            Case "TextBox"
                Dim s As String = ctrl.Text.PadRight(14)
                Return Asc(s.Chars(2 * index)) * 256 + Asc(s.Chars(2 * index + 1))

            Case "ComboBox"
                Return CType(ctrl, ComboBox).SelectedIndex
        End Select
        Return 0
    End Function

    Public Sub DisableControls()
        tbMessage1.Enabled = False
        tbMessage2.Enabled = False
        tbMessage3.Enabled = False
        tbMessage4.Enabled = False
        tbMessage5.Enabled = False
        tbMessage6.Enabled = False
        tbMessage7.Enabled = False
        tbMessage8.Enabled = False
        cbShowMessage.Enabled = False
    End Sub

    Public Sub EnableControls()
        tbMessage1.Enabled = True
        tbMessage2.Enabled = True
        tbMessage3.Enabled = True
        tbMessage4.Enabled = True
        tbMessage5.Enabled = True
        tbMessage6.Enabled = True
        tbMessage7.Enabled = True
        tbMessage8.Enabled = True
        cbShowMessage.Enabled = True
    End Sub

End Class
