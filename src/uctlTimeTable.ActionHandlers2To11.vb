Partial Public Class uctlTimeTable
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Shapes row 2's value box from the action picked in cbAction2. Indices 1 to 6 map to set
    ''' points 1 to 6 in that order, with a 0.1 step inside that set point's range. Indices 27
    ''' through 48 take whole numbers from 0 to 9. Every other index hides the box, including 0, 7
    ''' to 26, 49 and above, and -1 when nothing is selected. SelectedIndexChanged is also raised
    ''' when code assigns SelectedIndex, so loading a saved action into the picker shapes the box
    ''' the same way.
    ''' </summary>
    Private Sub cbAction2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAction2.SelectedIndexChanged
        ' The If chain is tested in order and stops at the first match, so exactly one branch
        ' shapes the box per event. The six set-point branches differ only in which SetPointNMIN
        ' and SetPointNMAX pair they read.
        If Me.cbAction2.SelectedIndex = 1 Then
            ' Every branch assigns Visible, Increment, DecimalPlaces, Minimum and Maximum. The
            ' final shape therefore depends only on the current index and the SetPoint fields, not
            ' on the action chosen before. Only Value carries over, clamped into the new range.
            Me.nudActionIndex2.Visible = True
            ' New Decimal(1, 0, 0, False, 1) is the integer 1 with scale 1, so 1 / 10^1 = 0.1. The
            ' arrows therefore step in tenths, matching the single decimal place shown.
            Me.nudActionIndex2.Increment = New Decimal(1, 0, 0, False, 1)
            ' Pairing one decimal place with the 0.1 step lets a value such as 12.3 appear as 12.3
            ' in the text instead of a whole number.
            Me.nudActionIndex2.DecimalPlaces = 1
            ' The configured minimum is negated here, so the stored field holds a magnitude below
            ' zero. For example, SetPoint1MIN = 5.5 gives a lower bound of -5.5, and a stored -2
            ' gives a lower bound of +2. New Decimal(Double) throws OverflowException for NaN,
            ' infinity, or a magnitude beyond the Decimal range, and the handler does not catch
            ' it.
            Me.nudActionIndex2.Minimum = New Decimal(-1 * SetPoint1MIN)
            ' Minimum is set before Maximum, and NumericUpDown keeps the two consistent rather
            ' than throwing. If the new minimum is above the old maximum, Maximum is first raised
            ' to match, and this line then sets the real upper bound. If the configured maximum is
            ' below the negated minimum, this line pulls Minimum down to it, leaving a single
            ' allowed value. Value is clamped into the range after each of the two assignments.
            Me.nudActionIndex2.Maximum = New Decimal(SetPoint1MAX)
        ElseIf Me.cbAction2.SelectedIndex = 2 Then
            ' The SetPoint fields are read only when this event fires. A later change to
            ' SetPoint2MIN or SetPoint2MAX reaches this box through the handler only after the
            ' selection leaves index 2 and returns to it.
            Me.nudActionIndex2.Visible = True
            Me.nudActionIndex2.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex2.DecimalPlaces = 1
            Me.nudActionIndex2.Minimum = New Decimal(-1 * SetPoint2MIN)
            ' Set point 2 follows the same rule: SetPoint2MIN = 10 and SetPoint2MAX = 30 give a
            ' range of -10.0 to 30.0 in steps of 0.1.
            Me.nudActionIndex2.Maximum = New Decimal(SetPoint2MAX)
        ElseIf Me.cbAction2.SelectedIndex = 3 Then
            ' With SetPoint3MIN = 0 the negated minimum is also 0, so SetPoint3MAX = 100 gives a
            ' range of 0.0 to 100.0 with no negative values.
            Me.nudActionIndex2.Visible = True
            Me.nudActionIndex2.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex2.DecimalPlaces = 1
            Me.nudActionIndex2.Minimum = New Decimal(-1 * SetPoint3MIN)
            Me.nudActionIndex2.Maximum = New Decimal(SetPoint3MAX)
        ElseIf Me.cbAction2.SelectedIndex = 4 Then
            ' SetPoint4MIN = 2.5 and SetPoint4MAX = 7.5 give -2.5 to 7.5, which the arrows cross
            ' in 100 steps of 0.1.
            Me.nudActionIndex2.Visible = True
            Me.nudActionIndex2.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex2.DecimalPlaces = 1
            Me.nudActionIndex2.Minimum = New Decimal(-1 * SetPoint4MIN)
            Me.nudActionIndex2.Maximum = New Decimal(SetPoint4MAX)
        ElseIf Me.cbAction2.SelectedIndex = 5 Then
            ' A Value left over from another set point is clamped by the bound assignments. For
            ' example, 20.0 from set point 2 drops to 15.0 when SetPoint5MAX is 15.
            Me.nudActionIndex2.Visible = True
            Me.nudActionIndex2.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex2.DecimalPlaces = 1
            Me.nudActionIndex2.Minimum = New Decimal(-1 * SetPoint5MIN)
            Me.nudActionIndex2.Maximum = New Decimal(SetPoint5MAX)
        ElseIf Me.cbAction2.SelectedIndex = 6 Then
            ' Index 6 is the last set-point index, so indices 7 to 26 skip every branch down to
            ' the hidden case.
            Me.nudActionIndex2.Visible = True
            Me.nudActionIndex2.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex2.DecimalPlaces = 1
            Me.nudActionIndex2.Minimum = New Decimal(-1 * SetPoint6MIN)
            Me.nudActionIndex2.Maximum = New Decimal(SetPoint6MAX)

        ElseIf Me.cbAction2.SelectedIndex >= 27 And Me.cbAction2.SelectedIndex < 49 Then
            ' The ElseIf test includes 27 and excludes 49, so 22 indices take this branch. Index
            ' 27 and index 48 show the box, while 26 and 49 hide it. VB's And evaluates both
            ' comparisons, which here only reads SelectedIndex twice.
            Me.nudActionIndex2.Visible = True
            ' The Integer 1 widens to Decimal 1 on assignment, so each arrow press moves by a
            ' whole unit, in step with the zero decimal places set next.
            Me.nudActionIndex2.Increment = 1
            Me.nudActionIndex2.DecimalPlaces = 0
            ' Coming from a set-point action, this pair clamps the old Value into 0 to 9. For
            ' example, -12.5 rises to 0 and 55.0 drops to 9.
            Me.nudActionIndex2.Minimum = 0
            ' Whatever range the box had before, this pair always ends at exactly 0 to 9. If a set
            ' point left Maximum below 0, assigning Minimum = 0 first raises Maximum to 0, and
            ' this line then lifts it to 9.
            Me.nudActionIndex2.Maximum = 9

        Else
            ' The hidden box is still reset to the integer 0 to 9 shape. Switching back to an
            ' integer action then starts from a known range. A value left over from a set point is
            ' clamped into 0 to 9, so -3.5 becomes 0 and 42.0 becomes 9.
            Me.nudActionIndex2.Visible = False
            ' Hiding the box does not clear its Value, and the clamping below still moves it.
            ' After this branch, nudActionIndex2.Value lies between 0 and 9 even though the box is
            ' hidden.
            Me.nudActionIndex2.Increment = 1
            Me.nudActionIndex2.DecimalPlaces = 0
            ' Outside initialization, a bound assignment that moves Value raises ValueChanged. If
            ' a handler is attached to that event, it can run between these lines and see Minimum
            ' already 0 while Maximum is not yet 9.
            Me.nudActionIndex2.Minimum = 0
            Me.nudActionIndex2.Maximum = 9
        End If

    End Sub

    ''' <summary>
    ''' Same index mapping and bounds as row 2, applied to cbAction3 and nudActionIndex3.
    ''' </summary>
    Private Sub cbAction3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAction3.SelectedIndexChanged
        ' cbAction3 shapes only nudActionIndex3. The rows share the SetPoint fields but not their
        ' boxes, so this handler leaves every other row's range and Value untouched.
        If Me.cbAction3.SelectedIndex = 1 Then
            Me.nudActionIndex3.Visible = True
            Me.nudActionIndex3.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex3.DecimalPlaces = 1
            ' The minimum is negated as in row 2, so a stored SetPoint1MIN of 5.5 gives -5.5.
            ' Minimum is set before Maximum, so an inverted configuration collapses to one value
            ' instead of throwing.
            Me.nudActionIndex3.Minimum = New Decimal(-1 * SetPoint1MIN)
            ' SetPoint1MIN = 5.5 and SetPoint1MAX = 25 give this row -5.5 to 25.0, a span of 305
            ' steps of 0.1.
            Me.nudActionIndex3.Maximum = New Decimal(SetPoint1MAX)
        ElseIf Me.cbAction3.SelectedIndex = 2 Then
            Me.nudActionIndex3.Visible = True
            Me.nudActionIndex3.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex3.DecimalPlaces = 1
            ' Clamping moves only values outside the new bounds. A 9 left by an integer action
            ' stays 9 as long as -SetPoint2MIN ≤ 9 ≤ SetPoint2MAX.
            Me.nudActionIndex3.Minimum = New Decimal(-1 * SetPoint2MIN)
            Me.nudActionIndex3.Maximum = New Decimal(SetPoint2MAX)
        ElseIf Me.cbAction3.SelectedIndex = 3 Then
            Me.nudActionIndex3.Visible = True
            Me.nudActionIndex3.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex3.DecimalPlaces = 1
            ' Suppose the configured maximum is below the negated minimum, say SetPoint3MIN = -4
            ' and SetPoint3MAX = 3. Minimum becomes 4, the next line pulls it down to 3, and the
            ' box holds 3.0 alone.
            Me.nudActionIndex3.Minimum = New Decimal(-1 * SetPoint3MIN)
            Me.nudActionIndex3.Maximum = New Decimal(SetPoint3MAX)
        ElseIf Me.cbAction3.SelectedIndex = 4 Then
            Me.nudActionIndex3.Visible = True
            Me.nudActionIndex3.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex3.DecimalPlaces = 1
            ' SetPoint4MIN = 1 and SetPoint4MAX = 1 give -1.0 to 1.0, which holds 21 values
            ' including 0.0.
            Me.nudActionIndex3.Minimum = New Decimal(-1 * SetPoint4MIN)
            Me.nudActionIndex3.Maximum = New Decimal(SetPoint4MAX)
        ElseIf Me.cbAction3.SelectedIndex = 5 Then
            Me.nudActionIndex3.Visible = True
            Me.nudActionIndex3.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex3.DecimalPlaces = 1
            ' If the conversion on this line throws, Visible, Increment and DecimalPlaces have
            ' already changed, while both bounds keep their previous values.
            Me.nudActionIndex3.Minimum = New Decimal(-1 * SetPoint5MIN)
            Me.nudActionIndex3.Maximum = New Decimal(SetPoint5MAX)
        ElseIf Me.cbAction3.SelectedIndex = 6 Then
            Me.nudActionIndex3.Visible = True
            Me.nudActionIndex3.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex3.DecimalPlaces = 1
            Me.nudActionIndex3.Minimum = New Decimal(-1 * SetPoint6MIN)
            Me.nudActionIndex3.Maximum = New Decimal(SetPoint6MAX)

        ElseIf Me.cbAction3.SelectedIndex >= 27 And Me.cbAction3.SelectedIndex < 49 Then
            ' An in-range Value such as 3.7 from a set point is left unchanged by the bounds
            ' below. The zero decimal places only change how it is displayed.
            Me.nudActionIndex3.Visible = True
            Me.nudActionIndex3.Increment = 1
            Me.nudActionIndex3.DecimalPlaces = 0
            Me.nudActionIndex3.Minimum = 0
            Me.nudActionIndex3.Maximum = 9

        Else
            ' As in row 2, the hidden box keeps the 0 to 9 integer shape, so a later integer
            ' action starts from a clamped value.
            Me.nudActionIndex3.Visible = False
            ' This reset uses the same four values as the integer branch above, so the two
            ' branches differ only in visibility.
            Me.nudActionIndex3.Increment = 1
            Me.nudActionIndex3.DecimalPlaces = 0
            Me.nudActionIndex3.Minimum = 0
            Me.nudActionIndex3.Maximum = 9
        End If
    End Sub

    ''' <summary>
    ''' Same index mapping and bounds as row 2, applied to cbAction4 and nudActionIndex4.
    ''' </summary>
    Private Sub cbAction4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAction4.SelectedIndexChanged
        ' The SetPoint fields must hold their configured values before any code assigns
        ' cbAction4.SelectedIndex, because the bounds are copied into the box at that moment.
        If Me.cbAction4.SelectedIndex = 1 Then
            Me.nudActionIndex4.Visible = True
            Me.nudActionIndex4.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex4.DecimalPlaces = 1
            ' In this row, SetPoint1MIN = 0.5 and SetPoint1MAX = 3 give -0.5 to 3.0, so a Value of
            ' 9 from an integer action drops to 3.0.
            Me.nudActionIndex4.Minimum = New Decimal(-1 * SetPoint1MIN)
            Me.nudActionIndex4.Maximum = New Decimal(SetPoint1MAX)
        ElseIf Me.cbAction4.SelectedIndex = 2 Then
            Me.nudActionIndex4.Visible = True
            Me.nudActionIndex4.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex4.DecimalPlaces = 1
            Me.nudActionIndex4.Minimum = New Decimal(-1 * SetPoint2MIN)
            Me.nudActionIndex4.Maximum = New Decimal(SetPoint2MAX)
        ElseIf Me.cbAction4.SelectedIndex = 3 Then
            Me.nudActionIndex4.Visible = True
            Me.nudActionIndex4.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex4.DecimalPlaces = 1
            Me.nudActionIndex4.Minimum = New Decimal(-1 * SetPoint3MIN)
            Me.nudActionIndex4.Maximum = New Decimal(SetPoint3MAX)
        ElseIf Me.cbAction4.SelectedIndex = 4 Then
            Me.nudActionIndex4.Visible = True
            Me.nudActionIndex4.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex4.DecimalPlaces = 1
            Me.nudActionIndex4.Minimum = New Decimal(-1 * SetPoint4MIN)
            ' Every row reads the same set point 4 pair. A change to SetPoint4MIN or SetPoint4MAX
            ' therefore reaches each row separately, the next time that row moves to index 4.
            Me.nudActionIndex4.Maximum = New Decimal(SetPoint4MAX)
        ElseIf Me.cbAction4.SelectedIndex = 5 Then
            Me.nudActionIndex4.Visible = True
            Me.nudActionIndex4.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex4.DecimalPlaces = 1
            Me.nudActionIndex4.Minimum = New Decimal(-1 * SetPoint5MIN)
            Me.nudActionIndex4.Maximum = New Decimal(SetPoint5MAX)
        ElseIf Me.cbAction4.SelectedIndex = 6 Then
            Me.nudActionIndex4.Visible = True
            Me.nudActionIndex4.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex4.DecimalPlaces = 1
            Me.nudActionIndex4.Minimum = New Decimal(-1 * SetPoint6MIN)
            Me.nudActionIndex4.Maximum = New Decimal(SetPoint6MAX)

        ElseIf Me.cbAction4.SelectedIndex >= 27 And Me.cbAction4.SelectedIndex < 49 Then
            ' The hidden branch leaves the same 0 to 9 range in place, so moving from a hidden
            ' action to, say, index 30 shows the Value the box held while hidden.
            Me.nudActionIndex4.Visible = True
            Me.nudActionIndex4.Increment = 1
            Me.nudActionIndex4.DecimalPlaces = 0
            Me.nudActionIndex4.Minimum = 0
            Me.nudActionIndex4.Maximum = 9
        Else
            ' Index 0 lands here as well, so a row whose action is the first list entry shows no
            ' value box.
            Me.nudActionIndex4.Visible = False
            Me.nudActionIndex4.Increment = 1
            Me.nudActionIndex4.DecimalPlaces = 0
            Me.nudActionIndex4.Minimum = 0
            Me.nudActionIndex4.Maximum = 9
        End If

    End Sub

    ''' <summary>
    ''' Same index mapping and bounds as row 2, applied to cbAction5 and nudActionIndex5.
    ''' </summary>
    Private Sub cbAction5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAction5.SelectedIndexChanged
        ' Assigning cbAction5.SelectedIndex the index it already holds raises no
        ' SelectedIndexChanged. This handler then does not rerun, and the box keeps its bounds
        ' even if the SetPoint fields have changed since.
        If Me.cbAction5.SelectedIndex = 1 Then
            Me.nudActionIndex5.Visible = True
            Me.nudActionIndex5.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex5.DecimalPlaces = 1
            ' Only the lower field is negated. SetPoint1MIN = 12 and SetPoint1MAX = 8 give Minimum
            ' -12 and Maximum 8, a valid range of 200 steps of 0.1.
            Me.nudActionIndex5.Minimum = New Decimal(-1 * SetPoint1MIN)
            Me.nudActionIndex5.Maximum = New Decimal(SetPoint1MAX)
        ElseIf Me.cbAction5.SelectedIndex = 2 Then
            Me.nudActionIndex5.Visible = True
            Me.nudActionIndex5.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex5.DecimalPlaces = 1
            Me.nudActionIndex5.Minimum = New Decimal(-1 * SetPoint2MIN)
            Me.nudActionIndex5.Maximum = New Decimal(SetPoint2MAX)
        ElseIf Me.cbAction5.SelectedIndex = 3 Then
            Me.nudActionIndex5.Visible = True
            Me.nudActionIndex5.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex5.DecimalPlaces = 1
            Me.nudActionIndex5.Minimum = New Decimal(-1 * SetPoint3MIN)
            Me.nudActionIndex5.Maximum = New Decimal(SetPoint3MAX)
        ElseIf Me.cbAction5.SelectedIndex = 4 Then
            Me.nudActionIndex5.Visible = True
            Me.nudActionIndex5.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex5.DecimalPlaces = 1
            Me.nudActionIndex5.Minimum = New Decimal(-1 * SetPoint4MIN)
            ' A Value of -8.0 from another set point rises to -2.5 here when SetPoint4MIN is 2.5,
            ' because the Minimum assignment clamps it.
            Me.nudActionIndex5.Maximum = New Decimal(SetPoint4MAX)
        ElseIf Me.cbAction5.SelectedIndex = 5 Then
            Me.nudActionIndex5.Visible = True
            Me.nudActionIndex5.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex5.DecimalPlaces = 1
            Me.nudActionIndex5.Minimum = New Decimal(-1 * SetPoint5MIN)
            Me.nudActionIndex5.Maximum = New Decimal(SetPoint5MAX)
        ElseIf Me.cbAction5.SelectedIndex = 6 Then
            Me.nudActionIndex5.Visible = True
            Me.nudActionIndex5.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex5.DecimalPlaces = 1
            Me.nudActionIndex5.Minimum = New Decimal(-1 * SetPoint6MIN)
            Me.nudActionIndex5.Maximum = New Decimal(SetPoint6MAX)

        ElseIf Me.cbAction5.SelectedIndex >= 27 And Me.cbAction5.SelectedIndex < 49 Then
            ' Coming from a hidden action, this branch only needs to make the box visible. The
            ' range, step and decimal places it sets next match what the hidden branch already
            ' left.
            Me.nudActionIndex5.Visible = True
            Me.nudActionIndex5.Increment = 1
            Me.nudActionIndex5.DecimalPlaces = 0
            Me.nudActionIndex5.Minimum = 0
            Me.nudActionIndex5.Maximum = 9
        Else
            Me.nudActionIndex5.Visible = False
            Me.nudActionIndex5.Increment = 1
            Me.nudActionIndex5.DecimalPlaces = 0
            Me.nudActionIndex5.Minimum = 0
            Me.nudActionIndex5.Maximum = 9
        End If

    End Sub

    ''' <summary>
    ''' Same index mapping and bounds as row 2, applied to cbAction6 and nudActionIndex6.
    ''' </summary>
    Private Sub cbAction6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAction6.SelectedIndexChanged
        ' The Handles clause attaches this handler to every SelectedIndex change on cbAction6,
        ' including assignments made while the form is being set up.
        If Me.cbAction6.SelectedIndex = 1 Then
            Me.nudActionIndex6.Visible = True
            Me.nudActionIndex6.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex6.DecimalPlaces = 1
            ' A Value of 0 from an integer action stays 0 whenever -SetPoint1MIN ≤ 0 ≤
            ' SetPoint1MAX, for example with 5.5 and 25.
            Me.nudActionIndex6.Minimum = New Decimal(-1 * SetPoint1MIN)
            Me.nudActionIndex6.Maximum = New Decimal(SetPoint1MAX)
        ElseIf Me.cbAction6.SelectedIndex = 2 Then
            Me.nudActionIndex6.Visible = True
            Me.nudActionIndex6.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex6.DecimalPlaces = 1
            Me.nudActionIndex6.Minimum = New Decimal(-1 * SetPoint2MIN)
            Me.nudActionIndex6.Maximum = New Decimal(SetPoint2MAX)
        ElseIf Me.cbAction6.SelectedIndex = 3 Then
            Me.nudActionIndex6.Visible = True
            Me.nudActionIndex6.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex6.DecimalPlaces = 1
            ' SetPoint3MIN = -20 makes Minimum 20. With SetPoint3MAX = 10, the next line pulls
            ' Minimum down to 10, and the box can hold only 10.0.
            Me.nudActionIndex6.Minimum = New Decimal(-1 * SetPoint3MIN)
            Me.nudActionIndex6.Maximum = New Decimal(SetPoint3MAX)
        ElseIf Me.cbAction6.SelectedIndex = 4 Then
            Me.nudActionIndex6.Visible = True
            Me.nudActionIndex6.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex6.DecimalPlaces = 1
            Me.nudActionIndex6.Minimum = New Decimal(-1 * SetPoint4MIN)
            Me.nudActionIndex6.Maximum = New Decimal(SetPoint4MAX)
        ElseIf Me.cbAction6.SelectedIndex = 5 Then
            Me.nudActionIndex6.Visible = True
            Me.nudActionIndex6.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex6.DecimalPlaces = 1
            Me.nudActionIndex6.Minimum = New Decimal(-1 * SetPoint5MIN)
            Me.nudActionIndex6.Maximum = New Decimal(SetPoint5MAX)
        ElseIf Me.cbAction6.SelectedIndex = 6 Then
            Me.nudActionIndex6.Visible = True
            Me.nudActionIndex6.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex6.DecimalPlaces = 1
            Me.nudActionIndex6.Minimum = New Decimal(-1 * SetPoint6MIN)
            Me.nudActionIndex6.Maximum = New Decimal(SetPoint6MAX)

        ElseIf Me.cbAction6.SelectedIndex >= 27 And Me.cbAction6.SelectedIndex < 49 Then
            ' Index 40, for example, takes this branch, since 27 ≤ 40 < 49.
            Me.nudActionIndex6.Visible = True
            Me.nudActionIndex6.Increment = 1
            Me.nudActionIndex6.DecimalPlaces = 0
            Me.nudActionIndex6.Minimum = 0
            Me.nudActionIndex6.Maximum = 9

        Else
            ' Index -1, reached when the list has no selection, falls to this branch and hides the
            ' box, while its Value is still kept within 0 to 9.
            Me.nudActionIndex6.Visible = False
            Me.nudActionIndex6.Increment = 1
            Me.nudActionIndex6.DecimalPlaces = 0
            Me.nudActionIndex6.Minimum = 0
            Me.nudActionIndex6.Maximum = 9
        End If

    End Sub

    ''' <summary>
    ''' Same index mapping and bounds as row 2, applied to cbAction7 and nudActionIndex7.
    ''' </summary>
    Private Sub cbAction7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAction7.SelectedIndexChanged
        ' The Increment setter rejects negative values with ArgumentOutOfRangeException. The 0.1
        ' and 1 used in this handler are positive, so these assignments never throw.
        If Me.cbAction7.SelectedIndex = 1 Then
            Me.nudActionIndex7.Visible = True
            Me.nudActionIndex7.Increment = New Decimal(1, 0, 0, False, 1)
            ' DecimalPlaces accepts 0 to 99, and the only values this handler assigns are 1 and 0.
            Me.nudActionIndex7.DecimalPlaces = 1
            Me.nudActionIndex7.Minimum = New Decimal(-1 * SetPoint1MIN)
            Me.nudActionIndex7.Maximum = New Decimal(SetPoint1MAX)
        ElseIf Me.cbAction7.SelectedIndex = 2 Then
            Me.nudActionIndex7.Visible = True
            Me.nudActionIndex7.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex7.DecimalPlaces = 1
            Me.nudActionIndex7.Minimum = New Decimal(-1 * SetPoint2MIN)
            Me.nudActionIndex7.Maximum = New Decimal(SetPoint2MAX)
        ElseIf Me.cbAction7.SelectedIndex = 3 Then
            Me.nudActionIndex7.Visible = True
            Me.nudActionIndex7.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex7.DecimalPlaces = 1
            Me.nudActionIndex7.Minimum = New Decimal(-1 * SetPoint3MIN)
            Me.nudActionIndex7.Maximum = New Decimal(SetPoint3MAX)
        ElseIf Me.cbAction7.SelectedIndex = 4 Then
            Me.nudActionIndex7.Visible = True
            Me.nudActionIndex7.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex7.DecimalPlaces = 1
            Me.nudActionIndex7.Minimum = New Decimal(-1 * SetPoint4MIN)
            ' SetPoint4MIN = 10 and SetPoint4MAX = 0 give -10.0 to 0.0, so this set point then
            ' allows only non-positive values.
            Me.nudActionIndex7.Maximum = New Decimal(SetPoint4MAX)
        ElseIf Me.cbAction7.SelectedIndex = 5 Then
            Me.nudActionIndex7.Visible = True
            Me.nudActionIndex7.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex7.DecimalPlaces = 1
            Me.nudActionIndex7.Minimum = New Decimal(-1 * SetPoint5MIN)
            Me.nudActionIndex7.Maximum = New Decimal(SetPoint5MAX)
        ElseIf Me.cbAction7.SelectedIndex = 6 Then
            Me.nudActionIndex7.Visible = True
            Me.nudActionIndex7.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex7.DecimalPlaces = 1
            Me.nudActionIndex7.Minimum = New Decimal(-1 * SetPoint6MIN)
            Me.nudActionIndex7.Maximum = New Decimal(SetPoint6MAX)

        ElseIf Me.cbAction7.SelectedIndex >= 27 And Me.cbAction7.SelectedIndex < 49 Then
            ' After this branch the box accepts the ten whole numbers 0 to 9 by the arrows,
            ' whatever set point range it held before.
            Me.nudActionIndex7.Visible = True
            Me.nudActionIndex7.Increment = 1
            Me.nudActionIndex7.DecimalPlaces = 0
            Me.nudActionIndex7.Minimum = 0
            Me.nudActionIndex7.Maximum = 9

        Else
            ' Index 26, just below the integer range, falls to this branch, so the box hides.
            Me.nudActionIndex7.Visible = False
            Me.nudActionIndex7.Increment = 1
            Me.nudActionIndex7.DecimalPlaces = 0
            Me.nudActionIndex7.Minimum = 0
            Me.nudActionIndex7.Maximum = 9
        End If
    End Sub

    ''' <summary>
    ''' Same index mapping and bounds as row 2, applied to cbAction8 and nudActionIndex8.
    ''' </summary>
    Private Sub cbAction8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAction8.SelectedIndexChanged

        If Me.cbAction8.SelectedIndex = 1 Then
            Me.nudActionIndex8.Visible = True
            Me.nudActionIndex8.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex8.DecimalPlaces = 1
            Me.nudActionIndex8.Minimum = New Decimal(-1 * SetPoint1MIN)
            ' SetPoint1MIN = 40 and SetPoint1MAX = 60 give -40.0 to 60.0. A 9 carried over from an
            ' integer action stays 9.
            Me.nudActionIndex8.Maximum = New Decimal(SetPoint1MAX)
        ElseIf Me.cbAction8.SelectedIndex = 2 Then
            Me.nudActionIndex8.Visible = True
            Me.nudActionIndex8.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex8.DecimalPlaces = 1
            Me.nudActionIndex8.Minimum = New Decimal(-1 * SetPoint2MIN)
            Me.nudActionIndex8.Maximum = New Decimal(SetPoint2MAX)
        ElseIf Me.cbAction8.SelectedIndex = 3 Then
            Me.nudActionIndex8.Visible = True
            Me.nudActionIndex8.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex8.DecimalPlaces = 1
            Me.nudActionIndex8.Minimum = New Decimal(-1 * SetPoint3MIN)
            Me.nudActionIndex8.Maximum = New Decimal(SetPoint3MAX)
        ElseIf Me.cbAction8.SelectedIndex = 4 Then
            Me.nudActionIndex8.Visible = True
            Me.nudActionIndex8.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex8.DecimalPlaces = 1
            Me.nudActionIndex8.Minimum = New Decimal(-1 * SetPoint4MIN)
            ' The four set-point branches before this one have the same structure, so changing how
            ' one set point is shaped means changing the matching branch in every row handler from
            ' 2 to 11.
            Me.nudActionIndex8.Maximum = New Decimal(SetPoint4MAX)
        ElseIf Me.cbAction8.SelectedIndex = 5 Then
            Me.nudActionIndex8.Visible = True
            Me.nudActionIndex8.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex8.DecimalPlaces = 1
            Me.nudActionIndex8.Minimum = New Decimal(-1 * SetPoint5MIN)
            Me.nudActionIndex8.Maximum = New Decimal(SetPoint5MAX)
        ElseIf Me.cbAction8.SelectedIndex = 6 Then
            Me.nudActionIndex8.Visible = True
            Me.nudActionIndex8.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex8.DecimalPlaces = 1
            Me.nudActionIndex8.Minimum = New Decimal(-1 * SetPoint6MIN)
            Me.nudActionIndex8.Maximum = New Decimal(SetPoint6MAX)

        ElseIf Me.cbAction8.SelectedIndex >= 27 And Me.cbAction8.SelectedIndex < 49 Then
            ' A Value of 62.4 left by set point 1 in this row drops to 9 when Maximum becomes 9,
            ' and -40.0 rises to 0 when Minimum becomes 0.
            Me.nudActionIndex8.Visible = True
            Me.nudActionIndex8.Increment = 1
            Me.nudActionIndex8.DecimalPlaces = 0
            Me.nudActionIndex8.Minimum = 0
            Me.nudActionIndex8.Maximum = 9
        Else
            ' This branch hides row 8's box. Row 8's Value then stays within 0 to 9 until another
            ' index is chosen.
            Me.nudActionIndex8.Visible = False
            Me.nudActionIndex8.Increment = 1
            Me.nudActionIndex8.DecimalPlaces = 0
            Me.nudActionIndex8.Minimum = 0
            Me.nudActionIndex8.Maximum = 9
        End If

    End Sub

    ''' <summary>
    ''' Same index mapping and bounds as row 2, applied to cbAction9 and nudActionIndex9.
    ''' </summary>
    Private Sub cbAction9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAction9.SelectedIndexChanged
        ' Nothing in this handler catches exceptions. A failed conversion in a set-point branch
        ' ends the handler with the earlier assignments of that branch already applied.
        If Me.cbAction9.SelectedIndex = 1 Then
            Me.nudActionIndex9.Visible = True
            Me.nudActionIndex9.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex9.DecimalPlaces = 1
            Me.nudActionIndex9.Minimum = New Decimal(-1 * SetPoint1MIN)
            Me.nudActionIndex9.Maximum = New Decimal(SetPoint1MAX)
        ElseIf Me.cbAction9.SelectedIndex = 2 Then
            Me.nudActionIndex9.Visible = True
            Me.nudActionIndex9.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex9.DecimalPlaces = 1
            Me.nudActionIndex9.Minimum = New Decimal(-1 * SetPoint2MIN)
            Me.nudActionIndex9.Maximum = New Decimal(SetPoint2MAX)
        ElseIf Me.cbAction9.SelectedIndex = 3 Then
            Me.nudActionIndex9.Visible = True
            Me.nudActionIndex9.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex9.DecimalPlaces = 1
            Me.nudActionIndex9.Minimum = New Decimal(-1 * SetPoint3MIN)
            ' SetPoint3MAX = 0.4 with SetPoint3MIN = 0 gives 0.0 to 0.4, which is five values at a
            ' 0.1 step.
            Me.nudActionIndex9.Maximum = New Decimal(SetPoint3MAX)
        ElseIf Me.cbAction9.SelectedIndex = 4 Then
            Me.nudActionIndex9.Visible = True
            Me.nudActionIndex9.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex9.DecimalPlaces = 1
            Me.nudActionIndex9.Minimum = New Decimal(-1 * SetPoint4MIN)
            Me.nudActionIndex9.Maximum = New Decimal(SetPoint4MAX)
        ElseIf Me.cbAction9.SelectedIndex = 5 Then
            Me.nudActionIndex9.Visible = True
            Me.nudActionIndex9.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex9.DecimalPlaces = 1
            Me.nudActionIndex9.Minimum = New Decimal(-1 * SetPoint5MIN)
            Me.nudActionIndex9.Maximum = New Decimal(SetPoint5MAX)
        ElseIf Me.cbAction9.SelectedIndex = 6 Then
            Me.nudActionIndex9.Visible = True
            Me.nudActionIndex9.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex9.DecimalPlaces = 1
            Me.nudActionIndex9.Minimum = New Decimal(-1 * SetPoint6MIN)
            Me.nudActionIndex9.Maximum = New Decimal(SetPoint6MAX)

        ElseIf Me.cbAction9.SelectedIndex >= 27 And Me.cbAction9.SelectedIndex < 49 Then
            ' Index 48 is the last index that shows an integer box. Index 49 falls to the hidden
            ' branch below.
            Me.nudActionIndex9.Visible = True
            Me.nudActionIndex9.Increment = 1
            Me.nudActionIndex9.DecimalPlaces = 0
            Me.nudActionIndex9.Minimum = 0
            Me.nudActionIndex9.Maximum = 9

        Else
            ' The hidden branch resets the range even though the user cannot see the box. A later
            ' move to an index from 27 to 48 then starts from a Value between 0 and 9.
            Me.nudActionIndex9.Visible = False
            Me.nudActionIndex9.Increment = 1
            Me.nudActionIndex9.DecimalPlaces = 0
            Me.nudActionIndex9.Minimum = 0
            Me.nudActionIndex9.Maximum = 9
        End If
    End Sub

    ''' <summary>
    ''' Same index mapping and bounds as row 2, applied to cbAction10 and nudActionIndex10.
    ''' </summary>
    Private Sub cbAction10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAction10.SelectedIndexChanged
        ' Outside initialization, the clamping in these branches raises ValueChanged on
        ' nudActionIndex10 each time Value actually moves, so up to two such events can follow one
        ' selection change.
        If Me.cbAction10.SelectedIndex = 1 Then
            Me.nudActionIndex10.Visible = True
            Me.nudActionIndex10.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex10.DecimalPlaces = 1
            Me.nudActionIndex10.Minimum = New Decimal(-1 * SetPoint1MIN)
            ' SetPoint1MIN = 3 and SetPoint1MAX = 3 give -3.0 to 3.0, so a Value of 5.5 from
            ' another set point drops to 3.0.
            Me.nudActionIndex10.Maximum = New Decimal(SetPoint1MAX)
        ElseIf Me.cbAction10.SelectedIndex = 2 Then
            Me.nudActionIndex10.Visible = True
            Me.nudActionIndex10.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex10.DecimalPlaces = 1
            Me.nudActionIndex10.Minimum = New Decimal(-1 * SetPoint2MIN)
            Me.nudActionIndex10.Maximum = New Decimal(SetPoint2MAX)
        ElseIf Me.cbAction10.SelectedIndex = 3 Then
            Me.nudActionIndex10.Visible = True
            Me.nudActionIndex10.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex10.DecimalPlaces = 1
            Me.nudActionIndex10.Minimum = New Decimal(-1 * SetPoint3MIN)
            Me.nudActionIndex10.Maximum = New Decimal(SetPoint3MAX)
        ElseIf Me.cbAction10.SelectedIndex = 4 Then
            Me.nudActionIndex10.Visible = True
            Me.nudActionIndex10.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex10.DecimalPlaces = 1
            Me.nudActionIndex10.Minimum = New Decimal(-1 * SetPoint4MIN)
            ' SetPoint4MIN = -1 and SetPoint4MAX = 6 give 1.0 to 6.0, because negating a stored
            ' negative minimum yields a positive lower bound.
            Me.nudActionIndex10.Maximum = New Decimal(SetPoint4MAX)
        ElseIf Me.cbAction10.SelectedIndex = 5 Then
            Me.nudActionIndex10.Visible = True
            Me.nudActionIndex10.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex10.DecimalPlaces = 1
            Me.nudActionIndex10.Minimum = New Decimal(-1 * SetPoint5MIN)
            Me.nudActionIndex10.Maximum = New Decimal(SetPoint5MAX)
        ElseIf Me.cbAction10.SelectedIndex = 6 Then
            Me.nudActionIndex10.Visible = True
            Me.nudActionIndex10.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex10.DecimalPlaces = 1
            Me.nudActionIndex10.Minimum = New Decimal(-1 * SetPoint6MIN)
            Me.nudActionIndex10.Maximum = New Decimal(SetPoint6MAX)

        ElseIf Me.cbAction10.SelectedIndex >= 27 And Me.cbAction10.SelectedIndex < 49 Then
            ' Integer actions in this row are limited to single digits, 0 through 9, matching
            ' every other row's handler.
            Me.nudActionIndex10.Visible = True
            Me.nudActionIndex10.Increment = 1
            Me.nudActionIndex10.DecimalPlaces = 0
            Me.nudActionIndex10.Minimum = 0
            Me.nudActionIndex10.Maximum = 9
        Else
            ' As in the other rows, indices 0, 7 to 26, 49 and above, and -1 all end here with a
            ' hidden box.
            Me.nudActionIndex10.Visible = False
            Me.nudActionIndex10.Increment = 1
            Me.nudActionIndex10.DecimalPlaces = 0
            Me.nudActionIndex10.Minimum = 0
            Me.nudActionIndex10.Maximum = 9
        End If
    End Sub

    ''' <summary>
    ''' Same index mapping and bounds as row 2, applied to cbAction11 and nudActionIndex11.
    ''' </summary>
    Private Sub cbAction11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAction11.SelectedIndexChanged
        ' This is the last of the ten handlers. Each one shapes only its own value box from its
        ' own list.
        If Me.cbAction11.SelectedIndex = 1 Then
            Me.nudActionIndex11.Visible = True
            Me.nudActionIndex11.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex11.DecimalPlaces = 1
            Me.nudActionIndex11.Minimum = New Decimal(-1 * SetPoint1MIN)
            ' SetPoint1MIN = 0 and SetPoint1MAX = 0 give a single allowed value of 0.0, so the
            ' arrows cannot change it.
            Me.nudActionIndex11.Maximum = New Decimal(SetPoint1MAX)
        ElseIf Me.cbAction11.SelectedIndex = 2 Then
            Me.nudActionIndex11.Visible = True
            Me.nudActionIndex11.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex11.DecimalPlaces = 1
            Me.nudActionIndex11.Minimum = New Decimal(-1 * SetPoint2MIN)
            Me.nudActionIndex11.Maximum = New Decimal(SetPoint2MAX)
        ElseIf Me.cbAction11.SelectedIndex = 3 Then
            Me.nudActionIndex11.Visible = True
            Me.nudActionIndex11.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex11.DecimalPlaces = 1
            Me.nudActionIndex11.Minimum = New Decimal(-1 * SetPoint3MIN)
            Me.nudActionIndex11.Maximum = New Decimal(SetPoint3MAX)
        ElseIf Me.cbAction11.SelectedIndex = 4 Then
            Me.nudActionIndex11.Visible = True
            Me.nudActionIndex11.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex11.DecimalPlaces = 1
            Me.nudActionIndex11.Minimum = New Decimal(-1 * SetPoint4MIN)
            ' A Value of 9 from an integer action drops to 7.5 when SetPoint4MAX is 7.5.
            Me.nudActionIndex11.Maximum = New Decimal(SetPoint4MAX)
        ElseIf Me.cbAction11.SelectedIndex = 5 Then
            Me.nudActionIndex11.Visible = True
            Me.nudActionIndex11.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex11.DecimalPlaces = 1
            Me.nudActionIndex11.Minimum = New Decimal(-1 * SetPoint5MIN)
            Me.nudActionIndex11.Maximum = New Decimal(SetPoint5MAX)
        ElseIf Me.cbAction11.SelectedIndex = 6 Then
            Me.nudActionIndex11.Visible = True
            Me.nudActionIndex11.Increment = New Decimal(1, 0, 0, False, 1)
            Me.nudActionIndex11.DecimalPlaces = 1
            Me.nudActionIndex11.Minimum = New Decimal(-1 * SetPoint6MIN)
            Me.nudActionIndex11.Maximum = New Decimal(SetPoint6MAX)

        ElseIf Me.cbAction11.SelectedIndex >= 27 And Me.cbAction11.SelectedIndex < 49 Then
            ' Switching directly from a set point to an integer action clamps the Value here. For
            ' example, 7.5 stays 7.5 and shows without decimals, while 12.0 drops to 9.
            Me.nudActionIndex11.Visible = True
            Me.nudActionIndex11.Increment = 1
            Me.nudActionIndex11.DecimalPlaces = 0
            Me.nudActionIndex11.Minimum = 0
            Me.nudActionIndex11.Maximum = 9

        Else
            ' After this branch nudActionIndex11 is hidden but still holds a Value from 0 to 9,
            ' like every box these handlers hide.
            Me.nudActionIndex11.Visible = False
            Me.nudActionIndex11.Increment = 1
            Me.nudActionIndex11.DecimalPlaces = 0
            Me.nudActionIndex11.Minimum = 0
            Me.nudActionIndex11.Maximum = 9
        End If

    End Sub

End Class
