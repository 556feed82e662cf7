Partial Public Class uctlButtons
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Turns a menu list index into the device code. Indices 1 to 18 form six groups of three. The
    ''' group number goes in the low byte, and the position 1 to 3 goes in bits 12 and up. So index
    ''' n gives ((n - 1) Mod 3 + 1) * 4096 + ((n - 1) \ 3 + 1). Example: index 5 gives 2 * 4096 + 2
    ''' = 8194. Indices 19 to 28 use single-byte codes with no position part. Unknown indices give
    ''' 0.
    ''' </summary>
    Public Function calculateMenuSetting(ByVal i As Integer) As UInt16

        ' The table pairs each index with its code explicitly instead of computing the formula, so
        ' each pair can be read and matched against calculateMenuIndex. Any value outside 0 to 28,
        ' including a negative index or -1 for no selection, reaches Case Else.
        Select Case (i)

            ' Index 0 is the empty entry. Code 0 reads back through calculateMenuIndex as index 0
            ' with ctrl hidden, so 0 survives a write and read round trip.
            Case 0
                calculateMenuSetting = 0
            Case 1
                ' The first group starts here: 4097 = 1 * 4096 + 1, which is position 1 in group
                ' 1. Each group's codes are group + 4096, group + 8192 and group + 12288.
                calculateMenuSetting = 4097
            Case 2
                calculateMenuSetting = 8193
            Case 3
                calculateMenuSetting = 12289
            Case 4
                calculateMenuSetting = 4098
            Case 5
                calculateMenuSetting = 8194
            Case 6
                calculateMenuSetting = 12290
            Case 7
                ' Worked value: index 7 gives (6 Mod 3 + 1) * 4096 + (6 \ 3 + 1) = 1 * 4096 + 3 =
                ' 4099, so group 3 begins again at position 1.
                calculateMenuSetting = 4099
            Case 8
                calculateMenuSetting = 8195
            Case 9
                calculateMenuSetting = 12291
            Case 10
                calculateMenuSetting = 4100
            Case 11
                calculateMenuSetting = 8196
            Case 12
                calculateMenuSetting = 12292
            Case 13
                calculateMenuSetting = 4101
            Case 14
                calculateMenuSetting = 8197
            Case 15
                calculateMenuSetting = 12293
            Case 16
                calculateMenuSetting = 4102
            Case 17
                calculateMenuSetting = 8198
            Case 18
                ' Index 18 is the last grouped entry: 3 * 4096 + 6 = 12294. This is the largest
                ' code the table returns, and it fits in UInt16 with room for channel bits 8 to
                ' 11.
                calculateMenuSetting = 12294
            Case 19
                ' The single-byte codes start at 7, just above the highest group number 6. A low
                ' byte of 1 to 6 therefore always means a grouped code, and 7 or more means a
                ' single code when calculateMenuIndex reads it back.
                calculateMenuSetting = 7
            Case 20
                calculateMenuSetting = 8
            Case 21
                calculateMenuSetting = 9
            Case 22
                calculateMenuSetting = 10
            Case 23
                calculateMenuSetting = 11
            Case 24
                calculateMenuSetting = 12
            Case 25
                ' Index 25 uses 192, and indices 26 to 28 are not in ascending code order.
                ' calculateMenuIndex must keep exactly the same pairs, or a code read from a
                ' device lands on the wrong list entry.
                calculateMenuSetting = 192
            Case 26
                calculateMenuSetting = 14
            Case 27
                calculateMenuSetting = 13
            Case 28
                calculateMenuSetting = 15
            ' An out-of-range index returns the same code as the empty entry, so it is written out
            ' as no function rather than raising an error.
            Case Else
                calculateMenuSetting = 0
        End Select


    End Function

    ''' <summary>
    ''' Inverse of calculateMenuSetting. The low byte selects the function group, and i \ 4096
    ''' selects the entry within groups 1 to 6. Bits 8 to 11 are ignored here; calculateChannel
    ''' reads them instead. For every index n from 0 to 28,
    ''' calculateMenuIndex(calculateMenuSetting(n)) returns n. The visibility of ctrl is set as a
    ''' side effect, so ctrl must not be Nothing.
    ''' </summary>
    Public Function calculateMenuIndex(ByVal i As UInt16, ByVal ctrl As System.Windows.Forms.Control) As Int16

        ' Mod 256 drops the position part and any channel bits in one step, so a code that carries
        ' a channel still finds its group. Example: 8706 = 8194 + 2 * 256 has low byte 2, and 8706
        ' \ 4096 = 2, so the result is index 5. calculateChannel then reads channel 2 from 8706
        ' Mod 4096 = 514.
        Select Case (i Mod 256)

            ' Code 0 reads as index 0 with ctrl hidden, the same as any unlisted low byte.
            Case 0
                ' Visibility is assigned in every branch except 192, because ctrl is the value
                ' field that goes with the list this index is loaded into.
                ctrl.Visible = False
                calculateMenuIndex = 0
            Case 1
                ctrl.Visible = True
                ' Example: 8194 has low byte 2, and 8194 \ 4096 = 2, so the result is index 5. A
                ' high part of 0 or above 3 falls back to the first entry of the group.
                If (i \ 4096 = 1) Then
                    calculateMenuIndex = 1
                ElseIf (i \ 4096 = 2) Then
                    calculateMenuIndex = 2
                ElseIf (i \ 4096 = 3) Then
                    calculateMenuIndex = 3
                Else
                    calculateMenuIndex = 1
                End If

            ' Group 2 covers indices 4 to 6. In every group the first index is 3 * (group - 1) +
            ' 1, and the high part adds 0, 1 or 2 to it.
            Case 2
                ctrl.Visible = True
                If (i \ 4096 = 1) Then
                    calculateMenuIndex = 4
                ElseIf (i \ 4096 = 2) Then
                    calculateMenuIndex = 5
                ElseIf (i \ 4096 = 3) Then
                    calculateMenuIndex = 6
                Else
                    calculateMenuIndex = 4
                End If
            Case 3
                ctrl.Visible = True
                If (i \ 4096 = 1) Then
                    calculateMenuIndex = 7
                ElseIf (i \ 4096 = 2) Then
                    calculateMenuIndex = 8
                ElseIf (i \ 4096 = 3) Then
                    calculateMenuIndex = 9
                Else
                    calculateMenuIndex = 7
                End If
            Case 4
                ctrl.Visible = True
                If (i \ 4096 = 1) Then
                    calculateMenuIndex = 10
                ElseIf (i \ 4096 = 2) Then
                    calculateMenuIndex = 11
                ElseIf (i \ 4096 = 3) Then
                    calculateMenuIndex = 12
                Else
                    calculateMenuIndex = 10
                End If
            ' Group 5 covers indices 13 to 15. Example: 4869 has low byte 5 and 4869 \ 4096 = 1,
            ' so the result is 13.
            Case 5
                ctrl.Visible = True
                If (i \ 4096 = 1) Then
                    calculateMenuIndex = 13
                ElseIf (i \ 4096 = 2) Then
                    calculateMenuIndex = 14
                ElseIf (i \ 4096 = 3) Then
                    calculateMenuIndex = 15
                Else
                    calculateMenuIndex = 13
                End If
            ' Group 6 is the last grouped entry, covering indices 16 to 18. Only low bytes 1 to 6
            ' look at i \ 4096; all later cases ignore the high part completely.
            Case 6
                ctrl.Visible = True
                If (i \ 4096 = 1) Then
                    calculateMenuIndex = 16
                ElseIf (i \ 4096 = 2) Then
                    calculateMenuIndex = 17
                ElseIf (i \ 4096 = 3) Then
                    calculateMenuIndex = 18
                Else
                    calculateMenuIndex = 16
                End If
            ' Single-byte codes 7 and 12 to 15 hide ctrl. Codes 8 to 11 show it; these are indices
            ' 20 to 23.
            Case 7
                ' The result is set before the visibility here, the reverse of the grouped cases.
                ' The order has no effect because the two assignments are independent.
                calculateMenuIndex = 19
                ctrl.Visible = False
            Case 8
                ctrl.Visible = True
                calculateMenuIndex = 20
            Case 9
                ctrl.Visible = True
                calculateMenuIndex = 21
            Case 10
                ctrl.Visible = True
                calculateMenuIndex = 22
            Case 11
                ctrl.Visible = True
                calculateMenuIndex = 23
            Case 12
                calculateMenuIndex = 24
                ctrl.Visible = False
            Case 13
                ' Codes 13 and 14 map back to indices 27 and 26. This mirrors the swapped pairs in
                ' calculateMenuSetting, so both directions agree.
                calculateMenuIndex = 27
                ctrl.Visible = False
            Case 14
                calculateMenuIndex = 26
                ctrl.Visible = False
            Case 15
                calculateMenuIndex = 28
                ctrl.Visible = False
            ' This case assigns no visibility, so ctrl keeps whatever Visible value it had before
            ' the call.
            Case 192
                calculateMenuIndex = 25
            ' Low bytes 16 to 191 and 193 to 255 land here. An unrecognised device code is shown
            ' as the empty entry, with its value field hidden.
            Case Else
                calculateMenuIndex = 0
                ctrl.Visible = False
        End Select

    End Function

    ''' <summary>
    ''' Turns a button list index into a single-byte device code. Indices 1 to 11 map to 160 to 170
    ''' in order. Then 12 and 13 map to 172 and 173, and 14 maps to 171. calculateButtonIndex must
    ''' keep the same pairs. Unknown indices give 0.
    ''' </summary>
    Public Function calculateButtonSetting(ByVal i As Integer) As UInt16
        ' The match is made on i directly, so a negative index, -1 for no selection, or anything
        ' above 14 falls to Case Else and gives 0.
        Select Case i

            Case 0
                calculateButtonSetting = 0
            Case 1
                ' Indices 1 to 11 follow code = 159 + index. Example: index 5 gives 164.
                calculateButtonSetting = 160
            Case 2
                calculateButtonSetting = 161
            Case 3
                calculateButtonSetting = 162
            Case 4
                calculateButtonSetting = 163
            Case 5
                calculateButtonSetting = 164
            Case 6
                calculateButtonSetting = 165
            Case 7
                calculateButtonSetting = 166
            Case 8
                calculateButtonSetting = 167
            Case 9
                calculateButtonSetting = 168
            Case 10
                calculateButtonSetting = 169
            Case 11
                calculateButtonSetting = 170
            Case 12
                ' Indices 12 and 13 skip code 171, which index 14 takes instead. A code's position
                ' in the list therefore cannot be found by subtracting 159 beyond index 11.
                calculateButtonSetting = 172
            Case 13
                calculateButtonSetting = 173
            Case 14
                calculateButtonSetting = 171
            Case Else
                calculateButtonSetting = 0
        End Select
    End Function

    ''' <summary>
    ''' Inverse of calculateButtonSetting. Only the low byte is read, so channel bits above it do
    ''' not change the result. The visibility of ctrl follows the same rule as the handlers for
    ''' buttons 8 and up: it is hidden for code 0 (index 0) and code 168 (index 9), and shown for
    ''' the other listed codes. ctrl must not be Nothing.
    ''' </summary>
    Public Function calculateButtonIndex(ByVal i As Integer, ByVal ctrl As System.Windows.Forms.Control) As Int16

        ' Example: 675 = 2 * 256 + 163 has low byte 163, so the result is index 4.
        ' calculateChannel(675) reads channel 2 from the same value. A negative i gives a negative
        ' remainder, which matches no case here.
        Select Case (i Mod 256)

            Case 0
                calculateButtonIndex = 0
                ctrl.Visible = False
            Case 160
                calculateButtonIndex = 1
                ctrl.Visible = True
            Case 161
                calculateButtonIndex = 2
                ctrl.Visible = True
            Case 162
                calculateButtonIndex = 3
                ctrl.Visible = True
            Case 163
                calculateButtonIndex = 4
                ctrl.Visible = True
            Case 164
                calculateButtonIndex = 5
                ctrl.Visible = True
            Case 165
                calculateButtonIndex = 6
                ctrl.Visible = True
            Case 166
                calculateButtonIndex = 7
                ctrl.Visible = True
            Case 167
                calculateButtonIndex = 8
                ctrl.Visible = True
            Case 168
                calculateButtonIndex = 9
                ctrl.Visible = False
            Case 169
                calculateButtonIndex = 10
                ctrl.Visible = True
            Case 170
                calculateButtonIndex = 11
                ctrl.Visible = True
            Case 172
                calculateButtonIndex = 12
                ctrl.Visible = True
            Case 173
                calculateButtonIndex = 13
                ctrl.Visible = True
            Case 171
                calculateButtonIndex = 14
                ctrl.Visible = True

            ' Unlike code 0, this branch returns index 0 without touching ctrl, so the value field
            ' keeps the visibility it had before the call.
            Case Else
                calculateButtonIndex = 0
        End Select

    End Function

    ''' <summary>
    ''' Returns the value of bits 8 to 11 of a device code, capped at 9. The position part is
    ''' stripped first, so the same channel comes out of a grouped menu code and a single-byte
    ''' button code. Example: the plain menu code 8194 gives 8194 Mod 4096 = 2, which is channel 0.
    ''' </summary>
    Public Function calculateChannel(ByVal i As Integer) As Int16
        ' Integer holds the channel while the thresholds are tested. It is narrowed to the Int16
        ' result only on return, and values 0 to 9 always fit.
        Dim iChannel As Integer
        ' i must be non-negative. Mod keeps the sign of i, and a negative remainder throws
        ' OverflowException when converted to UInt16.
        Dim mod256 As UInt16 = CInt(i Mod 4096)


        ' This amounts to (i Mod 4096) \ 256, the value of bits 8 to 11, capped at 9. Values 10 to
        ' 15 all read as channel 9. Example: 4869 Mod 4096 = 773, which is at least 768, so the
        ' channel is 3.
        If (mod256 >= 2304) Then
            ' The tests run from the highest threshold down, so the first one that holds gives the
            ' channel. Each step is 256 wide, which is one value of bits 8 to 11.
            iChannel = 9
        ElseIf (mod256 >= 2048) Then
            iChannel = 8
        ElseIf (mod256 >= 1792) Then
            iChannel = 7
        ElseIf (mod256 >= 1536) Then
            iChannel = 6
        ElseIf (mod256 >= 1280) Then
            iChannel = 5
        ElseIf (mod256 >= 1024) Then
            iChannel = 4
        ElseIf (mod256 >= 768) Then
            iChannel = 3
        ElseIf (mod256 >= 512) Then
            iChannel = 2
        ElseIf (mod256 >= 256) Then
            iChannel = 1
        Else
            ' Values below 256 carry no channel bits. Example: the button code 168 alone gives
            ' channel 0.
            iChannel = 0

        End If

        If (iChannel > 9) Then
            MsgBox("Fehler Index Taster")
            Return (0)
        Else
            Return (iChannel)
        End If


    End Function

    Public Function interpreteButton(ByVal i As Integer) As Int16

        Return (1)

    End Function

    Public Function interpreteButtonHigh(ByVal i As Integer) As Int16

        Return (1)

    End Function

    ''' <summary>
    ''' Mirror of EnableControls. The two lists must stay in step so that a disable and enable cycle
    ''' restores every input.
    ''' </summary>
    Public Sub DisableControls()
        ' Only Enabled changes here, so the lists keep their SelectedIndex and the value fields
        ' keep their Value and Visible state. The form still shows the last loaded settings while
        ' input is blocked. Button 1 and buttons 4 to 31 are covered.
        cbButton1.Enabled = False
        cbButton4.Enabled = False
        cbButton5.Enabled = False
        cbButton6.Enabled = False
        cbButton7.Enabled = False
        cbButton8.Enabled = False
        cbButton9.Enabled = False
        cbButton10.Enabled = False
        cbButton11.Enabled = False
        cbButton12.Enabled = False
        cbButton13.Enabled = False
        cbButton14.Enabled = False
        cbButton15.Enabled = False
        cbButton16.Enabled = False
        cbButton17.Enabled = False
        cbButton18.Enabled = False
        cbButton19.Enabled = False
        cbButton20.Enabled = False
        cbButton21.Enabled = False
        cbButton22.Enabled = False
        cbButton23.Enabled = False
        cbButton24.Enabled = False
        cbButton25.Enabled = False
        cbButton26.Enabled = False
        cbButton27.Enabled = False
        cbButton28.Enabled = False
        cbButton29.Enabled = False
        cbButton30.Enabled = False
        cbButton31.Enabled = False


        ' The invert lists are disabled even while SetNonEnOceanTypeSettings has them hidden, so
        ' their Enabled state stays matched with the other inputs.
        cbClip.Enabled = False
        cbLockButtons.Enabled = False
        cbInvertLight.Enabled = False
        cbInvertLightDimm.Enabled = False
        cbInvertShutter.Enabled = False
        cbInvertUniversal.Enabled = False
        cbInvertValue.Enabled = False
        cbInvertScene.Enabled = False

        ' The numeric fields follow the same order as the lists above, with nudClip added last,
        ' which makes the two halves easy to compare against EnableControls.
        nudButton1.Enabled = False
        nudButton4.Enabled = False
        nudButton5.Enabled = False
        nudButton6.Enabled = False
        nudButton7.Enabled = False
        nudButton8.Enabled = False
        nudButton9.Enabled = False
        nudButton10.Enabled = False
        nudButton11.Enabled = False
        nudButton12.Enabled = False
        nudButton13.Enabled = False
        nudButton14.Enabled = False
        nudButton15.Enabled = False
        nudButton16.Enabled = False
        nudButton17.Enabled = False
        nudButton18.Enabled = False
        nudButton19.Enabled = False
        nudButton20.Enabled = False
        nudButton21.Enabled = False
        nudButton22.Enabled = False
        nudButton23.Enabled = False
        nudButton24.Enabled = False
        nudButton25.Enabled = False
        nudButton26.Enabled = False
        nudButton27.Enabled = False
        nudButton28.Enabled = False
        nudButton29.Enabled = False
        nudButton30.Enabled = False
        nudButton31.Enabled = False
        nudClip.Enabled = False

    End Sub

    ''' <summary>
    ''' Enables every input that DisableControls disables, including buttons 16 to 31. A variant
    ''' restriction from SetLTypeSettings therefore has to be applied again after this runs.
    ''' </summary>
    Public Sub EnableControls()
        ' The lists are enabled whatever their selection is, and field visibility is left to the
        ' SelectedIndexChanged handlers.
        cbButton1.Enabled = True
        cbButton4.Enabled = True
        cbButton5.Enabled = True
        cbButton6.Enabled = True
        cbButton7.Enabled = True
        cbButton8.Enabled = True
        cbButton9.Enabled = True
        cbButton10.Enabled = True
        cbButton11.Enabled = True
        cbButton12.Enabled = True
        cbButton13.Enabled = True
        cbButton14.Enabled = True
        cbButton15.Enabled = True
        cbButton16.Enabled = True
        cbButton17.Enabled = True
        cbButton18.Enabled = True
        cbButton19.Enabled = True
        cbButton20.Enabled = True
        cbButton21.Enabled = True
        cbButton22.Enabled = True
        cbButton23.Enabled = True
        cbButton24.Enabled = True
        cbButton25.Enabled = True
        cbButton26.Enabled = True
        cbButton27.Enabled = True
        cbButton28.Enabled = True
        cbButton29.Enabled = True
        cbButton30.Enabled = True
        cbButton31.Enabled = True


        ' The invert lists are enabled here even when they are hidden; SetEnOceanTypeSettings and
        ' SetNonEnOceanTypeSettings control only whether they can be seen.
        cbClip.Enabled = True
        cbLockButtons.Enabled = True
        cbInvertLight.Enabled = True
        cbInvertLightDimm.Enabled = True
        cbInvertShutter.Enabled = True
        cbInvertUniversal.Enabled = True
        cbInvertValue.Enabled = True
        cbInvertScene.Enabled = True

        ' This also enables nudButton16 to nudButton31, which undoes SetLTypeSettings in the same
        ' way the list loop above does.
        nudButton1.Enabled = True
        nudButton4.Enabled = True
        nudButton5.Enabled = True
        nudButton6.Enabled = True
        nudButton7.Enabled = True
        nudButton8.Enabled = True
        nudButton9.Enabled = True
        nudButton10.Enabled = True
        nudButton11.Enabled = True
        nudButton12.Enabled = True
        nudButton13.Enabled = True
        nudButton14.Enabled = True
        nudButton15.Enabled = True
        nudButton16.Enabled = True
        nudButton17.Enabled = True
        nudButton18.Enabled = True
        nudButton19.Enabled = True
        nudButton20.Enabled = True
        nudButton21.Enabled = True
        nudButton22.Enabled = True
        nudButton23.Enabled = True
        nudButton24.Enabled = True
        nudButton25.Enabled = True
        nudButton26.Enabled = True
        nudButton27.Enabled = True
        nudButton28.Enabled = True
        nudButton29.Enabled = True
        nudButton30.Enabled = True
        nudButton31.Enabled = True
        nudClip.Enabled = True

    End Sub

    ''' <summary>
    ''' Each SelectedIndex assignment raises SelectedIndexChanged when the index actually changes,
    ''' so the handlers below run. They hide the value fields that index 0 does not use. They also
    ''' set ParamChanged for any list whose stored old index is not 0. Every list needs at least one
    ''' item and every numeric field must allow 0, or the assignment throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub InitControls()
        ' Each assignment runs that list's handler, which compares 0 with the stored old index.
        ' Only a list whose old index is already 0 turns its text black, and the old values are
        ' not reset here, so a reset after loading can leave ParamChanged set.
        cbClip.SelectedIndex = 0
        cbButton1.SelectedIndex = 0
        cbButton4.SelectedIndex = 0
        cbButton5.SelectedIndex = 0
        cbButton6.SelectedIndex = 0
        cbButton7.SelectedIndex = 0
        cbButton8.SelectedIndex = 0
        cbButton9.SelectedIndex = 0
        cbButton10.SelectedIndex = 0
        cbButton11.SelectedIndex = 0
        cbButton12.SelectedIndex = 0
        cbButton13.SelectedIndex = 0
        cbButton14.SelectedIndex = 0
        cbButton15.SelectedIndex = 0
        cbButton16.SelectedIndex = 0
        cbButton17.SelectedIndex = 0
        cbButton18.SelectedIndex = 0
        cbButton19.SelectedIndex = 0
        cbButton20.SelectedIndex = 0
        cbButton21.SelectedIndex = 0
        cbButton22.SelectedIndex = 0
        cbButton23.SelectedIndex = 0
        cbButton24.SelectedIndex = 0
        cbButton25.SelectedIndex = 0
        cbButton26.SelectedIndex = 0
        cbButton27.SelectedIndex = 0
        cbButton28.SelectedIndex = 0
        cbButton29.SelectedIndex = 0
        cbButton30.SelectedIndex = 0
        cbButton31.SelectedIndex = 0



        ' The invert lists also go to index 0, whether they are visible or not.
        cbInvertLight.SelectedIndex = 0
        cbInvertLightDimm.SelectedIndex = 0
        cbInvertShutter.SelectedIndex = 0
        cbInvertUniversal.SelectedIndex = 0
        cbInvertValue.SelectedIndex = 0
        cbInvertScene.SelectedIndex = 0

        ' The values are reset after the lists, so the handlers have already chosen which fields
        ' are visible. The hidden fields are zeroed too, so a field that a later selection shows
        ' starts at 0.
        nudClip.Value = 0
        nudButton1.Value = 0
        nudButton4.Value = 0
        nudButton5.Value = 0
        nudButton6.Value = 0
        nudButton7.Value = 0
        nudButton8.Value = 0
        nudButton9.Value = 0
        nudButton10.Value = 0
        nudButton11.Value = 0
        nudButton12.Value = 0
        nudButton13.Value = 0
        nudButton14.Value = 0
        nudButton15.Value = 0
        nudButton16.Value = 0
        nudButton17.Value = 0
        nudButton18.Value = 0
        nudButton19.Value = 0
        nudButton20.Value = 0
        nudButton21.Value = 0
        nudButton22.Value = 0
        nudButton23.Value = 0
        nudButton24.Value = 0
        nudButton25.Value = 0
        nudButton26.Value = 0
        nudButton27.Value = 0
        nudButton28.Value = 0
        nudButton29.Value = 0
        nudButton30.Value = 0
        nudButton31.Value = 0

    End Sub

    ''' <summary>
    ''' Shows the invert options and their group box. SetNonEnOceanTypeSettings hides the same set,
    ''' so both must list the same controls.
    ''' </summary>
    Public Sub SetEnOceanTypeSettings()
        ' The child lists are made visible before their group box, and both steps are always done
        ' together, so no list is left showing with its box hidden after this call.
        cbInvertLight.Visible = True
        cbInvertLightDimm.Visible = True
        cbInvertShutter.Visible = True
        cbInvertUniversal.Visible = True
        cbInvertValue.Visible = True
        cbInvertScene.Visible = True
        gbInvert.Visible = True
    End Sub


    Public Sub SetNonEnOceanTypeSettings()
        ' This hides exactly the controls that SetEnOceanTypeSettings shows. Enabled is not
        ' changed, so DisableControls and EnableControls still act on these hidden lists.
        cbInvertLight.Visible = False
        cbInvertLightDimm.Visible = False
        cbInvertShutter.Visible = False
        cbInvertUniversal.Visible = False
        cbInvertValue.Visible = False
        cbInvertScene.Visible = False
        gbInvert.Visible = False
    End Sub

    ''' <summary>
    ''' Changes only Enabled for buttons 16 to 31; visibility is left as it is.
    ''' </summary>
    Public Sub SetSTypeSettings()
        ' This undoes SetLTypeSettings for buttons 16 to 31 only. Buttons 1 to 15 and the clip
        ' keep their current Enabled state, so running this after DisableControls leaves those
        ' inputs disabled.
        cbButton16.Enabled = True
        cbButton17.Enabled = True
        cbButton18.Enabled = True
        cbButton19.Enabled = True
        cbButton20.Enabled = True
        cbButton21.Enabled = True
        cbButton22.Enabled = True
        cbButton23.Enabled = True
        cbButton24.Enabled = True
        cbButton25.Enabled = True
        cbButton26.Enabled = True
        cbButton27.Enabled = True
        cbButton28.Enabled = True
        cbButton29.Enabled = True
        cbButton30.Enabled = True
        cbButton31.Enabled = True

        ' The value fields are enabled in the same range as the lists above. Their Visible state
        ' still depends on the handler of each matching list.
        nudButton16.Enabled = True
        nudButton17.Enabled = True
        nudButton18.Enabled = True
        nudButton19.Enabled = True
        nudButton20.Enabled = True
        nudButton21.Enabled = True
        nudButton22.Enabled = True
        nudButton23.Enabled = True
        nudButton24.Enabled = True
        nudButton25.Enabled = True
        nudButton26.Enabled = True
        nudButton27.Enabled = True
        nudButton28.Enabled = True
        nudButton29.Enabled = True
        nudButton30.Enabled = True
        nudButton31.Enabled = True

    End Sub
    ''' <summary>
    ''' Disables buttons 16 to 31 and their value fields for this variant. EnableControls turns them
    ''' back on, so this must run after it to take effect.
    ''' </summary>
    Public Sub SetLTypeSettings()
        ' EnableControls sets all of these back to True. This call only has an effect if it comes
        ' after the last EnableControls call.
        cbButton16.Enabled = False
        cbButton17.Enabled = False
        cbButton18.Enabled = False
        cbButton19.Enabled = False
        cbButton20.Enabled = False
        cbButton21.Enabled = False
        cbButton22.Enabled = False
        cbButton23.Enabled = False
        cbButton24.Enabled = False
        cbButton25.Enabled = False
        cbButton26.Enabled = False
        cbButton27.Enabled = False
        cbButton28.Enabled = False
        cbButton29.Enabled = False
        cbButton30.Enabled = False
        cbButton31.Enabled = False

        ' The value fields for the same buttons are disabled here, so a hidden selection cannot be
        ' edited through its numeric field either.
        nudButton16.Enabled = False
        nudButton17.Enabled = False
        nudButton18.Enabled = False
        nudButton19.Enabled = False
        nudButton20.Enabled = False
        nudButton21.Enabled = False
        nudButton22.Enabled = False
        nudButton23.Enabled = False
        nudButton24.Enabled = False
        nudButton25.Enabled = False
        nudButton26.Enabled = False
        nudButton27.Enabled = False
        nudButton28.Enabled = False
        nudButton29.Enabled = False
        nudButton30.Enabled = False
        nudButton31.Enabled = False
    End Sub

    ''' <summary>
    ''' The clip list uses the same change tracking as the button lists.
    ''' </summary>
    Private Sub cbClip_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbClip.SelectedIndexChanged
        ' oldClip is a list index, compared directly with SelectedIndex.
        If oldClip = cbClip.SelectedIndex Then
            cbClip.ForeColor = Color.Black
        Else
            ' The text colour is not changed on this branch; a pick different from the stored
            ' index only sets ParamChanged.
            ParamChanged = True
        End If

        ' The clip and buttons 8 and up use the button function list. The value field is hidden
        ' only for index 0 and index 9, so no selection (-1) shows it.
        If (((cbClip.SelectedIndex = 0) Or (cbClip.SelectedIndex = 9))) Then
            ' Index 0 and index 9 are codes 0 and 168 in calculateButtonSetting, the two codes
            ' that calculateButtonIndex also hides the value for.
            nudClip.Visible = False
        Else
            nudClip.Visible = True


        End If
    End Sub

    ''' <summary>
    ''' Every list handler follows the same pattern. The stored old value is a list index, not a
    ''' device code, because it is compared with SelectedIndex. Picking the old index restores black
    ''' text, and any other pick sets ParamChanged. Picking the old index again does not clear
    ''' ParamChanged.
    ''' </summary>
    Private Sub cbButton1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton1.SelectedIndexChanged
        If oldButton1 = cbButton1.SelectedIndex Then
            cbButton1.ForeColor = Color.Black
        Else
            ' The flag only ever turns on here. Clearing it has to happen outside these handlers,
            ' for example when new old values are stored after a load or save.
            ParamChanged = True
        End If

        ' Buttons 1 and 4 to 7 use the menu function list, indices 0 to 28. The value field shows
        ' only for indices 20 to 23, 26 and 27. No selection (-1) falls under the first test and
        ' hides it.
        If (((cbButton1.SelectedIndex < 20) Or (cbButton1.SelectedIndex = 24) _
          Or (cbButton1.SelectedIndex = 25) Or (cbButton1.SelectedIndex = 28))) Then
            nudButton1.Visible = False

        Else
            ' The indices that show the field, 20 to 23, 26 and 27, are the menu codes 8 to 11, 14
            ' and 13 in calculateMenuSetting.
            nudButton1.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Button 4 uses the same menu list and the same visibility rule as button 1, with its own
    ''' stored old index.
    ''' </summary>
    Private Sub cbButton4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton4.SelectedIndexChanged
        If oldButton4 = cbButton4.SelectedIndex Then
            cbButton4.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        ' The thresholds match cbButton1_SelectedIndexChanged. A change to the menu list layout
        ' has to be repeated in the handlers for buttons 1 and 4 to 7.
        If (((cbButton4.SelectedIndex < 20) Or (cbButton4.SelectedIndex = 24) _
          Or (cbButton4.SelectedIndex = 25) Or (cbButton4.SelectedIndex = 28))) Then
            nudButton4.Visible = False

        Else
            nudButton4.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' This is the same menu-list handler again, for button 5.
    ''' </summary>
    Private Sub cbButton5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton5.SelectedIndexChanged
        If oldButton5 = cbButton5.SelectedIndex Then
            cbButton5.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton5.SelectedIndex < 20) Or (cbButton5.SelectedIndex = 24) _
          Or (cbButton5.SelectedIndex = 25) Or (cbButton5.SelectedIndex = 28))) Then
            nudButton5.Visible = False

        Else
            nudButton5.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' This is the same menu-list handler again, for button 6.
    ''' </summary>
    Private Sub cbButton6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton6.SelectedIndexChanged
        If oldButton6 = cbButton6.SelectedIndex Then
            cbButton6.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton6.SelectedIndex < 20) Or (cbButton6.SelectedIndex = 24) _
          Or (cbButton6.SelectedIndex = 25) Or (cbButton6.SelectedIndex = 28))) Then
            nudButton6.Visible = False

        Else
            nudButton6.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Button 7 is the last list that uses the menu function list. From button 8 on, the handlers
    ''' use the button function rule.
    ''' </summary>
    Private Sub cbButton7_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton7.SelectedIndexChanged
        If oldButton7 = cbButton7.SelectedIndex Then
            cbButton7.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton7.SelectedIndex < 20) Or (cbButton7.SelectedIndex = 24) _
          Or (cbButton7.SelectedIndex = 25) Or (cbButton7.SelectedIndex = 28))) Then
            nudButton7.Visible = False

        Else
            nudButton7.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Buttons 8 to 29 use the button function list, the same as the clip. Each compares with its
    ''' own oldButton field, and each sets the shared ParamChanged flag.
    ''' </summary>
    Private Sub cbButton8_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton8.SelectedIndexChanged
        If oldButton8 = cbButton8.SelectedIndex Then
            cbButton8.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        ' Same rule as calculateButtonIndex: index 0 (code 0) and index 9 (code 168) carry no
        ' value.
        If (((cbButton8.SelectedIndex = 0) Or (cbButton8.SelectedIndex = 9))) Then
            ' The value field is hidden only for index 0 and index 9. Every other index, including
            ' -1 for no selection, shows it.
            nudButton8.Visible = False
        Else
            nudButton8.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' This handler matches button 8 exactly, with the same index 0 and 9 rule.
    ''' </summary>
    Private Sub cbButton9_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton9.SelectedIndexChanged
        If oldButton9 = cbButton9.SelectedIndex Then
            cbButton9.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton9.SelectedIndex = 0) Or (cbButton9.SelectedIndex = 9))) Then
            nudButton9.Visible = False
        Else
            nudButton9.Visible = True

        End If
    End Sub

    Private Sub cbButton10_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton10.SelectedIndexChanged
        If oldButton10 = cbButton10.SelectedIndex Then
            cbButton10.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton10.SelectedIndex = 0) Or (cbButton10.SelectedIndex = 9))) Then
            nudButton10.Visible = False
        Else
            nudButton10.Visible = True

        End If
    End Sub

    Private Sub cbButton11_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton11.SelectedIndexChanged
        If oldButton11 = cbButton11.SelectedIndex Then
            cbButton11.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton11.SelectedIndex = 0) Or (cbButton11.SelectedIndex = 9))) Then
            nudButton11.Visible = False
        Else
            nudButton11.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Button 12 follows the button 8 pattern. The stored old index is again compared as a list
    ''' index, not as a device code.
    ''' </summary>
    Private Sub cbButton12_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton12.SelectedIndexChanged
        If oldButton12 = cbButton12.SelectedIndex Then
            cbButton12.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton12.SelectedIndex = 0) Or (cbButton12.SelectedIndex = 9))) Then
            nudButton12.Visible = False
        Else
            nudButton12.Visible = True

        End If
    End Sub

    Private Sub cbButton13_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton13.SelectedIndexChanged
        If oldButton13 = cbButton13.SelectedIndex Then
            cbButton13.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton13.SelectedIndex = 0) Or (cbButton13.SelectedIndex = 9))) Then
            nudButton13.Visible = False
        Else
            nudButton13.Visible = True

        End If
    End Sub

    Private Sub cbButton14_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton14.SelectedIndexChanged
        If oldButton14 = cbButton14.SelectedIndex Then
            cbButton14.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton14.SelectedIndex = 0) Or (cbButton14.SelectedIndex = 9))) Then
            nudButton14.Visible = False
        Else
            nudButton14.Visible = True

        End If
    End Sub

    Private Sub cbButton15_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton15.SelectedIndexChanged
        If oldButton15 = cbButton15.SelectedIndex Then
            cbButton15.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton15.SelectedIndex = 0) Or (cbButton15.SelectedIndex = 9))) Then
            nudButton15.Visible = False
        Else
            nudButton15.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Button 16 is the first list that SetLTypeSettings disables. A disabled list still raises
    ''' this event when its index is set in code, as InitControls does.
    ''' </summary>
    Private Sub cbButton16_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton16.SelectedIndexChanged
        If oldButton16 = cbButton16.SelectedIndex Then
            cbButton16.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton16.SelectedIndex = 0) Or (cbButton16.SelectedIndex = 9))) Then
            nudButton16.Visible = False
        Else
            nudButton16.Visible = True

        End If
    End Sub

    Private Sub cbButton17_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton17.SelectedIndexChanged
        If oldButton17 = cbButton17.SelectedIndex Then
            cbButton17.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton17.SelectedIndex = 0) Or (cbButton17.SelectedIndex = 9))) Then
            nudButton17.Visible = False
        Else
            nudButton17.Visible = True

        End If
    End Sub

    Private Sub cbButton18_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton18.SelectedIndexChanged
        If oldButton18 = cbButton18.SelectedIndex Then
            cbButton18.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton18.SelectedIndex = 0) Or (cbButton18.SelectedIndex = 9))) Then
            nudButton18.Visible = False
        Else
            nudButton18.Visible = True

        End If
    End Sub

    Private Sub cbButton19_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton19.SelectedIndexChanged
        If oldButton19 = cbButton19.SelectedIndex Then
            cbButton19.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton19.SelectedIndex = 0) Or (cbButton19.SelectedIndex = 9))) Then
            nudButton19.Visible = False
        Else
            nudButton19.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Button 20 follows the same rule. It stays reachable by code even while SetLTypeSettings has
    ''' it disabled.
    ''' </summary>
    Private Sub cbButton20_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton20.SelectedIndexChanged
        If oldButton20 = cbButton20.SelectedIndex Then
            cbButton20.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton20.SelectedIndex = 0) Or (cbButton20.SelectedIndex = 9))) Then
            nudButton20.Visible = False
        Else
            nudButton20.Visible = True

        End If
    End Sub

    Private Sub cbButton21_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton21.SelectedIndexChanged
        If oldButton21 = cbButton21.SelectedIndex Then
            cbButton21.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton21.SelectedIndex = 0) Or (cbButton21.SelectedIndex = 9))) Then
            nudButton21.Visible = False
        Else
            nudButton21.Visible = True

        End If
    End Sub

    Private Sub cbButton22_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton22.SelectedIndexChanged
        If oldButton22 = cbButton22.SelectedIndex Then
            cbButton22.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton22.SelectedIndex = 0) Or (cbButton22.SelectedIndex = 9))) Then
            nudButton22.Visible = False
        Else
            nudButton22.Visible = True

        End If
    End Sub

    Private Sub cbButton23_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton23.SelectedIndexChanged
        If oldButton23 = cbButton23.SelectedIndex Then
            cbButton23.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton23.SelectedIndex = 0) Or (cbButton23.SelectedIndex = 9))) Then
            nudButton23.Visible = False
        Else
            nudButton23.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Button 24 follows the same rule as button 8.
    ''' </summary>
    Private Sub cbButton24_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton24.SelectedIndexChanged
        If oldButton24 = cbButton24.SelectedIndex Then
            cbButton24.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton24.SelectedIndex = 0) Or (cbButton24.SelectedIndex = 9))) Then
            nudButton24.Visible = False
        Else
            nudButton24.Visible = True

        End If
    End Sub

    Private Sub cbButton25_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton25.SelectedIndexChanged
        If oldButton25 = cbButton25.SelectedIndex Then
            cbButton25.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton25.SelectedIndex = 0) Or (cbButton25.SelectedIndex = 9))) Then
            nudButton25.Visible = False
        Else
            nudButton25.Visible = True

        End If
    End Sub

    Private Sub cbButton26_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton26.SelectedIndexChanged
        If oldButton26 = cbButton26.SelectedIndex Then
            cbButton26.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton26.SelectedIndex = 0) Or (cbButton26.SelectedIndex = 9))) Then
            nudButton26.Visible = False
        Else
            nudButton26.Visible = True

        End If
    End Sub

    Private Sub cbButton27_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton27.SelectedIndexChanged
        If oldButton27 = cbButton27.SelectedIndex Then
            cbButton27.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton27.SelectedIndex = 0) Or (cbButton27.SelectedIndex = 9))) Then
            nudButton27.Visible = False
        Else
            nudButton27.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Button 28 follows the same rule as button 8.
    ''' </summary>
    Private Sub cbButton28_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton28.SelectedIndexChanged
        If oldButton28 = cbButton28.SelectedIndex Then
            cbButton28.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton28.SelectedIndex = 0) Or (cbButton28.SelectedIndex = 9))) Then
            nudButton28.Visible = False
        Else
            nudButton28.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Button 29 is the last handler in this class. It uses the same index 0 and 9 rule as the clip
    ''' and buttons 8 and up.
    ''' </summary>
    Private Sub cbButton29_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbButton29.SelectedIndexChanged
        If oldButton29 = cbButton29.SelectedIndex Then
            cbButton29.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        If (((cbButton29.SelectedIndex = 0) Or (cbButton29.SelectedIndex = 9))) Then
            nudButton29.Visible = False
        Else
            nudButton29.Visible = True

        End If
    End Sub

End Class
