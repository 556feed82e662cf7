' Loads a weekly switching schedule from the parameter template into the controls of a
' uctlTimeTable, as part of EnOceanDevDesc's IDevDesc role. FillTimeTableControls takes the
' TimeTable held in m_EOParameterTemplates.EOParameterTemplate and copies its fifteen numbered
' entries onto the matching numbered controls, in order from entry 1 to entry 15. Each entry holds
' seven weekday flags, an hour, a minute, an action and an action index. The template is only read
' and the control is only written. Any exception during the copy ends it at that point and is
' reported with one message box.
Partial Public Class EnOceanDevDesc
    Implements IDevDesc

    ''' <summary>
    ''' Fills ctrl from the template's time table as it stands now. The caller must already have
    ''' populated m_EOParameterTemplates, its EOParameterTemplate and that template's TimeTable. The
    ''' item lists behind the cbHours, cbMinutes and cbAction controls must also be filled
    ''' beforehand, because selections are set here by position and no items are added.
    ''' </summary>
    Public Sub FillTimeTableControls(ByVal ctrl As uctlTimeTable)
        Dim tt As New TimeTable

        ' This read sits outside the Try. If m_EOParameterTemplates or its EOParameterTemplate is
        ' Nothing, the resulting exception goes to the caller rather than to the message box
        ' below.
        tt = m_EOParameterTemplates.EOParameterTemplate.TimeTable

        ' A single Try covers all fifteen entries, so a failure stops the fill where it happens.
        ' For example, a bad hour in entry 4 leaves entries 1 to 3 and entry 4's day boxes
        ' updated. Entry 4's minute, action and index, and all of entries 5 to 15, keep whatever
        ' they showed before.
        Try
            ' Inside the With, each leading dot refers to ctrl, so every assignment below targets
            ' the control passed in.
            With ctrl
                ' CBool turns a numeric flag into a check state: 0 gives unchecked, and any other
                ' number, such as 1 or 255, gives checked.
                .chkbMonday1.Checked = CBool(tt.cpTTMonday1.Value)
                .chkbTuesday1.Checked = CBool(tt.cpTTTuesday1.Value)
                .chkbWednesday1.Checked = CBool(tt.cpTTWednesday1.Value)
                .chkbThursday1.Checked = CBool(tt.cpTTThursday1.Value)
                .chkbFriday1.Checked = CBool(tt.cpTTFriday1.Value)
                .chkbSatureday1.Checked = CBool(tt.cpTTSatureday1.Value)
                .chkbSunday1.Checked = CBool(tt.cpTTSunday1.Value)

                ' The stored hour is used as a list position, not matched against item text. A
                ' Value of 7 selects the eighth item of cbHours1, which reads as hour 7 only if
                ' the list starts at 0 and rises by one. A position the control does not accept
                ' raises an exception, which is caught below.
                .cbHours1.SelectedIndex = tt.cpTTHours1.Value
                ' The minute is also a position. If the list held minutes in steps of five, a
                ' Value of 3 would select the fourth item and show 15.
                .cbMinutes1.SelectedIndex = tt.cpTTMinutes1.Value
                ' The action is a position in cbAction1's item list, so reordering those items
                ' changes which action each stored value displays.
                .cbAction1.SelectedIndex = tt.cpTTAction1.Value
                ' The action index is written as a number, not as a position. A value outside the
                ' range the control allows raises an exception and ends the fill here, before
                ' entry 2.
                .nudActionIndex1.Value = tt.cpTTActionIndex1.Value

                ' Entry 2 repeats entry 1's layout with controls and parameters suffixed 2. Each
                ' entry reads only its own parameters, so a change to one entry's mapping does not
                ' affect the others.
                .chkbMonday2.Checked = CBool(tt.cpTTMonday2.Value)
                .chkbTuesday2.Checked = CBool(tt.cpTTTuesday2.Value)
                .chkbWednesday2.Checked = CBool(tt.cpTTWednesday2.Value)
                .chkbThursday2.Checked = CBool(tt.cpTTThursday2.Value)
                .chkbFriday2.Checked = CBool(tt.cpTTFriday2.Value)
                .chkbSatureday2.Checked = CBool(tt.cpTTSatureday2.Value)
                .chkbSunday2.Checked = CBool(tt.cpTTSunday2.Value)

                ' The hour, minute and action follow the same position rule as entry 1. A stored
                ' value that fits entry 1's lists can still fail here if these lists hold fewer
                ' items.
                .cbHours2.SelectedIndex = tt.cpTTHours2.Value
                .cbMinutes2.SelectedIndex = tt.cpTTMinutes2.Value
                .cbAction2.SelectedIndex = tt.cpTTAction2.Value
                .nudActionIndex2.Value = tt.cpTTActionIndex2.Value

                .chkbMonday3.Checked = CBool(tt.cpTTMonday3.Value)
                .chkbTuesday3.Checked = CBool(tt.cpTTTuesday3.Value)
                .chkbWednesday3.Checked = CBool(tt.cpTTWednesday3.Value)
                .chkbThursday3.Checked = CBool(tt.cpTTThursday3.Value)
                .chkbFriday3.Checked = CBool(tt.cpTTFriday3.Value)
                .chkbSatureday3.Checked = CBool(tt.cpTTSatureday3.Value)
                .chkbSunday3.Checked = CBool(tt.cpTTSunday3.Value)

                .cbHours3.SelectedIndex = tt.cpTTHours3.Value
                .cbMinutes3.SelectedIndex = tt.cpTTMinutes3.Value
                .cbAction3.SelectedIndex = tt.cpTTAction3.Value
                .nudActionIndex3.Value = tt.cpTTActionIndex3.Value

                ' Entries are written in ascending order, and only that order decides how far an
                ' interrupted fill got. A failing entry 4 hides nothing about entries 1 to 3,
                ' which are already shown.
                .chkbMonday4.Checked = CBool(tt.cpTTMonday4.Value)
                .chkbTuesday4.Checked = CBool(tt.cpTTTuesday4.Value)
                .chkbWednesday4.Checked = CBool(tt.cpTTWednesday4.Value)
                .chkbThursday4.Checked = CBool(tt.cpTTThursday4.Value)
                .chkbFriday4.Checked = CBool(tt.cpTTFriday4.Value)
                .chkbSatureday4.Checked = CBool(tt.cpTTSatureday4.Value)
                .chkbSunday4.Checked = CBool(tt.cpTTSunday4.Value)

                .cbHours4.SelectedIndex = tt.cpTTHours4.Value
                .cbMinutes4.SelectedIndex = tt.cpTTMinutes4.Value
                .cbAction4.SelectedIndex = tt.cpTTAction4.Value
                .nudActionIndex4.Value = tt.cpTTActionIndex4.Value

                .chkbMonday5.Checked = CBool(tt.cpTTMonday5.Value)
                .chkbTuesday5.Checked = CBool(tt.cpTTTuesday5.Value)
                .chkbWednesday5.Checked = CBool(tt.cpTTWednesday5.Value)
                .chkbThursday5.Checked = CBool(tt.cpTTThursday5.Value)
                .chkbFriday5.Checked = CBool(tt.cpTTFriday5.Value)
                .chkbSatureday5.Checked = CBool(tt.cpTTSatureday5.Value)
                .chkbSunday5.Checked = CBool(tt.cpTTSunday5.Value)

                .cbHours5.SelectedIndex = tt.cpTTHours5.Value
                .cbMinutes5.SelectedIndex = tt.cpTTMinutes5.Value
                .cbAction5.SelectedIndex = tt.cpTTAction5.Value
                .nudActionIndex5.Value = tt.cpTTActionIndex5.Value

                ' Every entry copies seven day flags before its time and action. An exception in
                ' the hour, minute, action or index therefore always comes after that entry's day
                ' boxes have been set.
                .chkbMonday6.Checked = CBool(tt.cpTTMonday6.Value)
                .chkbTuesday6.Checked = CBool(tt.cpTTTuesday6.Value)
                .chkbWednesday6.Checked = CBool(tt.cpTTWednesday6.Value)
                .chkbThursday6.Checked = CBool(tt.cpTTThursday6.Value)
                .chkbFriday6.Checked = CBool(tt.cpTTFriday6.Value)
                .chkbSatureday6.Checked = CBool(tt.cpTTSatureday6.Value)
                .chkbSunday6.Checked = CBool(tt.cpTTSunday6.Value)

                .cbHours6.SelectedIndex = tt.cpTTHours6.Value
                .cbMinutes6.SelectedIndex = tt.cpTTMinutes6.Value
                .cbAction6.SelectedIndex = tt.cpTTAction6.Value
                .nudActionIndex6.Value = tt.cpTTActionIndex6.Value

                .chkbMonday7.Checked = CBool(tt.cpTTMonday7.Value)
                .chkbTuesday7.Checked = CBool(tt.cpTTTuesday7.Value)
                .chkbWednesday7.Checked = CBool(tt.cpTTWednesday7.Value)
                .chkbThursday7.Checked = CBool(tt.cpTTThursday7.Value)
                .chkbFriday7.Checked = CBool(tt.cpTTFriday7.Value)
                .chkbSatureday7.Checked = CBool(tt.cpTTSatureday7.Value)
                .chkbSunday7.Checked = CBool(tt.cpTTSunday7.Value)

                .cbHours7.SelectedIndex = tt.cpTTHours7.Value
                .cbMinutes7.SelectedIndex = tt.cpTTMinutes7.Value
                .cbAction7.SelectedIndex = tt.cpTTAction7.Value
                .nudActionIndex7.Value = tt.cpTTActionIndex7.Value

                .chkbMonday8.Checked = CBool(tt.cpTTMonday8.Value)
                .chkbTuesday8.Checked = CBool(tt.cpTTTuesday8.Value)
                .chkbWednesday8.Checked = CBool(tt.cpTTWednesday8.Value)
                .chkbThursday8.Checked = CBool(tt.cpTTThursday8.Value)
                .chkbFriday8.Checked = CBool(tt.cpTTFriday8.Value)
                .chkbSatureday8.Checked = CBool(tt.cpTTSatureday8.Value)
                .chkbSunday8.Checked = CBool(tt.cpTTSunday8.Value)

                .cbHours8.SelectedIndex = tt.cpTTHours8.Value
                .cbMinutes8.SelectedIndex = tt.cpTTMinutes8.Value
                .cbAction8.SelectedIndex = tt.cpTTAction8.Value
                .nudActionIndex8.Value = tt.cpTTActionIndex8.Value

                .chkbMonday9.Checked = CBool(tt.cpTTMonday9.Value)
                .chkbTuesday9.Checked = CBool(tt.cpTTTuesday9.Value)
                .chkbWednesday9.Checked = CBool(tt.cpTTWednesday9.Value)
                .chkbThursday9.Checked = CBool(tt.cpTTThursday9.Value)
                .chkbFriday9.Checked = CBool(tt.cpTTFriday9.Value)
                .chkbSatureday9.Checked = CBool(tt.cpTTSatureday9.Value)
                .chkbSunday9.Checked = CBool(tt.cpTTSunday9.Value)

                .cbHours9.SelectedIndex = tt.cpTTHours9.Value
                .cbMinutes9.SelectedIndex = tt.cpTTMinutes9.Value
                .cbAction9.SelectedIndex = tt.cpTTAction9.Value
                .nudActionIndex9.Value = tt.cpTTActionIndex9.Value

                ' Two-digit suffixes follow the same pattern. When adding or renaming controls,
                ' the suffix on the control and on the cpTT parameter must match, or one entry's
                ' values land in another's row.
                .chkbMonday10.Checked = CBool(tt.cpTTMonday10.Value)
                .chkbTuesday10.Checked = CBool(tt.cpTTTuesday10.Value)
                .chkbWednesday10.Checked = CBool(tt.cpTTWednesday10.Value)
                .chkbThursday10.Checked = CBool(tt.cpTTThursday10.Value)
                .chkbFriday10.Checked = CBool(tt.cpTTFriday10.Value)
                .chkbSatureday10.Checked = CBool(tt.cpTTSatureday10.Value)
                .chkbSunday10.Checked = CBool(tt.cpTTSunday10.Value)

                .cbHours10.SelectedIndex = tt.cpTTHours10.Value
                .cbMinutes10.SelectedIndex = tt.cpTTMinutes10.Value
                .cbAction10.SelectedIndex = tt.cpTTAction10.Value
                .nudActionIndex10.Value = tt.cpTTActionIndex10.Value

                .chkbMonday11.Checked = CBool(tt.cpTTMonday11.Value)
                .chkbTuesday11.Checked = CBool(tt.cpTTTuesday11.Value)
                .chkbWednesday11.Checked = CBool(tt.cpTTWednesday11.Value)
                .chkbThursday11.Checked = CBool(tt.cpTTThursday11.Value)
                .chkbFriday11.Checked = CBool(tt.cpTTFriday11.Value)
                .chkbSatureday11.Checked = CBool(tt.cpTTSatureday11.Value)
                .chkbSunday11.Checked = CBool(tt.cpTTSunday11.Value)

                .cbHours11.SelectedIndex = tt.cpTTHours11.Value
                .cbMinutes11.SelectedIndex = tt.cpTTMinutes11.Value
                .cbAction11.SelectedIndex = tt.cpTTAction11.Value
                .nudActionIndex11.Value = tt.cpTTActionIndex11.Value

                .chkbMonday12.Checked = CBool(tt.cpTTMonday12.Value)
                .chkbTuesday12.Checked = CBool(tt.cpTTTuesday12.Value)
                .chkbWednesday12.Checked = CBool(tt.cpTTWednesday12.Value)
                .chkbThursday12.Checked = CBool(tt.cpTTThursday12.Value)
                .chkbFriday12.Checked = CBool(tt.cpTTFriday12.Value)
                .chkbSatureday12.Checked = CBool(tt.cpTTSatureday12.Value)
                .chkbSunday12.Checked = CBool(tt.cpTTSunday12.Value)

                .cbHours12.SelectedIndex = tt.cpTTHours12.Value
                .cbMinutes12.SelectedIndex = tt.cpTTMinutes12.Value
                .cbAction12.SelectedIndex = tt.cpTTAction12.Value
                .nudActionIndex12.Value = tt.cpTTActionIndex12.Value

                .chkbMonday13.Checked = CBool(tt.cpTTMonday13.Value)
                .chkbTuesday13.Checked = CBool(tt.cpTTTuesday13.Value)
                .chkbWednesday13.Checked = CBool(tt.cpTTWednesday13.Value)
                .chkbThursday13.Checked = CBool(tt.cpTTThursday13.Value)
                .chkbFriday13.Checked = CBool(tt.cpTTFriday13.Value)
                .chkbSatureday13.Checked = CBool(tt.cpTTSatureday13.Value)
                .chkbSunday13.Checked = CBool(tt.cpTTSunday13.Value)

                .cbHours13.SelectedIndex = tt.cpTTHours13.Value
                .cbMinutes13.SelectedIndex = tt.cpTTMinutes13.Value
                .cbAction13.SelectedIndex = tt.cpTTAction13.Value
                .nudActionIndex13.Value = tt.cpTTActionIndex13.Value

                .chkbMonday14.Checked = CBool(tt.cpTTMonday14.Value)
                .chkbTuesday14.Checked = CBool(tt.cpTTTuesday14.Value)
                .chkbWednesday14.Checked = CBool(tt.cpTTWednesday14.Value)
                .chkbThursday14.Checked = CBool(tt.cpTTThursday14.Value)
                .chkbFriday14.Checked = CBool(tt.cpTTFriday14.Value)
                .chkbSatureday14.Checked = CBool(tt.cpTTSatureday14.Value)
                .chkbSunday14.Checked = CBool(tt.cpTTSunday14.Value)

                .cbHours14.SelectedIndex = tt.cpTTHours14.Value
                .cbMinutes14.SelectedIndex = tt.cpTTMinutes14.Value
                .cbAction14.SelectedIndex = tt.cpTTAction14.Value
                .nudActionIndex14.Value = tt.cpTTActionIndex14.Value

                .chkbMonday15.Checked = CBool(tt.cpTTMonday15.Value)
                .chkbTuesday15.Checked = CBool(tt.cpTTTuesday15.Value)
                .chkbWednesday15.Checked = CBool(tt.cpTTWednesday15.Value)
                .chkbThursday15.Checked = CBool(tt.cpTTThursday15.Value)
                .chkbFriday15.Checked = CBool(tt.cpTTFriday15.Value)
                .chkbSatureday15.Checked = CBool(tt.cpTTSatureday15.Value)
                .chkbSunday15.Checked = CBool(tt.cpTTSunday15.Value)

                ' Entry 15 is the last one copied. Once its index is set, the With block ends and
                ' ctrl shows the whole schedule.
                .cbHours15.SelectedIndex = tt.cpTTHours15.Value
                .cbMinutes15.SelectedIndex = tt.cpTTMinutes15.Value
                .cbAction15.SelectedIndex = tt.cpTTAction15.Value
                .nudActionIndex15.Value = tt.cpTTActionIndex15.Value
            End With
        Catch ex As Exception
            ' Only this fixed text is shown, not the exception's type or message. The sub then
            ' returns normally, so the caller cannot tell from the call that the controls may be
            ' only partly filled.
            MsgBox("Failure while updating TimeTable parameters")
        End Try
    End Sub

End Class
