Partial Public Class ModBusDevDesc
    Implements IDevDesc

#Region " Membervariables "
    ''' <summary>
    ''' Declared at class level with Dim, so the field is private to ModBusDevDesc and starts as
    ''' Nothing. AddUserControls places it in Panel2 second, right after uctlButtons1, so it must
    ''' hold a panel before that call if it is to appear there.
    ''' </summary>
    Dim uctlSpecButton1 As uctlSpecButton

    ''' <summary>
    ''' Twenty receive-channel panels, numbered 1 to 20 to match the tree keys EOGatewayRXChannel1
    ''' to EOGatewayRXChannel20. They are declared without New, so each is Nothing until assigned.
    ''' AddUserControls writes lblRXTX and lblIndex on every one of them, which needs an instance in
    ''' each field by the time it runs.
    ''' </summary>
    Dim uctlEOGateRX1 As uctlEOGateRX
    Dim uctlEOGateRX2 As uctlEOGateRX
    Dim uctlEOGateRX3 As uctlEOGateRX
    Dim uctlEOGateRX4 As uctlEOGateRX
    Dim uctlEOGateRX5 As uctlEOGateRX
    Dim uctlEOGateRX6 As uctlEOGateRX
    Dim uctlEOGateRX7 As uctlEOGateRX
    Dim uctlEOGateRX8 As uctlEOGateRX
    Dim uctlEOGateRX9 As uctlEOGateRX
    Dim uctlEOGateRX10 As uctlEOGateRX
    Dim uctlEOGateRX11 As uctlEOGateRX
    Dim uctlEOGateRX12 As uctlEOGateRX
    Dim uctlEOGateRX13 As uctlEOGateRX
    Dim uctlEOGateRX14 As uctlEOGateRX
    Dim uctlEOGateRX15 As uctlEOGateRX
    Dim uctlEOGateRX16 As uctlEOGateRX
    Dim uctlEOGateRX17 As uctlEOGateRX
    Dim uctlEOGateRX18 As uctlEOGateRX
    Dim uctlEOGateRX19 As uctlEOGateRX
    Dim uctlEOGateRX20 As uctlEOGateRX

    ''' <summary>
    ''' The TX channel panels use the RX control type. Only lblRXTX, set to "TX" in AddUserControls,
    ''' tells them apart on screen.
    ''' </summary>
    Dim uctlEOGateTX1 As uctlEOGateRX
    ''' <summary>
    ''' The remaining TX fields continue the numbering to 10, matching keys EOGatewayTXChannel1 to
    ''' EOGatewayTXChannel10. Like the RX fields, they start as Nothing and are labelled, not
    ''' created, by AddUserControls.
    ''' </summary>
    Dim uctlEOGateTX2 As uctlEOGateRX
    Dim uctlEOGateTX3 As uctlEOGateRX
    Dim uctlEOGateTX4 As uctlEOGateRX
    Dim uctlEOGateTX5 As uctlEOGateRX
    Dim uctlEOGateTX6 As uctlEOGateRX
    Dim uctlEOGateTX7 As uctlEOGateRX
    Dim uctlEOGateTX8 As uctlEOGateRX
    Dim uctlEOGateTX9 As uctlEOGateRX
    Dim uctlEOGateTX10 As uctlEOGateRX

#End Region

