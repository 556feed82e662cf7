' Reads an integer value from a subkey under HKEY_LOCAL_MACHINE, returning 0 if the key or value
' is missing or any error occurs.
Option Explicit On
Module BaseLanguage
    Public Function GetLanguageLCID(ByVal languageKey As String, ByVal languageEntry As String) As Integer
        Dim rKey As Microsoft.Win32.RegistryKey = Nothing
        GetLanguageLCID = 0
        Try
            rKey = My.Computer.Registry.LocalMachine.OpenSubKey(languageKey)
            GetLanguageLCID = CInt(rKey.GetValue(languageEntry, Nothing))
        Catch ex As Exception
        Finally
            If rKey IsNot Nothing Then rKey.Close()
        End Try
    End Function
End Module
