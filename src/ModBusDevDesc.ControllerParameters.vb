' Copies configuration values between the parameter template held in
' m_ParameterTemplates.ParameterTemplate and the user controls that edit it, one section at a
' time. Each Fill method reads a template section and pushes its values into a control. Each
' GetValueFrom method reads the control back into the same section, so a caller fills a control
' before the user edits it and reads it back afterwards. Combo boxes are matched to template
' values by SelectedIndex, numeric up-downs by Value and text boxes by Text. Controllers and
' external values each have six template entries chosen by an index from 0 to 5, while buttons,
' fan coils and inputs each have one section.
#Region "Imports"

Imports System.Xml.XPath

#End Region

Public Partial Class ModBusDevDesc
    Implements IDevDesc

#Region "Variables"

#End Region

#Region "Public Functions"

#Region "ButtonsSection"

    ''' <summary>
    ''' Writes the state of the buttons control into the template's Buttons section. Each combo
    ''' box's position goes into the matching cp entry, then each numeric up-down's number goes into
    ''' the matching cpNud entry, so every button stores a pair of values.
    ''' </summary>
    Public Sub GetValueFromButtonControl(ByVal ctrl As uctlButtons)

        Dim buDesc As New Buttons
        ' The instance created by New on the line above is replaced here, so the writes below go
        ' through the object taken from the template's Buttons section.
        buDesc = m_ParameterTemplates.ParameterTemplate.Buttons

        ' An exception on any assignment skips every assignment after it, while those already made
        ' stay in place; the user sees only the message box and the caller gets no error.
        Try

            ' A combo box with nothing selected reports SelectedIndex -1, and that -1 is stored as
            ' the value.
            buDesc.cpClip.Value = ctrl.cbClip.SelectedIndex
            buDesc.cpButton1.Value = ctrl.cbButton1.SelectedIndex
            ' The copy covers the clip and buttons 1 and 4 to 31; this method leaves any other
            ' button entries in the template as they were.
            buDesc.cpButton4.Value = ctrl.cbButton4.SelectedIndex
            buDesc.cpButton5.Value = ctrl.cbButton5.SelectedIndex
            buDesc.cpButton6.Value = ctrl.cbButton6.SelectedIndex
            buDesc.cpButton7.Value = ctrl.cbButton7.SelectedIndex
            buDesc.cpButton8.Value = ctrl.cbButton8.SelectedIndex
            buDesc.cpButton9.Value = ctrl.cbButton9.SelectedIndex
            buDesc.cpButton10.Value = ctrl.cbButton10.SelectedIndex
            buDesc.cpButton11.Value = ctrl.cbButton11.SelectedIndex
            buDesc.cpButton12.Value = ctrl.cbButton12.SelectedIndex
            buDesc.cpButton13.Value = ctrl.cbButton13.SelectedIndex
            buDesc.cpButton14.Value = ctrl.cbButton14.SelectedIndex
            buDesc.cpButton15.Value = ctrl.cbButton15.SelectedIndex
            buDesc.cpButton16.Value = ctrl.cbButton16.SelectedIndex
            buDesc.cpButton17.Value = ctrl.cbButton17.SelectedIndex
            buDesc.cpButton18.Value = ctrl.cbButton18.SelectedIndex
            buDesc.cpButton19.Value = ctrl.cbButton19.SelectedIndex
            buDesc.cpButton20.Value = ctrl.cbButton20.SelectedIndex
            buDesc.cpButton21.Value = ctrl.cbButton21.SelectedIndex
            buDesc.cpButton22.Value = ctrl.cbButton22.SelectedIndex
            buDesc.cpButton23.Value = ctrl.cbButton23.SelectedIndex
            buDesc.cpButton24.Value = ctrl.cbButton24.SelectedIndex
            buDesc.cpButton25.Value = ctrl.cbButton25.SelectedIndex
            buDesc.cpButton26.Value = ctrl.cbButton26.SelectedIndex
            buDesc.cpButton27.Value = ctrl.cbButton27.SelectedIndex
            buDesc.cpButton28.Value = ctrl.cbButton28.SelectedIndex
            buDesc.cpButton29.Value = ctrl.cbButton29.SelectedIndex
            buDesc.cpButton30.Value = ctrl.cbButton30.SelectedIndex
            buDesc.cpButton31.Value = ctrl.cbButton31.SelectedIndex

            ' NumericUpDown.Value is a Decimal, so what cpNud entries receive depends on the type
            ' of their Value member.
            buDesc.cpNudClip.Value = ctrl.nudClip.Value
            buDesc.cpNudButton1.Value = ctrl.nudButton1.Value
            buDesc.cpNudButton4.Value = ctrl.nudButton4.Value
            buDesc.cpNudButton5.Value = ctrl.nudButton5.Value
            buDesc.cpNudButton6.Value = ctrl.nudButton6.Value
            buDesc.cpNudButton7.Value = ctrl.nudButton7.Value
            buDesc.cpNudButton8.Value = ctrl.nudButton8.Value
            buDesc.cpNudButton9.Value = ctrl.nudButton9.Value
            buDesc.cpNudButton10.Value = ctrl.nudButton10.Value
            buDesc.cpNudButton11.Value = ctrl.nudButton11.Value
            buDesc.cpNudButton12.Value = ctrl.nudButton12.Value
            buDesc.cpNudButton13.Value = ctrl.nudButton13.Value
            buDesc.cpNudButton14.Value = ctrl.nudButton14.Value
            buDesc.cpNudButton15.Value = ctrl.nudButton15.Value
            buDesc.cpNudButton16.Value = ctrl.nudButton16.Value
            buDesc.cpNudButton17.Value = ctrl.nudButton17.Value
            buDesc.cpNudButton18.Value = ctrl.nudButton18.Value
            buDesc.cpNudButton19.Value = ctrl.nudButton19.Value
            buDesc.cpNudButton20.Value = ctrl.nudButton20.Value
            buDesc.cpNudButton21.Value = ctrl.nudButton21.Value
            buDesc.cpNudButton22.Value = ctrl.nudButton22.Value
            buDesc.cpNudButton23.Value = ctrl.nudButton23.Value
            buDesc.cpNudButton24.Value = ctrl.nudButton24.Value
            buDesc.cpNudButton25.Value = ctrl.nudButton25.Value
            buDesc.cpNudButton26.Value = ctrl.nudButton26.Value
            buDesc.cpNudButton27.Value = ctrl.nudButton27.Value
            buDesc.cpNudButton28.Value = ctrl.nudButton28.Value
            buDesc.cpNudButton29.Value = ctrl.nudButton29.Value
            buDesc.cpNudButton30.Value = ctrl.nudButton30.Value
            buDesc.cpNudButton31.Value = ctrl.nudButton31.Value


        Catch ex As Exception
            ' The message does not say which assignment failed or why, and the exception is
            ' dropped.
            MsgBox("Failure while updating button parameters")
        End Try

    End Sub

#End Region

#Region "ControllersSection"

    ''' <summary>
    ''' Loads controller entry i from the template into the controller control, the reverse of
    ''' GetValueFromControllerControl.
    ''' </summary>
    Public Sub FillControllerControl(ByVal ctrl As uctlController, ByVal i As Integer)

        Dim ctrlDesc As New Controller

        ' For any i outside 0 to 5 no case matches, so ctrlDesc stays the freshly constructed
        ' Controller and the values come from that instance rather than from a template entry.
        Select Case i
            Case 0
                ctrlDesc = m_ParameterTemplates.ParameterTemplate.Controllers.Controller_0
            Case 1
                ctrlDesc = m_ParameterTemplates.ParameterTemplate.Controllers.Controller_1
            Case 2
                ctrlDesc = m_ParameterTemplates.ParameterTemplate.Controllers.Controller_2
            Case 3
                ctrlDesc = m_ParameterTemplates.ParameterTemplate.Controllers.Controller_3
            Case 4
                ctrlDesc = m_ParameterTemplates.ParameterTemplate.Controllers.Controller_4
            Case 5
                ctrlDesc = m_ParameterTemplates.ParameterTemplate.Controllers.Controller_5
        End Select

        ' The assignments run in order and stop at the first failure. For example, if a stored
        ' value is 120 and a NumericUpDown's Maximum is 100, the Value setter throws and the
        ' fields after it keep whatever the control showed before.
        Try
            ctrl.nudBaseSetpointReset.Value = ctrlDesc.cpBaseSetpointReset.Value
            ctrl.nudLoweringStandby.Value = ctrlDesc.cpLoweringStandby.Value
            ctrl.nudLoweringUnoccup.Value = ctrlDesc.cpLoweringUnoccup.Value
            ctrl.nudXpHeat.Value = ctrlDesc.cpXpHeat.Value
            ctrl.nudTnHeat.Value = ctrlDesc.cpTnHeat.Value
            ctrl.nudXpCool.Value = ctrlDesc.cpXpCool.Value
            ctrl.nudTnCool.Value = ctrlDesc.cpTnCool.Value
            ctrl.nudDeadBand.Value = ctrlDesc.cpDeadBand.Value
            ctrl.nudYMinHeat.Value = ctrlDesc.cpYMinHeat.Value
            ctrl.nudYMaxHeat.Value = ctrlDesc.cpYMaxHeat.Value
            ctrl.nudYMinCool.Value = ctrlDesc.cpYMinCool.Value
            ctrl.nudYMaxCool.Value = ctrlDesc.cpYMaxCool.Value
            ' ComboBox.SelectedIndex accepts only -1 up to the item count minus one, so a stored
            ' mode value past the last list entry throws and ends the copy here.
            ctrl.cbControllerMode.SelectedIndex = ctrlDesc.cpControllerMode.Value
            ctrl.cbValueSelection.SelectedIndex = ctrlDesc.cpValueSelection.Value
            ctrl.cbSetpointSelection.SelectedIndex = ctrlDesc.cpSetpointSelection.Value
            ctrl.cbHoldOffSelection.SelectedIndex = ctrlDesc.cpHoldOffSelection.Value
            ctrl.cbOccupSelection.SelectedIndex = ctrlDesc.cpOccupSelection.Value
            ctrl.nudAntiFreeze.Value = ctrlDesc.cpAntiFreeze.Value
            ctrl.cbMinMaxMode.SelectedIndex = ctrlDesc.cpMinMaxMode.Value
            ctrl.cbSymbolHeatCool.SelectedIndex = ctrlDesc.cpSymbolHeatCool.Value
            ctrl.cbFanStagesCtr.SelectedIndex = ctrlDesc.cpFanStages.Value
            ctrl.nudFanStage1Heat.Value = ctrlDesc.cpFanStage1Heat.Value
            ctrl.nudFanStage2Heat.Value = ctrlDesc.cpFanStage2Heat.Value
            ctrl.nudFanStage3Heat.Value = ctrlDesc.cpFanStage3Heat.Value
            ctrl.nudFanStage1Cool.Value = ctrlDesc.cpFanStage1Cool.Value
            ctrl.nudFanStage2Cool.Value = ctrlDesc.cpFanStage2Cool.Value
            ctrl.nudFanStage3Cool.Value = ctrlDesc.cpFanStage3Cool.Value
            ctrl.nudPWMCycle.Value = ctrlDesc.cpPWMCycle.Value
            ctrl.cbFanIsMain.SelectedIndex = ctrlDesc.cpFanIsMain.Value
            ctrl.cbShowDewpoint.SelectedIndex = ctrlDesc.cpShowDewpoint.Value
            ctrl.nudLoweringDelay.Value = ctrlDesc.cpLoweringDelay.Value
            ctrl.nudMinOnTime.Value = ctrlDesc.cpMinOnTime.Value
        Catch ex As Exception
            ' The same text is used by GetValueFromControllerControl, so the message alone does
            ' not show the direction of the failed copy.
            MsgBox("Failure while updating controller parameters")
        End Try

    End Sub

    ''' <summary>
    ''' Writes the controller control back into template entry i, covering the same fields in the
    ''' same order as FillControllerControl. If an earlier fill stopped partway, the fields it
    ''' skipped still hold the control's old values, and those values are written back here.
    ''' </summary>
    Public Sub GetValueFromControllerControl(ByVal ctrl As uctlController, ByVal i As Integer)

        Dim ctrlDesc As New Controller

        ' The index works as in FillControllerControl. An i outside 0 to 5 sends the writes to a
        ' new Controller that is not taken from the template and is not stored anywhere in this
        ' method.
        Select Case i
            Case 0
                ctrlDesc = m_ParameterTemplates.ParameterTemplate.Controllers.Controller_0
            Case 1
                ctrlDesc = m_ParameterTemplates.ParameterTemplate.Controllers.Controller_1
            Case 2
                ctrlDesc = m_ParameterTemplates.ParameterTemplate.Controllers.Controller_2
            Case 3
                ctrlDesc = m_ParameterTemplates.ParameterTemplate.Controllers.Controller_3
            Case 4
                ctrlDesc = m_ParameterTemplates.ParameterTemplate.Controllers.Controller_4
            Case 5
                ctrlDesc = m_ParameterTemplates.ParameterTemplate.Controllers.Controller_5
        End Select

        Try
            ctrlDesc.cpBaseSetpointReset.Value = ctrl.nudBaseSetpointReset.Value
            ctrlDesc.cpLoweringStandby.Value = ctrl.nudLoweringStandby.Value
            ctrlDesc.cpLoweringUnoccup.Value = ctrl.nudLoweringUnoccup.Value
            ctrlDesc.cpXpHeat.Value = ctrl.nudXpHeat.Value
            ctrlDesc.cpTnHeat.Value = ctrl.nudTnHeat.Value
            ctrlDesc.cpXpCool.Value = ctrl.nudXpCool.Value
            ctrlDesc.cpTnCool.Value = ctrl.nudTnCool.Value
            ctrlDesc.cpDeadBand.Value = ctrl.nudDeadBand.Value
            ctrlDesc.cpYMinHeat.Value = ctrl.nudYMinHeat.Value
            ctrlDesc.cpYMaxHeat.Value = ctrl.nudYMaxHeat.Value
            ctrlDesc.cpYMinCool.Value = ctrl.nudYMinCool.Value
            ctrlDesc.cpYMaxCool.Value = ctrl.nudYMaxCool.Value
            ' Mode and selection fields store combo positions, not item text. Reordering the items
            ' of one of these lists changes the meaning of the stored numbers, so both directions
            ' must keep the same item order.
            ctrlDesc.cpControllerMode.Value = ctrl.cbControllerMode.SelectedIndex
            ctrlDesc.cpValueSelection.Value = ctrl.cbValueSelection.SelectedIndex
            ctrlDesc.cpSetpointSelection.Value = ctrl.cbSetpointSelection.SelectedIndex
            ctrlDesc.cpHoldOffSelection.Value = ctrl.cbHoldOffSelection.SelectedIndex
            ctrlDesc.cpOccupSelection.Value = ctrl.cbOccupSelection.SelectedIndex
            ctrlDesc.cpAntiFreeze.Value = ctrl.nudAntiFreeze.Value
            ctrlDesc.cpMinMaxMode.Value = ctrl.cbMinMaxMode.SelectedIndex
            ctrlDesc.cpSymbolHeatCool.Value = ctrl.cbSymbolHeatCool.SelectedIndex
            ctrlDesc.cpFanStages.Value = ctrl.cbFanStagesCtr.SelectedIndex
            ctrlDesc.cpFanStage1Heat.Value = ctrl.nudFanStage1Heat.Value
            ctrlDesc.cpFanStage2Heat.Value = ctrl.nudFanStage2Heat.Value
            ctrlDesc.cpFanStage3Heat.Value = ctrl.nudFanStage3Heat.Value
            ctrlDesc.cpFanStage1Cool.Value = ctrl.nudFanStage1Cool.Value
            ctrlDesc.cpFanStage2Cool.Value = ctrl.nudFanStage2Cool.Value
            ctrlDesc.cpFanStage3Cool.Value = ctrl.nudFanStage3Cool.Value
            ctrlDesc.cpPWMCycle.Value = ctrl.nudPWMCycle.Value
            ctrlDesc.cpFanIsMain.Value = ctrl.cbFanIsMain.SelectedIndex
            ctrlDesc.cpShowDewpoint.Value = ctrl.cbShowDewpoint.SelectedIndex
            ctrlDesc.cpLoweringDelay.Value = ctrl.nudLoweringDelay.Value
            ctrlDesc.cpMinOnTime.Value = ctrl.nudMinOnTime.Value
        Catch ex As Exception
            MsgBox("Failure while updating controller parameters")
        End Try

    End Sub

