' Stores application settings in the Windows registry under a fixed application path, beneath the
' current user's hive or, when AllUsers is set, the local machine hive. Every value is held as a
' string. The integer and boolean writers convert their value to text and pass it to WriteKeyStr.
' The readers get the text through ReadKeyStr, along with a default, and convert it back.
Imports Microsoft.Win32
Public Class Registry

    Public Shared Sub WriteKeyStr(ByVal Subkey As String, ByVal KeyName As String, ByVal Data As String, Optional ByVal AllUsers As Boolean = False)

        Dim RegKey As RegistryKey
        Subkey = "SOFTWARE\Jalrodex\Electronics Assistant\" & Subkey

        If AllUsers Then
            ' Inside a class named Registry the framework class must be fully qualified.
            ' CreateSubKey opens the key, or creates it if it is missing.
            RegKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(Subkey)
        Else
            RegKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(Subkey)
        End If
        If Not RegKey Is Nothing Then
            RegKey.SetValue(KeyName, Data)
            RegKey.Close()
        End If

    End Sub

    Public Shared Sub WriteKeyInt(ByVal Subkey As String, ByVal KeyName As String, ByVal Data As Integer, Optional ByVal AllUsers As Boolean = False)

        Dim temp As String

        Try
            temp = Data
        Catch ex As InvalidCastException
            temp = "0"
        End Try

        WriteKeyStr(Subkey, KeyName, temp, AllUsers)

    End Sub

    Public Shared Sub WriteKeyBool(ByVal Subkey As String, ByVal KeyName As String, ByVal Data As Boolean, Optional ByVal AllUsers As Boolean = False)

        Dim temp As String

        Try
            temp = Data
        Catch ex As InvalidCastException
            temp = "False"
        End Try

        WriteKeyStr(Subkey, KeyName, temp, AllUsers)

    End Sub

    Public Shared Function ReadKeyStr(ByVal Subkey As String, ByVal KeyName As String, Optional ByVal DefaultValue As String = "", Optional ByVal AllUsers As Boolean = False) As String

        Dim RegKey As RegistryKey
        Subkey = "SOFTWARE\Jalrodex\Electronics Assistant\" & Subkey

        If AllUsers Then
            RegKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(Subkey, False)
        Else
            RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(Subkey, True)
        End If

        If Not RegKey Is Nothing Then
            ' If the key exists but the value does not, GetValue returns DefaultValue.
            ReadKeyStr = RegKey.GetValue(KeyName, DefaultValue)
            RegKey.Close()
        Else
            Return DefaultValue
        End If

    End Function

    Public Shared Function ReadKeyInt(ByVal Subkey As String, ByVal KeyName As String, Optional ByVal DefaultValue As Integer = 0, Optional ByVal AllUsers As Boolean = False) As Integer

        Dim Line As String
        Dim Temp As Integer

        ' The integer default is passed as text, so a missing value with default 5 comes back as
        ' "5" and converts to 5.
        Line = ReadKeyStr(Subkey, KeyName, DefaultValue, AllUsers)

        Try
            ' Text that is not a number raises InvalidCastException and gives 0, not DefaultValue.
            Temp = Line
        Catch ex As InvalidCastException
            Temp = 0
        End Try

        Return Temp

    End Function
    Public Shared Function ReadKeyBool(ByVal Subkey As String, ByVal KeyName As String, Optional ByVal DefaultValue As Boolean = True, Optional ByVal AllUsers As Boolean = False) As Boolean

        Dim Line As String
        Dim Temp As Boolean

        Line = ReadKeyStr(Subkey, KeyName, DefaultValue, AllUsers)

        Try
            ' "True" and "False" convert directly; text such as "yes" fails and gives False.
            Temp = Line
        Catch ex As InvalidCastException
            Temp = False
        End Try

        Return Temp

    End Function

End Class
