' Shows and edits a block of external-value settings that are exchanged as 16-bit words. The
' settings are a number in tenths, two selection lists, a three-character unit and a
' fourteen-character title, with each character held in its own text box. WriteValueToCtrl turns
' one word into a control's display, and ReadValueFromCtrl turns a control back into a word,
' choosing the conversion by the control's type name and then by its Name. InitControls loads
' defaults, CheckCharacter fills blank character boxes with spaces, and DisableControls and
' EnableControls lock and reopen editing, with titles 5 to 14 gated by the fw number. Change
' events set the public ValueChanged and ParamChanged flags, and nothing in the class sets them
' back to False.
Imports System.Windows.Forms

Public Class uctlExtValues
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Set to True only by nudBExtValIn's ValueChanged handler, which also fires for changes made
    ''' from code through WriteValueToCtrl.
    ''' </summary>
    Public ValueChanged As Boolean
    ''' <summary>
    ''' Set to True by the selection handlers of both combo boxes and by the TextChanged handlers of
    ''' the unit boxes and titles 1 to 4. InitControls, WriteValueToCtrl, CheckCharacter and the
    ''' click handlers raise those same events, so the flag can also turn True while values are
    ''' being loaded.
    ''' </summary>
    Public ParamChanged As Boolean


    Sub New()
        InitializeComponent()
        ' Narrows the designer's range to what a signed 16-bit count of tenths can hold, 3276.7
        ' down to -3276.8. Math.Min and Math.Max keep any tighter limit already set, and dividing
        ' by a Decimal keeps the tenth instead of rounding it away.
        nudBExtValIn.Maximum = Math.Min(nudBExtValIn.Maximum, Int16.MaxValue / 10D)
        nudBExtValIn.Minimum = Math.Max(nudBExtValIn.Minimum, Int16.MinValue / 10D)
    End Sub

    ''' <summary>
    ''' Gives every empty unit and title box a single space, so that a later ReadValueFromCtrl on a
    ''' box that WriteValueToCtrl emptied for a zero word sees a space, code 32.
    ''' </summary>
    Public Sub CheckCharacter()

        tbUnitChar3.SelectAll()
        If tbUnitChar1.TextLength = 0 Then tbUnitChar1.Text = " "
        If tbUnitChar2.TextLength = 0 Then tbUnitChar2.Text = " "
        If tbUnitChar3.TextLength = 0 Then tbUnitChar3.Text = " "

        If tbExtValueTitle1.TextLength = 0 Then tbExtValueTitle1.Text = " "
        If tbExtValueTitle2.TextLength = 0 Then tbExtValueTitle2.Text = " "
        If tbExtValueTitle3.TextLength = 0 Then tbExtValueTitle3.Text = " "
        If tbExtValueTitle4.TextLength = 0 Then tbExtValueTitle4.Text = " "
        If tbExtValueTitle5.TextLength = 0 Then tbExtValueTitle5.Text = " "
        If tbExtValueTitle6.TextLength = 0 Then tbExtValueTitle6.Text = " "
        If tbExtValueTitle7.TextLength = 0 Then tbExtValueTitle7.Text = " "
        If tbExtValueTitle8.TextLength = 0 Then tbExtValueTitle8.Text = " "
        If tbExtValueTitle9.TextLength = 0 Then tbExtValueTitle9.Text = " "
        If tbExtValueTitle10.TextLength = 0 Then tbExtValueTitle10.Text = " "
        If tbExtValueTitle11.TextLength = 0 Then tbExtValueTitle11.Text = " "
        If tbExtValueTitle12.TextLength = 0 Then tbExtValueTitle12.Text = " "
        If tbExtValueTitle13.TextLength = 0 Then tbExtValueTitle13.Text = " "
        If tbExtValueTitle14.TextLength = 0 Then tbExtValueTitle14.Text = " "

    End Sub

    ''' <summary>
    ''' Shows one 16-bit word in the given control: number boxes show tenths, character boxes show
    ''' one character, and combo boxes select an index. A listed type with an unlisted Name takes
    ''' that type's Case Else branch. The function returns True on every path that does not throw.
    ''' </summary>
    Public Function WriteValueToCtrl(ByVal ctrl As Control, ByVal value As UInt16) As Boolean


        ' TypeName gives the runtime class name, so only exact NumericUpDown, TextBox and ComboBox
        ' instances match a case; a control of a derived type matches none and is left unchanged.
        Dim ctrlType As String = TypeName(ctrl)

        Select Case ctrlType
            Case "NumericUpDown"
                Dim ctrlNumeric As NumericUpDown = CType(ctrl, NumericUpDown)
                Select Case ctrlNumeric.Name

                    Case "nudBExtValIn"
                        ' Unlike the branch below, this one is not clamped. The word goes through
                        ' Wandeln.ConvertUShortToShort and is divided by 10, mirroring how
                        ' ReadValueFromCtrl builds the word, and NumericUpDown throws
                        ' ArgumentOutOfRangeException for a result outside Minimum..Maximum.
                        ctrlNumeric.Value = Wandeln.ConvertUShortToShort(value) / 10

                    Case Else
                        ' Clamps instead of throwing: with Maximum 100, the word 1500 gives 150,
                        ' so the control shows 100. Because the word is unsigned, the Minimum
                        ' branch is reached only when Minimum is above zero; for example, Minimum
                        ' 5 and word 20 give 2, which is shown as 5.
                        If value / 10 > ctrlNumeric.Maximum Then
                            ctrlNumeric.Value = ctrlNumeric.Maximum

                        ElseIf value / 10 < ctrlNumeric.Minimum Then
                            ctrlNumeric.Value = ctrlNumeric.Minimum

                        Else
                            ctrlNumeric.Value = value / 10
                        End If

                End Select

            Case "TextBox"
                Dim ctrlTexBox As TextBox = CType(ctrl, TextBox)
                Select Case ctrl.Name
                    ' Each unit and title box holds one character per word: 0 empties the box, and
                    ' any other word goes through Chr, so 65 shows "A". The repeated cases below
                    ' all do exactly this.
                    Case "tbUnitChar1"
                        If value = 0 Then
                            ctrlTexBox.Text = ""
                        Else
                            ctrlTexBox.Text = Chr(value)
                        End If

                    Case "tbUnitChar2"
                        If value = 0 Then
                            ctrlTexBox.Text = ""
                        Else
                            ctrlTexBox.Text = Chr(value)
                        End If

                    Case "tbUnitChar3"
                        If value = 0 Then
                            ctrlTexBox.Text = ""
                        Else
                            ctrlTexBox.Text = Chr(value)
                        End If

                    Case "tbExtValueTitle1"
                        If value = 0 Then
                            ctrlTexBox.Text = ""
                        Else
                            ctrlTexBox.Text = Chr(value)
                        End If

                    Case "tbExtValueTitle2"
                        If value = 0 Then
                            ctrlTexBox.Text = ""
                        Else
                            ctrlTexBox.Text = Chr(value)
                        End If

                    Case "tbExtValueTitle3"
                        If value = 0 Then
                            ctrlTexBox.Text = ""
                        Else
                            ctrlTexBox.Text = Chr(value)
                        End If

                    Case "tbExtValueTitle4"
                        If value = 0 Then
                            ctrlTexBox.Text = ""
                        Else
                            ctrlTexBox.Text = Chr(value)
                        End If

                    Case "tbExtValueTitle5"
                        If value = 0 Then
                            ctrlTexBox.Text = ""
                        Else
                            ctrlTexBox.Text = Chr(value)
                        End If

                    Case "tbExtValueTitle6"
                        If value = 0 Then
                            ctrlTexBox.Text = ""
                        Else
                            ctrlTexBox.Text = Chr(value)
                        End If

                    Case "tbExtValueTitle7"
                        If value = 0 Then
                            ctrlTexBox.Text = ""
                        Else
                            ctrlTexBox.Text = Chr(value)
                        End If

                    Case "tbExtValueTitle8"
                        If value = 0 Then
                            ctrlTexBox.Text = ""
                        Else
                            ctrlTexBox.Text = Chr(value)
                        End If

                    Case "tbExtValueTitle9"
                        If value = 0 Then
                            ctrlTexBox.Text = ""
                        Else
                            ctrlTexBox.Text = Chr(value)
                        End If

                    Case "tbExtValueTitle10"
                        If value = 0 Then
                            ctrlTexBox.Text = ""
                        Else
                            ctrlTexBox.Text = Chr(value)
                        End If

                    Case "tbExtValueTitle11"
                        If value = 0 Then
                            ctrlTexBox.Text = ""
                        Else
                            ctrlTexBox.Text = Chr(value)
                        End If

                    Case "tbExtValueTitle12"
                        If value = 0 Then
                            ctrlTexBox.Text = ""
                        Else
                            ctrlTexBox.Text = Chr(value)
                        End If

                    Case "tbExtValueTitle13"
                        If value = 0 Then
                            ctrlTexBox.Text = ""
                        Else
                            ctrlTexBox.Text = Chr(value)
                        End If

                    Case "tbExtValueTitle14"
                        If value = 0 Then
                            ctrlTexBox.Text = ""
                        Else
                            ctrlTexBox.Text = Chr(value)
                        End If

                    Case Else
                        ' Any other text box shows the word as tenths after
                        ' Wandeln.ConvertUShortToShort, with the number turned into text by
                        ' implicit conversion. The reverse path in ReadValueFromCtrl is CUShort,
                        ' then times 10.
                        ctrlTexBox.Text = Wandeln.ConvertUShortToShort(value) / 10

                End Select

            Case "ComboBox"
                Dim ctrlComboBox As ComboBox = CType(ctrl, ComboBox)
                ' A word past the last item selects index 0 and shows a message box instead of
                ' throwing; for example, with three items, 3 selects index 0 and 2 selects the
                ' last item. Setting SelectedIndex raises SelectedIndexChanged, which sets
                ' ParamChanged for the two combo boxes handled here.
                If value >= ctrlComboBox.Items.Count Then
                    ctrlComboBox.SelectedIndex = 0
                    MsgBox("ComboBox ExternalValues IN")
                Else
                    ctrlComboBox.SelectedIndex = value
                End If


        End Select
        Return True
    End Function

    ''' <summary>
    ''' Builds the 16-bit word for one control, the reverse of WriteValueToCtrl, using the same
    ''' dispatch by type name and then Name. The result is returned as Integer, and any control type
    ''' other than the three handled gives 0.
    ''' </summary>
    Public Function ReadValueFromCtrl(ByVal ctrl As Control) As Integer

        Dim value As UInt16 = 0
        Dim ctrlType As String = TypeName(ctrl)

        Select Case ctrlType
            Case "NumericUpDown"
                Dim ctrlNumeric As NumericUpDown = CType(ctrl, NumericUpDown)
                Select Case ctrlNumeric.Name

                    Case "nudBExtValIn"
                        ' Value × 10 goes through Convert.ToInt16, which throws OverflowException
                        ' outside -32768..32767. So the constructor limits the control to -3276.8
                        ' to 3276.7; for example, -12.5 becomes -125 before
                        ' Wandeln.ConvertShortToUShort.
                        Return Wandeln.ConvertShortToUShort(Convert.ToInt16(ctrlNumeric.Value * 10D))

                    Case Else
                        ' Convert.ToUInt16 on a Decimal rounds half to even and throws
                        ' OverflowException outside 0..65535, so 12.3 gives 123 and a negative
                        ' value throws.
                        Return Convert.ToUInt16(ctrlNumeric.Value * 10D)

                End Select

            Case "TextBox"
                Dim ctrlTexBox As TextBox = CType(ctrl, TextBox)
                Select Case ctrl.Name
                    Case "tbUnitChar1"
                        ' An empty box is first given a space, which raises TextChanged, so the
                        ' box reads as 32. Asc uses only the first character, so "AB" would give
                        ' 65. The same steps repeat for every unit and title box below.
                        If ctrlTexBox.Text = "" Then ctrlTexBox.Text = " "
                        Return CUShort(Asc(ctrlTexBox.Text))

                    Case "tbUnitChar2"
                        If ctrlTexBox.Text = "" Then ctrlTexBox.Text = " "
                        Return CUShort(Asc(ctrlTexBox.Text))

                    Case "tbUnitChar3"
                        If ctrlTexBox.Text = "" Then ctrlTexBox.Text = " "
                        Return CUShort(Asc(ctrlTexBox.Text))

                    Case "tbExtValueTitle1"
                        If ctrlTexBox.Text = "" Then ctrlTexBox.Text = " "
                        Return CUShort(Asc(ctrlTexBox.Text))

                    Case "tbExtValueTitle2"
                        If ctrlTexBox.Text = "" Then ctrlTexBox.Text = " "
                        Return CUShort(Asc(ctrlTexBox.Text))

                    Case "tbExtValueTitle3"
                        If ctrlTexBox.Text = "" Then ctrlTexBox.Text = " "
                        Return CUShort(Asc(ctrlTexBox.Text))

                    Case "tbExtValueTitle4"
                        If ctrlTexBox.Text = "" Then ctrlTexBox.Text = " "
                        Return CUShort(Asc(ctrlTexBox.Text))

                    Case "tbExtValueTitle5"
                        If ctrlTexBox.Text = "" Then ctrlTexBox.Text = " "
                        Return CUShort(Asc(ctrlTexBox.Text))

                    Case "tbExtValueTitle6"
                        If ctrlTexBox.Text = "" Then ctrlTexBox.Text = " "
                        Return CUShort(Asc(ctrlTexBox.Text))

                    Case "tbExtValueTitle7"
                        If ctrlTexBox.Text = "" Then ctrlTexBox.Text = " "
                        Return CUShort(Asc(ctrlTexBox.Text))

                    Case "tbExtValueTitle8"
                        If ctrlTexBox.Text = "" Then ctrlTexBox.Text = " "
                        Return CUShort(Asc(ctrlTexBox.Text))

                    Case "tbExtValueTitle9"
                        If ctrlTexBox.Text = "" Then ctrlTexBox.Text = " "
                        Return CUShort(Asc(ctrlTexBox.Text))

                    Case "tbExtValueTitle10"
                        If ctrlTexBox.Text = "" Then ctrlTexBox.Text = " "
                        Return CUShort(Asc(ctrlTexBox.Text))

                    Case "tbExtValueTitle11"
                        If ctrlTexBox.Text = "" Then ctrlTexBox.Text = " "
                        Return CUShort(Asc(ctrlTexBox.Text))

                    Case "tbExtValueTitle12"
                        If ctrlTexBox.Text = "" Then ctrlTexBox.Text = " "
                        Return CUShort(Asc(ctrlTexBox.Text))

                    Case "tbExtValueTitle13"
                        If ctrlTexBox.Text = "" Then ctrlTexBox.Text = " "
                        Return CUShort(Asc(ctrlTexBox.Text))

                    Case "tbExtValueTitle14"
                        If ctrlTexBox.Text = "" Then ctrlTexBox.Text = " "
                        Return CUShort(Asc(ctrlTexBox.Text))

                    Case Else
                        ' CUShort parses the text and throws OverflowException for negatives.
                        ' Multiplying by 10 produces an Integer that is narrowed back to UInt16,
                        ' so "12" gives 120, while "7000" overflows because 70000 exceeds 65535.
                        value = CUShort(ctrlTexBox.Text)
                        value = value * 10
                        Return value

                End Select

            Case "ComboBox"
                Dim ctrlComboBox As ComboBox = CType(ctrl, ComboBox)
                ' With no item selected, SelectedIndex is -1, and CUShort of -1 throws
                ' OverflowException.
                Return CUShort(ctrlComboBox.SelectedIndex)

        End Select
        ' Reached only for control types other than the three handled above.
        Return 0
    End Function

    ''' <summary>
    ''' Locks every editable field at once. EnableControls never clears Enabled on titles 5 to 14,
    ''' so calling this first is what keeps them locked when the later fw check fails.
    ''' </summary>
    Public Sub DisableControls()
        cbResolution.Enabled = False
        cbShowDisplay.Enabled = False

        tbExtValueTitle1.Enabled = False
        tbExtValueTitle2.Enabled = False
        tbExtValueTitle3.Enabled = False
        tbExtValueTitle4.Enabled = False
        tbExtValueTitle5.Enabled = False
        tbExtValueTitle6.Enabled = False
        tbExtValueTitle7.Enabled = False
        tbExtValueTitle8.Enabled = False
        tbExtValueTitle9.Enabled = False
        tbExtValueTitle10.Enabled = False
        tbExtValueTitle11.Enabled = False
        tbExtValueTitle12.Enabled = False
        tbExtValueTitle13.Enabled = False
        tbExtValueTitle14.Enabled = False

        tbUnitChar1.Enabled = False
        tbUnitChar2.Enabled = False
        tbUnitChar3.Enabled = False

        nudBExtValIn.Enabled = False
    End Sub

    ''' <summary>
    ''' Reopens editing: titles 1 to 4 and the other fields are enabled unconditionally, while
    ''' titles 5 to 14 depend on fw.
    ''' </summary>
    Public Sub EnableControls(ByVal fw As Integer)

        cbResolution.Enabled = True
        cbShowDisplay.Enabled = True

        tbExtValueTitle1.Enabled = True
        tbExtValueTitle2.Enabled = True
        tbExtValueTitle3.Enabled = True
        tbExtValueTitle4.Enabled = True

        ' An fw of 6935 or more enables titles 5 to 14. With 6934 they keep whatever Enabled state
        ' they already had rather than being disabled.
        If fw >= 6935 Then
            tbExtValueTitle5.Enabled = True
            tbExtValueTitle6.Enabled = True
            tbExtValueTitle7.Enabled = True
            tbExtValueTitle8.Enabled = True
            tbExtValueTitle9.Enabled = True
            tbExtValueTitle10.Enabled = True
            tbExtValueTitle11.Enabled = True
            tbExtValueTitle12.Enabled = True
            tbExtValueTitle13.Enabled = True
            tbExtValueTitle14.Enabled = True
        End If

        tbUnitChar1.Enabled = True
        tbUnitChar2.Enabled = True
        tbUnitChar3.Enabled = True

        nudBExtValIn.Enabled = True
    End Sub

    ''' <summary>
    ''' Loads the default setup: the unit "ppm" and the title "External Value", spread one character
    ''' per box, with the space in box 9. Any assignment that changes a shown value raises its
    ''' change event, which sets ParamChanged for the handled controls.
    ''' </summary>
    Public Sub InitControls()

        ' Index 1 needs at least two items in cbResolution and index 0 needs at least one in
        ' cbShowDisplay, or ComboBox throws ArgumentOutOfRangeException.
        cbResolution.SelectedIndex = 1
        cbShowDisplay.SelectedIndex = 0

        tbUnitChar1.Text = "p"
        tbUnitChar2.Text = "p"
        tbUnitChar3.Text = "m"

        tbExtValueTitle1.Text = "E"
        tbExtValueTitle2.Text = "x"
        tbExtValueTitle3.Text = "t"
        tbExtValueTitle4.Text = "e"
        tbExtValueTitle5.Text = "r"
        tbExtValueTitle6.Text = "n"
        tbExtValueTitle7.Text = "a"
        tbExtValueTitle8.Text = "l"
        tbExtValueTitle9.Text = " "
        tbExtValueTitle10.Text = "V"
        tbExtValueTitle11.Text = "a"
        tbExtValueTitle12.Text = "l"
        tbExtValueTitle13.Text = "u"
        tbExtValueTitle14.Text = "e"


    End Sub

    ''' <summary>
    ''' Clicking a unit or title box replaces its text with a single space, which raises
    ''' TextChanged. Each click handler below works the same way.
    ''' </summary>
    Private Sub tbUnitChar1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbUnitChar1.Click
        tbUnitChar1.Text = " "
    End Sub
    Private Sub tbUnitChar2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbUnitChar2.Click
        tbUnitChar2.Text = " "
    End Sub
    Private Sub tbUnitChar3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbUnitChar3.Click
        tbUnitChar3.Text = " "
    End Sub
    Private Sub tbExtValueTitle1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle1.Click
        tbExtValueTitle1.Text = " "
    End Sub
    Private Sub tbExtValueTitle2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle2.Click
        tbExtValueTitle2.Text = " "
    End Sub
    Private Sub tbExtValueTitle3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle3.Click
        tbExtValueTitle3.Text = " "
    End Sub
    Private Sub tbExtValueTitle4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle4.Click
        tbExtValueTitle4.Text = " "
    End Sub
    Private Sub tbExtValueTitle5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle5.Click
        tbExtValueTitle5.Text = " "
    End Sub
    Private Sub tbExtValueTitle6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle6.Click
        tbExtValueTitle6.Text = " "
    End Sub
    Private Sub tbExtValueTitle7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle7.Click
        tbExtValueTitle7.Text = " "
    End Sub
    Private Sub tbExtValueTitle8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle8.Click
        tbExtValueTitle8.Text = " "
    End Sub
    Private Sub tbExtValueTitle9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle9.Click
        tbExtValueTitle9.Text = " "
    End Sub
    Private Sub tbExtValueTitle10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle10.Click
        tbExtValueTitle10.Text = " "
    End Sub
    Private Sub tbExtValueTitle11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle11.Click
        tbExtValueTitle11.Text = " "
    End Sub
    Private Sub tbExtValueTitle12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle12.Click
        tbExtValueTitle12.Text = " "
    End Sub
    Private Sub tbExtValueTitle13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle13.Click
        tbExtValueTitle13.Text = " "
    End Sub
    Private Sub tbExtValueTitle14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle14.Click
        tbExtValueTitle14.Text = " "
    End Sub
    Private Sub cbResolution_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbResolution.SelectedIndexChanged
        ParamChanged = True
    End Sub
    Private Sub cbShowDisplay_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbShowDisplay.SelectedIndexChanged
        ParamChanged = True
    End Sub
    ''' <summary>
    ''' The TextChanged handlers here cover the three unit boxes and titles 1 to 4, so edits in
    ''' those boxes are the text edits that set ParamChanged.
    ''' </summary>
    Private Sub tbUnitChar1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbUnitChar1.TextChanged
        ParamChanged = True
    End Sub
    Private Sub tbUnitChar2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbUnitChar2.TextChanged
        ParamChanged = True
    End Sub
    Private Sub tbUnitChar3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbUnitChar3.TextChanged
        ParamChanged = True
    End Sub
    Private Sub tbExtValueTitle1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle1.TextChanged
        ParamChanged = True
    End Sub
    Private Sub tbExtValueTitle2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle2.TextChanged
        ParamChanged = True
    End Sub
    Private Sub tbExtValueTitle3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle3.TextChanged
        ParamChanged = True
    End Sub
    Private Sub tbExtValueTitle4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExtValueTitle4.TextChanged
        ParamChanged = True
    End Sub
    ''' <summary>
    ''' NumericUpDown raises ValueChanged only when Value actually changes, so writing the same
    ''' number again leaves ValueChanged as it was.
    ''' </summary>
    Private Sub nudBExtValIn_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudBExtValIn.ValueChanged
        ValueChanged = True
    End Sub

    Private Sub pnlInputHeader_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlInputHeader.Paint

    End Sub

    Private Sub pnlConfigurationHeader_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlConfigurationHeader.Paint

    End Sub

    Private Sub pnlHeader_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlHeader.Paint

    End Sub
End Class
