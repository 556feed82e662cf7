' Keeps a device's parameter set in a template object and moves it between the editing panels and
' an XML file. SaveParameters first copies each panel into its part of the template, mapping the
' six numbered controller, setpoint and external panels to indices 0 to 5, and then serializes the
' whole template. LoadParameters goes the other way: it replaces the template from the file and
' then pushes it into the panels. The setpoint and common Fill and GetValueFrom helpers are mirror
' images over the same template fields, so a field added to one belongs in the other too. The
' template is the state the two directions share.
Imports Modbus.Device
Imports System.Drawing
Imports System.IO
Imports System.IO.Ports
Imports System.Xml
Imports System.Xml.Serialization



Partial Public Class ModBusDevDesc
    Implements IDevDesc


    Private uctlButtons1 As uctlButtons
    Private uctlCommon1 As uctlCommon
    ''' <summary>
    ''' The six controller panels; SaveParameters and LoadParameters pass panels 1 through 6 to the
    ''' helpers as indices 0 through 5.
    ''' </summary>
    Private uctlController1 As uctlController
    Private uctlController2 As uctlController
    Private uctlController3 As uctlController
    Private uctlController4 As uctlController
    Private uctlController5 As uctlController
    Private uctlController6 As uctlController
    ''' <summary>
    ''' The external value panels use the same mapping, panel n to index n minus 1.
    ''' </summary>
    Private uctlExtValue1 As uctlExtValues
    Private uctlExtValue2 As uctlExtValues
    Private uctlExtValue3 As uctlExtValues
    Private uctlExtValue4 As uctlExtValues
    Private uctlExtValue5 As uctlExtValues
    Private uctlExtValue6 As uctlExtValues
    Private uctlFanCoil1 As uctlFanCoil
    Private uctlInputs1 As uctlInputs
    Private uctlLCD1 As uctlLCD
    Private uctlMessages1 As uctlMessages
    Private uctlOccupancy1 As uctlOccupancy
    ''' <summary>
    ''' The setpoint panels use the same mapping, so uctlSetpoint3 goes with index 2 and therefore
    ''' with Setpoint_2 in the template.
    ''' </summary>
    Private uctlSetpoint1 As uctlSetpoint
    Private uctlSetpoint2 As uctlSetpoint
    Private uctlSetpoint3 As uctlSetpoint
    Private uctlSetpoint4 As uctlSetpoint
    Private uctlSetpoint5 As uctlSetpoint
    Private uctlSetpoint6 As uctlSetpoint

    ''' <summary>
    ''' Only its device address is used, and only in SaveParameters; LoadParameters doesn't write
    ''' the address back into this panel.
    ''' </summary>
    Private uctlModBusParam1 As uctlModBusParam

#Region "Serialization of DeviceDescriptor"


    ''' <summary>
    ''' Copies every panel back into the template, then writes the template as XML to File. Only
    ''' failures in creating or writing the file return False. The setpoint and common readers below
    ''' catch their own errors and show a message box, so the save goes on after them.
    ''' </summary>
    Public Function SaveParameters(ByVal File As String) As Boolean
        Dim xml As XmlSerializer = Nothing
        Dim writeStream As StreamWriter = Nothing

        ' The device address goes straight onto ParameterTemplate, not into one of its sections
        ' such as Common or Buttons.
        m_ParameterTemplates.ParameterTemplate.Address = uctlModBusParam1.nudDevAddress.Value
        ' A setpoint or common helper that throws part way stops at that field and shows a message
        ' box. The later fields in that section keep their previous template values, and the save
        ' still continues.
        GetValueFromButtonControl(uctlButtons1)
        GetValueFromCommonControl(uctlCommon1)
        GetValueFromFanCoilControl(uctlFanCoil1)
        GetValueFromInputsControl(uctlInputs1)
        GetValueFromLCDControl(uctlLCD1)
        GetValueFromMessageControl(uctlMessages1)
        GetValueFromOccupControl(uctlOccupancy1)
        GetValueFromControllerControl(uctlController1, 0)
        GetValueFromControllerControl(uctlController2, 1)
        GetValueFromControllerControl(uctlController3, 2)
        GetValueFromControllerControl(uctlController4, 3)
        GetValueFromControllerControl(uctlController5, 4)
        GetValueFromControllerControl(uctlController6, 5)
        ' Index i selects Setpoint_i; GetValueFromSetpointControl describes what happens with an
        ' index outside 0 to 5.
        GetValueFromSetpointControl(uctlSetpoint1, 0)
        GetValueFromSetpointControl(uctlSetpoint2, 1)
        GetValueFromSetpointControl(uctlSetpoint3, 2)
        GetValueFromSetpointControl(uctlSetpoint4, 3)
        GetValueFromSetpointControl(uctlSetpoint5, 4)
        GetValueFromSetpointControl(uctlSetpoint6, 5)


        GetValueFromExternalControl(uctlExtValue1, 0)
        GetValueFromExternalControl(uctlExtValue2, 1)
        GetValueFromExternalControl(uctlExtValue3, 2)
        GetValueFromExternalControl(uctlExtValue4, 3)
        GetValueFromExternalControl(uctlExtValue5, 4)
        GetValueFromExternalControl(uctlExtValue6, 5)


        ' The template, not this object, goes into the file: it holds every panel's parameters.
        xml = New XmlSerializer(GetType(MBParameterTemplates))
        Try
            ' Passing False creates or truncates the file before anything is written, so an error
            ' during Serialize can leave an empty or partial file behind while the method returns
            ' False.
            writeStream = New StreamWriter(File, False)

            xml.Serialize(writeStream, m_ParameterTemplates)
            writeStream.Flush()
            writeStream.Close()
        Catch ex As Exception
            ' writeStream is still Nothing when the constructor itself failed, for example on a
            ' bad path, so Close is only tried on an opened stream. A second error from Close is
            ' swallowed so the method still returns False.
            If writeStream IsNot Nothing Then
                Try
                    writeStream.Close()
                Catch
                End Try
            End If
            Return False
        End Try
        Return True

    End Function

    ''' <summary>
    ''' Reads a file written by SaveParameters into the template, then fills every panel from it.
    ''' A file that cannot be read as a template returns False and leaves template and panels as
    ''' they were.
    ''' </summary>
    Public Function LoadParameters(ByVal File As String) As Boolean
        Dim xml As XmlSerializer = Nothing
        Dim readStream As StreamReader = Nothing

        xml = New XmlSerializer(GetType(MBParameterTemplates))
        Try
            ' A missing or unreadable file throws here and goes to the catch before the template
            ' is touched.
            readStream = New StreamReader(File)

            ' Deserialize returns Object, which is converted on assignment. Malformed XML or a
            ' different root type throws before the assignment completes, so the previous template
            ' survives a failed load.
            m_ParameterTemplates = xml.Deserialize(readStream)
            readStream.Close()
        Catch ex As Exception
            ' readStream is Nothing only when opening the file failed.
            If readStream IsNot Nothing Then readStream.Close()
            Return False
        End Try

        ' From here the method returns True whatever the Fill helpers do; the setpoint and common
        ' helpers report their own failures by message box instead of through the return value.
        FillButtonControl(uctlButtons1)
        FillCommonControl(uctlCommon1)
        FillFanCoilControl(uctlFanCoil1)
        FillInputsControl(uctlInputs1)
        FillLCDControl(uctlLCD1)
        FillMessageControl(uctlMessages1)
        FillOccupControl(uctlOccupancy1)
        FillControllerControl(uctlController1, 0)
        FillControllerControl(uctlController2, 1)
        FillControllerControl(uctlController3, 2)
        FillControllerControl(uctlController4, 3)
        FillControllerControl(uctlController5, 4)
        FillControllerControl(uctlController6, 5)
        FillSetpointControls(uctlSetpoint1, 0)
        FillSetpointControls(uctlSetpoint2, 1)
        FillSetpointControls(uctlSetpoint3, 2)
        FillSetpointControls(uctlSetpoint4, 3)
        FillSetpointControls(uctlSetpoint5, 4)
        FillSetpointControls(uctlSetpoint6, 5)
        FillExternalControl(uctlExtValue1, 0)
        FillExternalControl(uctlExtValue2, 1)
        FillExternalControl(uctlExtValue3, 2)
        FillExternalControl(uctlExtValue4, 3)
        FillExternalControl(uctlExtValue5, 4)
        FillExternalControl(uctlExtValue6, 5)
        Return True

    End Function

#End Region


#Region "Common Parameters"


    ''' <summary>
    ''' Copies template entry Setpoint_i into a setpoint panel. For i from 0 to 5 the Select picks
    ''' the matching entry, so i = 4 reads Setpoint_4. Any other i leaves the freshly made Setpoint
    ''' in place, and the panel is filled from that object instead of from the template.
    ''' </summary>
    Public Sub FillSetpointControls(ByVal ctrl As uctlSetpoint, ByVal i As Integer)

        Dim cfgSetpoint As New Setpoint()

        Select Case i
            Case 0
                cfgSetpoint = m_ParameterTemplates.ParameterTemplate.Setpoints.Setpoint_0
            Case 1
                cfgSetpoint = m_ParameterTemplates.ParameterTemplate.Setpoints.Setpoint_1
            Case 2
                cfgSetpoint = m_ParameterTemplates.ParameterTemplate.Setpoints.Setpoint_2
            Case 3
                cfgSetpoint = m_ParameterTemplates.ParameterTemplate.Setpoints.Setpoint_3
            Case 4
                cfgSetpoint = m_ParameterTemplates.ParameterTemplate.Setpoints.Setpoint_4
            Case 5
                cfgSetpoint = m_ParameterTemplates.ParameterTemplate.Setpoints.Setpoint_5
        End Select

        ' All fields are set inside one Try. The first value the panel refuses, such as a
        ' SelectedIndex past the last combo box item or a number outside a NumericUpDown's Minimum
        ' to Maximum, skips every later field and shows one message box.
        Try
            ctrl.nudUpperRange.Value = cfgSetpoint.cpUpperRange.Value
            ctrl.nudLowerRange.Value = cfgSetpoint.cpLowerRange.Value
            ctrl.nudBase.Value = cfgSetpoint.cpBase.Value
            ctrl.nudStepSize.Value = cfgSetpoint.cpStepSize.Value
            ' Combo box settings are stored as the selected position, not the item text, so
            ' reordering a combo box's items changes what previously saved numbers mean.
            ctrl.cbModify.SelectedIndex = cfgSetpoint.ccRepresentByModification.Value
            ctrl.cbResolutionStp.SelectedIndex = cfgSetpoint.ccResolution.Value
            ctrl.cbShowEffective.SelectedIndex = cfgSetpoint.ccShowEffective.Value
            ctrl.cbShowOffset.SelectedIndex = cfgSetpoint.ccShowOffset.Value
            ctrl.tbUnitChar1.Text = cfgSetpoint.cpUnitChar1.Value
            ctrl.tbUnitChar2.Text = cfgSetpoint.cpUnitChar2.Value
            ctrl.tbUnitChar3.Text = cfgSetpoint.cpUnitChar3.Value
            ctrl.tbSetpointTitle1.Text = cfgSetpoint.cpSetpointTitle1.Value
            ctrl.tbSetpointTitle2.Text = cfgSetpoint.cpSetpointTitle2.Value
            ctrl.tbSetpointTitle3.Text = cfgSetpoint.cpSetpointTitle3.Value
            ctrl.tbSetpointTitle4.Text = cfgSetpoint.cpSetpointTitle4.Value

        Catch ex As Exception
            MsgBox("Failure while updating setpoint parameters")
        End Try


    End Sub
    ''' <summary>
    ''' Reverse of FillSetpointControls for the same index. Here the value before the Select is
    ''' Setpoint_0, so an index outside 0 to 5 writes the panel into Setpoint_0 rather than into a
    ''' throwaway object.
    ''' </summary>
    Public Sub GetValueFromSetpointControl(ByVal ctrl As uctlSetpoint, ByVal i As Integer)

        Dim cfgSetpoint As Setpoint = m_ParameterTemplates.ParameterTemplate.Setpoints.Setpoint_0

        Try
            Select Case i
                Case 0
                    cfgSetpoint = m_ParameterTemplates.ParameterTemplate.Setpoints.Setpoint_0
                Case 1
                    cfgSetpoint = m_ParameterTemplates.ParameterTemplate.Setpoints.Setpoint_1
                Case 2
                    cfgSetpoint = m_ParameterTemplates.ParameterTemplate.Setpoints.Setpoint_2
                Case 3
                    cfgSetpoint = m_ParameterTemplates.ParameterTemplate.Setpoints.Setpoint_3
                Case 4
                    cfgSetpoint = m_ParameterTemplates.ParameterTemplate.Setpoints.Setpoint_4
                Case 5
                    cfgSetpoint = m_ParameterTemplates.ParameterTemplate.Setpoints.Setpoint_5
            End Select

            cfgSetpoint.cpUpperRange.Value = ctrl.nudUpperRange.Value
            cfgSetpoint.cpLowerRange.Value = ctrl.nudLowerRange.Value
            cfgSetpoint.cpBase.Value = ctrl.nudBase.Value
            cfgSetpoint.cpStepSize.Value = ctrl.nudStepSize.Value
            ' A combo box with nothing selected gives -1, which is stored as it is.
            ' FillSetpointControls accepts that -1 back, because setting SelectedIndex to -1
            ' clears the selection.
            cfgSetpoint.ccRepresentByModification.Value = ctrl.cbModify.SelectedIndex
            cfgSetpoint.ccResolution.Value = ctrl.cbResolutionStp.SelectedIndex
            cfgSetpoint.ccShowEffective.Value = ctrl.cbShowEffective.SelectedIndex
            cfgSetpoint.ccShowOffset.Value = ctrl.cbShowOffset.SelectedIndex
            cfgSetpoint.cpUnitChar1.Value = ctrl.tbUnitChar1.Text
            cfgSetpoint.cpUnitChar2.Value = ctrl.tbUnitChar2.Text
            cfgSetpoint.cpUnitChar3.Value = ctrl.tbUnitChar3.Text
            cfgSetpoint.cpSetpointTitle1.Value = ctrl.tbSetpointTitle1.Text
            cfgSetpoint.cpSetpointTitle2.Value = ctrl.tbSetpointTitle2.Text
            cfgSetpoint.cpSetpointTitle3.Value = ctrl.tbSetpointTitle3.Text
            cfgSetpoint.cpSetpointTitle4.Value = ctrl.tbSetpointTitle4.Text

        Catch ex As Exception
            MsgBox("Failure while updating setpoint parameters")
        End Try

    End Sub

    ''' <summary>
    ''' Copies the template's Common section into the common panel inside one Try, so the first
    ''' refused value stops the rest and shows one message box. The new Common made on the
    ''' declaration line is replaced at once by the template's own instance, so the panel always
    ''' reads the template.
    ''' </summary>
    Public Sub FillCommonControl(ByVal ctrl As uctlCommon)

        ' Fill a common control with data

        Dim cfgCommon As New Common()
        cfgCommon = m_ParameterTemplates.ParameterTemplate.Common

        Try
            ' The loaded version goes into tbParaVersionIn. GetValueFromCommonControl, however,
            ' takes the version to save from tbParaVersionOut.
            ctrl.tbParaVersionIn.Text = cfgCommon.ipParaVersion.Value
            ctrl.SLDeviceType = cfgCommon.ccSLDeviceType.Value
            ctrl.cbIoVersion.SelectedIndex = cfgCommon.cpIoVersion.Value
            ctrl.cbEnableDevice.SelectedIndex = cfgCommon.ccEnableDevice.Value
            ctrl.cbShowIndex.SelectedIndex = cfgCommon.ccShowIndex.Value
            ctrl.cbDateDisplay.SelectedIndex = cfgCommon.cpDateDisplay.Value
            ctrl.cbTimeDisplay.SelectedIndex = cfgCommon.cpTimeDisplay.Value
            ctrl.cbTimeMode.SelectedIndex = cfgCommon.cpTimeMode.Value
            ctrl.cbDevRotation.SelectedIndex = cfgCommon.cpDevRotate.Value
            ctrl.cbShowIndex0.SelectedIndex = cfgCommon.ccShowIndex0.Value
            ctrl.cbTempResolution.SelectedIndex = cfgCommon.ccTempResolution.Value
            ctrl.cbShowTemp.SelectedIndex = cfgCommon.ccShowTemp.Value
            ctrl.cbUnitTemperature.SelectedIndex = cfgCommon.ccUnitTemperature.Value
            ctrl.cbHumidResolution.SelectedIndex = cfgCommon.ccHumidResolution.Value
            ctrl.cbShowHumid.SelectedIndex = cfgCommon.ccShowHumid.Value
            ' The numeric boxes start here. A stored value outside a box's Minimum to Maximum
            ' throws and skips the rest, including the two operation mode combo boxes and the pass
            ' code at the end.
            ctrl.nudLocation.Value = cfgCommon.cpLocation.Value
            ctrl.nudMinRespTime.Value = cfgCommon.cpMinRespTime.Value
            ctrl.nudLockExt.Value = cfgCommon.cpLockExt.Value
            ctrl.nudTempOffset.Value = cfgCommon.cpTempOffset.Value
            ctrl.nudHumidOffset.Value = cfgCommon.cpHumidOffset.Value
            ctrl.nudButtonVolume.Value = cfgCommon.cpButtonVolume.Value
            ctrl.cbOperationModeMenu.SelectedIndex = cfgCommon.cpModeMenu.Value
            ctrl.cbOperationModeReset.SelectedIndex = cfgCommon.cpModeReset.Value
            ctrl.nudPassCode.Value = cfgCommon.cpPassCode.Value

        Catch ex As Exception
            MsgBox("Failure while updating common parameters")
        End Try


    End Sub


    ''' <summary>
    ''' Reverse of FillCommonControl. cfgCommon is the template's own Common object, so each
    ''' assignment changes the template directly and nothing has to be stored back afterwards.
    ''' </summary>
    Public Sub GetValueFromCommonControl(ByVal ctrl As uctlCommon)

        Dim cfgCommon As New Common()
        cfgCommon = m_ParameterTemplates.ParameterTemplate.Common

        Try

            cfgCommon.ipParaVersion.Value = ctrl.tbParaVersionOut.Text
            cfgCommon.ccSLDeviceType.Value = ctrl.SLDeviceType
            cfgCommon.cpIoVersion.Value = ctrl.cbIoVersion.SelectedIndex
            cfgCommon.ccEnableDevice.Value = ctrl.cbEnableDevice.SelectedIndex
            cfgCommon.ccShowIndex.Value = ctrl.cbShowIndex.SelectedIndex
            cfgCommon.cpDateDisplay.Value = ctrl.cbDateDisplay.SelectedIndex
            cfgCommon.cpTimeDisplay.Value = ctrl.cbTimeDisplay.SelectedIndex
            cfgCommon.cpTimeMode.Value = ctrl.cbTimeMode.SelectedIndex
            cfgCommon.cpDevRotate.Value = ctrl.cbDevRotation.SelectedIndex
            cfgCommon.ccShowIndex0.Value = ctrl.cbShowIndex0.SelectedIndex
            cfgCommon.ccTempResolution.Value = ctrl.cbTempResolution.SelectedIndex
            cfgCommon.ccShowTemp.Value = ctrl.cbShowTemp.SelectedIndex
            cfgCommon.ccUnitTemperature.Value = ctrl.cbUnitTemperature.SelectedIndex
            cfgCommon.ccHumidResolution.Value = ctrl.cbHumidResolution.SelectedIndex
            cfgCommon.ccShowHumid.Value = ctrl.cbShowHumid.SelectedIndex
            cfgCommon.cpLocation.Value = ctrl.nudLocation.Value
            cfgCommon.cpMinRespTime.Value = ctrl.nudMinRespTime.Value
            cfgCommon.cpLockExt.Value = ctrl.nudLockExt.Value
            cfgCommon.cpTempOffset.Value = ctrl.nudTempOffset.Value
            cfgCommon.cpHumidOffset.Value = ctrl.nudHumidOffset.Value
            cfgCommon.cpButtonVolume.Value = ctrl.nudButtonVolume.Value
            cfgCommon.cpModeMenu.Value = ctrl.cbOperationModeMenu.SelectedIndex
            cfgCommon.cpModeReset.Value = ctrl.cbOperationModeReset.SelectedIndex
            cfgCommon.cpPassCode.Value = ctrl.nudPassCode.Value

        Catch ex As Exception
            MsgBox("Failure while updating common parameters")
        End Try


    End Sub

#End Region

#Region "Controller Parameters"


#End Region

#Region "Button Parameters"


    ''' <summary>
    ''' Copies the Buttons section into the buttons panel. It first sets the selected choice for the
    ''' clip and each button, then the matching numeric value for each. Buttons 2 and 3 are not
    ''' filled here.
    ''' </summary>
    Public Sub FillButtonControl(ByVal ctrl As uctlButtons)

        Dim cfgButtons As New Buttons()
        cfgButtons = m_ParameterTemplates.ParameterTemplate.Buttons
        Try
            ctrl.cbClip.SelectedIndex = cfgButtons.cpClip.Value
            ctrl.cbButton1.SelectedIndex = cfgButtons.cpButton1.Value
            ctrl.cbButton4.SelectedIndex = cfgButtons.cpButton4.Value
            ctrl.cbButton5.SelectedIndex = cfgButtons.cpButton5.Value
            ctrl.cbButton6.SelectedIndex = cfgButtons.cpButton6.Value
            ctrl.cbButton7.SelectedIndex = cfgButtons.cpButton7.Value
            ctrl.cbButton8.SelectedIndex = cfgButtons.cpButton8.Value
            ctrl.cbButton9.SelectedIndex = cfgButtons.cpButton9.Value
            ctrl.cbButton10.SelectedIndex = cfgButtons.cpButton10.Value
            ctrl.cbButton11.SelectedIndex = cfgButtons.cpButton11.Value
            ctrl.cbButton12.SelectedIndex = cfgButtons.cpButton12.Value
            ctrl.cbButton13.SelectedIndex = cfgButtons.cpButton13.Value
            ctrl.cbButton14.SelectedIndex = cfgButtons.cpButton14.Value
            ctrl.cbButton15.SelectedIndex = cfgButtons.cpButton15.Value
            ctrl.cbButton16.SelectedIndex = cfgButtons.cpButton16.Value
            ctrl.cbButton17.SelectedIndex = cfgButtons.cpButton17.Value
            ctrl.cbButton18.SelectedIndex = cfgButtons.cpButton18.Value
            ctrl.cbButton19.SelectedIndex = cfgButtons.cpButton19.Value
            ctrl.cbButton20.SelectedIndex = cfgButtons.cpButton20.Value
            ctrl.cbButton21.SelectedIndex = cfgButtons.cpButton21.Value
            ctrl.cbButton22.SelectedIndex = cfgButtons.cpButton22.Value
            ctrl.cbButton23.SelectedIndex = cfgButtons.cpButton23.Value
            ctrl.cbButton24.SelectedIndex = cfgButtons.cpButton24.Value
            ctrl.cbButton25.SelectedIndex = cfgButtons.cpButton25.Value
            ctrl.cbButton26.SelectedIndex = cfgButtons.cpButton26.Value
            ctrl.cbButton27.SelectedIndex = cfgButtons.cpButton27.Value
            ctrl.cbButton28.SelectedIndex = cfgButtons.cpButton28.Value
            ctrl.cbButton29.SelectedIndex = cfgButtons.cpButton29.Value
            ctrl.cbButton30.SelectedIndex = cfgButtons.cpButton30.Value
            ctrl.cbButton31.SelectedIndex = cfgButtons.cpButton31.Value
            ' The numeric boxes come after all the combo boxes under the same Try, so a refused
            ' combo box index stops the method before any of them are set.
            ctrl.nudClip.Value = cfgButtons.cpNudClip.Value
            ctrl.nudButton1.Value = cfgButtons.cpNudButton1.Value
            ctrl.nudButton4.Value = cfgButtons.cpNudButton4.Value
            ctrl.nudButton5.Value = cfgButtons.cpNudButton5.Value
            ctrl.nudButton6.Value = cfgButtons.cpNudButton6.Value
            ctrl.nudButton7.Value = cfgButtons.cpNudButton7.Value
            ctrl.nudButton8.Value = cfgButtons.cpNudButton8.Value
            ctrl.nudButton9.Value = cfgButtons.cpNudButton9.Value
            ctrl.nudButton10.Value = cfgButtons.cpNudButton10.Value
            ctrl.nudButton11.Value = cfgButtons.cpNudButton11.Value
            ctrl.nudButton12.Value = cfgButtons.cpNudButton12.Value
            ctrl.nudButton13.Value = cfgButtons.cpNudButton13.Value
            ctrl.nudButton14.Value = cfgButtons.cpNudButton14.Value
            ctrl.nudButton15.Value = cfgButtons.cpNudButton15.Value
            ctrl.nudButton16.Value = cfgButtons.cpNudButton16.Value
            ctrl.nudButton17.Value = cfgButtons.cpNudButton17.Value
            ctrl.nudButton18.Value = cfgButtons.cpNudButton18.Value
            ctrl.nudButton19.Value = cfgButtons.cpNudButton19.Value
            ctrl.nudButton20.Value = cfgButtons.cpNudButton20.Value
            ctrl.nudButton21.Value = cfgButtons.cpNudButton21.Value
            ctrl.nudButton22.Value = cfgButtons.cpNudButton22.Value
            ctrl.nudButton23.Value = cfgButtons.cpNudButton23.Value
            ctrl.nudButton24.Value = cfgButtons.cpNudButton24.Value
            ctrl.nudButton25.Value = cfgButtons.cpNudButton25.Value
            ctrl.nudButton26.Value = cfgButtons.cpNudButton26.Value
            ctrl.nudButton27.Value = cfgButtons.cpNudButton27.Value
            ctrl.nudButton28.Value = cfgButtons.cpNudButton28.Value
            ctrl.nudButton29.Value = cfgButtons.cpNudButton29.Value
            ctrl.nudButton30.Value = cfgButtons.cpNudButton30.Value
            ctrl.nudButton31.Value = cfgButtons.cpNudButton31.Value

        Catch ex As Exception
            MsgBox("Failure while updating button parameters")
        End Try


    End Sub


#End Region


End Class
