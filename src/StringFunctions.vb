Option Explicit On
Public Class StringFunctions

#Region "Constructors"

    Public Sub New()
    End Sub

#End Region

#Region " Public Functions "

    ''' <summary>
    ''' Fields are numbered from 1. Example: for "This:is:a:test" and 2, the scan stops at the
    ''' colons at 5 and 8 and returns Mid(Text, 6, 2) = "is". Position 5 returns Nothing.
    ''' </summary>
    Public Function GetString(ByVal Text As String, Optional ByVal Position As Long = 1, Optional ByVal Separator As String = ":") As String
        ' ************************************************************************************************
        ' * Function: GetString
        ' *  In: text = String Fragement
        ' *      Optional: position = Zaehler ab wann     --> String.GetString("This:is:a:test", 2) --> "is"
        ' *      Optional: separator = Sprachelement is ":" sonst per Parameter als Sprache!
        ' * Out: position-th string-fragment ohne Separatoren oder null
        ' * Funktion: liefert aus einer STRING-Einschlaufigen Liste die position-te Position zurueck.
        ' *
        ' * Beispiele: GetString("This:is:a:test") = "This"
        ' *            GetString("This:is:a:test",2) = "is"
        ' *            GetString("This$is$a$test",1,"$") = "This"
        ' *            GetString("This is$a test",2,"$") = "a test"
        ' ************************************************************************************************
        Dim i As Long, j As Long
        Dim tx_le As Long = 0
        If Position <= 0 Then
            Position = 1
        End If
        ' Separator must be exactly one character; anything else silently becomes ":".
        If Len(Separator) = 0 Or Len(Separator) > 1 Then Separator = ":"

        Dim T_Len As Long = Len(Text)
        ' Empty or Nothing Text returns Nothing, not an empty string.
        If T_Len = 0 Then
            GetString = Nothing
            Exit Function
        End If

        For i = 1 To Position
            j = tx_le + 1   ' Startposition: j
            tx_le = j
            Do While (Mid(Text, CInt(tx_le), 1) <> Separator) And (tx_le - 1 <> T_Len)
                tx_le += 1
            Loop
            ' Running past the end leaves i at the last field reached, and the final check
            ' compares that with Position.
            If (tx_le > T_Len) Then
                Exit For
            End If
        Next i

        ' Check: j ist 1-262144 (wenn Separator nicht gefunden, soll j @ NL gesetzt werden) und substring zurueckgeben
        GetString = Mid(Text, CInt(j), CInt(tx_le - j))
        ' A completed loop leaves i = Position + 1, so only running out of fields before Position
        ' returns Nothing. An empty field, such as the second in "a::b", returns "".
        If (Position > i) Then GetString = Nothing
    End Function

    ''' <summary>
    ''' Counts fields from the end. Example: for "This:is:a:test" and 2, field 1 ends at 14 and
    ''' field 2 ends at 9. The colon is found at 8, so the result is Mid(Text, 9, 1) = "a".
    ''' </summary>
    Public Function GetStringFromBack(ByVal Text As String, Optional ByVal Position As Long = 1, Optional ByVal Separator As String = ":") As String
        ' ************************************************************************************************
        ' * Function: GetStringFromBack
        ' *  In: text = String Fragement
        ' *      Optional: position = Zaehler ab wann     --> String.GetStringFromBack("This:is:a:test", 2) --> "a"
        ' *      Optional: separator = Sprachelement is ":" sonst per Parameter als Sprache!
        ' * Out: position-th string-fragment ohne Separatoren oder null
        ' * Funktion: liefert aus einer STRING-Einschlaufigen Liste die position-te Position vom Rand zurueck.
        ' *
        ' * Beispiele: GetStringFromBack("This:is:a:test") = "test"
        ' *            GetStringFromBack("This:is:a:test",2) = "a"
        ' *            GetStringFromBack("This$is$a$test",1,"$") = "test"
        ' *            GetStringFromBack("This is$a test",2,"$") = "This is"
        ' *            GetStringFromBack("This is$a test",1,"$") = "a test"
        ' ************************************************************************************************
        Dim i As Long, k As Long
        Dim tx_le As Long = 0
        If Position <= 0 Then
            Position = 1
        End If
        If Len(Separator) = 0 Or Len(Separator) > 1 Then Separator = ":"

        Dim T_Len As Long = Len(Text)
        If T_Len = 0 Then
            GetStringFromBack = Nothing
            Exit Function
        End If

        tx_le = T_Len + 1
        For i = 1 To Position
            k = tx_le - 1   ' Startposition: k
            tx_le = k
            Do While tx_le <> 0 AndAlso Mid(Text, CInt(tx_le), 1) <> Separator
                tx_le -= 1
                ' Jumping out skips the Next, so i stays at the field that reached the start of
                ' the text.
                If (tx_le < 1) Then GoTo AfterSearch
            Loop
            ' Reached when the previous separator sat at position 1. Then k is 0 and the leading
            ' field is empty, so ":a" with 2 returns "".
            If (tx_le < 1) Then Exit For
        Next i

