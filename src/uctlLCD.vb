Public Class uctlLCD

    ''' <summary>
    ''' The configuration register controls set ParamChanged, and the backlight and symbol combos
    ''' set ValueChanged. cbSymbEco and cbTopBMP set neither. This class only ever sets the flags to
    ''' True.
    ''' </summary>
    Public ValueChanged As Boolean
    Public ParamChanged As Boolean


    ''' <summary>
    ''' Enables the keypad brightness fields and disables the submenu count, submenu time and main
    ''' screen fields. SetSTypeSettings does the opposite.
    ''' </summary>
    Public Sub SetLTypeSettings()
        nudNrSubMenu.Enabled = False
        nudFontBgStandard.Enabled = True
        nudFontBgIdle.Enabled = True
        nudFontBgStandby.Enabled = True
        nudTimeSubMenu.Enabled = False
        cbStandardScreen.Enabled = False
    End Sub
    ''' <summary>
    ''' Disables the three keypad brightness fields and enables the submenu and main screen fields.
    ''' </summary>
    Public Sub SetSTypeSettings()
        nudNrSubMenu.Enabled = True
        nudFontBgStandard.Enabled = False
        nudFontBgIdle.Enabled = False
        nudFontBgStandby.Enabled = False
        nudTimeSubMenu.Enabled = True
        cbStandardScreen.Enabled = True
    End Sub

    ''' <summary>
    ''' Schreibt einen Integer-Wert in ein Control (NumericUpDown, ComboBox). 
    ''' Hierzu wird je nach Control-Typ ein entsprechendes Konvertieren ausgeführt.
    ''' Beim Einlesen der Werte aus dem Modul wird geprüft, ob sich der 
    ''' einzustellende Wert noch innerhalb des erlaubten Bereichs befindet, 
    ''' andernfalls wird der Maximalwert in das Control eingestellt.
    ''' </summary>
    ''' <param name="ctrl">Control in das ein Integer geschrieben werden soll.</param>
    ''' <param name="value">Einzustellender Wert</param>
    ''' <returns>True wenn keine Fehler aufgetreten sind, andernfalls False.</returns>
    ''' <remarks>
    ''' bei ComboBox wird der Index eingestellt, daher muss darauf geachtet werden, 
    ''' dass der aus dem Modul gelesene Wert auch ein entsprechendes Gegenstück im 
    ''' ComboBox.ComboBoxItem-Array hat.
    ''' beim Einstellen der Werte in das jeweilige Control wird denen Changed-Event getriggert, 
    ''' was beim Einlesen der Werte zu ungewollten Reaktionen führen kann.
    ''' </remarks>
    Public Function WriteValueToCtrl(ByVal ctrl As Control, ByVal value As UInt16) As Boolean
        Dim ctlName As String = Nothing

        ctlName = TypeName(ctrl)
        Select Case ctlName
            Case "NumericUpDown"
                Dim tCtrl As System.Windows.Forms.NumericUpDown = ctrl
                ' TypeName gives the exact runtime class name, so a control derived from
                ' NumericUpDown or ComboBox matches neither case and nothing is written.
                If value > tCtrl.Maximum Then
                    ' Wert größer als Maximum?
                    '-------------------------
                    tCtrl.Value = tCtrl.Maximum
                ElseIf value < tCtrl.Minimum Then
                    ' Wert kleiner als Minimum?
                    '--------------------------
                    tCtrl.Value = tCtrl.Minimum
                Else
                    ' Maximum and Minimum are Decimal. The comparisons above widen value, so no
                    ' overflow is possible before this assignment.
                    tCtrl.Value = CInt(value)
                End If
            Case "ComboBox"
                Dim tCtrl As System.Windows.Forms.ComboBox = ctrl
                ' An index past the item list selects item 0 and shows a message box. For example,
                ' 2 read into a two-item "Aus"/"Ein" combo selects "Aus".
                If value >= tCtrl.Items.Count Then
                    tCtrl.SelectedIndex = 0
                    MsgBox("ComboBox LCD IN")
                Else
                    tCtrl.SelectedIndex = value
                End If
        End Select
        ' Returns True on every path, even after clamping or falling back to index 0, so the
        ' result cannot show that a value was adjusted.
        Return True
    End Function

    ''' <summary>
    ''' liest den entsprechenden Wert aus einem angegebenen Control aus.
    ''' </summary>
    ''' <param name="ctrl">Auslesendes Control.</param>
    ''' <returns>Integer-Wert des jeweiligen Controls</returns>
    ''' <remarks>
    ''' bei ComboBox wird SelectedIndex zurückgegeben
    ''' bei NumericUpDows ein konvertierter Wert (siehe NumericUpDown.Value)
    ''' </remarks>
    Public Function ReadValueFromCtrl(ByVal ctrl As Control) As UInt16
        Dim ctlName As String = Nothing

        ctlName = TypeName(ctrl)
        Select Case ctlName
            Case "NumericUpDown"
                Dim tCtrl As System.Windows.Forms.NumericUpDown = ctrl
                ' The designer Maximum values are at most 10000, so the value always fits UInt16.
                ' DecimalPlaces is left at 0, so it is a whole number.
                Return Convert.ToUInt16(tCtrl.Value)
            Case "ComboBox"
                Dim tCtrl As System.Windows.Forms.ComboBox = ctrl
                Return tCtrl.SelectedIndex
        End Select
        ' Reached only for a control whose exact type is neither NumericUpDown nor ComboBox.
        Return 0
    End Function

    ''' <summary>
    ''' dient zum Deaktivieren aller notwendigen Controls, die sich auf den LCD-Tab beziehen
    ''' </summary>
    Public Sub DisableControls()
        ' LCD Controls
        ' ############
        cbBgColor.Enabled = False
        cbSetBgLight.Enabled = False
        cbShowLineA.Enabled = False
        cbShowLineB.Enabled = False
        cbShowLineC.Enabled = False
        cbShowLineD.Enabled = False
        cbShowLineE.Enabled = False
        cbSymbCool.Enabled = False
        cbSymbFailure.Enabled = False
        cbSymbHeat.Enabled = False
        cbSymbWindow.Enabled = False
        cbSymbDewPoint.Enabled = False
        nudCleanTime.Enabled = False
        nudContrast.Enabled = False
        nudDirectModeTime.Enabled = False
        nudFontBgIdle.Enabled = False
        nudFontBgStandard.Enabled = False
        nudFontBgStandby.Enabled = False
        nudIdleTime.Enabled = False
        nudLcdBgIdle.Enabled = False
        nudLcdBgStandard.Enabled = False
        nudLcdBgStandby.Enabled = False
        nudMenuModeTime.Enabled = False
        nudNrSubMenu.Enabled = False
        nudStandbyTime.Enabled = False
        nudTimeSubMenu.Enabled = False
        nudUpdateDisplay.Enabled = False
        cbStandardScreen.Enabled = False
        cbSymbEco.Enabled = False
        cbTopBMP.Enabled = False


    End Sub

    ''' <summary>
    ''' dient zum Aktivieren aller notwendigen Controls, die sich auf den LCD-Tab beziehen
    ''' </summary>
    ''' <param name="fw">Firmwareversion, die geladen werden soll</param>
    ''' <remarks>
    ''' da die Funktionen Eco-Symbol und Top-Bitmap erst ab einer gewissen Version geladen, muss hier je nach installierter Firmwareversion deren Activierung erfolgen (5.2 -> Build 6935)
    ''' </remarks>
    Public Sub EnableControls(ByVal fw As Integer)
        ' LCD Controls
        ' ############
        cbBgColor.Enabled = True
        cbSetBgLight.Enabled = True
        cbShowLineA.Enabled = True
        cbShowLineB.Enabled = True
        cbShowLineC.Enabled = True
        cbShowLineD.Enabled = True
        cbShowLineE.Enabled = True
        cbSymbCool.Enabled = True
        cbSymbFailure.Enabled = True
        cbSymbHeat.Enabled = True
        cbSymbWindow.Enabled = True
        cbSymbDewPoint.Enabled = True
        nudCleanTime.Enabled = True
        nudContrast.Enabled = True
        nudDirectModeTime.Enabled = True
        nudFontBgIdle.Enabled = True
        nudFontBgStandard.Enabled = True
        nudFontBgStandby.Enabled = True
        nudIdleTime.Enabled = True
        nudLcdBgIdle.Enabled = True
        nudLcdBgStandard.Enabled = True
        nudLcdBgStandby.Enabled = True
        nudMenuModeTime.Enabled = True
        nudNrSubMenu.Enabled = True
        nudStandbyTime.Enabled = True
        nudTimeSubMenu.Enabled = True
        nudUpdateDisplay.Enabled = True
        cbStandardScreen.Enabled = True
        ' Below 6935 the Eco symbol and top bitmap combos keep whatever Enabled state they already
        ' had. Call DisableControls first to make sure they end up disabled.
        If fw >= 6935 Then
            cbSymbEco.Enabled = True
            cbTopBMP.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' dient zum Initialisieren aller notwendigen Controls, die sich auf den LCD-Tab beziehen
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub InitControls()
        ' LCD Controls
        ' ############
        cbBgColor.SelectedIndex = 0
        ' Combo indices follow the designer item order: 0 is "schwarz" for the background colour,
        ' and 1 is "Ein" or "Ein (Standard)" for the others. Reordering the items changes what
        ' these defaults mean.
        cbSetBgLight.SelectedIndex = 1
        cbShowLineA.SelectedIndex = 1
        cbShowLineB.SelectedIndex = 1
        cbShowLineC.SelectedIndex = 1
        cbShowLineD.SelectedIndex = 1
        cbShowLineE.SelectedIndex = 1
        ' The symbol combos, the Eco symbol and the top bitmap are not initialised here. They keep
        ' their current selection, which is -1 until something sets it.
        nudCleanTime.Value = 60
        ' nudContrast stays hidden but still gets a default and is enabled and disabled together
        ' with the visible fields.
        nudContrast.Value = 8
        nudDirectModeTime.Value = 5
        nudFontBgIdle.Value = 30
        nudFontBgStandard.Value = 70
        nudFontBgStandby.Value = 10
        nudIdleTime.Value = 30
        nudLcdBgIdle.Value = 30
        nudLcdBgStandard.Value = 70
        nudLcdBgStandby.Value = 10
        nudMenuModeTime.Value = 10
        nudNrSubMenu.Value = 0
        nudStandbyTime.Value = 60
        nudTimeSubMenu.Value = 10
        nudUpdateDisplay.Value = 10
        cbStandardScreen.SelectedIndex = 1
    End Sub

    Private Sub cbBgColor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBgColor.SelectedIndexChanged
        ParamChanged = True
    End Sub
    Private Sub nudContrast_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudContrast.ValueChanged
        ParamChanged = True
    End Sub
    Private Sub nudLcdBgStandard_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudLcdBgStandard.ValueChanged
        ParamChanged = True
    End Sub
    Private Sub nudLcdBgIdle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudLcdBgIdle.ValueChanged
        ParamChanged = True
    End Sub
    Private Sub nudLcdBgStandby_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudLcdBgStandby.ValueChanged
        ParamChanged = True
    End Sub
    Private Sub nudFontBgStandard_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFontBgStandard.ValueChanged
        ParamChanged = True
    End Sub
    Private Sub nudFontBgIdle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFontBgIdle.ValueChanged
        ParamChanged = True
    End Sub
    Private Sub nudFontBgStandby_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFontBgStandby.ValueChanged
        ParamChanged = True
    End Sub
    Private Sub nudNrSubMenu_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudNrSubMenu.ValueChanged
        ParamChanged = True
    End Sub
    Private Sub nudUpdateDisplay_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudUpdateDisplay.ValueChanged
        ParamChanged = True
    End Sub
    Private Sub nudCleanTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudCleanTime.ValueChanged
        ParamChanged = True
    End Sub
    Private Sub nudIdleTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudIdleTime.ValueChanged
        ParamChanged = True
    End Sub
    Private Sub nudStandbyTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudStandbyTime.ValueChanged
        ParamChanged = True
    End Sub
    Private Sub nudMenuModeTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudMenuModeTime.ValueChanged
        ParamChanged = True
    End Sub
    Private Sub nudDirectModeTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudDirectModeTime.ValueChanged
        ParamChanged = True
    End Sub
    Private Sub nudTimeSubMenu_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudTimeSubMenu.ValueChanged
        ParamChanged = True
    End Sub
    Private Sub cbShowLineA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbShowLineA.SelectedIndexChanged
        ParamChanged = True
    End Sub
    Private Sub cbShowLineB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbShowLineB.SelectedIndexChanged
        ParamChanged = True
    End Sub
    Private Sub cbShowLineC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbShowLineC.SelectedIndexChanged
        ParamChanged = True
    End Sub
    Private Sub cbShowLineD_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbShowLineD.SelectedIndexChanged
        ParamChanged = True
    End Sub
    Private Sub cbShowLineE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbShowLineE.SelectedIndexChanged
        ParamChanged = True
    End Sub
    Private Sub cbSetBgLight_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSetBgLight.SelectedIndexChanged
        ValueChanged = True
    End Sub

    Private Sub cbSymbFailure_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSymbFailure.SelectedIndexChanged
        ValueChanged = True
    End Sub

    Private Sub cbSymbWindow_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSymbWindow.SelectedIndexChanged
        ValueChanged = True
    End Sub

    Private Sub cbSymbHeat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSymbHeat.SelectedIndexChanged
        ValueChanged = True
    End Sub

    Private Sub cbSymbCool_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSymbCool.SelectedIndexChanged
        ValueChanged = True
    End Sub

    Private Sub cbSymbDewPoint_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSymbDewPoint.SelectedIndexChanged
        ValueChanged = True
    End Sub
End Class
