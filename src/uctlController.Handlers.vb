Partial Public Class uctlController
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Setup-parameter handlers: each one only marks ParamChanged and reads no value, so the flag
    ''' shows that something changed but not which control.
    ''' </summary>
    Private Sub cbSetpointSelection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSetpointSelection.SelectedIndexChanged
        ' No handler here ever sets the flag back to False, so after the first change it stays
        ' True no matter how many more controls change or whether a value is changed back.
        ParamChanged = True
    End Sub

    ''' <summary>
    ''' SelectedIndexChanged fires when the index is set from code as well as when the user picks an
    ''' entry, so filling these combo boxes from code also sets ParamChanged.
    ''' </summary>
    Private Sub cbHoldOffSelection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbHoldOffSelection.SelectedIndexChanged
        ParamChanged = True
    End Sub

    ''' <summary>
    ''' NumericUpDown raises ValueChanged whenever Value changes, by the user or from code, but not
    ''' when the new value equals the current one, so writing back identical values leaves the flag
    ''' untouched.
    ''' </summary>
    Private Sub nudPWMCycle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudPWMCycle.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub nudLoweringDelay_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudLoweringDelay.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub nudMinOnTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudMinOnTime.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub cbMinMaxMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMinMaxMode.SelectedIndexChanged
        ParamChanged = True
    End Sub

    Private Sub cbSymbolHeatCool_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSymbolHeatCool.SelectedIndexChanged
        ParamChanged = True
    End Sub

    Private Sub cbShowDewpoint_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbShowDewpoint.SelectedIndexChanged
        ParamChanged = True
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, binds this handler to cbFanStagesCtr, so searching
    ''' for the control name finds it here rather than through a matching handler name.
    ''' </summary>
    Private Sub cbFanStages_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFanStagesCtr.SelectedIndexChanged
        ParamChanged = True
    End Sub

    Private Sub cbFanIsMain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFanIsMain.SelectedIndexChanged
        ParamChanged = True
    End Sub

    ''' <summary>
    ''' Heating and cooling each have their own Xp, Tn, YMin and YMax controls, each with its own
    ''' handler, yet every one of them sets the same single flag.
    ''' </summary>
    Private Sub nudXpHeat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudXpHeat.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub nudTnHeat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudTnHeat.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub nudYMinHeat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudYMinHeat.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub nudYMaxHeat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudYMaxHeat.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub nudFanStage1Heat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFanStage1Heat.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub nudFanStage2Heat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFanStage2Heat.ValueChanged
        ParamChanged = True
    End Sub

    ''' <summary>
    ''' Each of the six fan stage controls, three for heating and three for cooling, has its own
    ''' handler, so a new setup control is only tracked once it gets a handler that sets
    ''' ParamChanged.
    ''' </summary>
    Private Sub nudFanStage3Heat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFanStage3Heat.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub nudXpCool_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudXpCool.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub nudTnCool_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudTnCool.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub nudYMinCool_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudYMinCool.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub nudYMaxCool_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudYMaxCool.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub nudFanStage1Cool_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFanStage1Cool.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub nudFanStage2Cool_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFanStage2Cool.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub nudFanStage3Cool_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFanStage3Cool.ValueChanged
        ParamChanged = True
    End Sub

    ''' <summary>
    ''' Live-value handlers follow the same pattern but mark ValueChanged.
    ''' </summary>
    Private Sub nudValue_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudValue.ValueChanged
        ' ValueChanged is a separate flag from ParamChanged, so a change here marks only the live
        ' values and leaves the setup flag as it was.
        ValueChanged = True
    End Sub

    Private Sub nudBaseIn_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudBaseIn.ValueChanged
        ValueChanged = True
    End Sub

    Private Sub nudOffsetIn_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudOffsetIn.ValueChanged
        ValueChanged = True
    End Sub

    ''' <summary>
    ''' This control sets ValueChanged, while nudLoweringDelay above sets ParamChanged, so the two
    ''' lowering-delay controls are tracked by different flags.
    ''' </summary>
    Private Sub nudTriggerLoweringDelay_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudTriggerLoweringDelayCtr.ValueChanged
        ValueChanged = True
    End Sub

    Private Sub cbModeIn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbModeIn.SelectedIndexChanged
        ValueChanged = True
    End Sub

    Private Sub cbDewpointIn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDewpointIn.SelectedIndexChanged
        ValueChanged = True
    End Sub

    Private Sub cbHoldOffIn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbHoldOffIn.SelectedIndexChanged
        ValueChanged = True
    End Sub

    ''' <summary>
    ''' As with cbFanStagesCtr, the Handles clause binds this handler to cbOccupInCtr even though
    ''' the handler name differs.
    ''' </summary>
    Private Sub cbOccupIn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbOccupInCtr.SelectedIndexChanged
        ValueChanged = True
    End Sub

    ''' <summary>
    ''' The text lists are filled only after InitializeComponent has run.
    ''' </summary>
    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

        utfPWMOutput.ChangeSize(2)
        ' Each list is sized with ChangeSize before its texts are written, and the sizes 2, 5 and
        ' 8 match the entries that follow. A text is shown for its position, so reordering entries
        ' changes what a given index displays.
        utfPWMOutput(0) = "Aus"
        ' Index 0 holds the off text and index 1 the on text, so a state of 0 or 1 reads its text
        ' straight from this list by position.
        utfPWMOutput(1) = "An"

        ' Indexes 3 and 4 are the automatic variants of 1 and 2, which puts them two places
        ' higher.
        utfCtrMode.ChangeSize(5)
        ' "Aus" has no automatic variant in this list, which is why it has five entries rather
        ' than six.
        utfCtrMode(0) = "Aus"
        utfCtrMode(1) = "Heizen"
        utfCtrMode(2) = "Kühlen"
        utfCtrMode(3) = "Auto Heizen"
        utfCtrMode(4) = "Auto Kühlen"

        ' Indexes 4 to 7 repeat 0 to 3 with the Auto prefix: index n + 4 is the automatic variant
        ' of n, e.g. 6 is "Auto Stufe 2".
        utfCtrFanState.ChangeSize(8)
        utfCtrFanState(0) = "Aus"
        utfCtrFanState(1) = "Stufe 1"
        utfCtrFanState(2) = "Stufe 2"
        utfCtrFanState(3) = "Stufe 3"
        ' The automatic block starts at 4 here because "Aus" also has an automatic form, while the
        ' mode list starts its block at 2. The offset from a manual entry to its automatic variant
        ' therefore differs, +2 for modes and +4 for fan states, and one rule cannot serve both
        ' lists.
        utfCtrFanState(4) = "Auto Aus"
        utfCtrFanState(5) = "Auto Stufe 1"
        utfCtrFanState(6) = "Auto Stufe 2"
        ' The highest valid position is 7, matching the size set by ChangeSize(8) above.
        utfCtrFanState(7) = "Auto Stufe 3"

    End Sub

End Class
