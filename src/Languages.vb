' Keeps a sorted set of Language objects keyed by each one's EnglishName and read from XML files
' in one folder. The caller sets FolderPath and FileExtension first. LoadLanguages then clears the
' list, lists the matching files and passes each one to LoadLanguage, which deserializes it with
' XmlSerializer and adds it. SaveLanguage writes a single Language back to a file with the same
' serializer and does not touch the list.
Imports System.IO
Imports System.Xml.Serialization

Public Class Languages
    Inherits SortedList

#Region " Private Variables "

    Private mclsStrings As Strings
    Private mstrGUID As String
    Private mbytMajorRevision As Byte
    Private mbytMinorRevision As Byte
    Private mstrFolderPath As String
    Private mstrFileExtension As String

#End Region

#Region " Public Properties "

    Public Property GUID() As String
        Get
            GUID = mstrGUID
        End Get
        Set(ByVal Value As String)
            mstrGUID = Value
        End Set
    End Property

    Public Property MajorRevision() As Byte
        Get
            MajorRevision = mbytMajorRevision
        End Get
        Set(ByVal Value As Byte)
            mbytMajorRevision = Value
        End Set
    End Property

    Public Property MinorRevision() As Byte
        Get
            MinorRevision = mbytMinorRevision
        End Get
        Set(ByVal Value As Byte)
            mbytMinorRevision = Value
        End Set
    End Property

    ''' <summary>
    ''' Shadows the untyped SortedList indexer so that it casts to Language. A missing key gives
    ''' Nothing, and a stored value of another type makes the cast throw.
    ''' </summary>
    Default Public Shadows Property Item(ByVal key As String) As Language
        Get
            Item = CType(MyBase.Item(key), Language)
        End Get
        Set(ByVal Value As Language)
            MyBase.Item(key) = Value
        End Set
    End Property


    Public Property FolderPath() As String
        Get
            Return mstrFolderPath
        End Get
        Set(ByVal Value As String)
            mstrFolderPath = Value
        End Set
    End Property

    Public Property FileExtension() As String
        Get
            Return mstrFileExtension
        End Get
        Set(ByVal Value As String)
            mstrFileExtension = Value
        End Set
    End Property

#End Region

#Region " Public Functions "

    ''' <summary>
    ''' Returns True if at least one file was loaded and False otherwise. The list is cleared before
    ''' any check, so a call that fails early leaves it empty.
    ''' </summary>
    Public Function LoadLanguages() As Boolean

        Dim objFolderInfo As DirectoryInfo
        Dim objFileInfo As FileInfo
        Dim a_objFileInfos() As FileInfo
        Dim exc As Exception
        objFileInfo = Nothing
        LoadLanguages = False

        Clear()

        ' The DirectoryInfo constructor throws for an unset or malformed path, and that counts as
        ' failure.
        Try
            objFolderInfo = New DirectoryInfo(mstrFolderPath)
        Catch exc
            Return False
        End Try

        If Not objFolderInfo.Exists Then
            Return False
        End If

        ' Comparing a String to Nothing with = is also True for an empty string, so an empty
        ' extension stops here too.
        If mstrFileExtension = Nothing Then
            Return False
        End If

        a_objFileInfos = objFolderInfo.GetFiles("*." & mstrFileExtension)

        ' One bad file does not stop the loop, and each success only turns the return value to
        ' True.
        For Each objFileInfo In a_objFileInfos
            If LoadLanguage(objFileInfo.FullName) Then
                LoadLanguages = True
            End If
        Next

    End Function

    Private Function LoadLanguage(ByVal file As String) As Boolean
        Dim objFileStream As StreamReader = Nothing
        Dim objXmlSerializer As XmlSerializer = Nothing
        Dim objLanguage As Language = Nothing

        objXmlSerializer = New XmlSerializer(GetType(Language))
        Try
            objFileStream = New StreamReader(file)
            objLanguage = CType(objXmlSerializer.Deserialize(objFileStream), Language)
        Catch exc As Exception
            ' The stream must be closed here, because the early return skips the later Close call.
            If Not objFileStream Is Nothing Then objFileStream.Close()
            Return False
        End Try
        objFileStream.Close()
        Try
            ' SortedList.Add throws on a duplicate or Nothing key, so a later file whose
            ' EnglishName is already present is rejected and the earlier one stays. A Nothing
            ' result from Deserialize also fails here, through the property access.
            Add(objLanguage.EnglishName, objLanguage)
        Catch exc As Exception
            Return (False)
        End Try
        Return True
    End Function

    ''' <summary>
    ''' The StreamWriter replaces any existing file at that path, and language is passed ByRef but
    ''' only read. On any error the writer is closed and False is returned.
    ''' </summary>
    Public Function SaveLanguage(ByVal file As String, ByRef language As Language) _
                             As Boolean
        Dim objFileStream As StreamWriter = Nothing
        Dim objXmlSerializer As XmlSerializer = Nothing
        objXmlSerializer = New XmlSerializer(GetType(Language))
        Try
            objFileStream = New StreamWriter(file)
            objXmlSerializer.Serialize(objFileStream, language)
            objFileStream.Flush()
            objFileStream.Close()
        Catch exc As Exception
            If Not objFileStream Is Nothing Then objFileStream.Close()
            Return (False)
        End Try
        Return (True)
    End Function

#End Region

#Region " Constructors "

    Public Sub New()
        MyBase.New()
        InitializeLCIDlist()
    End Sub

#End Region

End Class
