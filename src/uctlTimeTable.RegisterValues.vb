' Holds the code behind a timetable control of fifteen entries. Each entry has seven weekday check
' boxes, an hour combo, a minute combo, an action combo and an up-down whose meaning depends on
' the chosen action. The action handler sets the up-down for entry 1 as a one-decimal setpoint, a
' 0 to 9 index or a hidden field, and ReadValueFromCtrl reads that DecimalPlaces setting to choose
' how to encode the value. WriteValueToCtrl and ReadValueFromCtrl move each entry control to and
' from a UInt16 word by control type. InitControls, DisableControls, EnableControls and
' RefreshElements act on all fifteen entries in bulk.
Partial Public Class uctlTimeTable
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Re-runs the action handlers for all fifteen entries while leaving every selected action, and
    ''' its value as far as the action's range allows, as it was.
    ''' </summary>
    Public Sub RefreshElements()
        ' Every action index is saved before anything changes, because the reset pass below
        ' overwrites all fifteen selections before any is restored.
        Dim CurIndex1 As Integer = cbAction1.SelectedIndex
        Dim CurIndex10, CurIndex11, CurIndex12, CurIndex13, CurIndex14, CurIndex15 As Integer

        Dim CurIndex2 As Integer = cbAction2.SelectedIndex
        Dim CurIndex3 As Integer = cbAction3.SelectedIndex
        Dim CurIndex4 As Integer = cbAction4.SelectedIndex
        Dim CurIndex5 As Integer = cbAction5.SelectedIndex
        Dim CurIndex6 As Integer = cbAction6.SelectedIndex
        Dim CurIndex7 As Integer = cbAction7.SelectedIndex
        Dim CurIndex8 As Integer = cbAction8.SelectedIndex
        Dim CurIndex9 As Integer = cbAction9.SelectedIndex
        CurIndex10 = cbAction10.SelectedIndex
        CurIndex11 = cbAction11.SelectedIndex
        CurIndex12 = cbAction12.SelectedIndex
        CurIndex13 = cbAction13.SelectedIndex
        CurIndex14 = cbAction14.SelectedIndex
        CurIndex15 = cbAction15.SelectedIndex
        Dim ActionValues() As NumericUpDown = {nudActionIndex1, nudActionIndex2, nudActionIndex3, nudActionIndex4, nudActionIndex5, nudActionIndex6, nudActionIndex7, nudActionIndex8, nudActionIndex9, nudActionIndex10, nudActionIndex11, nudActionIndex12, nudActionIndex13, nudActionIndex14, nudActionIndex15}
        ' The values are saved here, before the reset pass, because each change of Minimum or
        ' Maximum clamps an up-down's Value, so the reset pass would otherwise lose a setpoint
        ' such as 21.5.
        Dim CurValues() As Decimal = ActionValues.Select(Function(n) n.Value).ToArray()

        ' A ComboBox raises SelectedIndexChanged only when the index really changes, so moving
        ' each combo to 0 and back makes its handler run again for any entry not already at 0. An
        ' entry already at 0 gets no event in either pass. Each combo needs at least one item,
        ' because setting index 0 on an empty ComboBox throws.
        cbAction1.SelectedIndex = 0
        cbAction2.SelectedIndex = 0
        cbAction3.SelectedIndex = 0
        cbAction4.SelectedIndex = 0
        cbAction5.SelectedIndex = 0
        cbAction6.SelectedIndex = 0
        cbAction7.SelectedIndex = 0
        cbAction8.SelectedIndex = 0
        cbAction9.SelectedIndex = 0
        cbAction10.SelectedIndex = 0
        cbAction11.SelectedIndex = 0
        cbAction12.SelectedIndex = 0
        cbAction13.SelectedIndex = 0
        cbAction14.SelectedIndex = 0
        cbAction15.SelectedIndex = 0

        ' A saved index of -1 is restored as no selection; for entry 1 that reaches the handler's
        ' last branch, which hides the up-down.
        cbAction1.SelectedIndex = CurIndex1
        cbAction2.SelectedIndex = CurIndex2
        cbAction3.SelectedIndex = CurIndex3
        cbAction4.SelectedIndex = CurIndex4
        cbAction5.SelectedIndex = CurIndex5
        cbAction6.SelectedIndex = CurIndex6
        cbAction7.SelectedIndex = CurIndex7
        cbAction8.SelectedIndex = CurIndex8
        cbAction9.SelectedIndex = CurIndex9
        cbAction10.SelectedIndex = CurIndex10
        cbAction11.SelectedIndex = CurIndex11
        cbAction12.SelectedIndex = CurIndex12
        cbAction13.SelectedIndex = CurIndex13
        cbAction14.SelectedIndex = CurIndex14
        cbAction15.SelectedIndex = CurIndex15

        ' The up-downs were clamped to 0 to 9 above; their values go back within the restored range.
        For i As Integer = 0 To 14
            ' NumericUpDown throws if Value is set outside Minimum to Maximum, so each saved value
            ' is clamped into the range the restored action set. For example, a saved 12.5 under a
            ' restored range of 0 to 9 becomes 9, and a saved 3 under a setpoint range that
            ' includes 3 stays 3.
            ActionValues(i).Value = Math.Min(Math.Max(CurValues(i), ActionValues(i).Minimum), ActionValues(i).Maximum)
        Next
    End Sub

    ''' <summary>
    ''' Puts a 16-bit word into one entry control according to its control type and returns True on
    ''' every path, including for a type it ignores. A combo takes the word as an item index, an
    ''' up-down takes it as a plain number, and a check box takes it as a flag. The up-down gets the
    ''' whole number with no tenths scaling of the kind ReadValueFromCtrl applies to setpoints.
    ''' </summary>
    Public Function WriteValueToCtrl(ByVal ctrl As Control, ByVal value As UInt16) As Boolean
        Dim CtrlTypeName As String = Nothing

        CtrlTypeName = TypeName(ctrl)

        ' TypeName gives the exact runtime class name, so a class derived from ComboBox,
        ' NumericUpDown or CheckBox does not match these strings and falls to Case Else.
        Select Case CtrlTypeName
            Case "ComboBox"

                Dim ComboBoxCtrl As ComboBox = DirectCast(ctrl, ComboBox)

                ' An index past the last item selects item 0 instead. With 5 items, 4 selects the
                ' fifth item and 7 selects the first.
                If (value >= ComboBoxCtrl.Items.Count) Then
                    ComboBoxCtrl.SelectedIndex() = 0
                Else
                    ComboBoxCtrl.SelectedIndex() = value
                End If

                Exit Select
            Case "NumericUpDown"
                Dim NumUpDownCtrl As NumericUpDown = DirectCast(ctrl, NumericUpDown)

                ' Only 0 to 9 reach the control; 10 and above leave the up-down as it was. The
                ' assignment to value in the Else branch changes only the local copy, since the
                ' parameter is ByVal.
                If (value < 10) Then
                    NumUpDownCtrl.Value = value
                Else
                    value = 0
                End If

                Exit Select
            Case "CheckBox"
                Dim CheckBoxCtrl As CheckBox = DirectCast(ctrl, CheckBox)
                ' Any nonzero word checks the box and 0 clears it, so both 1 and 65535 read as
                ' checked.
                CheckBoxCtrl.Checked = CBool(value)

                Exit Select

            Case Else

        End Select

        ' The result is the same whatever was written or skipped, so callers cannot use it to
        ' detect an ignored control.
        Return True
    End Function

    ''' <summary>
    ''' Returns the 16-bit word for one entry control according to its control type, as the
    ''' counterpart of WriteValueToCtrl. Control types it does not handle give 0.
    ''' </summary>
    Public Function ReadValueFromCtrl(ByVal ctrl As Control) As UInt16
        Dim CtrlTypeName As String = Nothing
        Dim StrHelp As String
        StrHelp = Nothing

        CtrlTypeName = TypeName(ctrl)

        Select Case CtrlTypeName
            Case "ComboBox"
                Dim ComboBoxCtrl As ComboBox = DirectCast(ctrl, ComboBox)

                ' The combo needs a selection, because CUShort of a SelectedIndex of -1 throws an
                ' OverflowException instead of returning a word.
                Return CUShort(ComboBoxCtrl.SelectedIndex())
            Case "NumericUpDown"
                Dim NumUpDownCtrl As NumericUpDown = DirectCast(ctrl, NumericUpDown)

                ' A setpoint, shown with one decimal, reads as signed tenths: 21.5 as 215 and -0.5
                ' as 65531. An index reads as it is.
                If NumUpDownCtrl.DecimalPlaces = 1 Then Return Wandeln.ConvertShortToUShort(CShort(NumUpDownCtrl.Value * 10))
                ' Convert.ToUInt16 rounds a Decimal to the nearest whole number, with ties going
                ' to even, so 3.5 reads as 4 and 2.5 as 2. A negative value throws an
                ' OverflowException, which an index range of 0 to 9 does not allow.
                Return Convert.ToUInt16(NumUpDownCtrl.Value)
            Case "CheckBox"
                Dim CheckBoxCtrl As CheckBox = DirectCast(ctrl, CheckBox)

                ' In Visual Basic, True converts to all bits set in an unsigned type, so a checked
                ' box reads as 65535 and a cleared one as 0. WriteValueToCtrl turns 65535 back
                ' into checked, so the pair round-trips.
                Return CUShort(CheckBoxCtrl.Checked)

            Case Else

        End Select

        ' Reached only for control types the Select does not handle; every handled case returns
        ' from inside its branch.
        Return 0
    End Function

    ''' <summary>
    ''' Locks the whole timetable against editing by disabling all 105 weekday check boxes (seven
    ''' for each of the fifteen entries) and then the four input controls of each entry. Values and
    ''' visibility are left untouched.
    ''' </summary>
    Public Sub DisableControls()

        chkbMonday1.Enabled = False
        chkbTuesday1.Enabled = False
        chkbWednesday1.Enabled = False
        chkbThursday1.Enabled = False
        chkbFriday1.Enabled = False
        chkbSatureday1.Enabled = False
        chkbSunday1.Enabled = False
        chkbMonday2.Enabled = False
        chkbTuesday2.Enabled = False
        chkbWednesday2.Enabled = False
        chkbThursday2.Enabled = False
        chkbFriday2.Enabled = False
        chkbSatureday2.Enabled = False
        chkbSunday2.Enabled = False
        chkbMonday3.Enabled = False
        chkbTuesday3.Enabled = False
        chkbWednesday3.Enabled = False
        chkbThursday3.Enabled = False
        chkbFriday3.Enabled = False
        chkbSatureday3.Enabled = False
        chkbSunday3.Enabled = False
        chkbMonday4.Enabled = False
        chkbTuesday4.Enabled = False
        chkbWednesday4.Enabled = False
        chkbThursday4.Enabled = False
        chkbFriday4.Enabled = False
        chkbSatureday4.Enabled = False
        chkbSunday4.Enabled = False
        chkbMonday5.Enabled = False
        chkbTuesday5.Enabled = False
        chkbWednesday5.Enabled = False
        chkbThursday5.Enabled = False
        chkbFriday5.Enabled = False
        chkbSatureday5.Enabled = False
        chkbSunday5.Enabled = False
        chkbMonday6.Enabled = False
        chkbTuesday6.Enabled = False
        chkbWednesday6.Enabled = False
        chkbThursday6.Enabled = False
        chkbFriday6.Enabled = False
        chkbSatureday6.Enabled = False
        chkbSunday6.Enabled = False
        chkbMonday7.Enabled = False
        chkbTuesday7.Enabled = False
        chkbWednesday7.Enabled = False
        chkbThursday7.Enabled = False
        chkbFriday7.Enabled = False
        chkbSatureday7.Enabled = False
        chkbSunday7.Enabled = False
        chkbMonday8.Enabled = False
        chkbTuesday8.Enabled = False
        chkbWednesday8.Enabled = False
        chkbThursday8.Enabled = False
        chkbFriday8.Enabled = False
        chkbSatureday8.Enabled = False
        chkbSunday8.Enabled = False
        chkbMonday9.Enabled = False
        chkbTuesday9.Enabled = False
        chkbWednesday9.Enabled = False
        chkbThursday9.Enabled = False
        chkbFriday9.Enabled = False
        chkbSatureday9.Enabled = False
        chkbSunday9.Enabled = False
        chkbMonday10.Enabled = False
        chkbTuesday10.Enabled = False
        chkbWednesday10.Enabled = False
        chkbThursday10.Enabled = False
        chkbFriday10.Enabled = False
        chkbSatureday10.Enabled = False
        chkbSunday10.Enabled = False
        chkbMonday11.Enabled = False
        chkbTuesday11.Enabled = False
        chkbWednesday11.Enabled = False
        chkbThursday11.Enabled = False
        chkbFriday11.Enabled = False
        chkbSatureday11.Enabled = False
        chkbSunday11.Enabled = False
        chkbMonday12.Enabled = False
        chkbTuesday12.Enabled = False
        chkbWednesday12.Enabled = False
        chkbThursday12.Enabled = False
        chkbFriday12.Enabled = False
        chkbSatureday12.Enabled = False
        chkbSunday12.Enabled = False
        chkbMonday13.Enabled = False
        chkbTuesday13.Enabled = False
        chkbWednesday13.Enabled = False
        chkbThursday13.Enabled = False
        chkbFriday13.Enabled = False
        chkbSatureday13.Enabled = False
        chkbSunday13.Enabled = False
        chkbMonday14.Enabled = False
        chkbTuesday14.Enabled = False
        chkbWednesday14.Enabled = False
        chkbThursday14.Enabled = False
        chkbFriday14.Enabled = False
        chkbSatureday14.Enabled = False
        chkbSunday14.Enabled = False
        chkbMonday15.Enabled = False
        chkbTuesday15.Enabled = False
        chkbWednesday15.Enabled = False
        chkbThursday15.Enabled = False
        chkbFriday15.Enabled = False
        chkbSatureday15.Enabled = False
        chkbSunday15.Enabled = False

        ' Each entry's hour, minute, action and up-down controls are handled as a group, in the
        ' same order as in EnableControls and InitControls.
        cbHours1.Enabled = False
        cbMinutes1.Enabled = False
        cbAction1.Enabled = False
        nudActionIndex1.Enabled = False

        cbHours2.Enabled = False
        cbMinutes2.Enabled = False
        cbAction2.Enabled = False
        nudActionIndex2.Enabled = False

        cbHours3.Enabled = False
        cbMinutes3.Enabled = False
        cbAction3.Enabled = False
        nudActionIndex3.Enabled = False

        cbHours4.Enabled = False
        cbMinutes4.Enabled = False
        cbAction4.Enabled = False
        nudActionIndex4.Enabled = False

        cbHours5.Enabled = False
        cbMinutes5.Enabled = False
        cbAction5.Enabled = False
        nudActionIndex5.Enabled = False

        cbHours6.Enabled = False
        cbMinutes6.Enabled = False
        cbAction6.Enabled = False
        nudActionIndex6.Enabled = False

        cbHours7.Enabled = False
        cbMinutes7.Enabled = False
        cbAction7.Enabled = False
        nudActionIndex7.Enabled = False

        cbHours8.Enabled = False
        cbMinutes8.Enabled = False
        cbAction8.Enabled = False
        nudActionIndex8.Enabled = False

        cbHours9.Enabled = False
        cbMinutes9.Enabled = False
        cbAction9.Enabled = False
        nudActionIndex9.Enabled = False

        cbHours10.Enabled = False
        cbMinutes10.Enabled = False
        cbAction10.Enabled = False
        nudActionIndex10.Enabled = False

        cbHours11.Enabled = False
        cbMinutes11.Enabled = False
        cbAction11.Enabled = False
        nudActionIndex11.Enabled = False

        cbHours12.Enabled = False
        cbMinutes12.Enabled = False
        cbAction12.Enabled = False
        nudActionIndex12.Enabled = False

        cbHours13.Enabled = False
        cbMinutes13.Enabled = False
        cbAction13.Enabled = False
        nudActionIndex13.Enabled = False

        cbHours14.Enabled = False
        cbMinutes14.Enabled = False
        cbAction14.Enabled = False
        nudActionIndex14.Enabled = False

        cbHours15.Enabled = False
        cbMinutes15.Enabled = False
        cbAction15.Enabled = False
        nudActionIndex15.Enabled = False
    End Sub

    ''' <summary>
    ''' Undoes DisableControls control for control. Only Enabled changes, so an up-down that its
    ''' action handler hid stays hidden after enabling.
    ''' </summary>
    Public Sub EnableControls()
        chkbMonday1.Enabled = True
        chkbTuesday1.Enabled = True
        chkbWednesday1.Enabled = True
        chkbThursday1.Enabled = True
        chkbFriday1.Enabled = True
        chkbSatureday1.Enabled = True
        chkbSunday1.Enabled = True
        chkbMonday2.Enabled = True
        chkbTuesday2.Enabled = True
        chkbWednesday2.Enabled = True
        chkbThursday2.Enabled = True
        chkbFriday2.Enabled = True
        chkbSatureday2.Enabled = True
        chkbSunday2.Enabled = True
        chkbMonday3.Enabled = True
        chkbTuesday3.Enabled = True
        chkbWednesday3.Enabled = True
        chkbThursday3.Enabled = True
        chkbFriday3.Enabled = True
        chkbSatureday3.Enabled = True
        chkbSunday3.Enabled = True
        chkbMonday4.Enabled = True
        chkbTuesday4.Enabled = True
        chkbWednesday4.Enabled = True
        chkbThursday4.Enabled = True
        chkbFriday4.Enabled = True
        chkbSatureday4.Enabled = True
        chkbSunday4.Enabled = True
        chkbMonday5.Enabled = True
        chkbTuesday5.Enabled = True
        chkbWednesday5.Enabled = True
        chkbThursday5.Enabled = True
        chkbFriday5.Enabled = True
        chkbSatureday5.Enabled = True
        chkbSunday5.Enabled = True
        chkbMonday6.Enabled = True
        chkbTuesday6.Enabled = True
        chkbWednesday6.Enabled = True
        chkbThursday6.Enabled = True
        chkbFriday6.Enabled = True
        chkbSatureday6.Enabled = True
        chkbSunday6.Enabled = True
        chkbMonday7.Enabled = True
        chkbTuesday7.Enabled = True
        chkbWednesday7.Enabled = True
        chkbThursday7.Enabled = True
        chkbFriday7.Enabled = True
        chkbSatureday7.Enabled = True
        chkbSunday7.Enabled = True
        chkbMonday8.Enabled = True
        chkbTuesday8.Enabled = True
        chkbWednesday8.Enabled = True
        chkbThursday8.Enabled = True
        chkbFriday8.Enabled = True
        chkbSatureday8.Enabled = True
        chkbSunday8.Enabled = True
        chkbMonday9.Enabled = True
        chkbTuesday9.Enabled = True
        chkbWednesday9.Enabled = True
        chkbThursday9.Enabled = True
        chkbFriday9.Enabled = True
        chkbSatureday9.Enabled = True
        chkbSunday9.Enabled = True
        chkbMonday10.Enabled = True
        chkbTuesday10.Enabled = True
        chkbWednesday10.Enabled = True
        chkbThursday10.Enabled = True
        chkbFriday10.Enabled = True
        chkbSatureday10.Enabled = True
        chkbSunday10.Enabled = True
        chkbMonday11.Enabled = True
        chkbTuesday11.Enabled = True
        chkbWednesday11.Enabled = True
        chkbThursday11.Enabled = True
        chkbFriday11.Enabled = True
        chkbSatureday11.Enabled = True
        chkbSunday11.Enabled = True
        chkbMonday12.Enabled = True
        chkbTuesday12.Enabled = True
        chkbWednesday12.Enabled = True
        chkbThursday12.Enabled = True
        chkbFriday12.Enabled = True
        chkbSatureday12.Enabled = True
        chkbSunday12.Enabled = True
        chkbMonday13.Enabled = True
        chkbTuesday13.Enabled = True
        chkbWednesday13.Enabled = True
        chkbThursday13.Enabled = True
        chkbFriday13.Enabled = True
        chkbSatureday13.Enabled = True
        chkbSunday13.Enabled = True
        chkbMonday14.Enabled = True
        chkbTuesday14.Enabled = True
        chkbWednesday14.Enabled = True
        chkbThursday14.Enabled = True
        chkbFriday14.Enabled = True
        chkbSatureday14.Enabled = True
        chkbSunday14.Enabled = True
        chkbMonday15.Enabled = True
        chkbTuesday15.Enabled = True
        chkbWednesday15.Enabled = True
        chkbThursday15.Enabled = True
        chkbFriday15.Enabled = True
        chkbSatureday15.Enabled = True
        chkbSunday15.Enabled = True

        ' The action combos are enabled along with the rest, so the user can change an action
        ' again, which reruns its handler.
        cbHours1.Enabled = True
        cbMinutes1.Enabled = True
        cbAction1.Enabled = True
        nudActionIndex1.Enabled = True

        cbHours2.Enabled = True
        cbMinutes2.Enabled = True
        cbAction2.Enabled = True
        nudActionIndex2.Enabled = True

        cbHours3.Enabled = True
        cbMinutes3.Enabled = True
        cbAction3.Enabled = True
        nudActionIndex3.Enabled = True

        cbHours4.Enabled = True
        cbMinutes4.Enabled = True
        cbAction4.Enabled = True
        nudActionIndex4.Enabled = True

        cbHours5.Enabled = True
        cbMinutes5.Enabled = True
        cbAction5.Enabled = True
        nudActionIndex5.Enabled = True

        cbHours6.Enabled = True
        cbMinutes6.Enabled = True
        cbAction6.Enabled = True
        nudActionIndex6.Enabled = True

        cbHours7.Enabled = True
        cbMinutes7.Enabled = True
        cbAction7.Enabled = True
        nudActionIndex7.Enabled = True

        cbHours8.Enabled = True
        cbMinutes8.Enabled = True
        cbAction8.Enabled = True
        nudActionIndex8.Enabled = True

        cbHours9.Enabled = True
        cbMinutes9.Enabled = True
        cbAction9.Enabled = True
        nudActionIndex9.Enabled = True

        cbHours10.Enabled = True
        cbMinutes10.Enabled = True
        cbAction10.Enabled = True
        nudActionIndex10.Enabled = True

        cbHours11.Enabled = True
        cbMinutes11.Enabled = True
        cbAction11.Enabled = True
        nudActionIndex11.Enabled = True

        cbHours12.Enabled = True
        cbMinutes12.Enabled = True
        cbAction12.Enabled = True
        nudActionIndex12.Enabled = True

        cbHours13.Enabled = True
        cbMinutes13.Enabled = True
        cbAction13.Enabled = True
        nudActionIndex13.Enabled = True

        cbHours14.Enabled = True
        cbMinutes14.Enabled = True
        cbAction14.Enabled = True
        nudActionIndex14.Enabled = True

        cbHours15.Enabled = True
        cbMinutes15.Enabled = True
        cbAction15.Enabled = True
        nudActionIndex15.Enabled = True
    End Sub

    ''' <summary>
    ''' Resets all fifteen entries to the first hour, the first minute, action 0 and an up-down
    ''' value of 0. The weekday check boxes keep whatever state they had.
    ''' </summary>
    Public Sub InitControls()

        cbHours1.SelectedIndex = 0
        cbMinutes1.SelectedIndex = 0
        ' The action is reset before the up-down value, so for entry 1 the handler has already
        ' restored the 0 to 9 range by the time 0 is written. If entry 1 was already at action 0,
        ' no event fires and the existing range stays in place.
        cbAction1.SelectedIndex = 0
        nudActionIndex1.Value = 0

        cbHours2.SelectedIndex = 0
        cbMinutes2.SelectedIndex = 0
        cbAction2.SelectedIndex = 0
        nudActionIndex2.Value = 0

        cbHours3.SelectedIndex = 0
        cbMinutes3.SelectedIndex = 0
        cbAction3.SelectedIndex = 0
        nudActionIndex3.Value = 0

        cbHours4.SelectedIndex = 0
        cbMinutes4.SelectedIndex = 0
        cbAction4.SelectedIndex = 0
        nudActionIndex4.Value = 0

        cbHours5.SelectedIndex = 0
        cbMinutes5.SelectedIndex = 0
        cbAction5.SelectedIndex = 0
        nudActionIndex5.Value = 0

        cbHours6.SelectedIndex = 0
        cbMinutes6.SelectedIndex = 0
        cbAction6.SelectedIndex = 0
        nudActionIndex6.Value = 0

        cbHours7.SelectedIndex = 0
        cbMinutes7.SelectedIndex = 0
        cbAction7.SelectedIndex = 0
        nudActionIndex7.Value = 0

        cbHours8.SelectedIndex = 0
        cbMinutes8.SelectedIndex = 0
        cbAction8.SelectedIndex = 0
        nudActionIndex8.Value = 0

        cbHours9.SelectedIndex = 0
        cbMinutes9.SelectedIndex = 0
        cbAction9.SelectedIndex = 0
        nudActionIndex9.Value = 0

        cbHours10.SelectedIndex = 0
        cbMinutes10.SelectedIndex = 0
        cbAction10.SelectedIndex = 0
        nudActionIndex10.Value = 0

        cbHours11.SelectedIndex = 0
        cbMinutes11.SelectedIndex = 0
        cbAction11.SelectedIndex = 0
        nudActionIndex11.Value = 0

        cbHours12.SelectedIndex = 0
        cbMinutes12.SelectedIndex = 0
        cbAction12.SelectedIndex = 0
        nudActionIndex12.Value = 0

        cbHours13.SelectedIndex = 0
        cbMinutes13.SelectedIndex = 0
        cbAction13.SelectedIndex = 0
        nudActionIndex13.Value = 0

        cbHours14.SelectedIndex = 0
        cbMinutes14.SelectedIndex = 0
        cbAction14.SelectedIndex = 0
        nudActionIndex14.Value = 0

        cbHours15.SelectedIndex = 0
        cbMinutes15.SelectedIndex = 0
        cbAction15.SelectedIndex = 0
        nudActionIndex15.Value = 0
    End Sub

    ''' <summary>
    ''' Sets entry 1's up-down to match the action just chosen: visibility, step, decimals and
    ''' range. The order of branches decides which ranges apply, and because changing Minimum or
    ''' Maximum clamps Value, switching actions can change the stored number as well.
    ''' </summary>
    Private Sub cbAction1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAction1.SelectedIndexChanged
        ' Actions 1 to 6 are setpoints, each with its own limits, a 0.1 step and one decimal. That
        ' one decimal is the flag ReadValueFromCtrl tests to encode the value in tenths. Each
        ' lower limit is the negated MIN constant, so a constant of 5 gives a minimum of -5.
        If cbAction1.SelectedIndex = 1 Then
            nudActionIndex1.Visible = True
            nudActionIndex1.Increment = 0.1
            nudActionIndex1.DecimalPlaces = 1
            ' Minimum is set before Maximum. If the new Minimum is above the old Maximum,
            ' NumericUpDown raises Maximum to match until the next line sets it, and Value is
            ' clamped at each step.
            nudActionIndex1.Minimum = -1 * SetPoint1MIN
            nudActionIndex1.Maximum = SetPoint1MAX
        ElseIf cbAction1.SelectedIndex = 2 Then
            nudActionIndex1.Visible = True
            nudActionIndex1.Increment = 0.1
            nudActionIndex1.DecimalPlaces = 1
            nudActionIndex1.Minimum = -1 * SetPoint2MIN
            nudActionIndex1.Maximum = SetPoint2MAX
        ElseIf cbAction1.SelectedIndex = 3 Then
            nudActionIndex1.Visible = True
            nudActionIndex1.Increment = 0.1
            nudActionIndex1.DecimalPlaces = 1
            nudActionIndex1.Minimum = -1 * SetPoint3MIN
            nudActionIndex1.Maximum = SetPoint3MAX
        ElseIf cbAction1.SelectedIndex = 4 Then
            nudActionIndex1.Visible = True
            nudActionIndex1.Increment = 0.1
            nudActionIndex1.DecimalPlaces = 1
            nudActionIndex1.Minimum = -1 * SetPoint4MIN
            nudActionIndex1.Maximum = SetPoint4MAX
        ElseIf cbAction1.SelectedIndex = 5 Then
            nudActionIndex1.Visible = True
            nudActionIndex1.Increment = 0.1
            nudActionIndex1.DecimalPlaces = 1
            nudActionIndex1.Minimum = -1 * SetPoint5MIN
            nudActionIndex1.Maximum = SetPoint5MAX
        ElseIf cbAction1.SelectedIndex = 6 Then
            nudActionIndex1.Visible = True
            nudActionIndex1.Increment = 0.1
            nudActionIndex1.DecimalPlaces = 1
            nudActionIndex1.Minimum = -1 * SetPoint6MIN
            nudActionIndex1.Maximum = SetPoint6MAX
        ElseIf (cbAction1.SelectedIndex >= 27) And (cbAction1.SelectedIndex < 49) Then
            nudActionIndex1.Visible = True
            nudActionIndex1.Increment = 1
            nudActionIndex1.DecimalPlaces = 0
            nudActionIndex1.Minimum = 0
            nudActionIndex1.Maximum = 9
        Else
            nudActionIndex1.Visible = False
            nudActionIndex1.Increment = 1
            nudActionIndex1.DecimalPlaces = 0
            nudActionIndex1.Minimum = 0
            nudActionIndex1.Maximum = 9
        End If
    End Sub

End Class
