Imports Modbus

Partial Public Class uctlSpecButton
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' CheckedChanged also fires when code sets Checked, so filling boxes from device values raises
    ''' this flag as well.
    ''' </summary>
    Private Sub cbxOnShCh4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Each handler only sets ValueChanged to True and none of them sets it back to False, so
        ' ticking and then unticking a box still leaves the flag raised.
        ValueChanged = True
    End Sub

    ''' <summary>
    ''' Like cbxOnShCh4, this handler has no Handles clause, so it runs only when it is attached
    ''' with AddHandler or called directly.
    ''' </summary>
    Private Sub cbxOnShCh5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ValueChanged = True
    End Sub

    Private Sub cbxOnShCh6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ValueChanged = True
    End Sub

    Private Sub cbxOnShCh7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ValueChanged = True
    End Sub

    ''' <summary>
    ''' The sender and event arguments are ignored, so the flag does not record which box changed or
    ''' whether it became checked or unchecked.
    ''' </summary>
    Private Sub cbxOnShCh8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ValueChanged = True
    End Sub

    Private Sub cbxOnShCh9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ValueChanged = True
    End Sub

    Private Sub cbxOnShCh10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A repeated event just assigns True again, so one change or many give the same result.
        ValueChanged = True
    End Sub

    ''' <summary>
    ''' The Handles clause attaches this handler when the WithEvents field cbxOnUniCh1 is assigned,
    ''' so no AddHandler call is needed for the cbxOnUniCh boxes.
    ''' </summary>
    Private Sub cbxOnUniCh1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnUniCh1.CheckedChanged
        ValueChanged = True
    End Sub

    ''' <summary>
    ''' As with cbxOnUniCh1, the Handles clause wires this handler to cbxOnUniCh2.CheckedChanged, so
    ''' no AddHandler call is needed.
    ''' </summary>
    Private Sub cbxOnUniCh2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnUniCh2.CheckedChanged
        ValueChanged = True
    End Sub

    Private Sub cbxOnUniCh3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnUniCh3.CheckedChanged
        ValueChanged = True
    End Sub

    Private Sub cbxOnUniCh4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnUniCh4.CheckedChanged
        ValueChanged = True
    End Sub

    Private Sub cbxOnUniCh5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnUniCh5.CheckedChanged
        ValueChanged = True
    End Sub

    Private Sub cbxOnUniCh6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnUniCh6.CheckedChanged
        ValueChanged = True
    End Sub

    Private Sub cbxOnUniCh7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnUniCh7.CheckedChanged
        ' The same assignment happens whether the user clicked the box or code set Checked, so the
        ' flag alone cannot tell user edits from loaded values.
        ValueChanged = True
    End Sub

    Private Sub cbxOnUniCh8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnUniCh8.CheckedChanged
        ValueChanged = True
    End Sub

    Private Sub cbxOnUniCh9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnUniCh9.CheckedChanged
        ValueChanged = True
    End Sub

    Private Sub cbxOnUniCh10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOnUniCh10.CheckedChanged
        ' The ShCh and UniCh boxes share this single ValueChanged flag, so a True value cannot
        ' show which group changed.
        ValueChanged = True
    End Sub

End Class
