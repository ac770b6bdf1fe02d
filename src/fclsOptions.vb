''' <summary>
''' Lets the user view and change the program's preferences: the Load handler fills the checkboxes
''' and text boxes from the CurrentUser and AllUsers settings stores, using a default for any
''' missing key, and the OK handler checks the three user-defined program slots before writing every
''' value back and closing. Edits live only in the controls until OK is pressed, so Cancel discards
''' them. Browse buttons fill text boxes from folder, file and colour dialogs. The CheckedChanged
''' handlers keep the dependent boxes enabled only while their checkbox allows it. GetAppPath serves
''' all three program slots, and SetButtonColour keeps the colour button's caption readable.
''' </summary>
Friend Class fclsOptions
    Inherits System.Windows.Forms.Form

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        ' Nothing is written to the settings stores here; only cmdOK_Click saves, so any edits
        ' made in the controls are dropped.
        Me.Close()
    End Sub

    Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click
        ' Opens the named topic from the compiled help file in the Help subfolder of the startup
        ' folder, with this form as the help window's parent.
        Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm", HelpNavigator.Topic, "Options Dialog.htm")
    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click

        ' OK button - save any changes and close the form

        ' User-defined apps

        ' reset background colour in case any were set in error
        txtUserApp1Name.BackColor = System.Drawing.SystemColors.Window
        txtUserApp2Name.BackColor = System.Drawing.SystemColors.Window
        txtUserApp3Name.BackColor = System.Drawing.SystemColors.Window

        ' check if correct information entered
        If txtUserApp1Path.Text = "" Then chkUserApp1.Checked = False
        ' A slot with an empty path is unchecked before validation, so it skips the name check and
        ' is saved as disabled; e.g. slot 2 checked with a blank path and a blank name passes and
        ' saves App2Enabled as False.
        If txtUserApp2Path.Text = "" Then chkUserApp2.Checked = False
        If txtUserApp3Path.Text = "" Then chkUserApp3.Checked = False

        ' Slots are tested in order 1, 2, 3 and only the first one that fails is reported; Exit
        ' Sub leaves the form open with nothing saved, so no setting is written until every
        ' checked slot has a name.
        If chkUserApp1.Checked = True And txtUserApp1Name.Text = "" Then
            ' The highlight stays until the next OK press, where all three name boxes are reset to
            ' Window before checking again.
            txtUserApp1Name.BackColor = System.Drawing.Color.FromArgb(-16192)
            MsgBox("Please enter a name for user-defined program 1", MsgBoxStyle.Exclamation, "Required information missing")
            txtUserApp1Name.Focus()
            Exit Sub
        ElseIf chkUserApp2.Checked = True And txtUserApp2Name.Text = "" Then
            txtUserApp2Name.BackColor = System.Drawing.Color.FromArgb(-16192)
            MsgBox("Please enter a name for user-defined program 2", MsgBoxStyle.Exclamation, "Required information missing")
            txtUserApp2Name.Focus()
            Exit Sub
        ElseIf chkUserApp3.Checked = True And txtUserApp3Name.Text = "" Then
            txtUserApp3Name.BackColor = System.Drawing.Color.FromArgb(-16192)
            MsgBox("Please enter a name for user-defined program 3", MsgBoxStyle.Exclamation, "Required information missing")
            txtUserApp3Name.Focus()
            Exit Sub
        End If

        ' Options
        CurrentUser.SaveSetting("Options", "ShowSplashScreen", CBool(chkSplash.Checked))
        ' Each key here matches the one frmOptions_Load reads, so renaming a key on only one side
        ' makes Load fall back to its default value.
        CurrentUser.SaveSetting("Options", "ReOpenWindows", CBool(chkOpenWindows.Checked))
        CurrentUser.SaveSetting("Options", "SaveWinPositions", CBool(chkWinLayout.Checked))
        CurrentUser.SaveSetting("Options", "AutoUpdate", CBool(chkRemindUpdate.Checked))
        CurrentUser.SaveSetting("Options", "ConfirmExit", CBool(chkConfirmExit.Checked))
        CurrentUser.SaveSetting("Options", "OpenReportAfterSave", CBool(chkOpenAfterSave.Checked))
        CurrentUser.SaveSetting("Options", "DefaultPath", txtDefaultPath.Text)
        ' The calculator path goes to AllUsers, the same store Load reads it from, while every
        ' other option here goes to CurrentUser.
        AllUsers.SaveSetting("Options", "CalcPath", txtCalcPath.Text)
        CurrentUser.SaveSetting("Options", "UseDefaultTextEditor", CBool(chkUseDefaultTextEditor.Checked))
        ' The editor path is saved even while chkUseDefaultTextEditor is checked and the box is
        ' disabled, so it is kept for later use.
        CurrentUser.SaveSetting("Options", "TextEditorPath", txtNotepadPath.Text)
        ' The colour is stored as its ARGB integer, which Load turns back with Color.FromArgb, so
        ' the value round-trips including alpha.
        CurrentUser.SaveSetting("Options", "BackColour", cmdBackColour.BackColor.ToArgb)
        CurrentUser.SaveSetting("Options", "ConfirmPrint", CBool(chkConfirmPrint.Checked))
        CurrentUser.SaveSetting("Options", "SeriesChangeWarning", CBool(chkPrefChangeWarning.Checked))

        'User Applications
        CurrentUser.SaveSetting("UserApps", "App1Enabled", chkUserApp1.Checked)
        ' Path and name are saved for unchecked slots too, so they reappear, greyed out, the next
        ' time the form loads.
        CurrentUser.SaveSetting("UserApps", "App1Path", txtUserApp1Path.Text)
        CurrentUser.SaveSetting("UserApps", "App1Name", txtUserApp1Name.Text)
        CurrentUser.SaveSetting("UserApps", "App2Enabled", chkUserApp2.Checked)
        CurrentUser.SaveSetting("UserApps", "App2Path", txtUserApp2Path.Text)
        CurrentUser.SaveSetting("UserApps", "App2Name", txtUserApp2Name.Text)
        CurrentUser.SaveSetting("UserApps", "App3Enabled", chkUserApp3.Checked)
        CurrentUser.SaveSetting("UserApps", "App3Path", txtUserApp3Path.Text)
        CurrentUser.SaveSetting("UserApps", "App3Name", txtUserApp3Name.Text)

        Me.Close()

    End Sub

    Private Sub cmdSelectPath_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelectPath.Click
        ' Display 'Browse for folder' dialog, and set current path
        Dim fd As New FolderBrowserDialog
        fd.Description = "Select a folder in which to store calculation reports:"
        ' Seeding the dialog with the current text makes it open at the folder already chosen.
        fd.SelectedPath = txtDefaultPath.Text
        ' On Cancel the existing path is left as it was.
        If fd.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        txtDefaultPath.Text = fd.SelectedPath
    End Sub

    ''' <summary>
    ''' The third argument of each GetSetting call is the value used when the key is absent; CBool
    ''' and CStr convert whatever the store returns.
    ''' </summary>
    Private Sub frmOptions_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Load the user's current preferences

        ' General
        chkSplash.Checked = CBool(CurrentUser.GetSetting("Options", "ShowSplashScreen", True))
        chkOpenWindows.Checked = CBool(CurrentUser.GetSetting("Options", "ReOpenWindows", True))
        chkWinLayout.Checked = CBool(CurrentUser.GetSetting("Options", "SaveWinPositions", True))
        chkRemindUpdate.Checked = CBool(CurrentUser.GetSetting("Options", "AutoUpdate", True))
        chkConfirmExit.Checked = CBool(CurrentUser.GetSetting("Options", "ConfirmExit", True))
        chkOpenAfterSave.Checked = CBool(CurrentUser.GetSetting("Options", "OpenReportAfterSave", True))
        chkPrefChangeWarning.Checked = CBool(CurrentUser.GetSetting("Options", "SeriesChangeWarning", True))
        ' set report path default
        Dim ReportDirectory As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' The backslash is added only when missing, so "C:\Docs" and "C:\Docs\" both become
        ' "C:\Docs\" before the folder name is joined on.
        If Microsoft.VisualBasic.Right(ReportDirectory, 1) <> "\" Then ReportDirectory = ReportDirectory & "\"
        ' This default must stay the same as the one cmdReportPathDefault_Click builds.
        txtDefaultPath.Text = CStr(CurrentUser.GetSetting("Options", "DefaultPath", ReportDirectory & "Electronics Assistant Reports"))
        chkConfirmPrint.Checked = CBool(CurrentUser.GetSetting("Options", "ConfirmPrint", True))
        ' calculator path
        txtCalcPath.Text = CStr(AllUsers.GetSetting("Options", "CalcPath", Environment.SystemDirectory.ToString & "\calc.exe"))
        ' Changing Checked here raises chkUseDefaultTextEditor_CheckedChanged, which sets whether
        ' the editor path box and its browse button are enabled.
        chkUseDefaultTextEditor.Checked = CBool(CurrentUser.GetSetting("Options", "UseDefaultTextEditor", True))
        ' text editor path
        txtNotepadPath.Text = CStr(CurrentUser.GetSetting("Options", "TextEditorPath", ""))
        ' background colour
        SetButtonColour(System.Drawing.Color.FromArgb(CInt(CurrentUser.GetSetting("Options", "BackColour", -8355712))))

        ' User applications
        If CBool(CurrentUser.GetSetting("UserApps", "App1Enabled", False)) = True Then
            ' Setting Checked also fires chkUserApp1_CheckedChanged, which enables the same three
            ' controls; slots stored as disabled keep the controls' starting state.
            chkUserApp1.Checked = True
            txtUserApp1Path.Enabled = True
            txtUserApp1Name.Enabled = True
            cmdUserApp1SetPath.Enabled = True
        End If
        ' Path and name are loaded whether or not the slot is enabled.
        txtUserApp1Path.Text = CStr(CurrentUser.GetSetting("UserApps", "App1Path", ""))
        txtUserApp1Name.Text = CStr(CurrentUser.GetSetting("UserApps", "App1Name", ""))
        ' The icon is taken from the loaded path even when that path is empty.
        picUserApp1Icon.Image = SetIcon(txtUserApp1Path.Text)

        ' Slot 2 follows the same steps as slot 1.
        If CBool(CurrentUser.GetSetting("UserApps", "App2Enabled", False)) = True Then
            chkUserApp2.Checked = True
            txtUserApp2Path.Enabled = True
            txtUserApp2Name.Enabled = True
            cmdUserApp2SetPath.Enabled = True
        End If
        txtUserApp2Path.Text = CStr(CurrentUser.GetSetting("UserApps", "App2Path", ""))
        txtUserApp2Name.Text = CStr(CurrentUser.GetSetting("UserApps", "App2Name", ""))
        picUserApp2Icon.Image = SetIcon(txtUserApp2Path.Text)

        ' Slot 3 follows the same steps as slot 1.
        If CBool(CurrentUser.GetSetting("UserApps", "App3Enabled", False)) = True Then
            chkUserApp3.Checked = True
            txtUserApp3Path.Enabled = True
            txtUserApp3Name.Enabled = True
            cmdUserApp3SetPath.Enabled = True
        End If
        txtUserApp3Path.Text = CStr(CurrentUser.GetSetting("UserApps", "App3Path", ""))
        txtUserApp3Name.Text = CStr(CurrentUser.GetSetting("UserApps", "App3Name", ""))
        picUserApp3Icon.Image = SetIcon(txtUserApp3Path.Text)

    End Sub

    Private Sub cmdReportPathDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReportPathDefault.Click
        'Return report path to its default setting
        Dim ReportDirectory As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' Uses the same trailing-backslash rule as Load, so both give the same default path.
        If Microsoft.VisualBasic.Right(ReportDirectory, 1) <> "\" Then ReportDirectory &= "\"
        txtDefaultPath.Text = ReportDirectory & "Electronics Assistant Reports"
    End Sub

    Private Sub cmdCalcPathDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcPathDefault.Click
        ' Same value as Load's default for CalcPath in AllUsers.
        txtCalcPath.Text = Environment.SystemDirectory.ToString & "\calc.exe"
    End Sub

    Private Sub cmdSelectCalcPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectCalcPath.Click
        ' select calculator path
        With New OpenFileDialog
            .Title = "Select Calculator Application"
            .Filter = "Applications|*.exe"
            .FilterIndex = 1
            .InitialDirectory = Environment.SystemDirectory.ToString
            ' The path changes only on OK; Dispose below releases the dialog whichever button
            ' closed it.
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                txtCalcPath.Text = .FileName
            End If
            .Dispose()
        End With

    End Sub

    Private Sub cmdSelectNotepadPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectNotepadPath.Click
        ' select text editor path
        With New OpenFileDialog
            .Title = "Select Text Editor Application"
            .Filter = "Applications|*.exe"
            .FilterIndex = 1
            ' Unlike the calculator picker, this one starts in Program Files rather than the
            ' system folder.
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.ProgramFiles
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                txtNotepadPath.Text = .FileName
            End If
            .Dispose()
        End With

    End Sub

    Private Sub cmdBackColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBackColour.Click
        ' change background colour
        With New ColorDialog
            ' Seeding with the button's colour makes the dialog open on the current choice;
            ' FullOpen shows the custom colour section straight away.
            .Color = cmdBackColour.BackColor
            .FullOpen = True
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The button's BackColor is the only place the chosen colour is kept, and
                ' cmdOK_Click reads it from there when saving.
                SetButtonColour(.Color)
            End If
            .Dispose()
        End With

    End Sub

    ''' <summary>
    ''' The slot's path box, name box and browse button are enabled only while its box is checked;
    ''' the handler also runs when Load sets Checked.
    ''' </summary>
    Private Sub chkUserApp1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUserApp1.CheckedChanged

        If chkUserApp1.Checked = True Then
            txtUserApp1Path.Enabled = True
            txtUserApp1Name.Enabled = True
            cmdUserApp1SetPath.Enabled = True
        Else
            txtUserApp1Path.Enabled = False
            txtUserApp1Name.Enabled = False
            cmdUserApp1SetPath.Enabled = False
        End If

    End Sub

    Private Sub chkUserApp2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUserApp2.CheckedChanged

        If chkUserApp2.Checked = True Then
            txtUserApp2Path.Enabled = True
            txtUserApp2Name.Enabled = True
            cmdUserApp2SetPath.Enabled = True
        Else
            txtUserApp2Path.Enabled = False
            txtUserApp2Name.Enabled = False
            cmdUserApp2SetPath.Enabled = False
        End If

    End Sub

    Private Sub chkUserApp3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUserApp3.CheckedChanged

        If chkUserApp3.Checked = True Then
            txtUserApp3Path.Enabled = True
            txtUserApp3Name.Enabled = True
            cmdUserApp3SetPath.Enabled = True
        Else
            txtUserApp3Path.Enabled = False
            txtUserApp3Name.Enabled = False
            cmdUserApp3SetPath.Enabled = False
        End If

    End Sub

    Private Sub cmdUserApp1SetPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUserApp1SetPath.Click
        GetAppPath(1, txtUserApp1Name, txtUserApp1Path, picUserApp1Icon)
    End Sub

    Private Sub cmdUserApp2SetPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUserApp2SetPath.Click
        GetAppPath(2, txtUserApp2Name, txtUserApp2Path, picUserApp2Icon)
    End Sub

    Private Sub cmdUserApp3SetPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUserApp3SetPath.Click
        GetAppPath(3, txtUserApp3Name, txtUserApp3Path, picUserApp3Icon)
    End Sub

    ''' <summary>
    ''' Shared by the three slot buttons: the caller passes that slot's name box, path box and icon
    ''' box, and this writes into them; AppNo is used only in the dialog title.
    ''' </summary>
    Private Sub GetAppPath(ByVal AppNo As Short, ByRef txtName As System.Windows.Forms.TextBox, ByRef txtPath As System.Windows.Forms.TextBox, ByRef picIcon As System.Windows.Forms.PictureBox)
        'get path to a user-defined app
        With New OpenFileDialog
            .Title = "Select user-defined application " & CStr(AppNo)
            .Filter = "Programs|*.exe"
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.ProgramFiles

            ' Passing Me makes this form the dialog's owner.
            If .ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                txtPath.Text = .FileName
                ' try to determine name from filename
                txtName.Text = IO.Path.GetFileNameWithoutExtension(.FileName)
                ' The icon is updated only when a file is picked, in step with the path.
                picIcon.Image = SetIcon(.FileName)
            End If
            .Dispose()
        End With
    End Sub

    Private Sub SetButtonColour(ByVal Colour As System.Drawing.Color)
        'Set the background colour of the button

        ' set new background colour
        Me.cmdBackColour.BackColor = Colour
        ' GetBrightness gives HSL lightness from 0 to 1: pure blue (0,0,255) is (255+0)/2/255 =
        ' 0.5, which is not below 0.5, so it gets black text; dark grey (64,64,64) is about 0.25
        ' and gets white.
        Dim Brightness As Single = Colour.GetBrightness
        ' use white text on dark coloured background
        If Brightness < 0.5 Then
            Me.cmdBackColour.ForeColor = System.Drawing.Color.White
        Else
            Me.cmdBackColour.ForeColor = System.Drawing.Color.Black
        End If

    End Sub

    Private Sub chkUseDefaultTextEditor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseDefaultTextEditor.CheckedChanged

        ' When checked, the custom editor path cannot be edited or browsed, but its text is kept
        ' and still saved by OK.
        If chkUseDefaultTextEditor.Checked = True Then
            txtNotepadPath.Enabled = False
            cmdSelectNotepadPath.Enabled = False
        Else
            txtNotepadPath.Enabled = True
            cmdSelectNotepadPath.Enabled = True
        End If
    End Sub
End Class
