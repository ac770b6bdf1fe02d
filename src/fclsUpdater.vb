Imports System.Xml
Imports System.Net
Imports System.IO
Imports System.ComponentModel

''' <summary>
''' Checks an online XML control file for a newer version, offers it to the user, and downloads each
''' listed file in turn into the update folder on a background worker. The Load handler fills the
''' form's fields (version, file list, info page) and the run settings on Assistant. btnInstall
''' starts the worker on the first file, and each completion starts the next until CurrentFile
''' passes FileCount. The worker reports progress by marshalling UpdateStatus onto the UI thread,
''' and a cancelled or failed download deletes the whole update folder. With Silent set, the form
''' stays hidden unless an update is found.
''' </summary>
Public Class fclsUpdater

    ''' <summary>
    ''' Shared, so the Silent setting applies to every instance of this form, not just the one it
    ''' was set on.
    ''' </summary>
    Private Shared bolSilent As Boolean
    Private UpdDataArray As String()
    Private NewVersion As String = ""
    ''' <summary>
    ''' Starts as an empty array and grows by one slot for each file element read from the control
    ''' file.
    ''' </summary>
    Private File(-1) As String
    Private InfoPage As String = ""
    Private FileCount As Int16 = 0
    ''' <summary>
    ''' One-based position in the download sequence, while File is zero-based, so the current name
    ''' is always File(CurrentFile - 1).
    ''' </summary>
    Private CurrentFile As Int16 = 1

    ''' <summary>
    ''' Matches UpdateStatus so the worker thread can pass it to Me.Invoke and have the label and
    ''' progress bar updated on the UI thread.
    ''' </summary>
    Public Delegate Sub UpdateStatusSafe(ByVal length As Long, ByVal position As Integer, ByVal percent As Integer, ByVal speed As Integer)

    ''' <summary>
    ''' Carried from DoWork to RunWorkerCompleted through e.Result.
    ''' </summary>
    Private Enum DLRESULTSTATE
        DLSUCCESS = 1
        DLCANCELLED = 2
        DLERROR = 3
    End Enum

    Public Property Silent() As Boolean
        Get
            Return bolSilent
        End Get
        Set(ByVal p_Value As Boolean)
            bolSilent = p_Value
        End Set
    End Property

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub fclsUpdater_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Silent Then
            Visible = False
        Else
            lblInfo.Text = "Checking for updates..."
            ' Lets the label paint before the control file is fetched, which blocks the UI thread.
            Application.DoEvents()
        End If
        Dim xmlRes As New XmlUrlResolver()
        xmlRes.Credentials = CredentialCache.DefaultCredentials
        Dim prxset As New XmlReaderSettings
        prxset.XmlResolver = xmlRes
        prxset.CloseInput = True
        prxset.IgnoreComments = True
        Dim prxr As XmlReader = Nothing
        Try
            ' Fetches through the resolver set up above, so the request carries the current user's
            ' default credentials.
            prxr = XmlReader.Create("http://updates.example/assist/assistupd.xml", prxset)
        Catch ex As WebException
            ' Visible rather than Silent decides here: a silent check that fails just closes
            ' without telling the user.
            If Visible Then
                lblInfo.Text = "Unable to open update control file. Please check you are connected to the internet and try again."
                btnCancel.Visible = False
                btnOK.Visible = True
            Else
                Me.Close()
            End If
            Exit Sub
        End Try
        'Now get the data from the file
        Try
            While prxr.Read
                If prxr.IsStartElement Then
                    ' Skips self-closing elements, so an empty file element adds nothing to the
                    ' list.
                    If Not prxr.IsEmptyElement Then
                        Select Case prxr.Name
                            Case Is = "version"
                                NewVersion = prxr.ReadString
                            Case Is = "file"
                                ' Grows the array before writing. After two file elements, File
                                ' holds indices 0 and 1 and FileCount is 2.
                                ReDim Preserve File(FileCount)
                                File(FileCount) = prxr.ReadString
                                FileCount += 1
                            Case Is = "run"
                                Assistant.RunCommand = prxr.ReadString
                            Case Is = "arguments"
                                Assistant.Arguments = prxr.ReadString
                            Case Is = "infopage"
                                InfoPage = prxr.ReadString
                        End Select

                    End If
                End If
            End While
        Catch ex As XmlException
            If Visible Then
                lblInfo.Text = "Error reading update information file. Check you are connected to the internet and try again"
                btnCancel.Visible = False
                btnOK.Visible = True
            Else
                Me.Close()
            End If
            Exit Sub
        End Try

        ' Plain string equality, so any difference counts as an update. For example, "2.1" against
        ' "2.1.0" offers an install.
        If CurrentVersion = NewVersion Then
            If Silent Then Me.Close()
            lblInfo.Text = "No update is currently available."
            btnCancel.Visible = False
            btnOK.Visible = True
        Else
            Me.Visible = True
            lblInfo.Text = "Electronics Assistant version " & NewVersion & " is now available." & Environment.NewLine & "" & " Would you like to install it?"
            btnInstall.Visible = True
            btnCancel.Left = 208
        End If

        ' Lets script in the loaded info page call this form's public members, such as SetHeight.
        wbrInfoPage.ObjectForScripting = Me

        If InfoPage <> "" Then
            ' The info page is taken from the same update folder the files are downloaded from.
            wbrInfoPage.Url = New Uri("http://updates.example/assist/" & InfoPage)
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' During a download, the cancelled message is left to RunWorkerCompleted, which also
        ' removes the partial files.
        If BackgroundWorker1.IsBusy Then
            BackgroundWorker1.CancelAsync()
        Else
            lblInfo.Text = "You can install this update later by choosing 'Check for New Version' from the 'Help' menu"
        End If
        btnCancel.Visible = False
        btnInstall.Visible = False
        btnOK.Visible = True
        AllUsers.SaveSetting("Options", "LastUpdate", DateString)
    End Sub

    Private Sub btnInstall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInstall.Click
        btnInstall.Enabled = False
        ' Reset so a second install attempt restarts from the first file.
        CurrentFile = 1
        If FileCount > 0 Then
            prgDownloadProgress.Visible = True
            BackgroundWorker1.RunWorkerAsync(File(CurrentFile - 1))
        Else
            lblInfo.Text = "Error - no files to download"
            btnCancel.Visible = False
            btnInstall.Visible = False
            btnOK.Visible = True
        End If
    End Sub

    Public Sub UpdateStatus(ByVal length As Long, ByVal position As Integer, ByVal percent As Integer, ByVal speed As Integer)
        ' Sizes are shown in KB to one decimal place. For example, position 5120 and length 10240
        ' read "5 KB of 10KB".
        lblInfo.Text = "Downloading " & File(CurrentFile - 1) & " (file " & CurrentFile & " of " & FileCount & ")" & vbNewLine & (Math.Round(position / 1024, 1)) & " KB of " & Math.Round(length / 1024, 1) & "KB"
        prgDownloadProgress.Value = percent
    End Sub

    'Download update files in background
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim response As HttpWebResponse
        Dim request As HttpWebRequest
        Try
            ' Any failure to create the request or get a response ends this file with DLERROR
            ' instead of an exception.
            request = WebRequest.Create("http://updates.example/assist/" & e.Argument)
            response = request.GetResponse()
        Catch
            e.Result = DLRESULTSTATE.DLERROR
            Exit Sub
        End Try
        Dim fileSize As Long = response.ContentLength
        Dim updateStatusInvoker As New UpdateStatusSafe(AddressOf UpdateStatus)
        ' Clears the display to zero before the first chunk arrives.
        Me.Invoke(updateStatusInvoker, New Object() {0, 0, 0, 0})

        Dim filehere As FileStream = Nothing
        Try
            If My.Computer.FileSystem.DirectoryExists(UpdatePath) = False Then
                My.Computer.FileSystem.CreateDirectory(UpdatePath)
            End If

            filehere = New FileStream(UpdatePath & e.Argument, FileMode.Create)
            Dim totalBytesDownloaded As Integer
            Dim speed As Integer = -1
            Dim stopWatch As New Stopwatch
            Dim count As Integer = 0

            Do
                ' Cancellation is checked once per 4 KB chunk, so it takes effect between reads.
                If BackgroundWorker1.CancellationPending Then
                    Exit Do
                End If
                stopWatch.Start()
                Dim buffer(4095) As Byte
                Dim readBytes As Integer = response.GetResponseStream().Read(buffer, 0, 4096)
                totalBytesDownloaded += readBytes
                ' Division gives a Double that is rounded into Int16. 3000 of 8192 bytes gives
                ' 36.62, shown as 37. An unknown length (not above zero) shows 0.
                Dim progressPercentage As Int16 = If(fileSize > 0, CLng(totalBytesDownloaded) * 100 / fileSize, 0)
                Me.Invoke(updateStatusInvoker, New Object() {fileSize, totalBytesDownloaded, progressPercentage, speed})

                ' A read of zero bytes marks the end of the response stream.
                If readBytes = 0 Then
                    Exit Do
                Else
                    filehere.Write(buffer, 0, readBytes)
                    stopWatch.Stop()
                    count += 1
                    ' The stopwatch runs across five chunks, and those chunks are counted as 20
                    ' KB, giving bytes per second. For example, 500 ms gives 20480 / 0.5 = 40960.
                    If count >= 5 Then
                        ' No speed can be worked out when no time has passed.
                        If stopWatch.ElapsedMilliseconds > 0 Then speed = 20 * 1024 / (stopWatch.ElapsedMilliseconds / 1000)
                        stopWatch.Reset()
                        count = 0
                    End If
                End If
            Loop
        Catch
            ' A failed download gives back its connection and file, or the next check waits for the
            ' connection and the update folder cannot be deleted.
            response.Close()
            If filehere IsNot Nothing Then filehere.Close()
            ' Rethrowing makes the exception arrive as e.Error in RunWorkerCompleted, which
            ' handles it as a failed download.
            Throw
        End Try

        'flush out
        response.GetResponseStream().Close()
        filehere.Close()

        ' Reaching here without cancellation means the stream ended normally.
        If BackgroundWorker1.CancellationPending Then
            e.Result = DLRESULTSTATE.DLCANCELLED
        Else
            e.Result = DLRESULTSTATE.DLSUCCESS
        End If
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, _
                                                     ByVal e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        ' e.Error is tested first because reading e.Result when the worker threw raises an
        ' exception. AndAlso and OrElse keep e.Result unread in that case.
        If e.Error Is Nothing AndAlso e.Result = DLRESULTSTATE.DLCANCELLED Then
            prgDownloadProgress.Visible = False
            'Delete update DIR (remove any files there)
            If My.Computer.FileSystem.DirectoryExists(UpdatePath) = True Then
                My.Computer.FileSystem.DeleteDirectory(UpdatePath, FileIO.DeleteDirectoryOption.DeleteAllContents)
            End If
            lblInfo.Text = "Download cancelled. You can install this update later by choosing 'Check for New Version' from the 'Help' menu"
        ElseIf e.Error IsNot Nothing OrElse e.Result = DLRESULTSTATE.DLERROR Then
            prgDownloadProgress.Visible = False
            If My.Computer.FileSystem.DirectoryExists(UpdatePath) = True Then
                My.Computer.FileSystem.DeleteDirectory(UpdatePath, FileIO.DeleteDirectoryOption.DeleteAllContents)
            End If
            lblInfo.Text = "Unable to download update file(s). Please check you are connected to the internet and try again."
            btnCancel.Visible = False
            btnInstall.Visible = False
            btnOK.Visible = True
        Else
            ' Success of one file moves the chain on. The next file is started from here until
            ' CurrentFile passes FileCount.
            CurrentFile += 1
            If CurrentFile > FileCount Then
                prgDownloadProgress.Visible = False
                btnOK.Visible = True
                btnInstall.Visible = False
                btnCancel.Visible = False
                AllUsers.SaveSetting("Options", "LastUpdate", DateString)
                ' A run command from the control file means the update is installed after closing,
                ' so UpdateReady is set for the rest of the program to act on.
                If RunCommand <> "" Then

                    lblInfo.Text = "Download complete. Electronics Assistant will now close and updates will be installed. The new version will then restart."
                    UpdateReady = True
                Else
                    lblInfo.Text = "Update complete"
                End If
            Else
                ' The bar is reset so the next file's progress starts from empty.
                prgDownloadProgress.Value = 0
                BackgroundWorker1.RunWorkerAsync(File(CurrentFile - 1))
            End If
        End If

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub wbrInfoPage_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wbrInfoPage.DocumentCompleted
        ' The browser is only shown once a page has fully loaded, so nothing blank appears when
        ' there is no info page.
        wbrInfoPage.Visible = True
    End Sub

    Public Sub SetHeight(ByVal Height As Integer)
        ' Adds 135 to the requested height to leave room around the page. For example, 300 gives a
        ' form 435 high.
        Me.Height = (Height + 135)
    End Sub

End Class