#End Region

#Region "ExternalsSection"

    ''' <summary>
    ''' Loads external value entry i into the external values control: two combo positions, then
    ''' three unit characters and four title lines as text.
    ''' </summary>
    Public Sub FillExternalControl(ByVal ctrl As uctlExtValues, ByVal i As Integer)

        Dim extvalDesc As New ExternalValue

        ' As with controllers, an i outside 0 to 5 leaves extvalDesc as the fresh instance instead
        ' of a template entry.
        Select Case i
            Case 0
                extvalDesc = m_ParameterTemplates.ParameterTemplate.ExternalValues.ExternalValue_0
            Case 1
                extvalDesc = m_ParameterTemplates.ParameterTemplate.ExternalValues.ExternalValue_1
            Case 2
                extvalDesc = m_ParameterTemplates.ParameterTemplate.ExternalValues.ExternalValue_2
            Case 3
                extvalDesc = m_ParameterTemplates.ParameterTemplate.ExternalValues.ExternalValue_3
            Case 4
                extvalDesc = m_ParameterTemplates.ParameterTemplate.ExternalValues.ExternalValue_4
            Case 5
                extvalDesc = m_ParameterTemplates.ParameterTemplate.ExternalValues.ExternalValue_5
        End Select

        Try
            ctrl.cbResolution.SelectedIndex = extvalDesc.cpResolution.Value
            ctrl.cbShowDisplay.SelectedIndex = extvalDesc.cpShowDisplay.Value
            ' Unit characters and titles are passed as text without any length check here, so the
            ' text box and the template value define the limits.
            ctrl.tbUnitChar1.Text = extvalDesc.cpUnitChar1.Value
            ctrl.tbUnitChar2.Text = extvalDesc.cpUnitChar2.Value
            ctrl.tbUnitChar3.Text = extvalDesc.cpUnitChar3.Value
            ctrl.tbExtValueTitle1.Text = extvalDesc.cpExtValueTitle1.Value
            ctrl.tbExtValueTitle2.Text = extvalDesc.cpExtValueTitle2.Value
            ctrl.tbExtValueTitle3.Text = extvalDesc.cpExtValueTitle3.Value
            ctrl.tbExtValueTitle4.Text = extvalDesc.cpExtValueTitle4.Value
        Catch ex As Exception
            MsgBox("Failure while updating external values parameters")
        End Try

    End Sub

    ''' <summary>
    ''' Reads the external values control back into entry i in the same order as
    ''' FillExternalControl, so a failure at one field leaves the later template fields unchanged.
    ''' </summary>
    Public Sub GetValueFromExternalControl(ByVal ctrl As uctlExtValues, ByVal i As Integer)

        Dim extvalDesc As New ExternalValue

        Select Case i
            Case 0
                extvalDesc = m_ParameterTemplates.ParameterTemplate.ExternalValues.ExternalValue_0
            Case 1
                extvalDesc = m_ParameterTemplates.ParameterTemplate.ExternalValues.ExternalValue_1
            Case 2
                extvalDesc = m_ParameterTemplates.ParameterTemplate.ExternalValues.ExternalValue_2
            Case 3
                extvalDesc = m_ParameterTemplates.ParameterTemplate.ExternalValues.ExternalValue_3
            Case 4
                extvalDesc = m_ParameterTemplates.ParameterTemplate.ExternalValues.ExternalValue_4
            Case 5
                extvalDesc = m_ParameterTemplates.ParameterTemplate.ExternalValues.ExternalValue_5
        End Select

        Try
            extvalDesc.cpResolution.Value = ctrl.cbResolution.SelectedIndex
            extvalDesc.cpShowDisplay.Value = ctrl.cbShowDisplay.SelectedIndex
            ' TextBox.Text returns an empty string for an empty box, so a cleared unit character
            ' or title is stored as an empty string.
            extvalDesc.cpUnitChar1.Value = ctrl.tbUnitChar1.Text
            extvalDesc.cpUnitChar2.Value = ctrl.tbUnitChar2.Text
            extvalDesc.cpUnitChar3.Value = ctrl.tbUnitChar3.Text
            extvalDesc.cpExtValueTitle1.Value = ctrl.tbExtValueTitle1.Text
            extvalDesc.cpExtValueTitle2.Value = ctrl.tbExtValueTitle2.Text
            extvalDesc.cpExtValueTitle3.Value = ctrl.tbExtValueTitle3.Text
            extvalDesc.cpExtValueTitle4.Value = ctrl.tbExtValueTitle4.Text
        Catch ex As Exception
            MsgBox("Failure while updating external values parameters")
        End Try

    End Sub