' Nothing is returned only when the text runs out before Position fields.
AfterSearch:
        ' Check: k ist 0 (wenn Separator nicht gefunden, soll k @ NL gesetzt werden) und substring zurueckgeben
        GetStringFromBack = Mid(Text, CInt(tx_le + 1), CInt(k - tx_le))
        If (Position > i) Then GetStringFromBack = Nothing
    End Function

    Public Function NormPath(ByVal Path As String) As String
        ' ************************************************************************************************
        ' * Function: NormPath
        ' *  In: path = Pfad der genormt werden soll
        ' * Out: Der Pfad-String endet immer mit einem "\". (z.B. "c:\winnt\" oder "c:\")
        ' * Funktion: Normiert einen Path-String auf "\" am Ende.
        ' ************************************************************************************************
        NormPath = Nothing
        ' Only a backslash counts as the ending. An empty or Nothing Path returns "\", and a path
        ' ending in "/" still gets "\" appended.
        If Right(Path, 1) <> "\" Then
            NormPath = Path & "\"
        Else
            NormPath = Path
        End If
    End Function

    ''' <summary>
    ''' Each argument n replaces only the first unescaped %n. "%%" stands for a literal percent sign
    ''' and is collapsed after all substitutions.
    ''' </summary>
    Public Function PlaceHolder(ByVal PlaceHolderString As String, ByVal ParamArray PlaceHolders() As Object) As String
        ' ************************************************************************************************
        ' * Function: PlaceHolder
        ' *  In: placeholderstring, ereignisvariablen
        ' * Out: formatierter String
        ' * Funktion: ersetzt %n eingebettet im placeholderstring durch parameter werte
        ' ************************************************************************************************

        Dim strPlaceHolder As String
        Dim x As Object
        Dim index As Integer
        Dim backindex As Integer
        Dim startindex As Integer
        Dim phcnt As Long

        ' initialisiere rueckgabe temporaers string mit effektivem argument
        PlaceHolder = PlaceHolderString
        strPlaceHolder = PlaceHolderString       ' workaround- store to temp variable, bug nets?

        If Len(strPlaceHolder) = 0 Then
            Exit Function
        End If

        phcnt = 1
        For Each x In PlaceHolders
            startindex = 1
            Do
                ' Str puts a leading space before positive numbers, so LTrim is needed to build
                ' "%1" rather than "% 1".
                index = InStr(startindex, strPlaceHolder, "%" & LTrim(Str(phcnt)))
                ' If %n is absent, this argument is skipped and the next one is tried.
                If (index = 0) Then Exit Do 'exit loop if not found
                backindex = index
                ' Counts the run of percent signs directly before the match.
                Do While (backindex > 1)
                    If (Mid(strPlaceHolder, (backindex - 1), 1) <> "%") Then
                        Exit Do
                    Else
                        backindex -= 1
                    End If
                Loop
                ' With an even count, the earlier percent signs pair among themselves and this one
                ' is live. Example: "%%1 %1" with "X" skips the match at 2, yields "%%1 X", and
                ' finally "%1 X".
                If ((index - backindex) Mod 2) = 0 Then
                    ' Argument text is inserted before the "%%" collapse, so "%%" inside an
                    ' argument also shrinks to "%". A later %n inside an argument can be replaced
                    ' by a later argument.
                    strPlaceHolder = CStr(Left(strPlaceHolder, (index - 1)) & x & Mid(strPlaceHolder, (index + 2)))
                    Exit Do
                Else
                    startindex = index + 2
                End If
            Loop
            phcnt += 1
        Next x

        startindex = 1
        Do

            index = InStr(startindex, strPlaceHolder, "%%")
            If (index = 0) Then Exit Do   'exit loop if not found
            strPlaceHolder = Left(strPlaceHolder, (index - 1)) & "%" & Mid(strPlaceHolder, (index + 2))
            ' Resuming one past the new single % keeps it from pairing with the next one, so
            ' "%%%%" becomes "%%", not "%".
            startindex = index + 1

        Loop
        PlaceHolder = strPlaceHolder
    End Function

    ''' <summary>
    ''' Pads on the left to Length with one character. Text already at or over Length is returned
    ''' unchanged, never truncated, and so is any text when Character is not exactly one character.
    ''' Example: LeftFill("7", "0", 3) = "007".
    ''' </summary>
    Public Function LeftFill(ByVal Text As String, ByVal Character As String, ByVal Length As Integer) As String
        ' ************************************************************************************************
        ' * Function: LeftFill
        ' *  In: Text = Zeichenfolge, die von links aufgefuellt werden soll
        ' *      Character = Einzelnes Zeichen, mit dem aufgefuellt wird
        ' *      length = Gesamtlaenge, auf die aufgefuellt werden soll
        ' * Out: String
        ' * Funktion: Gesamtlaenge bei Character - if len < = length, then fill with character
        ' ************************************************************************************************
        ' Notebook-exists fill function (formerly in qwrapper)
        If Len(Character) <> 1 Or Len(Text) >= Length Or Length = 0 Then
            LeftFill = Text
        Else
            Dim result As String     ' temporary result
            Dim longstring As String ' temporary build string
            longstring = New String(CChar(Character), Length)
            result = Left(longstring, Length - Len(Text)) & Text
            LeftFill = result
        End If
    End Function

    ''' <summary>
    ''' Same rules as LeftFill, with the padding on the right. Example: RightFill("ab", ".", 4) =
    ''' "ab..".
    ''' </summary>
    Public Function RightFill(ByVal Text As String, ByVal Character As String, ByVal Length As Integer) As String
        ' ************************************************************************************************
        ' * Function: RightFill
        ' *  In: Text = Zeichenfolge, die von rechts aufgefuellt werden soll
        ' *      Character = Einzelnes Zeichen, mit dem aufgefuellt wird
        ' *      length = Gesamtlaenge, auf die aufgefuellt werden soll
        ' * Out: String
        ' * Funktion: Gesamtlaenge bei Character - if len < = length, then fill with character
        ' ************************************************************************************************
        ' Notebook-exists fill function (formerly in qwrapper)
        If Len(Character) <> 1 Or Len(Text) >= Length Or Length = 0 Then
            RightFill = Text
        Else
            Dim result As String     ' temporary result
            Dim longstring As String ' temporary build string
            longstring = New String(CChar(Character), Length)
            result = Text & Left(longstring, Length - Len(Text))
            RightFill = result
        End If
    End Function

#End Region

End Class
