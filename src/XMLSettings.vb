Imports System.io

''' <summary>
''' Settings live in one XML file as a DataSet: one DataTable per section, each with Key and Value
''' string columns. The file is loaded by the first GetSetting or SaveSetting and kept in memory;
''' every save rewrites the whole file.
''' </summary>
Public Class XMLSettings

    Public Enum SettingHive
        CurrentUser = 0
        AllUsers = 1
    End Enum

    Private ds As DataSet
    Private xmlFile As String = String.Empty

    'Overloads so all setting types can be written using the same method
#Region "SettingWriter"
    Public Sub SaveSetting(Settings As String, Key As String, Value As Boolean)
        SaveSetting(Settings, Key, CStr(Value))
    End Sub

    Public Sub SaveSetting(Settings As String, Key As String, Value As Integer)
        SaveSetting(Settings, Key, CStr(Value))
    End Sub

    Public Sub SaveSetting(Settings As String, Key As String, Value As String)

        Dim dt As DataTable
        Dim dt2 As DataTable
        Dim i As Integer
        Dim Updated As Boolean

        Try

            ' Load the existing file first so its other settings are kept
            If ds Is Nothing AndAlso File.Exists(xmlFile) Then
                ds = New DataSet
                ds.ReadXml(xmlFile)
            End If

            ' Assumption: if the DataSet is nothing then the file does not exist
            If ds Is Nothing Then

                ' The file does not exist yet, so this new DataSet holds just this setting,
                ' and WriteXml creates the file with it.
                ds = New DataSet
                dt = CreateDT(Settings, Key, Value)
                ds.Tables.Add(dt)

            Else

                'Does the requested table exist in the xml file
                dt2 = ds.Tables(Settings)

                If dt2 Is Nothing Then

                    dt2 = CreateDT(Settings, Key, Value)
                    ds.Tables.Add(dt2)

                Else

                    'Search for the requested key
                    For i = 0 To dt2.Rows.Count - 1
                        ' Key matching is exact and case-sensitive; only the first matching row is
                        ' updated.
                        If CStr(dt2.Rows(i)("key")) = Key Then
                            dt2.Rows(i)("value") = Value
                            Updated = True
                            Exit For
                        End If
                    Next

                    ' If we didn't enter the loop or find the key then add it
                    If Not Updated Then
                        AddRow(dt2, Key, Value)
                    End If

                End If

            End If

            ds.WriteXml(xmlFile)

        Catch ex As Exception
        End Try

    End Sub
#End Region
#Region "SettingReader"
    Public Function GetSetting(Settings As String, key As String, keyvalue As Integer) As Integer
        Dim Temp As Object
        Temp = GetSetting(Settings, key, CStr(keyvalue))
        If Temp Is Nothing Then
            Return keyvalue
        Else
            Return CInt(Temp)
        End If
    End Function

    Public Function GetSetting(Settings As String, key As String, keyvalue As Boolean) As Boolean
        Dim Temp As Object
        Temp = GetSetting(Settings, key, CStr(keyvalue))
        ' Nothing comes back only when the lookup threw, so the typed default is used then.
        If Temp Is Nothing Then
            Return keyvalue
        Else
            Return CBool(Temp)
        End If
    End Function

    Public Function GetSetting(Settings As String, key As String, keyvalue As String) As Object

        Dim i As Integer
        Dim dr As DataRow
        Dim dt As DataTable

        Try

            If ds Is Nothing Then

                ' Assumption: if the DataSet is nothing then the file does not exist
                If Not File.Exists(xmlFile) Then
                    Return keyvalue
                Else
                    ds = New DataSet
                    ds.ReadXml(xmlFile)
                    ' A missing section leaves dt Nothing, and the default is returned below.
                    dt = ds.Tables(Settings)
                End If

            Else

                ' The file exists so let's see if we can locate the table.
                dt = ds.Tables(Settings)

            End If

            If dt Is Nothing Then Return keyvalue

            For i = 0 To dt.Rows.Count - 1
                dr = dt.Rows(i)
                If CStr(dr("Key")) = key Then Return dr("Value")
            Next

            ' The default is returned as the string passed in; the typed overloads convert it
            ' back.
            Return keyvalue

        Catch ex As Exception
            Return Nothing
        End Try

    End Function
#End Region
#Region "Helpers"
    Private Function CreateDT(Settings As String, key As String, value As Object) As DataTable
        Dim dt As DataTable = New DataTable(Settings)
        dt.Columns.Add("Key", Type.GetType("System.String"))
        dt.Columns.Add("Value", Type.GetType("System.String"))
        AddRow(dt, key, value)
        Return dt
    End Function

    Private Sub AddRow(ByRef dt As DataTable, key As String, value As Object)
        Dim dr As DataRow = dt.NewRow
        dr(0) = key
        dr(1) = value
        dt.Rows.Add(dr)
    End Sub
#End Region
    ''' <summary>
    ''' Folder is per-user or common Application Data plus CompanyName\AppName, created if missing;
    ''' the file is Settings.xml inside it.
    ''' </summary>
    Public Sub New(Hive As SettingHive, CompanyName As String, AppName As String)

        If Hive = SettingHive.AllUsers Then
            xmlFile = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\" & CompanyName & "\" & AppName
        Else
            xmlFile = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & CompanyName & "\" & AppName
        End If

        If Not My.Computer.FileSystem.DirectoryExists(xmlFile) Then
            My.Computer.FileSystem.CreateDirectory(xmlFile)
        End If

        xmlFile &= "\Settings.xml"

    End Sub

End Class