#End Region

#Region "FanCoilSection"

    ''' <summary>
    ''' Loads the template's single FanCoils section into the fan coil control. Each of the five
    ''' settings is a combo position.
    ''' </summary>
    Public Sub FillFanCoilControl(ByVal ctrl As uctlFanCoil)

        Dim fanDesc As New FanCoils
        fanDesc = m_ParameterTemplates.ParameterTemplate.FanCoils

        Try
            ctrl.cbFanStages.SelectedIndex = fanDesc.cpFanStages.Value
            ctrl.cbStageReset.SelectedIndex = fanDesc.cpStageReset.Value
            ' The two display settings are read from members with a cc prefix, while the others
            ' use cp; the matching writes in GetValueFromFanCoilControl use the same members.
            ctrl.cbShowFan.SelectedIndex = fanDesc.ccShowFan.Value
            ctrl.cbShowStageAuto.SelectedIndex = fanDesc.ccShowStageAuto.Value
            ctrl.cbLowestFanStage.SelectedIndex = fanDesc.cpLowestFanStage.Value
        Catch ex As Exception
            MsgBox("Failure while updating fan coil parameters")
        End Try

    End Sub

    ''' <summary>
    ''' Writes the five fan coil combo positions back into the FanCoils section, mirroring
    ''' FillFanCoilControl field for field.
    ''' </summary>
    Public Sub GetValueFromFanCoilControl(ByVal ctrl As uctlFanCoil)

        Dim fanDesc As New FanCoils
        fanDesc = m_ParameterTemplates.ParameterTemplate.FanCoils

        Try
            ' An unselected combo stores -1, and FillFanCoilControl accepts -1 as SelectedIndex,
            ' so an empty selection can round-trip.
            fanDesc.cpFanStages.Value = ctrl.cbFanStages.SelectedIndex
            fanDesc.cpStageReset.Value = ctrl.cbStageReset.SelectedIndex
            fanDesc.ccShowFan.Value = ctrl.cbShowFan.SelectedIndex
            fanDesc.ccShowStageAuto.Value = ctrl.cbShowStageAuto.SelectedIndex
            fanDesc.cpLowestFanStage.Value = ctrl.cbLowestFanStage.SelectedIndex
        Catch ex As Exception
            MsgBox("Failure while updating fan coil parameters")
        End Try

    End Sub

