''' <summary>
''' Checks, adds and removes user entries in the user.dat file under the application's data folder,
''' keeping each entry encoded. TxtCoding encodes its argument into the shared s_OutCd field, and
''' TxtRead, TxtWrite and TxtDelete each call it before they touch the file, so they always compare
''' or write the encoded form and never the plain text. TxtRead sets g_b_UFind, g_s_UName and
''' g_by_URights in base when it finds a match.
''' </summary>
Module ParseText
    ''' <summary>
    ''' s_OutCd holds the result of the latest TxtCoding call, and s_TxtRead holds the most recently
    ''' read file line; the methods below all share both.
    ''' </summary>
    Private s_OutCd, s_TxtRead As String
    Public g_s_UName As String

    Public Sub TxtRead(ByVal userDates As String)
        Dim s_AppPath As String
        Dim s_User As Object
        Dim s_Ufo As Object
        s_AppPath = My.Application.Info.DirectoryPath
        ' The encoding has to run first, because the loop below compares file lines with s_OutCd.
        TxtCoding(userDates)
        Dim s_ReadFile As Boolean = False
        s_ReadFile = My.Computer.FileSystem.FileExists(s_AppPath & "\data\user.dat")
        If s_ReadFile = False Then
            MsgBox("Nutzerdatei existiert nicht." & vbNewLine & "Legen Sie einen Benutzer an!")
        Else
            Dim s_Coding As String
            Dim strmreader As System.IO.StreamReader
            strmreader = My.Computer.FileSystem.OpenTextFileReader(s_AppPath & "\data\user.dat")
            Try
            With strmreader
                While .EndOfStream = False
                    s_TxtRead = .ReadLine
                    ' The last two characters of each stored line are left out of the comparison;
                    ' a line shorter than two characters makes the length negative, and Left$ then
                    ' raises an exception.
                    s_Coding = Left$(s_TxtRead, Len(s_TxtRead) - 2)
                    If s_OutCd = s_Coding Then
                        ' The matched text is split at the colon; the part before it is split at
                        ' the comma to get the name, and the part after it becomes the rights.
                        s_User = Split(s_OutCd, ":")
                        s_Ufo = Split(s_User(0), ",")
                        g_b_UFind = True
                        g_s_UName = s_Ufo(0)
                        ' The string is converted to the T_USERRIGHTS enum, so it must be numeric
                        ' text.
                        g_by_URights = s_User(1)
                        .Close()
                        Exit Sub
                    End If
                End While
                MsgBox("Nutzer existiert nicht." & vbNewLine & "Überprüfen Sie Anmeldenamen und Passwort.")
                g_b_UFind = False
                .Close()
            End With
            Finally
                strmreader.Close()
            End Try
        End If
    End Sub

    Public Sub TxtWrite(ByVal s_Udates As String)
        Dim s_AppPath As String
        Dim strmWriter As System.IO.StreamWriter
        s_AppPath = My.Application.Info.DirectoryPath
        Dim s_CreateNewFile As Boolean = False
        s_CreateNewFile = My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\data\user.dat")
        If s_CreateNewFile = False Then
            ' Create returns an open stream, so it is closed right away, before the append writer
            ' opens the same file.
            System.IO.File.Create(s_AppPath & "\data\user.dat").Close()
        End If
        TxtCoding(s_Udates)
        ' True opens the file in append mode, so each call adds one encoded line at the end.
        strmWriter = My.Computer.FileSystem.OpenTextFileWriter(s_AppPath & "\data\user.dat", True)
        With strmWriter
            .WriteLine(s_OutCd)
            .Close()
        End With
    End Sub

    Public Sub TxtDelete(ByVal s_User As String)
        Dim s_AppPath As String
        Dim strmFileRead As System.IO.StreamReader
        Dim strmFileWrite As System.IO.StreamWriter
        Dim s_uInhalt As String
        s_uInhalt = ""
        s_AppPath = My.Application.Info.DirectoryPath
        TxtCoding(s_User)
        strmFileRead = My.Computer.FileSystem.OpenTextFileReader(s_AppPath & "\data\user.dat")
        With strmFileRead
            While .EndOfStream = False
                s_TxtRead = .ReadLine
                ' Each character is encoded on its own from the start of the string, so an encoded
                ' prefix is a prefix of the encoded line; every line that begins with the encoded
                ' input is dropped.
                If Left$(s_TxtRead, Len(s_OutCd)) <> s_OutCd Then
                    s_uInhalt = s_uInhalt & s_TxtRead & vbNewLine
                End If
            End While
            .Close()
        End With
        ' False overwrites the file with the kept lines.
        strmFileWrite = My.Computer.FileSystem.OpenTextFileWriter(s_AppPath & "\data\user.dat", False)
        With strmFileWrite
            .Write(s_uInhalt)
            .Close()
        End With
    End Sub

    ''' <summary>
    ''' Each character is XORed with the character at the same position in the repeating key and
    ''' then subtracted from 255; for example 'A' (65) XOR 'D' (68) = 5, and 255 - 5 = 250. Input
    ''' character 9 uses key character 1 again.
    ''' </summary>
    Public Sub TxtCoding(ByVal s_InCd As String)
        s_OutCd = ""
        Dim tbt_Coding As Byte
        Dim i_Index, i_MaxIndex, i_StrgLength, i_CodLength As Integer
        Dim s_Cod As String
        s_Cod = "Dornevia"
        i_CodLength = Len(s_Cod)
        i_StrgLength = Len(s_InCd)
        i_Index = 1
        For n As Integer = 1 To i_StrgLength
            If i_Index > i_CodLength Then i_Index = 1
            tbt_Coding = Asc(Mid(s_InCd, n, 1)) Xor Asc(Mid(s_Cod, i_Index, 1))
            tbt_Coding = 255 - tbt_Coding
            s_OutCd = s_OutCd & Chr(tbt_Coding)
            i_Index = i_Index + 1
        Next
    End Sub

End Module
