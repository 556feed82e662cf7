' Converts 16-bit register values to and from the input and display controls of this controller
' panel, turns enumerated register values into display text, and switches the editable controls on
' or off. WriteValueToCtrl and ReadValueFromCtrl both choose a conversion first by the control's
' runtime type name and then by its Name, so a control's scaling must match in both directions for
' a read to give back the register value that was written. Most values are held in tenths, the
' offset field is shifted by 32768, and mode, fan and PWM labels get their text from the assemble
' functions. Option Strict Off lets the numeric results below be assigned straight to Text. The
' handlers at the end reformat some labels to one decimal and set ParamChanged when an edited
' parameter changes.
Option Strict Off
Option Explicit On

Imports System
Imports System.Windows.Forms
Imports Modbus


Partial Public Class uctlController
    Inherits System.Windows.Forms.UserControl

#Region "Read and Writeparameters"

    ''' <summary>
    ''' Returns True in every case, including control types it does not handle, so the result does
    ''' not report whether a value was written.
    ''' </summary>
    Public Function WriteValueToCtrl(ByVal ctrl As Control, ByVal value As UInt16) As Boolean
        Dim ctrlName As String = Nothing

        ' TypeName gives the exact runtime class name, so a class derived from one of these
        ' controls falls through to Case Else and is left untouched.
        ctrlName = TypeName(ctrl)
        Select Case ctrlName
            Case "NumericUpDown"
                Dim nud As NumericUpDown = CType(ctrl, NumericUpDown)
                Select Case ctrl.Name
                    ' These registers hold whole units and are written unscaled. Unlike Case Else
                    ' there is no clamping, and a value outside the control's range makes the
                    ' NumericUpDown throw ArgumentOutOfRangeException.
                    Case "nudPWMCycle"
                        nud.Value = CType(value, Integer)
                    Case "nudLoweringDelay"
                        nud.Value = CType(value, Integer)
                    Case "nudMinOnTime"
                        nud.Value = CType(value, Integer)
                    Case "nudTnHeat"
                        nud.Value = CType(value, Integer)
                    Case "nudTnCool"
                        nud.Value = CType(value, Integer)
                    Case "nudTriggerLoweringDelay"
                        nud.Value = CType(value, Integer)
                    Case "nudOffsetIn"
                        ' UInt16 minus an Integer is computed as Integer, so values below 32768
                        ' give negative results without overflow. For example, 32793 gives 2.5 and
                        ' 32748 gives -2.
                        nud.Value = CDec((value - 32768) / 10)
                    ' The register is in tenths and is clamped to the control's range. For
                    ' example, 235 shows 23.5, and 400 against a Maximum of 30 shows 30.
                    Case Else
                        'Telvatra values
                        If value / 10 > CDbl(nud.Maximum) Then
                            nud.Value = nud.Maximum
                        ElseIf value / 10 < CDbl(nud.Minimum) Then
                            nud.Value = nud.Minimum
                        Else
                            nud.Value = CDec(value / 10)
                        End If
                End Select

                'Edit Boxes
            Case "TextBox"
                Dim tb As TextBox = CType(ctrl, TextBox)
                ' The raw value goes through Wandeln.ConvertUShortToShort and is then divided by
                ' ten. ReadValueFromCtrl reverses this for negative text.
                tb.Text = Wandeln.ConvertUShortToShort(value) / 10


                'Labels

            Case "Label"

                Dim tb As Label = CType(ctrl, Label)
                Select Case ctrl.Name
                    Case "lblModeOutValue"
                        ' The named status labels show text chosen by the assemble functions. Any
                        ' other label shows the value in tenths, like a TextBox.
                        tb.Text = assembleMode(value)
                    Case "lblFanOutValue"
                        tb.Text = assembleFanStage(value)
                    Case "lblPWMHeatValue"
                        tb.Text = assemblePWM(value)
                    Case "lblPWMCoolValue"
                        tb.Text = assemblePWM(value)
                    Case Else
                        tb.Text = Wandeln.ConvertUShortToShort(value) / 10
                End Select


            Case "ComboBox"
                Dim cb As ComboBox = CType(ctrl, ComboBox)
                ' An index past the item list selects the first item and shows a message box
                ' instead of failing.
                If value >= cb.Items.Count Then
                    cb.SelectedIndex = 0
                    MsgBox("ComboBox Controller IN")
                Else
                    cb.SelectedIndex = value
                End If
            Case Else
        End Select

        Return True
    End Function


    ''' <summary>
    ''' This is the inverse of WriteValueToCtrl. It returns 0 for control types it does not handle
    ''' and for a ComboBox with no valid selection, so 0 cannot be told apart from a real register
    ''' value of 0.
    ''' </summary>
    Public Function ReadValueFromCtrl(ByVal ctrl As Control) As Integer
        Dim ctrlName As String = Nothing
        Dim temp As UInt16 = 0


        ctrlName = TypeName(ctrl)

        Select Case ctrlName
            Case "NumericUpDown"
                Dim nud As NumericUpDown = CType(ctrl, NumericUpDown)
                Select Case ctrl.Name
                    Case "nudPWMCycle"
                        ' These whole-unit values are rounded to the nearest integer, with
                        ' midpoints going to the even neighbour, and a negative value throws
                        ' OverflowException.
                        Return CType(nud.Value, UShort)
                    Case "nudLoweringDelay"
                        Return CType(nud.Value, UShort)
                    Case "nudMinOnTime"
                        Return CType(nud.Value, UShort)
                    Case "nudTnHeat"
                        Return CType(nud.Value, UShort)
                    Case "nudTnCool"
                        Return CType(nud.Value, UShort)
                    Case "nudTriggerLoweringDelay"
                        Return CType(nud.Value, UShort)
                    Case "nudOffsetIn"
                        ' This reverses the write scaling, so 2.5 becomes 25 + 32768 = 32793. The
                        ' result is returned as Integer and is not narrowed to 16 bits here.
                        Return CInt((nud.Value * 10) + 32768)
                    ' The value is scaled to tenths, so 23.5 becomes 235. A negative value throws
                    ' OverflowException because this branch has no signed conversion.
                    Case Else
                        'Telvatra-Values
                        Return CType(nud.Value * 10, UShort)
                End Select

            Case "TextBox"
                Dim tb As TextBox = CType(ctrl, TextBox)
                Select Case ctrl.Name
                    Case "tbUnitChar1"
                        ' Only the first character's code is sent, and empty text makes Asc throw
                        ' ArgumentException.
                        Return CUShort(Asc(tb.Text))
                    Case Else
                        ' Text that is not numeric throws InvalidCastException. A negative value is
                        ' returned in its signed 16-bit form, as the write path shows it. A value
                        ' too small or too large for 16 bits throws OverflowException.
                        Dim tenths As Double = CDbl(tb.Text) * 10
                        If tenths < 0 Then
                            temp = Wandeln.ConvertShortToUShort(CShort(tenths))
                        Else
                            ' Fractional tenths are rounded to the nearest integer, so "12.3"
                            ' gives 123.
                            temp = CType(tenths, UInt16)
                        End If
                        Return temp
                End Select

            Case "ComboBox"
                Dim cb As ComboBox = CType(ctrl, ComboBox)
                ' A ComboBox with nothing selected has SelectedIndex -1. That case shows a message
                ' box and falls through to return 0.
                If cb.SelectedIndex >= 0 And cb.SelectedIndex < cb.Items.Count Then Return CType(cb.SelectedIndex, UInt16) Else MsgBox("ComboBox Controller")

            Case Else


        End Select
        Return 0

    End Function

    ''' <summary>
    ''' Register values 0 to 4 select the matching entry of utfCtrMode, and any other value gives a
    ''' fixed fallback text.
    ''' </summary>
    Public Function assembleMode(ByVal v As Integer) As String
        Dim temporaer As String = Nothing
        Select Case v
            Case 0
                temporaer = utfCtrMode.Item(0)
            Case 1
                temporaer = utfCtrMode.Item(1)
            Case 2
                temporaer = utfCtrMode.Item(2)
            Case 3
                temporaer = utfCtrMode.Item(3)
            Case 4
                temporaer = utfCtrMode.Item(4)
            Case Else
                temporaer = "Should never see this"
        End Select
        Return temporaer
    End Function

    ''' <summary>
    ''' Values 0 to 3 select entries 0 to 3. The values 65280 to 65283, which are 0xFF00 to 0xFF03,
    ''' select entries 4 to 7, and anything else gives the fallback text.
    ''' </summary>
    Public Function assembleFanStage(ByVal v As Integer) As String
        Dim temporaer As String = Nothing
        Select Case v
            Case 0
                temporaer = utfCtrFanState.Item(0)
            Case 1
                temporaer = utfCtrFanState.Item(1)
            Case 2
                temporaer = utfCtrFanState.Item(2)
            Case 3
                temporaer = utfCtrFanState.Item(3)
            Case 65280
                temporaer = utfCtrFanState.Item(4)
            Case 65281
                temporaer = utfCtrFanState.Item(5)
            Case 65282
                temporaer = utfCtrFanState.Item(6)
            Case 65283
                temporaer = utfCtrFanState.Item(7)
            Case Else
                temporaer = "Should never see this"
        End Select
        Return temporaer
    End Function

    ''' <summary>
    ''' Only 0 and 1 are mapped. Every other value gives the fallback text.
    ''' </summary>
    Public Function assemblePWM(ByVal v As Integer) As String
        Dim temporaer As String = Nothing
        Select Case v
            Case 0
                temporaer = utfPWMOutput.Item(0)
            Case 1
                temporaer = utfPWMOutput.Item(1)
            Case Else
                temporaer = "Should never see this"
        End Select
        Return temporaer
    End Function

    ''' <summary>
    ''' Only ComboBox and NumericUpDown parameter controls are switched. Labels and text boxes stay
    ''' as they are, and EnableControls must list the same controls for the two calls to undo each
    ''' other.
    ''' </summary>
    Public Sub DisableControls()
        cbControllerMode.Enabled = False
        cbDewpointIn.Enabled = False
        cbFanIsMain.Enabled = False
        cbFanStagesCtr.Enabled = False
        cbHoldOffIn.Enabled = False
        cbHoldOffSelection.Enabled = False
        cbMinMaxMode.Enabled = False
        cbModeIn.Enabled = False
        cbModeIn.Enabled = False
        cbOccupInCtr.Enabled = False
        cbOccupSelection.Enabled = False
        cbSetpointSelection.Enabled = False
        cbShowDewpoint.Enabled = False
        cbSymbolHeatCool.Enabled = False
        cbValueSelection.Enabled = False

        nudAntiFreeze.Enabled = False
        nudBaseIn.Enabled = False
        nudBaseSetpointReset.Enabled = False
        nudDeadBand.Enabled = False
        nudFanStage1Cool.Enabled = False
        nudFanStage1Heat.Enabled = False
        nudFanStage2Cool.Enabled = False
        nudFanStage2Heat.Enabled = False
        nudFanStage3Cool.Enabled = False
        nudFanStage3Heat.Enabled = False
        nudLoweringDelay.Enabled = False
        nudLoweringStandby.Enabled = False
        nudLoweringUnoccup.Enabled = False
        nudMinOnTime.Enabled = False
        nudOffsetIn.Enabled = False
        nudPWMCycle.Enabled = False
        nudTnCool.Enabled = False
        nudTnHeat.Enabled = False

        nudTriggerLoweringDelayCtr.Enabled = False
        nudValue.Enabled = False

        nudXpCool.Enabled = False
        nudXpHeat.Enabled = False
        nudYMaxCool.Enabled = False
        nudYMaxHeat.Enabled = False
        nudYMinCool.Enabled = False
        nudYMinHeat.Enabled = False
    End Sub

    ''' <summary>
    ''' This mirrors DisableControls control for control, so a control added to one list must also
    ''' be added to the other.
    ''' </summary>
    Public Sub EnableControls()
        cbControllerMode.Enabled = True
        cbDewpointIn.Enabled = True
        cbFanIsMain.Enabled = True
        cbFanStagesCtr.Enabled = True
        cbHoldOffIn.Enabled = True
        cbHoldOffSelection.Enabled = True
        cbMinMaxMode.Enabled = True
        cbModeIn.Enabled = True
        cbModeIn.Enabled = True
        cbOccupInCtr.Enabled = True
        cbOccupSelection.Enabled = True
        cbSetpointSelection.Enabled = True
        cbShowDewpoint.Enabled = True
        cbSymbolHeatCool.Enabled = True
        cbValueSelection.Enabled = True

        nudAntiFreeze.Enabled = True
        nudBaseIn.Enabled = True
        nudBaseSetpointReset.Enabled = True
        nudDeadBand.Enabled = True
        nudFanStage1Cool.Enabled = True
        nudFanStage1Heat.Enabled = True
        nudFanStage2Cool.Enabled = True
        nudFanStage2Heat.Enabled = True
        nudFanStage3Cool.Enabled = True
        nudFanStage3Heat.Enabled = True
        nudLoweringDelay.Enabled = True
        nudLoweringStandby.Enabled = True
        nudLoweringUnoccup.Enabled = True
        nudMinOnTime.Enabled = True
        nudOffsetIn.Enabled = True
        nudPWMCycle.Enabled = True
        nudTnCool.Enabled = True
        nudTnHeat.Enabled = True

        nudTriggerLoweringDelayCtr.Enabled = True
        nudValue.Enabled = True

        nudXpCool.Enabled = True
        nudXpHeat.Enabled = True
        nudYMaxCool.Enabled = True
        nudYMaxHeat.Enabled = True
        nudYMinCool.Enabled = True
        nudYMinHeat.Enabled = True
    End Sub

#End Region

    Private Sub lblYHeatValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblYHeatValue.TextChanged
        ' Reassigning Text raises TextChanged once more. The second pass produces the same string,
        ' so the events stop there. For example, "23" becomes "23.0", and text that is not numeric
        ' throws InvalidCastException from CDbl.
        lblYHeatValue.Text = Format(CDbl(lblYHeatValue.Text), "0.0")
    End Sub

    Private Sub lblYCoolValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblYCoolValue.TextChanged
        lblYCoolValue.Text = Format(CDbl(lblYCoolValue.Text), "0.0")
    End Sub

    Private Sub lblEffSetpointOutVal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEffSetpointOutVal.TextChanged
        lblEffSetpointOutVal.Text = Format(CDbl(lblEffSetpointOutVal.Text), "0.0")
    End Sub

    Private Sub nudBaseSetpointReset_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudBaseSetpointReset.ValueChanged
        ' The flag is also set when WriteValueToCtrl changes this control's value, because a value
        ' set from code raises ValueChanged as well.
        ParamChanged = True
    End Sub

    Private Sub nudLoweringStandby_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudLoweringStandby.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub nudLoweringUnoccup_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudLoweringUnoccup.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub nudDeadBand_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudDeadBand.ValueChanged
        ParamChanged = True
    End Sub

    Private Sub nudAntiFreeze_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudAntiFreeze.ValueChanged

        ParamChanged = True

    End Sub

    Private Sub cbControllerMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbControllerMode.SelectedIndexChanged
        ' A SelectedIndex set by WriteValueToCtrl also raises this event, so loading values from
        ' the device sets the flag as well.
        ParamChanged = True
    End Sub

    Private Sub cbOccupSelection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbOccupSelection.SelectedIndexChanged
        ParamChanged = True
    End Sub

    Private Sub cbValueSelection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbValueSelection.SelectedIndexChanged
        ParamChanged = True
    End Sub

End Class