#Region " Functions / Methods "
    ''' <summary>
    ''' Builds the topic tree in the main window. id picks the caption language: 1031 (Windows LCID
    ''' for German) or 1033 (English). Callers must pass one of these two, because only the first
    ''' topic has a fallback caption. Returns True once the whole tree is built and False on any
    ''' exception.
    ''' </summary>
    Public Function AssembleTreeView(ByVal id As Int32) As Boolean Implements IDevDesc.AssembleTreeView
        ' mainTreeNode holds the most recent top-level node and subTreeNode the most recent child.
        ' Neither keeps earlier nodes, which stay reachable through tvTopics by their Name keys. A
        ' full build adds 11 top-level nodes and 49 sub-nodes: 1 channel, 6 setpoints, 6 external
        ' values, 6 controllers, 20 RX and 10 TX channels.
        Dim mainTreeNode As TreeNode
        Dim subTreeNode As TreeNode
        ' Everything from the Clear down to the final Select sits inside one Try. A failure at any
        ' step returns False and skips both the Common selection and the focus step.
        Try
            ' Clearing first lets the tree be rebuilt, for example after a language change,
            ' without duplicating topics. Nodes appear in the order they are added below.
            frmMain.tvTopics.Nodes.Clear()
            'hier neue devices einfügen, das bedeutet die TreeNode einfügen, wenn device selektiert wird und die entsprechenden uctls dann zuweisen
            If id = 1031 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Allgemein")
            ElseIf id = 1033 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("General")
            Else
                ' Any id outside 1031 and 1033 lands here and gets the German caption, so the
                ' first node is added whatever id is passed.
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Allgemein")
            End If
            ' Name is the same in both languages while Text changes, so Name is the stable key for
            ' a topic. Keep keys unchanged when editing captions.
            mainTreeNode.Name = "Common"

            ' Display has the same caption in both languages, yet it still sits inside the id
            ' test. With any other id neither branch runs and no node is added. The Name
            ' assignment below then lands on the previous node: with id 1036, the single node
            ' "Allgemein" is renamed "Display" and then "Buttons" before the Channels step fails.
            If id = 1031 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Display")
            ElseIf id = 1033 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Display")
            End If
            mainTreeNode.Name = "Display"

            If id = 1031 Then
                ' Buttons stays in mainTreeNode until Setpoints is added, so it becomes the parent
                ' of the one Channels sub-node that follows.
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Tasten")
            ElseIf id = 1033 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Buttons")
            End If
            mainTreeNode.Name = "Buttons"

            If id = 1031 Then
                ' Sub-nodes attach to whichever node mainTreeNode last pointed to. Each group of
                ' sub-node blocks must therefore stay directly after its parent's block.
                ' "Channels" lands under Buttons only because of this order.
                subTreeNode = mainTreeNode.Nodes.Add("Kanäle")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("Channels")
            End If
            ' Only 1031 and 1033 assign subTreeNode. With any other id it is still Nothing here,
            ' so setting Name throws and the Catch makes the function return False.
            subTreeNode.Name = "SpecialFeature"

            ' Adding Setpoints moves mainTreeNode off Buttons and closes the Buttons group. The
            ' six setpoint blocks below therefore become children of Setpoints, not of Buttons.
            If id = 1031 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Sollwerte")
            ElseIf id = 1033 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Setpoints")
            End If
            mainTreeNode.Name = "Setpoints"

            ' For each setpoint the caption number matches the key number. For example, "Setpoint
            ' 3" in English and "Sollwert 3" in German both get Name Setpoint3. Children keep the
            ' order in which they are added, so Setpoint1 is index 0 and Setpoint6 is index 5 in
            ' this node's Nodes.
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Sollwert 1")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("Setpoint 1")
            Else
                subTreeNode = mainTreeNode.Nodes.Add("Sollwert 1")
            End If
            subTreeNode.Name = "Setpoint1"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Sollwert 2")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("Setpoint 2")
            End If
            subTreeNode.Name = "Setpoint2"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Sollwert 3")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("Setpoint 3")
            End If
            subTreeNode.Name = "Setpoint3"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Sollwert 4")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("Setpoint 4")
            End If
            subTreeNode.Name = "Setpoint4"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Sollwert 5")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("Setpoint 5")
            End If
            subTreeNode.Name = "Setpoint5"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Sollwert 6")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("Setpoint 6")
            End If
            subTreeNode.Name = "Setpoint6"

            ' Room Occupancy is a top-level node with no children. Reassigning mainTreeNode here
            ' ends the Setpoints group. A new setpoint block must therefore go above this point,
            ' or it would land under Occupancy.
            If id = 1031 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Raumbelegung")
            ElseIf id = 1033 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Room Occupancy")
            End If
            ' The key "Occupancy" matches neither caption ("Raumbelegung" or "Room Occupancy").
            ' Lookups must use the key.
            mainTreeNode.Name = "Occupancy"

            If id = 1031 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Lüfter")
            ElseIf id = 1033 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Fan")
            End If
            ' This key contains a space, "Fan coil", unlike the other keys. Any lookup by Name
            ' must use it exactly as written.
            mainTreeNode.Name = "Fan coil"

            ' Text Messages and Inputs below are also childless top-level nodes. Each block only
            ' adds a node, names it and moves mainTreeNode forward.
            If id = 1031 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Textmeldungen")
            ElseIf id = 1033 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Text Messages")
            End If
            mainTreeNode.Name = "Messages"

            If id = 1031 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Eingänge")
            ElseIf id = 1033 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Inputs")
            End If
            mainTreeNode.Name = "Inputs"

            ' External Values becomes the parent of the next six blocks, keyed ExternalValue1 to
            ' ExternalValue6. As with setpoints, child index equals the number minus one.
            If id = 1031 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Externe Werte")
            ElseIf id = 1033 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("External Values")
            End If
            mainTreeNode.Name = "ExternalValues"

            ' Caption forms differ between the languages here. The German ones have a space before
            ' the number ("Externer Wert 1") and the English ones do not ("External Value1"). Code
            ' that needs to find these nodes should use the Name key, which is the same in both
            ' languages.
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Externer Wert 1")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("External Value1")
            End If
            subTreeNode.Name = "ExternalValue1"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Externer Wert 2")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("External Value2")
            End If
            subTreeNode.Name = "ExternalValue2"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Externer Wert 3")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("External Value3")
            End If
            subTreeNode.Name = "ExternalValue3"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Externer Wert 4")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("External Value4")
            End If
            subTreeNode.Name = "ExternalValue4"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Externer Wert 5")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("External Value5")
            End If
            subTreeNode.Name = "ExternalValue5"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Externer Wert 6")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("External Value6")
            End If
            subTreeNode.Name = "ExternalValue6"

            ' The parent key is plural, "Controllers", while its six children are keyed
            ' Controller1 to Controller6 in the singular. A lookup by key must use each form
            ' exactly.
            If id = 1031 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Regler")
            ElseIf id = 1033 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("Controller")
            End If
            mainTreeNode.Name = "Controllers"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Regler 1")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("Controller 1")
            End If
            subTreeNode.Name = "Controller1"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Regler 2")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("Controller 2")
            End If
            subTreeNode.Name = "Controller2"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Regler 3")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("Controller 3")
            End If
            subTreeNode.Name = "Controller3"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Regler 4")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("Controller 4")
            End If
            subTreeNode.Name = "Controller4"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Regler 5")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("Controller 5")
            End If
            subTreeNode.Name = "Controller5"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("Regler 6")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("Controller 6")
            End If
            subTreeNode.Name = "Controller6"

            If id = 1031 Then
                ' Both languages get the same caption, as with Display. The branch still matters
                ' because it is the step that adds the node at all.
                mainTreeNode = frmMain.tvTopics.Nodes.Add("EnOcean Gateway RX / TX")
            ElseIf id = 1033 Then
                mainTreeNode = frmMain.tvTopics.Nodes.Add("EnOcean Gateway RX / TX")
            End If
            ' This one top node holds both the RX channels (keys EOGatewayRXChannel1 to 20) and
            ' the TX channels (keys EOGatewayTXChannel1 to 10), although its own key ends in RX.
            mainTreeNode.Name = "EnOceanGatewayRX"

            ' Twenty receive-channel children follow. Their captions are "RX Kanal n" or "RX
            ' Channel n", their keys are EOGatewayRXChannel1 to EOGatewayRXChannel20, and n runs
            ' from 1 to 20. They take child indexes 0 to 19 of the EnOcean node.
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 1")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 1")
            End If
            subTreeNode.Name = "EOGatewayRXChannel1"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 2")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 2")
            End If
            subTreeNode.Name = "EOGatewayRXChannel2"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 3")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 3")
            End If
            subTreeNode.Name = "EOGatewayRXChannel3"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 4")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 4")
            End If
            subTreeNode.Name = "EOGatewayRXChannel4"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 5")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 5")
            End If
            subTreeNode.Name = "EOGatewayRXChannel5"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 6")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 6")
            End If
            subTreeNode.Name = "EOGatewayRXChannel6"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 7")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 7")
            End If
            subTreeNode.Name = "EOGatewayRXChannel7"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 8")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 8")
            End If
            subTreeNode.Name = "EOGatewayRXChannel8"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 9")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 9")
            End If
            subTreeNode.Name = "EOGatewayRXChannel9"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 10")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 10")
            End If
            subTreeNode.Name = "EOGatewayRXChannel10"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 11")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 11")
            End If
            subTreeNode.Name = "EOGatewayRXChannel11"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 12")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 12")
            End If
            subTreeNode.Name = "EOGatewayRXChannel12"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 13")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 13")
            End If
            subTreeNode.Name = "EOGatewayRXChannel13"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 14")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 14")
            End If
            subTreeNode.Name = "EOGatewayRXChannel14"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 15")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 15")
            End If
            subTreeNode.Name = "EOGatewayRXChannel15"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 16")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 16")
            End If
            subTreeNode.Name = "EOGatewayRXChannel16"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 17")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 17")
            End If
            subTreeNode.Name = "EOGatewayRXChannel17"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 18")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 18")
            End If
            subTreeNode.Name = "EOGatewayRXChannel18"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 19")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 19")
            End If
            subTreeNode.Name = "EOGatewayRXChannel19"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Kanal 20")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("RX Channel 20")
            End If
            subTreeNode.Name = "EOGatewayRXChannel20"

            ' These are still added under the EnOcean node, because mainTreeNode is not reassigned
            ' between the RX and TX blocks.
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Kanal 1")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Channel 1")
            End If
            ' The TX keys restart at 1 but carry TX instead of RX, so EOGatewayTXChannel1 and
            ' EOGatewayRXChannel1 stay distinct keys under the same parent. Because they are added
            ' after the twenty RX nodes, TX channel 1 is child index 20 and TX channel 10 is index
            ' 29 of the EnOcean node.
            subTreeNode.Name = "EOGatewayTXChannel1"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Kanal 2")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Channel 2")
            End If
            subTreeNode.Name = "EOGatewayTXChannel2"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Kanal 3")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Channel 3")
            End If
            subTreeNode.Name = "EOGatewayTXChannel3"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Kanal 4")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Channel 4")
            End If
            subTreeNode.Name = "EOGatewayTXChannel4"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Kanal 5")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Channel 5")
            End If
            subTreeNode.Name = "EOGatewayTXChannel5"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Kanal 6")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Channel 6")
            End If
            subTreeNode.Name = "EOGatewayTXChannel6"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Kanal 7")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Channel 7")
            End If
            subTreeNode.Name = "EOGatewayTXChannel7"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Kanal 8")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Channel 8")
            End If
            subTreeNode.Name = "EOGatewayTXChannel8"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Kanal 9")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Channel 9")
            End If
            subTreeNode.Name = "EOGatewayTXChannel9"
            If id = 1031 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Kanal 10")
            ElseIf id = 1033 Then
                subTreeNode = mainTreeNode.Nodes.Add("TX Channel 10")
            End If
            ' This is the last node added. The EnOcean node now has 30 children, and the tree
            ' holds all 60 nodes: 11 top-level and 49 below them.
            subTreeNode.Name = "EOGatewayTXChannel10"

            ' Selects the top-level node named "Common", so the Common page is shown first.
            frmMain.tvTopics.SelectedNode = frmMain.tvTopics.Nodes("Common")
            ' Gives the tree view input focus so the user can move through topics with the
            ' keyboard straight away.
            frmMain.tvTopics.Select()
            ' True is reached only after every node has been added, Common has been selected and
            ' the tree has taken focus. Setting SelectedNode also raises the tree view's selection
            ' events, so any handlers attached to them have already run by this point.
            Return True
        Catch ex As Exception
            ' Every exception ends here without a message. The caller sees only False, and the
            ' nodes added so far stay in the tree.
            Return False
        End Try
    End Function
