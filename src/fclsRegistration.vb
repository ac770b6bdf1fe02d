Imports System.IO
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO


''' <summary>
''' Shows a thank-you and registration prompt after installation or upgrade, and opens an online
''' registration form inside the window. On load, the previous version is looked up in several
''' settings stores in turn, and the result decides whether the text says installing or upgrading.
''' The Later button either stops all future prompts or stores a reminder flag. The Now button loads
''' the registration page into the embedded browser and exposes this form to the page's script, so
''' the page can call the public methods to finish registration, close, retitle, resize or toggle
''' scrollbars.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True), System.Security.Permissions.PermissionSetAttribute(System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")>
Public Class fclsRegistration

    ''' <summary>
    ''' Holds "True" while no previous version has been found, otherwise a version number as text;
    ''' it is sent as the upgradefrom value.
    ''' </summary>
    Dim PrevVersion As String

    Private Sub fclsRegistration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Action As String
        Dim Actiond As String

        ' Older per-user settings are checked first; any Firstrun value other than "True" there is
        ' taken to mean version 3.3 was installed.
        Try
            PrevVersion = GetSetting("Electronics Assistant", "Options", "Firstrun", "True")
        Catch ex As Exception
            PrevVersion = "True"
        End Try
        If PrevVersion <> "True" Then
            PrevVersion = 3.3
        Else
            Try
                PrevVersion = Registry.ReadKeyStr("Options", "FirstRun", "True", True)
            Catch ex As Exception
                PrevVersion = "True"
            End Try
        End If
        ' Still no answer, so the all-users RegisteredVersion is tried next.
        If PrevVersion = "True" Then
            PrevVersion = AllUsers.GetSetting("Options", "RegisteredVersion", "True")
        End If
        ' Nothing found anywhere counts as a fresh install: 0 gives "installing", while a stored
        ' "3.3" gives "upgrading".
        If PrevVersion = "True" Then
            PrevVersion = 0
        End If
        Action = "installing"
        Actiond = "installation"
        If CDbl(PrevVersion) > 0 Then
            Action = "upgrading"
            Actiond = "upgrade"
        End If

        lblMessage.Text = "Thanks for " & Action & " Electronics Assistant. Please register your " & Actiond & " with the author. Registration is free and your details will be kept private. To register you must be connected to the internet."

    End Sub

    Private Sub btnLater_Click(sender As Object, e As EventArgs) Handles btnLater.Click
        ' Choosing never to be asked is recorded the same way as a finished registration.
        If chkNever.Checked Then
            RegistrationComplete()
        Else
            'just remind later
            AllUsers.SaveSetting("Options", "RegisterLater", True)
        End If
        Me.Close()
    End Sub

    Private Sub btnNow_Click(sender As Object, e As EventArgs) Handles btnNow.Click
        With WebBrowser1
            .Dock = DockStyle.Fill
            .ObjectForScripting = Me
            ' For a new install, upgradefrom is 0.
            .Url = New Uri("http://www.registration-site.example/assist/ea_register.php?version=" & CurrentVersion & "&upgradefrom=" & PrevVersion & "&datetime=" & Format(Now, "d/M/yyyy H:mm"))
        End With
    End Sub
    ''' <summary>
    ''' Can be called by the page's script when registration succeeds, and from btnLater.
    ''' </summary>
    Public Sub RegistrationComplete()
        AllUsers.SaveSetting("Options", "RegisterLater", False)
        AllUsers.SaveSetting("Options", "RegisteredVersion", CurrentVersion)
        AllUsers.SaveSetting("Options", "LastUpdate", DateString)

        'delete any registry entries (old installation version)
        Try
            ' DeleteSetting throws if the section does not exist, so failures are ignored.
            DeleteSetting("Electronics Assistant")
        Catch ex As Exception

        End Try

        'Since update is completed - delete the files in update directory
        If My.Computer.FileSystem.DirectoryExists(UpdatePath) Then
            My.Computer.FileSystem.DeleteDirectory(UpdatePath, DeleteDirectoryOption.DeleteAllContents)
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' These public methods are meant to be reached from the page's script through
    ''' ObjectForScripting.
    ''' </summary>
    Public Sub CloseWindow()
        Me.Close()
    End Sub
    Public Sub SetTitle(Title As String)
        Me.Text = Title
    End Sub
    Public Sub SetSize(Width As Integer, Height As Integer)
        Me.Width = Width
        Me.Height = Height
    End Sub
    Public Sub ShowScrollbars()
        WebBrowser1.ScrollBarsEnabled = True
    End Sub
    Public Sub HideScrollbars()
        WebBrowser1.ScrollBarsEnabled = False
    End Sub

    Private Sub chkNever_CheckedChanged(sender As Object, e As EventArgs) Handles chkNever.CheckedChanged
        If chkNever.Checked Then
            btnLater.Text = "Close"
        Else
            btnLater.Text = "Remind Me Later"
        End If

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        prgLoadingPage.Visible = False
        WebBrowser1.Visible = True
    End Sub

    ''' <summary>
    ''' Every navigation hides the prompt controls and the browser until DocumentCompleted shows the
    ''' loaded page.
    ''' </summary>
    Private Sub WebBrowser1_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        lblMessage.Text = "Loading, please wait ..."
        lblHeading.Visible = False
        btnLater.Visible = False
        btnNow.Visible = False
        chkNever.Visible = False
        prgLoadingPage.Visible = True
        WebBrowser1.Visible = False
    End Sub




End Class