#End Region

#Region "InputsSection"

    ''' <summary>
    ''' Loads the template's Inputs section into the inputs control: a function and then a mode for
    ''' each of four inputs, all as combo positions.
    ''' </summary>
    Public Sub FillInputsControl(ByVal ctrl As uctlInputs)

        Dim ctrlDesc As New Inputs
        ctrlDesc = m_ParameterTemplates.ParameterTemplate.Inputs

        Try
            ' Functions 1 to 4 are set before modes 1 to 4, so an out-of-range function value
            ' stops the copy before any mode is shown.
            ctrl.cbInputFunction1.SelectedIndex = ctrlDesc.cpInputFunction1.Value
            ctrl.cbInputFunction2.SelectedIndex = ctrlDesc.cpInputFunction2.Value
            ctrl.cbInputFunction3.SelectedIndex = ctrlDesc.cpInputFunction3.Value
            ctrl.cbInputFunction4.SelectedIndex = ctrlDesc.cpInputFunction4.Value
            ctrl.cbInputMode1.SelectedIndex = ctrlDesc.cpInputMode1.Value
            ctrl.cbInputMode2.SelectedIndex = ctrlDesc.cpInputMode2.Value
            ctrl.cbInputMode3.SelectedIndex = ctrlDesc.cpInputMode3.Value
            ctrl.cbInputMode4.SelectedIndex = ctrlDesc.cpInputMode4.Value
        Catch ex As Exception
            ' As in the other Fill methods, the controls set before the failure keep their new
            ' values and the rest keep their old ones.
            MsgBox("Failure while updating inputs parameters")
        End Try

    End Sub

#End Region

#End Region

End Class