#End Region

#Region " User Controls "
    ''' <summary>
    ''' Places every settings panel into the right side of the main split container and labels the
    ''' numbered ones with their index. It neither creates, sizes nor hides any panel.
    ''' </summary>
    Public Function AddUserControls() As Boolean Implements IDevDesc.AddUserControls
        ' All topic panels share Panel2. Controls added earlier get a lower index in the
        ' collection and so sit higher in the z-order. Where panels overlap, the first one added
        ' is in front.
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlButtons1)
        ' uctlSpecButton1 goes in right after uctlButtons1 and ahead of uctlCommon1. Where these
        ' overlap, both sit in front of the Common panel.
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlSpecButton1)
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlCommon1)

        ' Index labels are one-based text, "1" to "6". They match the numbers in the tree captions
        ' and keys, e.g. uctlController4 shows "4" like node Controller4.
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlController1)
        ' Each label is set per instance, so every controller panel carries its own number even
        ' though all six share one control type. Setting the label after Add does not change where
        ' the panel sits in the collection.
        uctlController1.lblIndex.Text = "1"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlController2)
        uctlController2.lblIndex.Text = "2"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlController3)
        uctlController3.lblIndex.Text = "3"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlController4)
        uctlController4.lblIndex.Text = "4"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlController5)
        uctlController5.lblIndex.Text = "5"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlController6)
        uctlController6.lblIndex.Text = "6"

        ' The setpoint panels are numbered "1" to "6" like keys Setpoint1 to Setpoint6. They are
        ' added after all six controller panels, so in Panel2's z-order every controller panel is
        ' in front of every setpoint panel.
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlSetpoint1)
        uctlSetpoint1.lblIndex.Text = "1"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlSetpoint2)
        uctlSetpoint2.lblIndex.Text = "2"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlSetpoint3)
        uctlSetpoint3.lblIndex.Text = "3"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlSetpoint4)
        uctlSetpoint4.lblIndex.Text = "4"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlSetpoint5)
        uctlSetpoint5.lblIndex.Text = "5"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlSetpoint6)
        uctlSetpoint6.lblIndex.Text = "6"

        ' The external-value panels show just the digit, "1" to "6", while the English tree
        ' captions read "External Value1" and so on. The panel number pairs with the keys
        ' ExternalValue1 to ExternalValue6, not with the caption text.
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlExtValue1)
        uctlExtValue1.lblIndex.Text = "1"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlExtValue2)
        uctlExtValue2.lblIndex.Text = "2"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlExtValue3)
        uctlExtValue3.lblIndex.Text = "3"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlExtValue4)
        uctlExtValue4.lblIndex.Text = "4"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlExtValue5)
        uctlExtValue5.lblIndex.Text = "5"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlExtValue6)
        uctlExtValue6.lblIndex.Text = "6"

        ' Each gateway panel gets a direction and an index. For example, uctlEOGateRX7 shows "RX"
        ' and "7", the same pair as node EOGatewayRXChannel7.
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX1)
        ' All twenty RX panels are added before any TX panel. Among the gateway panels, RX 1 is
        ' therefore frontmost in the z-order and TX 10 is last. Indexes from "10" upward are
        ' two-character strings, written as text and not computed.
        uctlEOGateRX1.lblRXTX.Text = "RX"
        uctlEOGateRX1.lblIndex.Text = "1"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX2)
        uctlEOGateRX2.lblRXTX.Text = "RX"
        uctlEOGateRX2.lblIndex.Text = "2"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX3)
        uctlEOGateRX3.lblRXTX.Text = "RX"
        uctlEOGateRX3.lblIndex.Text = "3"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX4)
        uctlEOGateRX4.lblRXTX.Text = "RX"
        uctlEOGateRX4.lblIndex.Text = "4"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX5)
        uctlEOGateRX5.lblRXTX.Text = "RX"
        uctlEOGateRX5.lblIndex.Text = "5"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX6)
        uctlEOGateRX6.lblRXTX.Text = "RX"
        uctlEOGateRX6.lblIndex.Text = "6"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX7)
        uctlEOGateRX7.lblRXTX.Text = "RX"
        uctlEOGateRX7.lblIndex.Text = "7"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX8)
        uctlEOGateRX8.lblRXTX.Text = "RX"
        uctlEOGateRX8.lblIndex.Text = "8"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX9)
        uctlEOGateRX9.lblRXTX.Text = "RX"
        uctlEOGateRX9.lblIndex.Text = "9"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX10)
        uctlEOGateRX10.lblRXTX.Text = "RX"
        uctlEOGateRX10.lblIndex.Text = "10"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX11)
        uctlEOGateRX11.lblRXTX.Text = "RX"
        uctlEOGateRX11.lblIndex.Text = "11"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX12)
        uctlEOGateRX12.lblRXTX.Text = "RX"
        uctlEOGateRX12.lblIndex.Text = "12"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX13)
        uctlEOGateRX13.lblRXTX.Text = "RX"
        uctlEOGateRX13.lblIndex.Text = "13"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX14)
        uctlEOGateRX14.lblRXTX.Text = "RX"
        uctlEOGateRX14.lblIndex.Text = "14"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX15)
        uctlEOGateRX15.lblRXTX.Text = "RX"
        uctlEOGateRX15.lblIndex.Text = "15"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX16)
        uctlEOGateRX16.lblRXTX.Text = "RX"
        uctlEOGateRX16.lblIndex.Text = "16"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX17)
        uctlEOGateRX17.lblRXTX.Text = "RX"
        uctlEOGateRX17.lblIndex.Text = "17"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX18)
        uctlEOGateRX18.lblRXTX.Text = "RX"
        uctlEOGateRX18.lblIndex.Text = "18"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX19)
        uctlEOGateRX19.lblRXTX.Text = "RX"
        uctlEOGateRX19.lblIndex.Text = "19"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateRX20)
        uctlEOGateRX20.lblRXTX.Text = "RX"
        uctlEOGateRX20.lblIndex.Text = "20"

        ' TX panels restart their index at 1, so the direction label is needed to tell TX 1 from
        ' RX 1.
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateTX1)
        uctlEOGateTX1.lblRXTX.Text = "TX"
        uctlEOGateTX1.lblIndex.Text = "1"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateTX2)
        uctlEOGateTX2.lblRXTX.Text = "TX"
        uctlEOGateTX2.lblIndex.Text = "2"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateTX3)
        uctlEOGateTX3.lblRXTX.Text = "TX"
        uctlEOGateTX3.lblIndex.Text = "3"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateTX4)
        uctlEOGateTX4.lblRXTX.Text = "TX"
        uctlEOGateTX4.lblIndex.Text = "4"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateTX5)
        uctlEOGateTX5.lblRXTX.Text = "TX"
        uctlEOGateTX5.lblIndex.Text = "5"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateTX6)
        uctlEOGateTX6.lblRXTX.Text = "TX"
        uctlEOGateTX6.lblIndex.Text = "6"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateTX7)
        uctlEOGateTX7.lblRXTX.Text = "TX"
        uctlEOGateTX7.lblIndex.Text = "7"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateTX8)
        uctlEOGateTX8.lblRXTX.Text = "TX"
        uctlEOGateTX8.lblIndex.Text = "8"
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateTX9)
        uctlEOGateTX9.lblRXTX.Text = "TX"
        uctlEOGateTX9.lblIndex.Text = "9"
        ' TX 10 is the last gateway panel placed. Panels added after it get neither a direction
        ' nor an index label.
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlEOGateTX10)
        uctlEOGateTX10.lblRXTX.Text = "TX"
        uctlEOGateTX10.lblIndex.Text = "10"

        ' The fan coil, inputs and LCD panels are single instances, so no index label is written
        ' for them. Together with messages and occupancy below, they are added last and sit at the
        ' back of Panel2's z-order.
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlFanCoil1)
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlInputs1)
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlLCD1)

        ' Messages and occupancy complete the 56 panels this method puts in Panel2: 3 general
        ' panels, 6 controllers, 6 setpoints, 6 external values, 20 RX, 10 TX, then fan coil,
        ' inputs, LCD and these two.
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlMessages1)
        frmMain.SplitContainer1.Panel2.Controls.Add(uctlOccupancy1)

        ' The parameter panel goes into pnlCommon, not Panel2, so it stays outside the set of
        ' topic panels.
        frmMain.pnlCommon.Controls.Add(uctlModBusParam1)

    End Function

#End Region

End Class
