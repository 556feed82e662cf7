' Supplies the main window's topic navigation for an EnOcean device. AssembleTreeView fills the
' topic tree, AddUserControls places one settings page per topic into the right panel, and
' SelectTopic hides every page and shows the one matching the selected node's Name. The pages are
' fields created with the instance and reused for its lifetime, so values entered on a page remain
' while the user moves between topics. The node Names written by AssembleTreeView must match the
' Case strings in SelectTopic exactly, and TopicPages must list every page, because HideControls
' hides only what that list returns. AddUserControls has to run before any page can appear, since
' until then the pages are not children of the window.
Partial Public Class EnOceanDevDesc
    Implements IDevDesc

    Private m_EOParameterTemplates As New EOParameterTemplates

#Region "UserControls"
    ''' <summary>
    ''' One page per topic. Each numbered topic has its own instance, so the values of Setpoint 2
    ''' and Setpoint 3, for example, are kept apart. The pages become children of the main window
    ''' only when AddUserControls runs.
    ''' </summary>
    Private uctlTimeTable1 As New uctlTimeTable
    Private uctlButtons1 As New uctlButtons
    Private uctlCommon1 As New uctlCommon
    Private uctlExtValue1 As New uctlExtValues
    Private uctlExtValue2 As New uctlExtValues
    Private uctlExtValue3 As New uctlExtValues
    Private uctlExtValue4 As New uctlExtValues
    Private uctlExtValue5 As New uctlExtValues
    Private uctlExtValue6 As New uctlExtValues
    Private uctlFanCoil1 As New uctlFanCoil
    Private uctlInputs1 As New uctlInputs
    Private uctlLCD1 As New uctlLCD
    Private uctlMessages1 As New uctlMessages
    Private uctlOccupancy1 As New uctlOccupancy
    Private uctlSetpoint1 As New uctlSetpoint
    Private uctlSetpoint2 As New uctlSetpoint
    Private uctlSetpoint3 As New uctlSetpoint
    Private uctlSetpoint4 As New uctlSetpoint
    Private uctlSetpoint5 As New uctlSetpoint
    Private uctlSetpoint6 As New uctlSetpoint
    Private uctlSensor1 As New uctlSensor
    Private uctlSensor2 As New uctlSensor
    Private uctlSensor3 As New uctlSensor
    Private uctlSensor4 As New uctlSensor
    Private uctlSensor5 As New uctlSensor
    Private uctlSensor6 As New uctlSensor
    Private uctlSensor7 As New uctlSensor
    Private uctlSensor8 As New uctlSensor
    Private uctlSensor9 As New uctlSensor
    Private uctlSensor10 As New uctlSensor
    Private uctlSensor11 As New uctlSensor
    Private uctlSensor12 As New uctlSensor
    Private uctlSensor13 As New uctlSensor
    Private uctlSensor14 As New uctlSensor
    Private uctlSensor15 As New uctlSensor
    Private uctlSensor16 As New uctlSensor
    Private uctlSensor17 As New uctlSensor
    Private uctlSensor18 As New uctlSensor
    Private uctlSensor19 As New uctlSensor
    Private uctlSensor20 As New uctlSensor
    Private uctlValveActuator1 As New uctlValveActuator
    ''' <summary>
    ''' This is not a topic page. AddUserControls puts it into pnlCommon, and it is absent from
    ''' TopicPages, so HideControls, DisableAllControls and EnableAllControls leave it alone.
    ''' </summary>
    Private uctlEnOcean1 As New uctlEnOceanCommon
#End Region

    ''' <summary>
    ''' Shows the page whose topic matches t.SelectedNode.Name. t must have a selected node, because
    ''' its Name is read directly. Each branch hides every page first and then makes one page
    ''' visible and docked, so exactly one page shows afterwards. A name with no matching Case
    ''' leaves the current page showing, because HideControls is called only inside a matching
    ''' branch.
    ''' </summary>
    Public Function SelectTopic(ByVal t As TreeView) As Boolean Implements IDevDesc.SelectTopic
        ' The common page's background is set back to white on every selection, whichever topic is
        ' chosen.
        uctlCommon1.BackColor = Color.White
        With t
            Select Case .SelectedNode.Name
                Case "Common"
                    HideControls()
                    uctlCommon1.Visible = True
                    uctlCommon1.Dock = DockStyle.Fill
                Case "Display"
                    HideControls()
                    uctlLCD1.Visible = True
                    uctlLCD1.Dock = DockStyle.Fill
                ' The group nodes have no page of their own. Selecting "Setpoints" therefore shows
                ' the first setpoint page, the same as "Setpoint1", and "ExternalValues" and
                ' "Sensors" behave the same way.
                Case "Setpoints"
                    HideControls()
                    uctlSetpoint1.Visible = True
                    uctlSetpoint1.Dock = DockStyle.Fill
                Case "Setpoint1"
                    HideControls()
                    uctlSetpoint1.Visible = True
                    uctlSetpoint1.Dock = DockStyle.Fill
                Case "Setpoint2"
                    HideControls()
                    uctlSetpoint2.Visible = True
                    uctlSetpoint2.Dock = DockStyle.Fill
                Case "Setpoint3"
                    HideControls()
                    uctlSetpoint3.Visible = True
                    uctlSetpoint3.Dock = DockStyle.Fill
                Case "Setpoint4"
                    HideControls()
                    uctlSetpoint4.Visible = True
                    uctlSetpoint4.Dock = DockStyle.Fill
                Case "Setpoint5"
                    HideControls()
                    uctlSetpoint5.Visible = True
                    uctlSetpoint5.Dock = DockStyle.Fill
                Case "Setpoint6"
                    HideControls()
                    uctlSetpoint6.Visible = True
                    uctlSetpoint6.Dock = DockStyle.Fill
                Case "Buttons"
                    HideControls()
                    uctlButtons1.Visible = True
                    uctlButtons1.Dock = DockStyle.Fill
                Case "Messages"
                    HideControls()
                    uctlMessages1.Visible = True
                    uctlMessages1.Dock = DockStyle.Fill
                Case "Inputs"
                    HideControls()
                    uctlInputs1.Visible = True
                    uctlInputs1.Dock = DockStyle.Fill
                Case "Occupancy"
                    HideControls()
                    uctlOccupancy1.Visible = True
                    uctlOccupancy1.Dock = DockStyle.Fill
                ' "Fan coil" contains a space and must match the node Name added in
                ' AssembleTreeView character for character, or the topic shows nothing.
                Case "Fan coil"
                    HideControls()
                    uctlFanCoil1.Visible = True
                    uctlFanCoil1.Dock = DockStyle.Fill
                Case "ExternalValues"
                    HideControls()
                    uctlExtValue1.Visible = True
                    uctlExtValue1.Dock = DockStyle.Fill
                Case "ExternalValue1"
                    HideControls()
                    uctlExtValue1.Visible = True
                    uctlExtValue1.Dock = DockStyle.Fill
                Case "ExternalValue2"
                    HideControls()
                    uctlExtValue2.Visible = True
                    uctlExtValue2.Dock = DockStyle.Fill
                Case "ExternalValue3"
                    HideControls()
                    uctlExtValue3.Visible = True
                    uctlExtValue3.Dock = DockStyle.Fill
                Case "ExternalValue4"
                    HideControls()
                    uctlExtValue4.Visible = True
                    uctlExtValue4.Dock = DockStyle.Fill
                Case "ExternalValue5"
                    HideControls()
                    uctlExtValue5.Visible = True
                    uctlExtValue5.Dock = DockStyle.Fill
                Case "ExternalValue6"
                    HideControls()
                    uctlExtValue6.Visible = True
                    uctlExtValue6.Dock = DockStyle.Fill
                Case "Sensors"
                    HideControls()
                    uctlSensor1.Visible = True
                    uctlSensor1.Dock = DockStyle.Fill
                Case "Sensor1"
                    HideControls()
                    uctlSensor1.Visible = True
                    uctlSensor1.Dock = DockStyle.Fill
                Case "Sensor2"
                    HideControls()
                    uctlSensor2.Visible = True
                    uctlSensor2.Dock = DockStyle.Fill
                Case "Sensor3"
                    HideControls()
                    uctlSensor3.Visible = True
                    uctlSensor3.Dock = DockStyle.Fill
                Case "Sensor4"
                    HideControls()
                    uctlSensor4.Visible = True
                    uctlSensor4.Dock = DockStyle.Fill
                Case "Sensor5"
                    HideControls()
                    uctlSensor5.Visible = True
                    uctlSensor5.Dock = DockStyle.Fill
                Case "Sensor6"
                    HideControls()
                    uctlSensor6.Visible = True
                    uctlSensor6.Dock = DockStyle.Fill
                Case "Sensor7"
                    HideControls()
                    uctlSensor7.Visible = True
                    uctlSensor7.Dock = DockStyle.Fill
                Case "Sensor8"
                    HideControls()
                    uctlSensor8.Visible = True
                    uctlSensor8.Dock = DockStyle.Fill
                Case "Sensor9"
                    HideControls()
                    uctlSensor9.Visible = True
                    uctlSensor9.Dock = DockStyle.Fill
                Case "Sensor10"
                    HideControls()
                    uctlSensor10.Visible = True
                    uctlSensor10.Dock = DockStyle.Fill
                Case "Sensor11"
                    HideControls()
                    uctlSensor11.Visible = True
                    uctlSensor11.Dock = DockStyle.Fill
                Case "Sensor12"
                    HideControls()
                    uctlSensor12.Visible = True
                    uctlSensor12.Dock = DockStyle.Fill
                Case "Sensor13"
                    HideControls()
                    uctlSensor13.Visible = True
                    uctlSensor13.Dock = DockStyle.Fill
                Case "Sensor14"
                    HideControls()
                    uctlSensor14.Visible = True
                    uctlSensor14.Dock = DockStyle.Fill
                Case "Sensor15"
                    HideControls()
                    uctlSensor15.Visible = True
                    uctlSensor15.Dock = DockStyle.Fill
                Case "Sensor16"
                    HideControls()
                    uctlSensor16.Visible = True
                    uctlSensor16.Dock = DockStyle.Fill
                Case "Sensor17"
                    HideControls()
                    uctlSensor17.Visible = True
                    uctlSensor17.Dock = DockStyle.Fill
                Case "Sensor18"
                    HideControls()
                    uctlSensor18.Visible = True
                    uctlSensor18.Dock = DockStyle.Fill
                Case "Sensor19"
                    HideControls()
                    uctlSensor19.Visible = True
                    uctlSensor19.Dock = DockStyle.Fill
                Case "Sensor20"
                    HideControls()
                    uctlSensor20.Visible = True
                    uctlSensor20.Dock = DockStyle.Fill
                Case "Actuators"
                    HideControls()
                    uctlValveActuator1.Visible = True
                    uctlValveActuator1.Dock = DockStyle.Fill
                ' On every visit the time table receives the current upper and lower limits of all
                ' six setpoint pages, so edits made on a setpoint page since the last visit are
                ' picked up. For example, an upper range of 28 on Setpoint 3 arrives as
                ' SetPoint3MAX = 28.
                Case "TimeTable"
                    HideControls()
                    uctlTimeTable1.Visible = True
                    uctlTimeTable1.Dock = DockStyle.Fill
                    uctlTimeTable1.SetPoint1MAX = uctlSetpoint1.nudUpperRange.Value
                    uctlTimeTable1.SetPoint1MIN = uctlSetpoint1.nudLowerRange.Value
                    uctlTimeTable1.SetPoint2MAX = uctlSetpoint2.nudUpperRange.Value
                    uctlTimeTable1.SetPoint2MIN = uctlSetpoint2.nudLowerRange.Value
                    uctlTimeTable1.SetPoint3MAX = uctlSetpoint3.nudUpperRange.Value
                    uctlTimeTable1.SetPoint3MIN = uctlSetpoint3.nudLowerRange.Value
                    uctlTimeTable1.SetPoint4MAX = uctlSetpoint4.nudUpperRange.Value
                    uctlTimeTable1.SetPoint4MIN = uctlSetpoint4.nudLowerRange.Value
                    uctlTimeTable1.SetPoint5MAX = uctlSetpoint5.nudUpperRange.Value
                    uctlTimeTable1.SetPoint5MIN = uctlSetpoint5.nudLowerRange.Value
                    uctlTimeTable1.SetPoint6MAX = uctlSetpoint6.nudUpperRange.Value
                    uctlTimeTable1.SetPoint6MIN = uctlSetpoint6.nudLowerRange.Value
                    ' This refresh comes after all twelve limits are assigned, so it works with
                    ' the new ranges and not the previous ones.
                    uctlTimeTable1.RefreshElements()
            End Select
        End With
    End Function

    ''' <summary>
    ''' Builds the topic tree in the main window with German (1031) or English (1033) captions; any
    ''' other id gets the German ones. Node Names are the Case names of SelectTopic.
    ''' </summary>
    Public Function AssembleTreeView(ByVal id As Integer) As Boolean Implements IDevDesc.AssembleTreeView
        ' Only 1033 selects English. For example, both 1031 and 2057 give en = False and so
        ' produce German captions.
        Dim en As Boolean = (id = 1033)
        Dim node As TreeNode
        Dim i As Integer
        With frmMain.tvTopics.Nodes
            ' Clearing first lets the tree be rebuilt, for example after a language change,
            ' without duplicating any nodes.
            .Clear()
            .Add("Common", If(en, "General", "Allgemein"))
            ' This caption is the same in both languages.
            .Add("Display", "Display")
            .Add("Buttons", If(en, "Buttons", "Tasten"))
            ' The returned group node is kept so that its numbered children can be added under it.
            ' For example, i = 3 gives Name "Setpoint3" and the caption "Setpoint 3" or "Sollwert
            ' 3".
            node = .Add("Setpoints", If(en, "Setpoints", "Sollwerte"))
            For i = 1 To 6
                node.Nodes.Add("Setpoint" & i, If(en, "Setpoint ", "Sollwert ") & i)
            Next
            .Add("Occupancy", If(en, "Room Occupancy", "Raumbelegung"))
            .Add("Fan coil", If(en, "Fan", "Lüfter"))
            .Add("Messages", If(en, "Text Messages", "Textmeldungen"))
            .Add("Inputs", If(en, "Inputs", "Eingänge"))
            ' Same pattern as the setpoints: i = 2 gives Name "ExternalValue2", which SelectTopic
            ' maps to uctlExtValue2.
            node = .Add("ExternalValues", If(en, "External Values", "Externe Werte"))
            For i = 1 To 6
                node.Nodes.Add("ExternalValue" & i, If(en, "External Value ", "Externer Wert ") & i)
            Next
            .Add("TimeTable", If(en, "Time Table", "Zeitprogramm"))
            .Add("Actuators", If(en, "Valve Actuators", "Stellantriebe"))
            node = .Add("Sensors", If(en, "Sensors", "Sensoren"))
            ' Sensor captions are the same in both languages. The 20 children correspond to
            ' uctlSensor1 to uctlSensor20 in SelectTopic.
            For i = 1 To 20
                node.Nodes.Add("Sensor" & i, "Sensor " & i)
            Next
        End With
        ' The method returns True on every call. The tree contains 12 top-level nodes and 32
        ' children.
        Return True
    End Function

    ''' <summary>
    ''' Every page SelectTopic can show, in tree order.
    ''' </summary>
    Private Function TopicPages() As Control()
        ' Builds a new array on each call from the same field instances, 41 pages in all. A page
        ' added to the class but left out of this list would still be placed by AddUserControls,
        ' but HideControls would never hide it, so it would remain under whichever page is shown
        ' next.
        Return New Control() {uctlCommon1, uctlLCD1, uctlButtons1, uctlSetpoint1, uctlSetpoint2, uctlSetpoint3,
            uctlSetpoint4, uctlSetpoint5, uctlSetpoint6, uctlOccupancy1, uctlFanCoil1, uctlMessages1, uctlInputs1,
            uctlExtValue1, uctlExtValue2, uctlExtValue3, uctlExtValue4, uctlExtValue5, uctlExtValue6, uctlTimeTable1,
            uctlValveActuator1, uctlSensor1, uctlSensor2, uctlSensor3, uctlSensor4, uctlSensor5, uctlSensor6,
            uctlSensor7, uctlSensor8, uctlSensor9, uctlSensor10, uctlSensor11, uctlSensor12, uctlSensor13,
            uctlSensor14, uctlSensor15, uctlSensor16, uctlSensor17, uctlSensor18, uctlSensor19, uctlSensor20}
    End Function

    ''' <summary>
    ''' Puts every topic page into the right side of the main window and numbers the setpoint and
    ''' external value pages. The EnOcean parameters (same size as the Modbus port settings, and no
    ''' topic of their own) go into pnlCommon.
    ''' </summary>
    Public Function AddUserControls() As Boolean Implements IDevDesc.AddUserControls
        ' The local arrays let one loop number the six setpoint pages and the six external value
        ' pages. Position i holds the page for index i + 1.
        Dim sp() As uctlSetpoint = {uctlSetpoint1, uctlSetpoint2, uctlSetpoint3, uctlSetpoint4, uctlSetpoint5, uctlSetpoint6}
        Dim ev() As uctlExtValues = {uctlExtValue1, uctlExtValue2, uctlExtValue3, uctlExtValue4, uctlExtValue5, uctlExtValue6}
        ' All 41 pages share Panel2. Docking is set only in SelectTopic, so visibility alone
        ' decides which page the user sees.
        frmMain.SplitContainer1.Panel2.Controls.AddRange(TopicPages())
        For i As Integer = 0 To 5
            ' i = 0 labels the first page "1" and i = 5 labels the sixth page "6", matching
            ' Setpoint1 to Setpoint6 and ExternalValue1 to ExternalValue6 in the tree.
            sp(i).lblIndex.Text = CStr(i + 1)
            ev(i).lblIndex.Text = CStr(i + 1)
        Next
        ' This page sits in pnlCommon rather than Panel2, so switching topics never hides it.
        frmMain.pnlCommon.Controls.Add(uctlEnOcean1)
        Return True
    End Function

    ''' <summary>
    ''' Makes every page returned by TopicPages invisible, so SelectTopic can then show exactly one
    ''' page. uctlEnOcean1 is not affected.
    ''' </summary>
    Private Sub HideControls()
        For Each c As Control In TopicPages()
            c.Visible = False
        Next
    End Sub

    ''' <summary>
    ''' Calls DisableControls on each of the 41 topic pages in turn; uctlEnOcean1 is not included. A
    ''' newly added page has to be listed here and in EnableAllControls by hand.
    ''' </summary>
    Public Sub DisableAllControls() Implements IDevDesc.DisableAllControls
        uctlCommon1.DisableControls()
        uctlExtValue1.DisableControls()
        uctlExtValue2.DisableControls()
        uctlExtValue3.DisableControls()
        uctlExtValue4.DisableControls()
        uctlExtValue5.DisableControls()
        uctlExtValue6.DisableControls()
        uctlFanCoil1.DisableControls()
        uctlInputs1.DisableControls()
        uctlLCD1.DisableControls()
        uctlMessages1.DisableControls()
        uctlOccupancy1.DisableControls()
        uctlButtons1.DisableControls()
        uctlSetpoint1.DisableControls()
        uctlSetpoint2.DisableControls()
        uctlSetpoint3.DisableControls()
        uctlSetpoint4.DisableControls()
        uctlSetpoint5.DisableControls()
        uctlSetpoint6.DisableControls()
        uctlSensor1.DisableControls()
        uctlSensor2.DisableControls()
        uctlSensor3.DisableControls()
        uctlSensor4.DisableControls()
        uctlSensor5.DisableControls()
        uctlSensor6.DisableControls()
        uctlSensor7.DisableControls()
        uctlSensor8.DisableControls()
        uctlSensor9.DisableControls()
        uctlSensor10.DisableControls()
        uctlSensor11.DisableControls()
        uctlSensor12.DisableControls()
        uctlSensor13.DisableControls()
        uctlSensor14.DisableControls()
        uctlSensor15.DisableControls()
        uctlSensor16.DisableControls()
        uctlSensor17.DisableControls()
        uctlSensor18.DisableControls()
        uctlSensor19.DisableControls()
        uctlSensor20.DisableControls()
        uctlValveActuator1.DisableControls()
        uctlTimeTable1.DisableControls()
    End Sub

    ''' <summary>
    ''' Covers the same 41 pages as DisableAllControls. Every page whose EnableControls takes an
    ''' argument receives the same 65535; the remaining pages take no argument.
    ''' </summary>
    Public Sub EnableAllControls() Implements IDevDesc.EnableAllControls
        uctlCommon1.EnableControls(65535)
        uctlExtValue1.EnableControls(65535)
        uctlExtValue2.EnableControls(65535)
        uctlExtValue3.EnableControls(65535)
        uctlExtValue4.EnableControls(65535)
        uctlExtValue5.EnableControls(65535)
        uctlExtValue6.EnableControls(65535)
        uctlFanCoil1.EnableControls(65535)
        uctlInputs1.EnableControls()
        uctlLCD1.EnableControls(65535)
        uctlMessages1.EnableControls()
        uctlOccupancy1.EnableControls()
        uctlButtons1.EnableControls()
        uctlSetpoint1.EnableControls(65535)
        uctlSetpoint2.EnableControls(65535)
        uctlSetpoint3.EnableControls(65535)
        uctlSetpoint4.EnableControls(65535)
        uctlSetpoint5.EnableControls(65535)
        uctlSetpoint6.EnableControls(65535)
        uctlSensor1.EnableControls()
        uctlSensor2.EnableControls()
        uctlSensor3.EnableControls()
        uctlSensor4.EnableControls()
        uctlSensor5.EnableControls()
        uctlSensor6.EnableControls()
        uctlSensor7.EnableControls()
        uctlSensor8.EnableControls()
        uctlSensor9.EnableControls()
        uctlSensor10.EnableControls()
        uctlSensor11.EnableControls()
        uctlSensor12.EnableControls()
        uctlSensor13.EnableControls()
        uctlSensor14.EnableControls()
        uctlSensor15.EnableControls()
        uctlSensor16.EnableControls()
        uctlSensor17.EnableControls()
        uctlSensor18.EnableControls()
        uctlSensor19.EnableControls()
        uctlSensor20.EnableControls()
        uctlValveActuator1.EnableControls()
        uctlTimeTable1.EnableControls()
    End Sub

    ''' <summary>
    ''' Runs after the field initializers, so uctlCommon1 already exists here. Four fields are
    ''' hidden on the common page for this device description. Each label is hidden together with
    ''' its input, so no caption is left without its field or field without its caption.
    ''' </summary>
    Public Sub New()
        uctlCommon1.lblLocation.Visible = False
        uctlCommon1.lblMinRespTime.Visible = False
        uctlCommon1.lblDeviceType.Visible = False
        uctlCommon1.lblLockExt.Visible = False

        uctlCommon1.tbDeviceType.Visible = False
        uctlCommon1.nudMinRespTime.Visible = False
        uctlCommon1.nudLocation.Visible = False
        uctlCommon1.nudLockExt.Visible = False
    End Sub

End Class
