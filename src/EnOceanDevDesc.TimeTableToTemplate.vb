' Copies the settings shown on a uctlTimeTable control into the TimeTable obtained from this
' device description's parameter template. Fifteen numbered rows are read in turn. Each row has
' seven weekday check boxes, hour, minute and action combo boxes, and an action-index numeric
' up-down. Each widget is written to the cpTT parameter with the same field name and row number.
' The control must already hold the wanted values, because they are taken as they stand with no
' range or consistency check. The whole copy runs inside one Try block, so a failure on any row
' ends the copy and is reported only through a message box.
Partial Public Class EnOceanDevDesc
    Implements IDevDesc


    ''' <summary>
    ''' Reads the control's current widget states in one pass and assigns them to the time-table
    ''' parameters without first looking at the values already there. Every field of every row is
    ''' assigned, whether or not the user changed it. ctrl must not be Nothing, otherwise the first
    ''' row assignment throws and the handler below shows its message.
    ''' </summary>
    Public Sub GetValueFromTimeTableControls(ByVal ctrl As uctlTimeTable)
        Dim newTimeTable As New TimeTable
        ' This lookup sits outside the Try, so if m_EOParameterTemplates or its
        ' EOParameterTemplate is Nothing, the exception reaches the caller instead of the message
        ' box. If the TimeTable it returns is Nothing, the failure happens on the next assignment,
        ' inside the Try.
        newTimeTable = m_EOParameterTemplates.EOParameterTemplate.TimeTable

        ' Everything from here to the end of row 15 shares this single handler. Assignments made
        ' before a failing line are not undone, and all lines after it are skipped. A failure in
        ' row 9, for example, leaves rows 1 to 8 assigned and rows 10 to 15 untouched.
        Try
            ' Row 1 weekday flags. Each check box's Checked Boolean goes straight into the
            ' matching day parameter, so a row with only Monday and Friday ticked yields True for
            ' those two days and False for the other five.
            newTimeTable.cpTTMonday1.Value = ctrl.chkbMonday1.Checked
            newTimeTable.cpTTTuesday1.Value = ctrl.chkbTuesday1.Checked
            newTimeTable.cpTTWednesday1.Value = ctrl.chkbWednesday1.Checked
            newTimeTable.cpTTThursday1.Value = ctrl.chkbThursday1.Checked
            newTimeTable.cpTTFriday1.Value = ctrl.chkbFriday1.Checked
            newTimeTable.cpTTSatureday1.Value = ctrl.chkbSatureday1.Checked
            newTimeTable.cpTTSunday1.Value = ctrl.chkbSunday1.Checked
            ' Hours, minutes and action are stored as the combo box's SelectedIndex, the
            ' zero-based position of the chosen item, not its text. Choosing the third item stores
            ' 2 whatever that item displays, and an empty selection stores -1.
            newTimeTable.cpTTHours1.Value = ctrl.cbHours1.SelectedIndex
            newTimeTable.cpTTMinutes1.Value = ctrl.cbMinutes1.SelectedIndex
            newTimeTable.cpTTAction1.Value = ctrl.cbAction1.SelectedIndex
            ' NumericUpDown.Value is a Decimal that the control already keeps within its Minimum
            ' and Maximum. How it is converted on assignment is decided by the type of the
            ' parameter's Value property.
            newTimeTable.cpTTActionIndex1.Value = ctrl.nudActionIndex1.Value


            ' Rows 2 to 15 repeat row 1 field for field. The control suffix and the parameter
            ' suffix must match on every line, because one wrong digit would write one row's
            ' widget into another row's parameter without raising any error.
            newTimeTable.cpTTMonday2.Value = ctrl.chkbMonday2.Checked
            newTimeTable.cpTTTuesday2.Value = ctrl.chkbTuesday2.Checked
            newTimeTable.cpTTWednesday2.Value = ctrl.chkbWednesday2.Checked
            newTimeTable.cpTTThursday2.Value = ctrl.chkbThursday2.Checked
            newTimeTable.cpTTFriday2.Value = ctrl.chkbFriday2.Checked
            newTimeTable.cpTTSatureday2.Value = ctrl.chkbSatureday2.Checked
            newTimeTable.cpTTSunday2.Value = ctrl.chkbSunday2.Checked
            newTimeTable.cpTTHours2.Value = ctrl.cbHours2.SelectedIndex
            newTimeTable.cpTTMinutes2.Value = ctrl.cbMinutes2.SelectedIndex
            newTimeTable.cpTTAction2.Value = ctrl.cbAction2.SelectedIndex
            newTimeTable.cpTTActionIndex2.Value = ctrl.nudActionIndex2.Value

            newTimeTable.cpTTMonday3.Value = ctrl.chkbMonday3.Checked
            newTimeTable.cpTTTuesday3.Value = ctrl.chkbTuesday3.Checked
            newTimeTable.cpTTWednesday3.Value = ctrl.chkbWednesday3.Checked
            newTimeTable.cpTTThursday3.Value = ctrl.chkbThursday3.Checked
            newTimeTable.cpTTFriday3.Value = ctrl.chkbFriday3.Checked
            newTimeTable.cpTTSatureday3.Value = ctrl.chkbSatureday3.Checked
            newTimeTable.cpTTSunday3.Value = ctrl.chkbSunday3.Checked
            ' Hour and minute indexes are copied separately, and nothing ties them to each other
            ' or to the action. A row with an action chosen but no hour selected is stored with -1
            ' in its hour parameter and its chosen action index alongside.
            newTimeTable.cpTTHours3.Value = ctrl.cbHours3.SelectedIndex
            newTimeTable.cpTTMinutes3.Value = ctrl.cbMinutes3.SelectedIndex
            newTimeTable.cpTTAction3.Value = ctrl.cbAction3.SelectedIndex
            newTimeTable.cpTTActionIndex3.Value = ctrl.nudActionIndex3.Value

            newTimeTable.cpTTMonday4.Value = ctrl.chkbMonday4.Checked
            newTimeTable.cpTTTuesday4.Value = ctrl.chkbTuesday4.Checked
            newTimeTable.cpTTWednesday4.Value = ctrl.chkbWednesday4.Checked
            newTimeTable.cpTTThursday4.Value = ctrl.chkbThursday4.Checked
            newTimeTable.cpTTFriday4.Value = ctrl.chkbFriday4.Checked
            newTimeTable.cpTTSatureday4.Value = ctrl.chkbSatureday4.Checked
            newTimeTable.cpTTSunday4.Value = ctrl.chkbSunday4.Checked
            newTimeTable.cpTTHours4.Value = ctrl.cbHours4.SelectedIndex
            newTimeTable.cpTTMinutes4.Value = ctrl.cbMinutes4.SelectedIndex
            newTimeTable.cpTTAction4.Value = ctrl.cbAction4.SelectedIndex
            newTimeTable.cpTTActionIndex4.Value = ctrl.nudActionIndex4.Value

            newTimeTable.cpTTMonday5.Value = ctrl.chkbMonday5.Checked
            newTimeTable.cpTTTuesday5.Value = ctrl.chkbTuesday5.Checked
            newTimeTable.cpTTWednesday5.Value = ctrl.chkbWednesday5.Checked
            newTimeTable.cpTTThursday5.Value = ctrl.chkbThursday5.Checked
            newTimeTable.cpTTFriday5.Value = ctrl.chkbFriday5.Checked
            newTimeTable.cpTTSatureday5.Value = ctrl.chkbSatureday5.Checked
            newTimeTable.cpTTSunday5.Value = ctrl.chkbSunday5.Checked
            newTimeTable.cpTTHours5.Value = ctrl.cbHours5.SelectedIndex
            newTimeTable.cpTTMinutes5.Value = ctrl.cbMinutes5.SelectedIndex
            newTimeTable.cpTTAction5.Value = ctrl.cbAction5.SelectedIndex
            newTimeTable.cpTTActionIndex5.Value = ctrl.nudActionIndex5.Value


            ' Rows are read independently and in numeric order. Order matters only when a line
            ' throws, since it decides which rows were assigned before the handler ran.
            newTimeTable.cpTTMonday6.Value = ctrl.chkbMonday6.Checked
            newTimeTable.cpTTTuesday6.Value = ctrl.chkbTuesday6.Checked
            newTimeTable.cpTTWednesday6.Value = ctrl.chkbWednesday6.Checked
            newTimeTable.cpTTThursday6.Value = ctrl.chkbThursday6.Checked
            newTimeTable.cpTTFriday6.Value = ctrl.chkbFriday6.Checked
            newTimeTable.cpTTSatureday6.Value = ctrl.chkbSatureday6.Checked
            newTimeTable.cpTTSunday6.Value = ctrl.chkbSunday6.Checked
            newTimeTable.cpTTHours6.Value = ctrl.cbHours6.SelectedIndex
            newTimeTable.cpTTMinutes6.Value = ctrl.cbMinutes6.SelectedIndex
            newTimeTable.cpTTAction6.Value = ctrl.cbAction6.SelectedIndex
            newTimeTable.cpTTActionIndex6.Value = ctrl.nudActionIndex6.Value

            newTimeTable.cpTTMonday7.Value = ctrl.chkbMonday7.Checked
            newTimeTable.cpTTTuesday7.Value = ctrl.chkbTuesday7.Checked
            newTimeTable.cpTTWednesday7.Value = ctrl.chkbWednesday7.Checked
            newTimeTable.cpTTThursday7.Value = ctrl.chkbThursday7.Checked
            newTimeTable.cpTTFriday7.Value = ctrl.chkbFriday7.Checked
            newTimeTable.cpTTSatureday7.Value = ctrl.chkbSatureday7.Checked
            newTimeTable.cpTTSunday7.Value = ctrl.chkbSunday7.Checked
            newTimeTable.cpTTHours7.Value = ctrl.cbHours7.SelectedIndex
            newTimeTable.cpTTMinutes7.Value = ctrl.cbMinutes7.SelectedIndex
            newTimeTable.cpTTAction7.Value = ctrl.cbAction7.SelectedIndex
            newTimeTable.cpTTActionIndex7.Value = ctrl.nudActionIndex7.Value

            newTimeTable.cpTTMonday8.Value = ctrl.chkbMonday8.Checked
            newTimeTable.cpTTTuesday8.Value = ctrl.chkbTuesday8.Checked
            newTimeTable.cpTTWednesday8.Value = ctrl.chkbWednesday8.Checked
            newTimeTable.cpTTThursday8.Value = ctrl.chkbThursday8.Checked
            newTimeTable.cpTTFriday8.Value = ctrl.chkbFriday8.Checked
            newTimeTable.cpTTSatureday8.Value = ctrl.chkbSatureday8.Checked
            newTimeTable.cpTTSunday8.Value = ctrl.chkbSunday8.Checked
            newTimeTable.cpTTHours8.Value = ctrl.cbHours8.SelectedIndex
            newTimeTable.cpTTMinutes8.Value = ctrl.cbMinutes8.SelectedIndex
            newTimeTable.cpTTAction8.Value = ctrl.cbAction8.SelectedIndex
            newTimeTable.cpTTActionIndex8.Value = ctrl.nudActionIndex8.Value

            newTimeTable.cpTTMonday9.Value = ctrl.chkbMonday9.Checked
            newTimeTable.cpTTTuesday9.Value = ctrl.chkbTuesday9.Checked
            newTimeTable.cpTTWednesday9.Value = ctrl.chkbWednesday9.Checked
            newTimeTable.cpTTThursday9.Value = ctrl.chkbThursday9.Checked
            newTimeTable.cpTTFriday9.Value = ctrl.chkbFriday9.Checked
            newTimeTable.cpTTSatureday9.Value = ctrl.chkbSatureday9.Checked
            newTimeTable.cpTTSunday9.Value = ctrl.chkbSunday9.Checked
            newTimeTable.cpTTHours9.Value = ctrl.cbHours9.SelectedIndex
            newTimeTable.cpTTMinutes9.Value = ctrl.cbMinutes9.SelectedIndex
            newTimeTable.cpTTAction9.Value = ctrl.cbAction9.SelectedIndex
            newTimeTable.cpTTActionIndex9.Value = ctrl.nudActionIndex9.Value

            ' Nothing compares rows with one another, so two rows with the same days, hour, minute
            ' and action are both copied unchanged. An all-unticked row is copied too, with False
            ' for all seven days.
            newTimeTable.cpTTMonday10.Value = ctrl.chkbMonday10.Checked
            newTimeTable.cpTTTuesday10.Value = ctrl.chkbTuesday10.Checked
            newTimeTable.cpTTWednesday10.Value = ctrl.chkbWednesday10.Checked
            newTimeTable.cpTTThursday10.Value = ctrl.chkbThursday10.Checked
            newTimeTable.cpTTFriday10.Value = ctrl.chkbFriday10.Checked
            newTimeTable.cpTTSatureday10.Value = ctrl.chkbSatureday10.Checked
            newTimeTable.cpTTSunday10.Value = ctrl.chkbSunday10.Checked
            newTimeTable.cpTTHours10.Value = ctrl.cbHours10.SelectedIndex
            newTimeTable.cpTTMinutes10.Value = ctrl.cbMinutes10.SelectedIndex
            newTimeTable.cpTTAction10.Value = ctrl.cbAction10.SelectedIndex
            newTimeTable.cpTTActionIndex10.Value = ctrl.nudActionIndex10.Value


            newTimeTable.cpTTMonday11.Value = ctrl.chkbMonday11.Checked
            newTimeTable.cpTTTuesday11.Value = ctrl.chkbTuesday11.Checked
            newTimeTable.cpTTWednesday11.Value = ctrl.chkbWednesday11.Checked
            newTimeTable.cpTTThursday11.Value = ctrl.chkbThursday11.Checked
            newTimeTable.cpTTFriday11.Value = ctrl.chkbFriday11.Checked
            newTimeTable.cpTTSatureday11.Value = ctrl.chkbSatureday11.Checked
            newTimeTable.cpTTSunday11.Value = ctrl.chkbSunday11.Checked
            newTimeTable.cpTTHours11.Value = ctrl.cbHours11.SelectedIndex
            newTimeTable.cpTTMinutes11.Value = ctrl.cbMinutes11.SelectedIndex
            newTimeTable.cpTTAction11.Value = ctrl.cbAction11.SelectedIndex
            newTimeTable.cpTTActionIndex11.Value = ctrl.nudActionIndex11.Value

            newTimeTable.cpTTMonday12.Value = ctrl.chkbMonday12.Checked
            newTimeTable.cpTTTuesday12.Value = ctrl.chkbTuesday12.Checked
            newTimeTable.cpTTWednesday12.Value = ctrl.chkbWednesday12.Checked
            newTimeTable.cpTTThursday12.Value = ctrl.chkbThursday12.Checked
            newTimeTable.cpTTFriday12.Value = ctrl.chkbFriday12.Checked
            newTimeTable.cpTTSatureday12.Value = ctrl.chkbSatureday12.Checked
            newTimeTable.cpTTSunday12.Value = ctrl.chkbSunday12.Checked
            newTimeTable.cpTTHours12.Value = ctrl.cbHours12.SelectedIndex
            newTimeTable.cpTTMinutes12.Value = ctrl.cbMinutes12.SelectedIndex
            newTimeTable.cpTTAction12.Value = ctrl.cbAction12.SelectedIndex
            newTimeTable.cpTTActionIndex12.Value = ctrl.nudActionIndex12.Value

            newTimeTable.cpTTMonday13.Value = ctrl.chkbMonday13.Checked
            newTimeTable.cpTTTuesday13.Value = ctrl.chkbTuesday13.Checked
            newTimeTable.cpTTWednesday13.Value = ctrl.chkbWednesday13.Checked
            newTimeTable.cpTTThursday13.Value = ctrl.chkbThursday13.Checked
            newTimeTable.cpTTFriday13.Value = ctrl.chkbFriday13.Checked
            newTimeTable.cpTTSatureday13.Value = ctrl.chkbSatureday13.Checked
            newTimeTable.cpTTSunday13.Value = ctrl.chkbSunday13.Checked
            newTimeTable.cpTTHours13.Value = ctrl.cbHours13.SelectedIndex
            newTimeTable.cpTTMinutes13.Value = ctrl.cbMinutes13.SelectedIndex
            newTimeTable.cpTTAction13.Value = ctrl.cbAction13.SelectedIndex
            newTimeTable.cpTTActionIndex13.Value = ctrl.nudActionIndex13.Value

            newTimeTable.cpTTMonday14.Value = ctrl.chkbMonday14.Checked
            newTimeTable.cpTTTuesday14.Value = ctrl.chkbTuesday14.Checked
            newTimeTable.cpTTWednesday14.Value = ctrl.chkbWednesday14.Checked
            newTimeTable.cpTTThursday14.Value = ctrl.chkbThursday14.Checked
            newTimeTable.cpTTFriday14.Value = ctrl.chkbFriday14.Checked
            newTimeTable.cpTTSatureday14.Value = ctrl.chkbSatureday14.Checked
            newTimeTable.cpTTSunday14.Value = ctrl.chkbSunday14.Checked
            newTimeTable.cpTTHours14.Value = ctrl.cbHours14.SelectedIndex
            newTimeTable.cpTTMinutes14.Value = ctrl.cbMinutes14.SelectedIndex
            newTimeTable.cpTTAction14.Value = ctrl.cbAction14.SelectedIndex
            newTimeTable.cpTTActionIndex14.Value = ctrl.nudActionIndex14.Value

            ' Row 15 is the last row read, so the copy covers fifteen rows of eleven fields each,
            ' 165 assignments in all.
            newTimeTable.cpTTMonday15.Value = ctrl.chkbMonday15.Checked
            newTimeTable.cpTTTuesday15.Value = ctrl.chkbTuesday15.Checked
            newTimeTable.cpTTWednesday15.Value = ctrl.chkbWednesday15.Checked
            newTimeTable.cpTTThursday15.Value = ctrl.chkbThursday15.Checked
            newTimeTable.cpTTFriday15.Value = ctrl.chkbFriday15.Checked
            newTimeTable.cpTTSatureday15.Value = ctrl.chkbSatureday15.Checked
            newTimeTable.cpTTSunday15.Value = ctrl.chkbSunday15.Checked
            newTimeTable.cpTTHours15.Value = ctrl.cbHours15.SelectedIndex
            newTimeTable.cpTTMinutes15.Value = ctrl.cbMinutes15.SelectedIndex
            newTimeTable.cpTTAction15.Value = ctrl.cbAction15.SelectedIndex
            ' After this last assignment, control falls through to End Sub. The method itself
            ' neither saves the template nor signals that values were assigned.
            newTimeTable.cpTTActionIndex15.Value = ctrl.nudActionIndex15.Value

        Catch ex As Exception
            ' The exception object is neither shown nor rethrown, so the user sees only this fixed
            ' text and the call returns normally. A caller cannot tell a partial copy from a full
            ' one, or learn which row failed.
            MsgBox("Failure while updating valve actuators parameters")
        End Try

    End Sub

End Class
