' Each handler keeps one action row (12 to 15) usable: when the user picks an action in the row's
' combo box, the numeric up-down beside it is shown or hidden and given the step, precision and
' range that action needs. Indices 1 to 6 take their range from the class-level SetPoint1MIN/MAX
' through SetPoint6MIN/MAX values. Indices 27 to 48 allow a whole number from 0 to 9, and every
' other index hides the up-down. Each handler touches only its own row's up-down, so rows can
' change in any order. Adding a row means copying a handler and renaming every control in it.
Option Strict On
Option Explicit On
Partial Public Class uctlTimeTable
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Runs whenever the row 12 combo box selection changes, including when code sets
    ''' SelectedIndex, so loading saved rows also reconfigures the up-down.
    ''' </summary>
    Private Sub cbAction12_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbAction12.SelectedIndexChanged
        'Adapt the incremend of the nud on the selected Action (set point)

        If cbAction12.SelectedIndex = 1 Then
            nudActionIndex12.Visible = True
            ' A step of 0.1 pairs with one decimal place so each arrow click moves the shown value
            ' by exactly one displayed digit.
            nudActionIndex12.Increment = 0.1D
            nudActionIndex12.DecimalPlaces = 1
            ' The stored minimum is negated, so the lower limit is minus SetPoint1MIN; for
            ' example, SetPoint1MIN = 10 and SetPoint1MAX = 40 give a range of -10 to 40.
            nudActionIndex12.Minimum = CDec(-1 * SetPoint1MIN)
            ' The NumericUpDown clamps its current Value into the new Minimum..Maximum, so a value
            ' typed for another action can change when the action changes.
            nudActionIndex12.Maximum = CDec(SetPoint1MAX)
        ElseIf cbAction12.SelectedIndex = 2 Then
            nudActionIndex12.Visible = True
            nudActionIndex12.Increment = 0.1D
            nudActionIndex12.DecimalPlaces = 1
            ' Each of indices 1 to 6 reads its own MIN/MAX pair; the pairs are not shared, so each
            ' set point can have a different range.
            nudActionIndex12.Minimum = CDec(-1 * SetPoint2MIN)
            nudActionIndex12.Maximum = CDec(SetPoint2MAX)
        ElseIf cbAction12.SelectedIndex = 3 Then
            nudActionIndex12.Visible = True
            nudActionIndex12.Increment = 0.1D
            nudActionIndex12.DecimalPlaces = 1
            nudActionIndex12.Minimum = CDec(-1 * SetPoint3MIN)
            nudActionIndex12.Maximum = CDec(SetPoint3MAX)
        ElseIf cbAction12.SelectedIndex = 4 Then
            nudActionIndex12.Visible = True
            nudActionIndex12.Increment = 0.1D
            nudActionIndex12.DecimalPlaces = 1
            nudActionIndex12.Minimum = CDec(-1 * SetPoint4MIN)
            nudActionIndex12.Maximum = CDec(SetPoint4MAX)
        ElseIf cbAction12.SelectedIndex = 5 Then
            nudActionIndex12.Visible = True
            nudActionIndex12.Increment = 0.1D
            nudActionIndex12.DecimalPlaces = 1
            nudActionIndex12.Minimum = CDec(-1 * SetPoint5MIN)
            nudActionIndex12.Maximum = CDec(SetPoint5MAX)
        ElseIf cbAction12.SelectedIndex = 6 Then
            nudActionIndex12.Visible = True
            nudActionIndex12.Increment = 0.1D
            nudActionIndex12.DecimalPlaces = 1
            nudActionIndex12.Minimum = CDec(-1 * SetPoint6MIN)
            nudActionIndex12.Maximum = CDec(SetPoint6MAX)
        ElseIf cbAction12.SelectedIndex >= 27 And cbAction12.SelectedIndex < 49 Then
            'Do not allow negative numbers, max=9
            nudActionIndex12.Visible = True
            ' This branch covers indices 27 through 48 inclusive (22 entries). A value such as 4.5
            ' left from a set point action is pulled into 0..9 by the range below, though the
            ' control does not round it to a whole number.
            nudActionIndex12.Increment = 1
            nudActionIndex12.DecimalPlaces = 0
            ' Minimum is set before Maximum; with a prior range of -10 to 40 and Value -3.5,
            ' setting Minimum to 0 lifts Value to 0, then Maximum 9 caps it.
            nudActionIndex12.Minimum = 0
            nudActionIndex12.Maximum = 9
        Else
            'Hide the nud and do not allow negative numbers, max=9
            nudActionIndex12.Visible = False
            ' Reached for index 0, 7 to 26, 49 and above, and -1 when the selection is cleared.
            ' The range is still reset so the hidden control never holds a negative or fractional
            ' value.
            nudActionIndex12.Increment = 1
            nudActionIndex12.DecimalPlaces = 0
            nudActionIndex12.Minimum = 0
            nudActionIndex12.Maximum = 9
        End If
    End Sub

    ''' <summary>
    ''' Same mapping as row 12, applied to nudActionIndex13; a change in one handler's index ranges
    ''' has to be repeated in all four to keep the rows alike.
    ''' </summary>
    Private Sub cbAction13_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbAction13.SelectedIndexChanged
        'Adapt the incremend of the nud on the selected Action (set point)

        If cbAction13.SelectedIndex = 1 Then
            nudActionIndex13.Visible = True
            nudActionIndex13.Increment = 0.1D
            nudActionIndex13.DecimalPlaces = 1
            ' For index 1, a SetPoint1MIN of 0 makes the minimum 0, so negative entries are then
            ' refused for this set point.
            nudActionIndex13.Minimum = CDec(-1 * SetPoint1MIN)
            nudActionIndex13.Maximum = CDec(SetPoint1MAX)
        ElseIf cbAction13.SelectedIndex = 2 Then
            nudActionIndex13.Visible = True
            nudActionIndex13.Increment = 0.1D
            nudActionIndex13.DecimalPlaces = 1
            nudActionIndex13.Minimum = CDec(-1 * SetPoint2MIN)
            nudActionIndex13.Maximum = CDec(SetPoint2MAX)
        ElseIf cbAction13.SelectedIndex = 3 Then
            nudActionIndex13.Visible = True
            nudActionIndex13.Increment = 0.1D
            nudActionIndex13.DecimalPlaces = 1
            nudActionIndex13.Minimum = CDec(-1 * SetPoint3MIN)
            ' The CDec conversion lets these limits be assigned under Option Strict, which rejects
            ' an implicit narrowing to Decimal.
            nudActionIndex13.Maximum = CDec(SetPoint3MAX)
        ElseIf cbAction13.SelectedIndex = 4 Then
            nudActionIndex13.Visible = True
            nudActionIndex13.Increment = 0.1D
            nudActionIndex13.DecimalPlaces = 1
            nudActionIndex13.Minimum = CDec(-1 * SetPoint4MIN)
            nudActionIndex13.Maximum = CDec(SetPoint4MAX)
        ElseIf cbAction13.SelectedIndex = 5 Then
            nudActionIndex13.Visible = True
            nudActionIndex13.Increment = 0.1D
            nudActionIndex13.DecimalPlaces = 1
            nudActionIndex13.Minimum = CDec(-1 * SetPoint5MIN)
            nudActionIndex13.Maximum = CDec(SetPoint5MAX)
        ElseIf cbAction13.SelectedIndex = 6 Then
            nudActionIndex13.Visible = True
            nudActionIndex13.Increment = 0.1D
            nudActionIndex13.DecimalPlaces = 1
            nudActionIndex13.Minimum = CDec(-1 * SetPoint6MIN)
            nudActionIndex13.Maximum = CDec(SetPoint6MAX)
        ElseIf cbAction13.SelectedIndex >= 27 And cbAction13.SelectedIndex < 49 Then
            'Do not allow negative numbers, max=9
            nudActionIndex13.Visible = True
            nudActionIndex13.Increment = 1
            nudActionIndex13.DecimalPlaces = 0
            nudActionIndex13.Minimum = 0
            nudActionIndex13.Maximum = 9
        Else
            'Hide the nud and do not allow negative numbers, max=9
            nudActionIndex13.Visible = False
            nudActionIndex13.Increment = 1
            nudActionIndex13.DecimalPlaces = 0
            nudActionIndex13.Minimum = 0
            nudActionIndex13.Maximum = 9
        End If
    End Sub

    ''' <summary>
    ''' Row 14 handler; its branches match row 12 and row 13 one for one.
    ''' </summary>
    Private Sub cbAction14_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbAction14.SelectedIndexChanged
        'Adapt the incremend of the nud on the selected Action (set point)

        If cbAction14.SelectedIndex = 1 Then
            nudActionIndex14.Visible = True
            nudActionIndex14.Increment = 0.1D
            nudActionIndex14.DecimalPlaces = 1
            ' If SetPoint4-style limits leave minus MIN greater than MAX, the control raises
            ' Maximum to match Minimum, leaving a single allowed value.
            nudActionIndex14.Minimum = CDec(-1 * SetPoint1MIN)
            nudActionIndex14.Maximum = CDec(SetPoint1MAX)
        ElseIf cbAction14.SelectedIndex = 2 Then
            nudActionIndex14.Visible = True
            nudActionIndex14.Increment = 0.1D
            nudActionIndex14.DecimalPlaces = 1
            nudActionIndex14.Minimum = CDec(-1 * SetPoint2MIN)
            nudActionIndex14.Maximum = CDec(SetPoint2MAX)
        ElseIf cbAction14.SelectedIndex = 3 Then
            nudActionIndex14.Visible = True
            nudActionIndex14.Increment = 0.1D
            nudActionIndex14.DecimalPlaces = 1
            nudActionIndex14.Minimum = CDec(-1 * SetPoint3MIN)
            nudActionIndex14.Maximum = CDec(SetPoint3MAX)
        ElseIf cbAction14.SelectedIndex = 4 Then
            nudActionIndex14.Visible = True
            nudActionIndex14.Increment = 0.1D
            nudActionIndex14.DecimalPlaces = 1
            nudActionIndex14.Minimum = CDec(-1 * SetPoint4MIN)
            nudActionIndex14.Maximum = CDec(SetPoint4MAX)
        ElseIf cbAction14.SelectedIndex = 5 Then
            nudActionIndex14.Visible = True
            nudActionIndex14.Increment = 0.1D
            nudActionIndex14.DecimalPlaces = 1
            nudActionIndex14.Minimum = CDec(-1 * SetPoint5MIN)
            nudActionIndex14.Maximum = CDec(SetPoint5MAX)
        ElseIf cbAction14.SelectedIndex = 6 Then
            nudActionIndex14.Visible = True
            nudActionIndex14.Increment = 0.1D
            nudActionIndex14.DecimalPlaces = 1
            nudActionIndex14.Minimum = CDec(-1 * SetPoint6MIN)
            nudActionIndex14.Maximum = CDec(SetPoint6MAX)
        ElseIf cbAction14.SelectedIndex >= 27 And cbAction14.SelectedIndex < 49 Then
            'Do not allow negative numbers, max=9
            nudActionIndex14.Visible = True
            ' Whole-number actions step by 1 with no decimals, so arrow clicks walk 0, 1, 2 up to
            ' 9.
            nudActionIndex14.Increment = 1
            nudActionIndex14.DecimalPlaces = 0
            nudActionIndex14.Minimum = 0
            nudActionIndex14.Maximum = 9
        Else
            'Hide the nud and do not allow negative numbers, max=9
            nudActionIndex14.Visible = False
            nudActionIndex14.Increment = 1
            nudActionIndex14.DecimalPlaces = 0
            nudActionIndex14.Minimum = 0
            nudActionIndex14.Maximum = 9
        End If
    End Sub

    ''' <summary>
    ''' Row 15 handler, the last of the four, with the same index-to-range mapping.
    ''' </summary>
    Private Sub cbAction15_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbAction15.SelectedIndexChanged
        'Adapt the incremend of the nud on the selected Action (set point)

        If cbAction15.SelectedIndex = 1 Then
            nudActionIndex15.Visible = True
            nudActionIndex15.Increment = 0.1D
            nudActionIndex15.DecimalPlaces = 1
            nudActionIndex15.Minimum = CDec(-1 * SetPoint1MIN)
            nudActionIndex15.Maximum = CDec(SetPoint1MAX)
        ElseIf cbAction15.SelectedIndex = 2 Then
            nudActionIndex15.Visible = True
            nudActionIndex15.Increment = 0.1D
            nudActionIndex15.DecimalPlaces = 1
            ' Index 2 uses the second limit pair, for example SetPoint2MIN = 5 and SetPoint2MAX =
            ' 30 give -5 to 30 in 0.1 steps.
            nudActionIndex15.Minimum = CDec(-1 * SetPoint2MIN)
            nudActionIndex15.Maximum = CDec(SetPoint2MAX)
        ElseIf cbAction15.SelectedIndex = 3 Then
            nudActionIndex15.Visible = True
            nudActionIndex15.Increment = 0.1D
            nudActionIndex15.DecimalPlaces = 1
            nudActionIndex15.Minimum = CDec(-1 * SetPoint3MIN)
            nudActionIndex15.Maximum = CDec(SetPoint3MAX)
        ElseIf cbAction15.SelectedIndex = 4 Then
            nudActionIndex15.Visible = True
            nudActionIndex15.Increment = 0.1D
            nudActionIndex15.DecimalPlaces = 1
            nudActionIndex15.Minimum = CDec(-1 * SetPoint4MIN)
            nudActionIndex15.Maximum = CDec(SetPoint4MAX)
        ElseIf cbAction15.SelectedIndex = 5 Then
            nudActionIndex15.Visible = True
            nudActionIndex15.Increment = 0.1D
            nudActionIndex15.DecimalPlaces = 1
            nudActionIndex15.Minimum = CDec(-1 * SetPoint5MIN)
            nudActionIndex15.Maximum = CDec(SetPoint5MAX)
        ElseIf cbAction15.SelectedIndex = 6 Then
            nudActionIndex15.Visible = True
            nudActionIndex15.Increment = 0.1D
            nudActionIndex15.DecimalPlaces = 1
            nudActionIndex15.Minimum = CDec(-1 * SetPoint6MIN)
            nudActionIndex15.Maximum = CDec(SetPoint6MAX)
        ElseIf cbAction15.SelectedIndex >= 27 And cbAction15.SelectedIndex < 49 Then
            'Do not allow negative numbers, max=9
            nudActionIndex15.Visible = True
            nudActionIndex15.Increment = 1
            nudActionIndex15.DecimalPlaces = 0
            nudActionIndex15.Minimum = 0
            nudActionIndex15.Maximum = 9
        Else
            'Hide the nud and do not allow negative numbers, max=9
            nudActionIndex15.Visible = False
            nudActionIndex15.Increment = 1
            nudActionIndex15.DecimalPlaces = 0
            nudActionIndex15.Minimum = 0
            nudActionIndex15.Maximum = 9
        End If
    End Sub

    Private Sub lblMonday_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMonday.Click

    End Sub
End Class
