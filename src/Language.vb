' Holds one language's metadata and a table of keyed strings, and moves text between that table
' and a Windows Forms form in both directions. GenerateLanguageFromForm walks a form's controls,
' tool strip items and tool tips and adds one entry per text, while LoadLanguageToForm walks the
' same tree and writes back the entries it finds. Both build keys from an optional prefix, the
' form name, a control or item name and a suffix such as .Text, .ToolTip, .Items, .Columns or
' .Groups, and pick what to read or write by each control's runtime type name. Both entry points
' touch the Strings property before recursing, which creates the shared table that the helpers
' then use through the field directly. List values are kept as one string of ";"-separated fields,
' with "value|text" pairs for ComboBox and ListBox, and are split again with
' StringFunctions.GetString.
Imports System.ComponentModel

''' <summary>
''' Marked Serializable so instances can pass through .NET serialization; every field, including the
''' StringFunctions helper, is part of that serialized state.
''' </summary>
<Serializable()> Public Class Language

	Private mstrName As String
    Private mintLCID As Integer
    ''' <summary>
    ''' Both revision numbers are Byte, so each is limited to 0 through 255.
    ''' </summary>
    Private mbytMajorRevision, mbytMinorRevision As Byte
    Private mdatReleaseDate As Date
    Private mstrGUID As String
    Private mblnDefaultFlag As Boolean

    ''' <summary>
    ''' Keyed entry table that every Load and Generate method reads or fills through this field
    ''' directly; it stays Nothing until the Strings getter runs or a table is assigned.
    ''' </summary>
    Private mclsStrings As Strings

    ''' <summary>
    ''' Splitting helper: GetString(text, n, separator) is called with 1-based field numbers, and
    ''' every loop in this class treats an empty or Nothing result as the end of the list, so fields
    ''' after an empty one are never read.
    ''' </summary>
    Private mclsStringFunctions As New StringFunctions

    Public Property DefaultFlag() As Boolean
        Get
            Return mblnDefaultFlag
        End Get
        Set(ByVal value As Boolean)
            mblnDefaultFlag = value
        End Set
    End Property

    Public Property GUID() As String
        Get
            Return mstrGUID
        End Get
        Set(ByVal value As String)
            mstrGUID = value
        End Set
    End Property

    Public Property LCID() As Integer
        Get
            Return mintLCID
        End Get
        Set(ByVal value As Integer)
            mintLCID = value
        End Set
    End Property

    Public Property MajorRevision() As Byte
        Get
            Return mbytMajorRevision
        End Get
        Set(ByVal value As Byte)
            mbytMajorRevision = value
        End Set
    End Property

    Public Property MinorRevision() As Byte
        Get
            Return mbytMinorRevision
        End Get
        Set(ByVal value As Byte)
            mbytMinorRevision = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return mstrName
        End Get
        Set(ByVal value As String)
            mstrName = value
        End Set
    End Property

    Public Property ReleaseDate() As Date
        Get
            Return mdatReleaseDate
        End Get
        Set(ByVal value As Date)
            mdatReleaseDate = value
        End Set
    End Property

    ''' <summary>
    ''' The table is created on first read, so the getter never returns Nothing; assigning Nothing
    ''' makes the next read start a new empty table.
    ''' </summary>
    Public Property Strings() As Strings
        Get
            If mclsStrings Is Nothing Then
                mclsStrings = New Strings
            End If
            Return mclsStrings
        End Get
        Set(ByVal value As Strings)
            mclsStrings = value
        End Set
    End Property

    ''' <summary>
    ''' Looks up "LCID#" followed by the decimal LCID in the global LCIDList table (LCID 7 gives the
    ''' key "LCID#7") and returns that entry's Text; when the key is absent the result is the
    ''' literal "Unknown".
    ''' </summary>
    Public ReadOnly Property EnglishName() As String
        Get
            If LCIDList.gclsLCIDlist.Contains("LCID#" & CStr(mintLCID)) Then
                Return LCIDList.gclsLCIDlist("LCID#" & CStr(mintLCID)).Text
            End If
            Return "Unknown"
        End Get
    End Property

    '*************************************************************************************************
    '* 14.02.2007
    '*************************************************************************************************
	Public Sub LoadLanguageToForm(ByRef form As Form, ByVal prefix As String, Optional ByRef toolTipControl As ToolTip = Nothing)

		'Prefixendung
		If Right(prefix, 1) <> "." And prefix <> Nothing Then prefix = prefix & "."

		'Laden des Formtextes
		If Strings.Contains(prefix & form.Name & ".Text") Then form.Text = mclsStrings(prefix & form.Name & ".Text").Text

		'Jetzt alle Controls auf der Form durcharbeiten
		For Each control In form.Controls
            ' Top-level controls get the form-level prefix: prefix "Main" is turned into "Main."
            ' above, so a button btnOk on Form1 is read from "Main.Form1.btnOk.Text", and an empty
            ' or Nothing prefix gets no dot and gives "Form1.btnOk.Text". The Strings.Contains
            ' call above has already created the table that LoadLanguageToControls uses through
            ' the field. The form caption comes from the entry's Text, while most controls below
            ' use FormattedText.
            LoadLanguageToControls(CType(control, Control), prefix & form.Name & ".", toolTipControl)
		Next

	End Sub

	'*************************************************************************************************
	'* 16.02.2007
	'*************************************************************************************************
    Public Sub LoadLanguageToControls(ByRef control As Control, ByVal prefix As String, ByRef toolTipControl As ToolTip)

		' strControlType first holds the runtime type name and is later reused for the current
		' list field; strComboBoxItemString holds the whole list value being split.
		Dim strControlType As String = Nothing
        Dim workingControl As Control = Nothing
        Dim workingObject As Object = Nothing
        Dim strComboBoxItemString As String = Nothing
        Dim objComboBoxItem As ComboBoxItem = Nothing
        Dim intActualItemIdx As Integer = 0


        ' TypeName gives the exact runtime class name, so a class derived from Button with a
        ' different name does not match "Button" and falls through to Case Else.
        strControlType = TypeName(control)

		Select Case strControlType
            Case "Label", "Button", "CheckBox", "LinkLabel", "RadioButton", "GroupBox", "TabPage"

                ' Captioned controls take their Text and tool tip from the entry's FormattedText;
                ' a missing key leaves the current value as it is, and tool tips are only set when
                ' the caller passes a ToolTip component.
                If (mclsStrings.Contains(prefix & control.Name & ".Text")) Then
                    control.Text = (mclsStrings(prefix & control.Name & ".Text").FormattedText)
                End If
                If ((mclsStrings.Contains(prefix & control.Name & ".ToolTip")) And (Not toolTipControl Is Nothing)) Then
                    toolTipControl.SetToolTip(control, (mclsStrings(prefix & control.Name & ".ToolTip").FormattedText))
                End If

            Case "TextBox", "RichTextBox", "MaskedTextBox", "NumericUpDown"
                ' For editing controls a tool tip entry takes precedence: when it exists and a
                ' ToolTip is given, only the tool tip is set and any .Text entry is skipped.
                ' Otherwise a .Text entry, if present, replaces the content using Text rather than
                ' FormattedText. GenerateLanguageFromControls writes no .Text key for these types.
                If ((mclsStrings.Contains(prefix & control.Name & ".ToolTip")) And (Not toolTipControl Is Nothing)) Then
                    toolTipControl.SetToolTip(control, (mclsStrings(prefix & control.Name & ".ToolTip").FormattedText))
                Else
                    If (mclsStrings.Contains(prefix & control.Name & ".Text")) Then
                        control.Text = (mclsStrings(prefix & control.Name & ".Text").Text())
                    End If
                End If

            Case "ComboBox", "ListBox"
                If (mclsStrings.Contains(prefix & control.Name & ".Items")) Then
                    ' Late binding through Object reaches Items on both ComboBox and ListBox; the
                    ' list is cleared only when an .Items entry exists.
                    workingObject = control
                    workingObject.Items.Clear()
                    strComboBoxItemString = mclsStrings(prefix & control.Name & ".Items").Text()

                    intActualItemIdx = 1
                    Do
                        ' strControlType now holds the current field. Nothing after this Select
                        ' reads the type name, so the reuse does not affect the later HasChildren
                        ' step.
                        strControlType = (mclsStringFunctions.GetString(strComboBoxItemString, intActualItemIdx, ";"))

                        If (strControlType <> Nothing) Then
                            objComboBoxItem = New ComboBoxItem
                            ' Each field is "value|text". For "0|Red;1|Blue" the loop adds
                            ' ComboBoxItem(0, Red) and ComboBoxItem(1, Blue), and the empty third
                            ' field ends the loop. A field with no text after "|" is skipped, and
                            ' a value part that CInt cannot convert raises an exception that this
                            ' method does not catch. Plain items written by
                            ' GenerateLanguageFromControls as "index|text" come back as
                            ' ComboBoxItem objects whose Value is the old index.
                            objComboBoxItem.Value = CInt(mclsStringFunctions.GetString(strControlType, 1, "|"))
                            objComboBoxItem.Text = mclsStringFunctions.GetString(strControlType, 2, "|")

                            If objComboBoxItem.Text <> Nothing Then
                                workingObject.Items.Add(objComboBoxItem)
                            End If
                        End If
                        intActualItemIdx = intActualItemIdx + 1
                    Loop Until strControlType = Nothing

                End If
                ' The tool tip is applied independently of whether an .Items entry was found.
                If ((mclsStrings.Contains(prefix & control.Name & ".ToolTip")) And (Not toolTipControl Is Nothing)) Then
                    toolTipControl.SetToolTip(control, (mclsStrings(prefix & control.Name & ".ToolTip").FormattedText))
                End If



            Case "ListView"

                If (mclsStrings.Contains(prefix & control.Name & ".Columns")) Then

                    workingObject = control

                    strComboBoxItemString = mclsStrings(prefix & control.Name & ".Columns").Text()

                    ' Field n goes to Columns(n-1): "Name;Size" on a two-column view gives column
                    ' 0 the text Name and column 1 the text Size. Columns are only renamed, never
                    ' added; extra fields make Item throw, and the empty Catch discards that so
                    ' the loop still runs to the first empty field.
                    intActualItemIdx = 0
                    Do
                        strControlType = (mclsStringFunctions.GetString(strComboBoxItemString, intActualItemIdx + 1, ";"))

                        If (strControlType <> Nothing) Then

                            Try
                                workingObject.Columns.Item(intActualItemIdx).Text = strControlType

                            Catch ex As Exception

                            End Try

                        End If

                        intActualItemIdx = intActualItemIdx + 1
                    Loop Until strControlType = Nothing

                End If

                If (mclsStrings.Contains(prefix & control.Name & ".Groups")) Then

                    workingObject = control
                    strComboBoxItemString = mclsStrings(prefix & control.Name & ".Groups").Text()

                    ' Group headers follow the same scheme as columns: field n becomes
                    ' Groups(n-1).Header, and fields with no matching group are ignored.
                    intActualItemIdx = 0
                    Do
                        strControlType = (mclsStringFunctions.GetString(strComboBoxItemString, intActualItemIdx + 1, ";"))

                        If (strControlType <> Nothing) Then

                            Try
                                workingObject.Groups.Item(intActualItemIdx).Header = strControlType
                            Catch ex As Exception

                            End Try

                        End If

                        intActualItemIdx = intActualItemIdx + 1
                    Loop Until strControlType = Nothing

                End If

            Case "TabControl"

				'Now  create the it's Children
				Dim tempTabControl As TabControl = Nothing
				Dim numOfTabsOnControl As Integer = 0

				tempTabControl = CType(control, TabControl)

				' Entry n of the ";" list becomes the text of TabPages(n-1). Without this key the
				' page texts are left as they are.
				If mclsStrings.Contains(prefix & control.Name & ".Text") Then
				strComboBoxItemString = mclsStrings(prefix & control.Name & ".Text").Text()
				' numOfTabsOnControl bounds the index, so extra fields are read but not applied.
				' Because the HasChildren step at the end runs after this case, a TabPage's own
				' ".Text" entry overwrites the text set here.
				numOfTabsOnControl = tempTabControl.TabPages.Count

				intActualItemIdx = 1
				Do

					strControlType = (mclsStringFunctions.GetString(strComboBoxItemString, intActualItemIdx, ";"))

					If (strControlType <> Nothing) AndAlso intActualItemIdx <= numOfTabsOnControl Then
                        tempTabControl.TabPages(intActualItemIdx - 1).Text = strControlType
                    End If

                    intActualItemIdx = intActualItemIdx + 1
				Loop Until strControlType = Nothing
				End If

            Case "ContextMenuStrip", "MenuStrip", "ToolStrip", "StatusStrip"

                Dim workingToolStripItemCollection As ToolStripItemCollection = Nothing

                ' Tool strip items are not Controls, so the child walk at the end does not reach
                ' them and they are handled here; the four branches differ only in the cast used
                ' to get Items.
                If (strControlType = "ContextMenuStrip") Then
                    Dim workingControlTemp As ContextMenuStrip = Nothing
                    workingControlTemp = CType(control, ContextMenuStrip)
                    workingToolStripItemCollection = workingControlTemp.Items
                ElseIf (strControlType = "MenuStrip") Then
                    Dim workingControlTemp As MenuStrip = Nothing
                    workingControlTemp = CType(control, MenuStrip)
                    workingToolStripItemCollection = workingControlTemp.Items
                ElseIf (strControlType = "StatusStrip") Then
                    Dim workingControlTemp As StatusStrip = Nothing
                    workingControlTemp = CType(control, StatusStrip)
                    workingToolStripItemCollection = workingControlTemp.Items
                Else
                    Dim workingControlTemp As ToolStrip = Nothing
                    workingControlTemp = CType(control, ToolStrip)
                    workingToolStripItemCollection = workingControlTemp.Items
                End If
                ' Items use the incoming prefix, not the strip's name, so a menu item mnuFile on
                ' Form1 is read from "Main.Form1.mnuFile.Text".
                LoadLanguageToToolStripItems(workingToolStripItemCollection, prefix)


            ' Matching C1CommandHolder makes this Select skip it, but its children are still
            ' visited by the HasChildren step below.
            Case "C1CommandHolder"

				'Ignoriere dieses Control

			Case "UserTextField"

				' Only loads when a .TextField entry exists, because LoadLanguageToTextFields
				' reads that entry without checking for it.
				If mclsStrings.Contains(prefix & control.Name & ".TextField") Then
                    LoadLanguageToTextFields(CType(control, UserTextField), prefix, toolTipControl)
                End If

            Case Else

                ' Unlisted types still get their .Text and .ToolTip entries when those exist; any
                ' exception from setting them is discarded so the walk continues with this
                ' control's children.
                Try
                    If (mclsStrings.Contains(prefix & control.Name & ".Text")) Then
                        control.Text = (mclsStrings(prefix & control.Name & ".Text").FormattedText)
                    End If
                Catch ex As Exception

                End Try


                Try
                    If ((mclsStrings.Contains(prefix & control.Name & ".ToolTip")) And (Not toolTipControl Is Nothing)) Then
                        toolTipControl.SetToolTip(control, (mclsStrings(prefix & control.Name & ".ToolTip").FormattedText))
                    End If
                Catch ex As Exception

                End Try

                ' Types whose name contains "Evrilor" expose inner controls through late-bound
                ' HasInternalChildren and InternalControls. Those children are keyed under the
                ' type name, not the control name, so every instance of one such type reads the
                ' same entries.
                If (InStr(strControlType, "Evrilor") > 0) Then
                    workingObject = Nothing
                    workingControl = Nothing

                    ' HasInternalChildren and InternalControls are resolved at run time, so a
                    ' matching type that lacks them raises a MissingMemberException, which is not
                    ' caught here.
                    workingObject = control
                    If workingObject.HasInternalChildren = True Then
                        'Now  create the Evrilor-Contols Children
                        For Each workingControl In workingObject.InternalControls
                            LoadLanguageToControls(workingControl, prefix & strControlType & ".", toolTipControl)
                        Next
                    End If
                End If

		End Select

		' Every control with children is descended into after its own case, with the same prefix,
		' so nested controls are keyed by their own name directly under the form: a button inside
		' panel1 is "Main.Form1.btnOk.Text", not "Main.Form1.panel1.btnOk.Text". Control names
		' therefore need to differ across the whole form for their entries to stay apart.
		If control.HasChildren Then
			'Now  create the it's Children

			For Each workingControl In control.Controls
                LoadLanguageToControls(workingControl, prefix, toolTipControl)
			Next

		End If

	End Sub

	'*************************************************************************************************
	'* 28.02.2007
	'*************************************************************************************************
    Private Sub LoadLanguageToToolStripItems(ByRef toolStripItemCollection As ToolStripItemCollection, ByVal prefix As String)

        Dim workingToolStripItem As ToolStripItem = Nothing
        Dim workingString As String = Nothing

        ' Walks one item collection and recurses into drop-downs; every level keeps the same
        ' prefix, so nested items are keyed only by their own name. Item types matched by no case
        ' are left unchanged.
        For Each workingToolStripItem In toolStripItemCollection

            workingString = TypeName(workingToolStripItem)

            Select Case workingString
                Case "ToolStripMenuItem", "ToolStripSplitButton", "ToolStripDropDownButton"

                    ' Drop-down owners take their caption from the entry's Text and their tool tip
                    ' from FormattedText; no ToolTip component is needed because ToolTipText
                    ' belongs to the item itself.
                    If (mclsStrings.Contains(prefix & workingToolStripItem.Name & ".Text")) Then
                        workingToolStripItem.Text() = (mclsStrings(prefix & workingToolStripItem.Name & ".Text").Text)
                    End If
                    If (mclsStrings.Contains(prefix & workingToolStripItem.Name & ".ToolTip")) Then
                        workingToolStripItem.ToolTipText() = (mclsStrings(prefix & workingToolStripItem.Name & ".ToolTip").FormattedText)
                    End If

                    Dim workingToolStripItemCollection As ToolStripItemCollection = Nothing

                    If (workingString = "ToolStripMenuItem") Then
                        Dim workingControl As ToolStripMenuItem = Nothing
                        workingControl = CType(workingToolStripItem, ToolStripMenuItem)
                        workingToolStripItemCollection = workingControl.DropDownItems
                    ElseIf (workingString = "ToolStripSplitButton") Then
                        Dim workingControl As ToolStripSplitButton = Nothing
                        workingControl = CType(workingToolStripItem, ToolStripSplitButton)
                        workingToolStripItemCollection = workingControl.DropDownItems
                    Else
                        Dim workingControl As ToolStripDropDownButton = Nothing
                        workingControl = CType(workingToolStripItem, ToolStripDropDownButton)
                        workingToolStripItemCollection = workingControl.DropDownItems
                    End If
                    ' Recursion ends at drop-downs with no items, since the loop body then never
                    ' runs.
                    LoadLanguageToToolStripItems(workingToolStripItemCollection, prefix)

                Case "ToolStripComboBox"

                    Dim toolStripComboBox As ToolStripComboBox = Nothing
                    toolStripComboBox = CType(workingToolStripItem, ToolStripComboBox)

                    If (mclsStrings.Contains(prefix & toolStripComboBox.Name & ".Items")) Then
                        toolStripComboBox.Items.Clear()
                        workingString = mclsStrings(prefix & toolStripComboBox.Name & ".Items").Text()

                        ' Fields are plain texts: "Small;Large" gives the box the two strings
                        ' Small and Large. Unlike ComboBox controls, no value part is split off,
                        ' which matches what GenerateLanguageFromToolStripItems writes.
                        Dim intItemIndex As Integer = 1
                        Dim strItemText As String = Nothing
                        Do
                            strItemText = mclsStringFunctions.GetString(workingString, intItemIndex, ";")
                            If (strItemText <> Nothing) Then
                                toolStripComboBox.Items.Add(strItemText)
                            End If
                            intItemIndex = intItemIndex + 1
                        Loop Until strItemText = Nothing
                    End If

                    If (mclsStrings.Contains(prefix & toolStripComboBox.Name & ".ToolTip")) Then
                        toolStripComboBox.ToolTipText() = (mclsStrings(prefix & toolStripComboBox.Name & ".ToolTip").FormattedText)
                    End If

                ' Separators carry no text and are skipped.
                Case "ToolStripSeparator"

                Case "ToolStripTextBox", "ToolStripProgressBar"

                    ' Text boxes and progress bars only receive a tool tip.
                    If (mclsStrings.Contains(prefix & workingToolStripItem.Name & ".ToolTip")) Then
                        workingToolStripItem.ToolTipText() = (mclsStrings(prefix & workingToolStripItem.Name & ".ToolTip").FormattedText)
                    End If

                Case "ToolStripButton", "ToolStripLabel", "ToolStripStatusLabel"

                    If (mclsStrings.Contains(prefix & workingToolStripItem.Name & ".Text")) Then
                        ' Buttons and labels read the caption from Text and the tool tip from
                        ' FormattedText, the same as drop-down owners, but without recursion.
                        workingToolStripItem.Text() = (mclsStrings(prefix & workingToolStripItem.Name & ".Text").Text)
                    End If
                    If (mclsStrings.Contains(prefix & workingToolStripItem.Name & ".ToolTip")) Then
                        workingToolStripItem.ToolTipText() = (mclsStrings(prefix & workingToolStripItem.Name & ".ToolTip").FormattedText)
                    End If

            End Select
        Next
    End Sub

	'*************************************************************************************************
	'* 15.02.2007
	'*************************************************************************************************
	Public Sub GenerateLanguageFromForm(ByRef form As Form, ByVal prefix As String, Optional ByRef toolTipControl As ToolTip = Nothing)
		'Prefixendung
		If Right(prefix, 1) <> "." And prefix <> Nothing Then prefix = prefix & "."

        ' Adding through the Strings property creates the table before the helper methods use the
        ' field. The form text fills both value arguments, and for prefix "Main" and form Form1
        ' the key is "Main.Form1.Text".
        Me.Strings.Add(New StringResource(prefix & form.Name & ".Text", form.Text, form.Text))

		'Jetzt alle Controls auf der Form durcharbeiten
		For Each control In form.Controls

            ' Top-level controls get prefix plus form name plus "."; the rest of the tree keeps
            ' that prefix, mirroring LoadLanguageToForm so that generated keys are found again on
            ' load.
            GenerateLanguageFromControls(CType(control, Control), prefix & form.Name & ".", toolTipControl)

		Next

	End Sub

    '*************************************************************************************************
    '* 16.02.2007
    '************************************************************************************************
    Private Sub GenerateLanguageFromControls(ByRef control As Control, ByVal prefix As String, ByRef toolTipControl As ToolTip)

        Dim strControlType As String = Nothing
        Dim i As Integer
        Dim workingControl As Control = Nothing
        Dim workingObject As Object = Nothing


        ' Cases match the exact runtime class name, as in LoadLanguageToControls, so both methods
        ' treat the same controls the same way.
        strControlType = TypeName(control)


        'Jetzt den MultiString erstellen
        Select Case strControlType

            Case "Label", "Button", "CheckBox", "LinkLabel", "RadioButton", "GroupBox", "TabPage"

                mclsStrings.Add(New StringResource(prefix & control.Name & ".Text", control.Text, control.Text))
                ' A .Text entry is written for each captioned control even when its text is empty,
                ' and a .ToolTip entry is written whenever a ToolTip component is given;
                ' GetToolTip returns an empty string for controls without a tool tip, so such
                ' entries are empty.
                If (Not toolTipControl Is Nothing) Then mclsStrings.Add(New StringResource(prefix & control.Name & ".ToolTip", toolTipControl.GetToolTip(control), toolTipControl.GetToolTip(control)))

            Case "TextBox", "RichTextBox", "MaskedTextBox"
                ' Editing controls contribute only a tool tip; their content is not captured.
                If (Not toolTipControl Is Nothing) Then mclsStrings.Add(New StringResource(prefix & control.Name & ".ToolTip", toolTipControl.GetToolTip(control), toolTipControl.GetToolTip(control)))

            Case "ComboBox", "ListBox"
                Dim strItems As String = Nothing
                workingObject = control
                ' Late binding reaches Items on either list control.
                For i = 0 To workingObject.Items.Count - 1
                    ' Entries are joined with ";" and the trailing separator is cut below. For
                    ' example, plain items A and B give "0|A;1|B". With no items, strItems stays
                    ' Nothing and the entry is stored with Nothing.
                    If TypeOf workingObject.Items(i) Is ComboBoxItem Then
                        strItems = strItems & CStr(workingObject.Items(i).Value) & "|" & workingObject.Items(i).Text & ";"
                    Else
                        strItems = strItems & CStr(i) & "|" & workingObject.Items(i).ToString() & ";"
                    End If
                Next
                If strItems <> Nothing Then strItems = Left(strItems, Len(strItems) - 1)
                mclsStrings.Add(New StringResource(prefix & control.Name & ".Items", strItems, strItems))
                If (Not toolTipControl Is Nothing) Then mclsStrings.Add(New StringResource(prefix & control.Name & ".ToolTip", toolTipControl.GetToolTip(control), toolTipControl.GetToolTip(control)))

            Case "ListView"

                Dim strItems As String = Nothing

                workingObject = control

                For i = 0 To workingObject.Columns.Count - 1
                    ' Column headers are joined with ";", so columns Name and Size give
                    ' "Name;Size". A header must not contain ";" because LoadLanguageToControls
                    ' splits the value on that character.
                    strItems = strItems + workingObject.Columns.Item(i).Text + ";"
                Next
                If strItems <> Nothing Then strItems = Left(strItems, Len(strItems) - 1)
                mclsStrings.Add(New StringResource(prefix & control.Name & ".Columns", strItems, strItems))

                ' Reset so the group list does not start with the column text.
                strItems = Nothing

                For i = 0 To workingObject.Groups.Count - 1
                    strItems = strItems + workingObject.Groups.Item(i).Header + ";"
                Next
                If strItems <> Nothing Then strItems = Left(strItems, Len(strItems) - 1)
                mclsStrings.Add(New StringResource(prefix & control.Name & ".Groups", strItems, strItems))

            ' TabControl adds nothing itself. Its pages are TabPage children and get their own
            ' .Text entries through the child walk below, while the ";" list that
            ' LoadLanguageToControls reads for a TabControl is not written here.
            Case "TabControl"

                'Now  create the it's Children

            Case "ContextMenuStrip", "MenuStrip", "ToolStrip", "StatusStrip"

                Dim workingToolStripItemCollection As ToolStripItemCollection = Nothing

                If (strControlType = "ContextMenuStrip") Then
                    Dim workingControlTemp As ContextMenuStrip = Nothing
                    workingControlTemp = CType(control, ContextMenuStrip)
                    workingToolStripItemCollection = workingControlTemp.Items
                ElseIf (strControlType = "MenuStrip") Then
                    Dim workingControlTemp As MenuStrip = Nothing
                    workingControlTemp = CType(control, MenuStrip)
                    workingToolStripItemCollection = workingControlTemp.Items
                ElseIf (strControlType = "StatusStrip") Then
                    Dim workingControlTemp As StatusStrip = Nothing
                    workingControlTemp = CType(control, StatusStrip)
                    workingToolStripItemCollection = workingControlTemp.Items
                Else
                    Dim workingControlTemp As ToolStrip = Nothing
                    workingControlTemp = CType(control, ToolStrip)
                    workingToolStripItemCollection = workingControlTemp.Items
                End If
                ' Strip items are keyed under the incoming prefix, as on load.
                GenerateLanguageFromToolStripItems(workingToolStripItemCollection, prefix)

            ' Any other type, including NumericUpDown, UserTextField and types whose name contains
            ' "Evrilor", adds no entries, though the children in its Controls collection are still
            ' visited below.
            Case Else

        End Select

        ' Children are visited with the same prefix, so their keys sit directly under the form,
        ' matching the load side.
        If control.HasChildren Then

            For Each workingControl In control.Controls

                GenerateLanguageFromControls(workingControl, prefix, toolTipControl)

            Next

        End If

    End Sub

    '*************************************************************************************************
    '* 28.02.2007
    '*************************************************************************************************
    Private Sub GenerateLanguageFromToolStripItems(ByRef toolStripItemCollection As ToolStripItemCollection, ByVal prefix As String)

        Dim workingToolStripItem As ToolStripItem = Nothing
        Dim workingString As String = Nothing

        ' Mirrors LoadLanguageToToolStripItems case for case and writes the same keys it reads,
        ' including .Text and .ToolTip entries whose value is empty.
        For Each workingToolStripItem In toolStripItemCollection

            workingString = TypeName(workingToolStripItem)

            Select Case workingString
                Case "ToolStripMenuItem", "ToolStripSplitButton", "ToolStripDropDownButton"

                    ' Drop-down owners store their caption and tool tip, then their drop-down
                    ' items are added under the same prefix.
                    mclsStrings.Add(New StringResource(prefix & workingToolStripItem.Name & ".Text", workingToolStripItem.Text, workingToolStripItem.Text))
                    mclsStrings.Add(New StringResource(prefix & workingToolStripItem.Name & ".ToolTip", workingToolStripItem.ToolTipText, workingToolStripItem.ToolTipText))

                    Dim workingToolStripItemCollection As ToolStripItemCollection = Nothing

                    If (workingString = "ToolStripMenuItem") Then
                        Dim workingControl As ToolStripMenuItem = Nothing
                        workingControl = CType(workingToolStripItem, ToolStripMenuItem)
                        workingToolStripItemCollection = workingControl.DropDownItems
                    ElseIf (workingString = "ToolStripSplitButton") Then
                        Dim workingControl As ToolStripSplitButton = Nothing
                        workingControl = CType(workingToolStripItem, ToolStripSplitButton)
                        workingToolStripItemCollection = workingControl.DropDownItems
                    Else
                        Dim workingControl As ToolStripDropDownButton = Nothing
                        workingControl = CType(workingToolStripItem, ToolStripDropDownButton)
                        workingToolStripItemCollection = workingControl.DropDownItems
                    End If
                    GenerateLanguageFromToolStripItems(workingToolStripItemCollection, prefix)

                Case "ToolStripComboBox"
                    Dim toolStripComboBox As ToolStripComboBox = Nothing
                    toolStripComboBox = CType(workingToolStripItem, ToolStripComboBox)

                    Dim strItems As String = Nothing
                    Dim intIndexer As Integer
                    ' For items Small and Large the loop builds "Small;Large;" and the cut below
                    ' removes the final ";"; with no items the value stays Nothing.
                    For intIndexer = 0 To (toolStripComboBox.Items.Count - 1)
                        strItems = (strItems + toolStripComboBox.Items(intIndexer) + ";")
                    Next
                    If (strItems <> Nothing) Then
                        strItems = Left(strItems, Len(strItems) - 1)
                    End If
                    ' The items are joined as plain texts separated by ";", without the "value|"
                    ' part of the ComboBox and ListBox entries.
                    mclsStrings.Add(New StringResource(prefix & toolStripComboBox.Name & ".Items", strItems, strItems))
                    ' The tool tip entry is written even when ToolTipText is empty.
                    mclsStrings.Add(New StringResource(prefix & toolStripComboBox.Name & ".ToolTip", toolStripComboBox.ToolTipText, toolStripComboBox.ToolTipText))


                ' Separators carry no text and add nothing.
                Case "ToolStripSeparator"

                Case "ToolStripTextBox", "ToolStripProgressBar"

                    ' Only the tool tip is stored for text boxes and progress bars.
                    mclsStrings.Add(New StringResource(prefix & workingToolStripItem.Name & ".ToolTip", workingToolStripItem.ToolTipText(), workingToolStripItem.ToolTipText()))

                Case "ToolStripButton", "ToolStripLabel", "ToolStripStatusLabel"

                    ' Buttons and labels store both their caption and their tool tip.
                    mclsStrings.Add(New StringResource(prefix & workingToolStripItem.Name & ".Text", workingToolStripItem.Text, workingToolStripItem.Text))
                    mclsStrings.Add(New StringResource(prefix & workingToolStripItem.Name & ".ToolTip", workingToolStripItem.ToolTipText, workingToolStripItem.ToolTipText))

            End Select
        Next
    End Sub

	'*************************************************************************************************
	'* 19.05.2006
	'*************************************************************************************************
    Public Sub LoadLanguageToTextFields(ByRef control As UserTextField, ByVal prefix As String, ByRef toolTipControl As ToolTip)

        Dim strString As String = Nothing
        Dim strMultiString As String = Nothing
        Dim i As Integer

        'Jetzt den MultiString erstellen
        i = 0

        ' The .TextField entry is read without checking for it, so callers check Contains first,
        ' as LoadLanguageToControls does.
        strMultiString = mclsStrings(prefix & control.Name & ".TextField").Text()

        Do
            ' Field i+1 of the ";" list goes to position i of the control's default indexed
            ' property: for "First;Second", position 0 gets First, position 1 gets Second, and the
            ' empty third field ends the loop.
            strString = mclsStringFunctions.GetString(strMultiString, i + 1, ";")

            If strString <> Nothing Then

                Try
                    control(i) = strString
                Catch ex As Exception
                    ' A position the control rejects shows a message box and the loop continues
                    ' with the next one, so one failing position does not stop the rest.
                    MsgBox("Fehler 666")
                End Try

            End If

            i = i + 1
        Loop Until strString = Nothing

    End Sub

End Class
