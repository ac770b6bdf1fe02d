Imports System.Net

''' <summary>Help > Check for New Version against the stand-in web server in stubs/.</summary>
Public Class UpdaterTests

    ''' <summary>Runs the updater from the main window's menu with the proxy at this port, and returns its last message.</summary>
    Private Function CheckForUpdate(ByVal ProxyPort As Integer, ByVal Install As Boolean) As String
        Dim Message As String = Nothing
        Program.Start()
        UI.Run(Sub()
                   WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", ProxyPort)
                   If Install Then UI.WhenShown(Function(f) TypeOf f Is fclsUpdater AndAlso CType(f, fclsUpdater).btnInstall.Visible, Sub(f) UI.Click(f, "Install"))
                   UI.WhenShown(Function(f) TypeOf f Is fclsUpdater AndAlso CType(f, fclsUpdater).btnOK.Visible,
                                Sub(f)
                                    Message = CType(f, fclsUpdater).lblInfo.Text
                                    UI.Click(f, "OK")
                                End Sub)
                   Main.mnuCheckUpdate.PerformClick()
               End Sub)
        Return Message
    End Function

    Private Function FreePort() As Integer
        Dim Probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        Probe.Start()
        FreePort = CType(Probe.LocalEndpoint, IPEndPoint).Port
        Probe.Stop()
    End Function

    <Fact>
    Public Sub DownloadsTheUpdateThenClosesAndRunsIt()
        Dim Site As String = Path.Combine(Path.GetTempPath, "EASite")
        Dim Folder As String = Path.Combine(Site, "updates.example", "assist")
        Dim Marker As String = Path.Combine(Path.GetTempPath, "EAUpdateRan")
        Directory.CreateDirectory(Folder)
        File.Delete(Marker)
        ' Over 21 MB, where the percentage overflowed, and large enough that some five reads take under a millisecond, where no speed can be worked out.
        File.WriteAllBytes(Path.Combine(Folder, "update.bin"), New Byte(21999999) {})
        File.WriteAllText(Path.Combine(Folder, "assistupd.xml"),
            "<update><version>9.9</version><file>update.bin</file><run>../../../../../../../../bin/touch</run><arguments>" & Marker & "</arguments></update>")
        Dim Port As Integer = FreePort()
        Dim Server As Process = Process.Start("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WebServer.exe") & """ " & Port & " """ & Site & """")
        Try
            Threading.Thread.Sleep(1500)
            ' A file where the download folder goes makes saving the download fail.
            Dim Blocker As String = UpdatePath.TrimEnd("\"c)
            If Directory.Exists(Blocker) Then Directory.Delete(Blocker, True)
            File.WriteAllText(Blocker, "")
            Assert.StartsWith("Unable to download update file(s)", CheckForUpdate(Port, True))
            File.Delete(Blocker)
            Dim Message As String = CheckForUpdate(Port, True)
            Assert.StartsWith("Download complete", Message)
            Assert.True(UpdateReady)
            Assert.Equal(22000000L, New FileInfo(UpdatePath & "update.bin").Length)
            UI.Run(Sub() Assert.False(Main.Visible))
            Threading.Thread.Sleep(1000)
            Assert.True(File.Exists(Marker))
        Finally
            Server.Kill()
            UpdateReady = False
            RunCommand = ""
            Arguments = ""
        End Try
    End Sub

    <Fact>
    Public Sub SaysSoWhenTheServerCannotBeReached()
        Dim Message As String = CheckForUpdate(FreePort(), False)
        Assert.StartsWith("Unable to open update control file", Message)
    End Sub

End Class
