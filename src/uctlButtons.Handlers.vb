' Event handlers for a Windows Forms user control that compare each edited setting with a stored
' baseline. Every combo box and numeric box handler checks the control's current value against its
' matching old* field. On a match the control's text is painted black; on a mismatch the shared
' ParamChanged flag is raised. The combo boxes for buttons 30 and 31 also hide their numeric box
' for indices 0 and 9. A choice on button 30 pushes a paired index into button 31, which fires
' button 31's own handler in turn. Nothing here writes the old* fields or clears ParamChanged.
Partial Public Class uctlButtons
    Inherits System.Windows.Forms.UserControl

    Private Sub cbButton30_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbButton30.SelectedIndexChanged
        ' Equality with the baseline only restores the black text. The flag is never lowered here,
        ' so moving back to the old index leaves ParamChanged as True if an earlier change set it.
        If oldButton30 = cbButton30.SelectedIndex Then
            cbButton30.ForeColor = Color.Black
        Else
            ' This is the single place where a mismatch is recorded for this combo. The text
            ' colour is left as it is, so no colour change is made here.
            ParamChanged = True
        End If

        ' Indices 0 and 9 are the only selections that do without a numeric value, so the box is
        ' hidden for them. Every other index shows it. `Or` evaluates both comparisons, which is
        ' harmless because both are plain reads.
        If cbButton30.SelectedIndex = 0 Or cbButton30.SelectedIndex = 9 Then
            nudButton30.Visible = False
        Else
            nudButton30.Visible = True
        End If

        ' Pairs of indices are mirrored onto button 31: 1 and 2, 3 and 4, 5 and 6. For example,
        ' choosing index 3 here sets button 31 to 4, and choosing 4 sets it to 3. Indices 0, 7, 8,
        ' 9 and any others leave button 31 untouched.
        If cbButton30.SelectedIndex = 1 Then
            ' Assigning SelectedIndex in code raises cbButton31.SelectedIndexChanged when the
            ' index actually changes. That runs button 31's handler, which may set ParamChanged
            ' and toggle nudButton31's visibility. Button 31 never writes back to button 30, so
            ' the two handlers cannot loop.
            cbButton31.SelectedIndex = 2
        ElseIf cbButton30.SelectedIndex = 2 Then
            cbButton31.SelectedIndex = 1
        ElseIf cbButton30.SelectedIndex = 3 Then
            cbButton31.SelectedIndex = 4
        ElseIf cbButton30.SelectedIndex = 4 Then
            cbButton31.SelectedIndex = 3
        ElseIf cbButton30.SelectedIndex = 5 Then
            cbButton31.SelectedIndex = 6
        ElseIf cbButton30.SelectedIndex = 6 Then
            cbButton31.SelectedIndex = 5
        End If

    End Sub

    ''' <summary>
    ''' This handler runs both when the user picks an entry and when button 30's handler forces a
    ''' paired index. In both cases the change is checked against oldButton31.
    ''' </summary>
    Private Sub cbButton31_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbButton31.SelectedIndexChanged
        If oldButton31 = cbButton31.SelectedIndex Then
            cbButton31.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If

        ' The same 0-or-9 rule as button 30 decides whether nudButton31 is shown. Hiding the box
        ' does not change its Value, so its ValueChanged handler is not triggered by this.
        If cbButton31.SelectedIndex = 0 Or cbButton31.SelectedIndex = 9 Then
            nudButton31.Visible = False
        Else
            nudButton31.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Value is a Decimal, so the comparison with oldNudClip is exact. For example, 1.0 and 1.00
    ''' compare equal, while 1.0 and 1.01 raise the flag.
    ''' </summary>
    Private Sub nudClip_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudClip.ValueChanged
        If oldNudClip = nudClip.Value Then
            nudClip.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Every numeric box handler from here down follows one pattern. Its Value is compared with its
    ''' own old* field; equality turns the text black, and any difference sets ParamChanged.
    ''' ValueChanged also fires when Value is assigned in code, so loading new values can raise the
    ''' flag unless they equal the baselines.
    ''' </summary>
    Private Sub nudButton1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton1.ValueChanged
        If oldNudButton1 = nudButton1.Value Then
            nudButton1.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton4.ValueChanged
        If oldNudButton4 = nudButton4.Value Then
            nudButton4.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton5.ValueChanged
        If oldNudButton5 = nudButton5.Value Then
            nudButton5.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton6.ValueChanged
        If oldNudButton6 = nudButton6.Value Then
            nudButton6.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton7.ValueChanged
        If oldNudButton7 = nudButton7.Value Then
            nudButton7.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton8.ValueChanged
        If oldNudButton8 = nudButton8.Value Then
            nudButton8.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Like its neighbours, this handler affects no other control. Only nudButton30 and nudButton31
    ''' are also tied to a combo box, and only through visibility.
    ''' </summary>
    Private Sub nudButton9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton9.ValueChanged
        If oldNudButton9 = nudButton9.Value Then
            nudButton9.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton10.ValueChanged
        If oldNudButton10 = nudButton10.Value Then
            nudButton10.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton11_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton11.ValueChanged
        If oldNudButton11 = nudButton11.Value Then
            nudButton11.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton12_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton12.ValueChanged
        If oldNudButton12 = nudButton12.Value Then
            nudButton12.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton13_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton13.ValueChanged
        If oldNudButton13 = nudButton13.Value Then
            nudButton13.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton14_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton14.ValueChanged
        If oldNudButton14 = nudButton14.Value Then
            nudButton14.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton15_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton15.ValueChanged
        If oldNudButton15 = nudButton15.Value Then
            nudButton15.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton16_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton16.ValueChanged
        If oldNudButton16 = nudButton16.Value Then
            nudButton16.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton17_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton17.ValueChanged
        If oldNudButton17 = nudButton17.Value Then
            nudButton17.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton18_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton18.ValueChanged
        If oldNudButton18 = nudButton18.Value Then
            nudButton18.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton19_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton19.ValueChanged
        If oldNudButton19 = nudButton19.Value Then
            nudButton19.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton20_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton20.ValueChanged
        If oldNudButton20 = nudButton20.Value Then
            nudButton20.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton21_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton21.ValueChanged
        If oldNudButton21 = nudButton21.Value Then
            nudButton21.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton22_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton22.ValueChanged
        If oldNudButton22 = nudButton22.Value Then
            nudButton22.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton23_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton23.ValueChanged
        If oldNudButton23 = nudButton23.Value Then
            nudButton23.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton24_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton24.ValueChanged
        If oldNudButton24 = nudButton24.Value Then
            nudButton24.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton25_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton25.ValueChanged
        If oldNudButton25 = nudButton25.Value Then
            nudButton25.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton26_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton26.ValueChanged
        If oldNudButton26 = nudButton26.Value Then
            nudButton26.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton27_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton27.ValueChanged
        If oldNudButton27 = nudButton27.Value Then
            nudButton27.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton28_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton28.ValueChanged
        If oldNudButton28 = nudButton28.Value Then
            nudButton28.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    Private Sub nudButton29_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton29.ValueChanged
        If oldNudButton29 = nudButton29.Value Then
            nudButton29.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The combo handler for button 30 can hide this box. Its value is still compared with
    ''' oldNudButton30 and can still set ParamChanged while hidden if Value is changed in code.
    ''' </summary>
    Private Sub nudButton30_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton30.ValueChanged
        If oldNudButton30 = nudButton30.Value Then
            nudButton30.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    ''' <summary>
    ''' This box's visibility follows cbButton31. cbButton31 can itself be driven by cbButton30, so
    ''' a selection on button 30 can indirectly show or hide this box.
    ''' </summary>
    Private Sub nudButton31_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudButton31.ValueChanged
        If oldNudButton31 = nudButton31.Value Then
            nudButton31.ForeColor = Color.Black
        Else
            ParamChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The Layout handler has an empty body, so panel layout passes triggers nothing.
    ''' </summary>
    Private Sub pnlConfiguration_Layout(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles pnlConfiguration.Layout

    End Sub

    ''' <summary>
    ''' My.Forms returns the project's default instance of frmButtonInfo. Show opens it without
    ''' blocking, so the control stays usable. Clicking again while the form is open reuses that
    ''' instance instead of opening a second window.
    ''' </summary>
    Private Sub btShowButtonInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btShowButtonInfo.Click
        My.Forms.frmButtonInfo.Show()
    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this method is attached to no control event by its own
    ''' declaration.
    ''' </summary>
    Private Sub tbButton8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Despite its name, this is wired to cbInvertLight. Its body is empty, so unlike the button
    ''' combos it neither compares against a baseline nor sets ParamChanged.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInvertLight.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The Paint handler has no body, so the panel paints only by its default drawing.
    ''' </summary>
    Private Sub pnlConfiguration_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlConfiguration.Paint

    End Sub

End Class
