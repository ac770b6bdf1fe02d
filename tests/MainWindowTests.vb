''' <summary>The main window's own jobs, through the main window as the program starts it.</summary>
Public Class MainWindowTests

    ''' <summary>Closes the main window as the user would and starts the program's window again.</summary>
    Private Sub Restart()
        ' The close goes through the UI thread as a user's close would. The following start then
        ' reads what the program stored.
        UI.Run(Sub() Main.Close())
        Program.Start()
    End Sub

    ''' <summary>Opens Options from the Edit menu and lets Answer fill it in.</summary>
    Private Sub WithOptions(ByVal Answer As Action(Of fclsOptions))
        ' A main window must exist first. The Options handler is set before the menu click so it
        ' runs as soon as the dialog appears.
        Program.Start()
        UI.Run(Sub()
                   UI.WhenShown(Function(f) TypeOf f Is fclsOptions, Sub(f) Answer(CType(f, fclsOptions)))
                   Main.mnuOptions.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub OptionsAreSavedOnOKAppliedAndLeftOnCancel()
        ' OK stores each option and applies it at once: the print prompt, the back colour of the
        ' MDI area, and user program 1 as a Launch toolbar button and a visible menu item.
        WithOptions(Sub(f)
                        f.chkConfirmPrint.Checked = False
                        f.cmdBackColour.BackColor = Color.Navy
                        f.chkUserApp1.Checked = True
                        f.txtUserApp1Path.Text = "/bin/true"
                        f.txtUserApp1Name.Text = "True"
                        UI.Click(f, "OK")
                    End Sub)
        UI.Run(Sub()
                   Assert.False(CurrentUser.GetSetting("Options", "ConfirmPrint", True))
                   ' Colours are compared as ARGB because a named Color such as Navy and the same
                   ' colour read back from a control are not equal as Color values.
                   Assert.Equal(Color.Navy.ToArgb, Main.Controls.OfType(Of MdiClient).Single.BackColor.ToArgb)
                   Assert.Equal("Launch True", Main.tsbUserApp1.Text)
                   Assert.True(Main.mnuUserApp1.Available)
               End Sub)
        ' Cancel discards the change, so the stored setting is still False.
        WithOptions(Sub(f)
                        Assert.False(f.chkConfirmPrint.Checked)
                        f.chkConfirmPrint.Checked = True
                        UI.Click(f, "Cancel")
                    End Sub)
        Assert.False(CurrentUser.GetSetting("Options", "ConfirmPrint", True))
        Dim Message As Func(Of String) = Nothing
        ' OK is refused for an enabled user program with no name. A message is shown, the dialog
        ' stays open, and after Cancel program 1 is still enabled.
        WithOptions(Sub(f)
                        f.chkUserApp1.Checked = False
                        f.chkUserApp2.Checked = True
                        f.txtUserApp2Path.Text = "/bin/true"
                        ' AnswerMessage is set up before the click. It returns a function that is
                        ' read afterwards for the message's text.
                        Message = UI.AnswerMessage("OK")
                        UI.Click(f, "OK")
                        Assert.True(f.Visible)
                        UI.Click(f, "Cancel")
                    End Sub)
        Assert.Equal("Please enter a name for user-defined program 2", Message())
        Assert.True(CurrentUser.GetSetting("UserApps", "App1Enabled", False))
        WithOptions(Sub(f)
                        f.chkUserApp1.Checked = False
                        ' Unticking program 1 and pressing OK hides its toolbar button.
                        f.cmdBackColour.BackColor = Color.Gray
                        UI.Click(f, "OK")
                    End Sub)
        UI.Run(Sub() Assert.False(Main.tsbUserApp1.Available))
    End Sub

    <Fact>
    Public Sub SeriesBarsAndInfoPanelsAreSavedForTheNextStart()
        Program.Start()
        UI.Run(Sub()
                   ' With the warning on, changing the resistor series shows a message that
                   ' completed calculations will not be updated. With it off, changing the
                   ' capacitor series shows nothing.
                   CurrentUser.SaveSetting("Options", "SeriesChangeWarning", True)
                   Dim Warning = UI.AnswerMessage("OK")
                   Main.mnuResE12.PerformClick()
                   Assert.StartsWith("Completed calculations will not be updated", Warning())
                   CurrentUser.SaveSetting("Options", "SeriesChangeWarning", False)
                   Main.mnuCapE6.PerformClick()
                   ' The status bar names both selected series with their tolerances.
                   Assert.Equal("R: E12 (10%)  C: E6 (20%)", Main.tslblPrefSeries.Text)
                   ' The toolbar, status bar and info panel items each toggle, and each state is
                   ' kept for the next start.
                   Main.mnuViewToolbar.PerformClick()
                   Main.mnuViewStatusBar.PerformClick()
                   Main.mnuOhmsLaw.PerformClick()
                   Main.mnuShowInfoPanels.PerformClick()
                   Assert.False(Main.MdiChildren.OfType(Of fclsOhmsLaw).Single.fraInfo.Visible)
                   Main.mnuCloseAll.PerformClick()
               End Sub)
        ' After the restart every choice comes back, and a newly opened calculator starts with its
        ' info panel hidden.
        Restart()
        UI.Run(Sub()
                   Try
                       Assert.True(Main.mnuResE12.Checked)
                       Assert.True(Main.mnuCapE6.Checked)
                       Assert.Equal(PrefSeries.E12, SelectedResSeries)
                       Assert.False(Main.tsMainToolStrip.Visible Or Main.mnuViewToolbar.Checked)
                       Assert.False(Main.stsMainStatusStrip.Visible Or Main.mnuViewStatusBar.Checked)
                       Assert.False(Main.mnuShowInfoPanels.Checked)
                       Main.mnuOhmsLaw.PerformClick()
                       Assert.False(Main.MdiChildren.OfType(Of fclsOhmsLaw).Single.fraInfo.Visible)
                   Finally
                       ' Each item is clicked again and E24 is reselected, so later tests start
                       ' from these states.
                       Main.mnuCloseAll.PerformClick()
                       Main.mnuResE24.PerformClick()
                       Main.mnuCapE24.PerformClick()
                       Main.mnuViewToolbar.PerformClick()
                       Main.mnuViewStatusBar.PerformClick()
                       Main.mnuShowInfoPanels.PerformClick()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub CalculatorsReopenAtTheirPositionsAndTheWindowMenuArrangesThem()
        Program.Start()
        UI.Run(Sub()
                   ' With both options on, the open calculators and their places are kept for the
                   ' next start. The main window is set to Normal so that its size is the one
                   ' stored.
                   CurrentUser.SaveSetting("Options", "ReOpenWindows", True)
                   CurrentUser.SaveSetting("Options", "SaveWinPositions", True)
                   Main.WindowState = FormWindowState.Normal
                   Main.Size = New Size(900, 640)
                   Main.mnuPower.PerformClick()
                   Main.mnuOhmsLaw.PerformClick()
                   ' Only the Ohm's Law window is moved, so its location shows the stored position
                   ' rather than a default one.
                   Main.MdiChildren.OfType(Of fclsOhmsLaw).Single.Location = New Point(40, 30)
               End Sub)
        Restart()
        UI.Run(Sub()
                   Try
                       Assert.Equal(New Size(900, 640), Main.Size)
                       Assert.Equal(New Point(40, 30), Main.MdiChildren.OfType(Of fclsOhmsLaw).Single.Location)
                       ' Each reopened calculator's menu item is ticked again.
                       Assert.True(Main.mnuPower.Checked And Main.mnuOhmsLaw.Checked)
                       Main.mnuMinAll.PerformClick()
                       Assert.All(Main.MdiChildren, Sub(c) Assert.Equal(FormWindowState.Minimized, c.WindowState))
                   Finally
                       ' Close All sits in Finally so no child window is left for later tests. It
                       ' also clears the menu ticks, as the lines after it check.
                       Main.mnuCloseAll.PerformClick()
                   End Try
                   Assert.Empty(Main.MdiChildren)
                   Assert.False(Main.mnuPower.Checked Or Main.mnuOhmsLaw.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub CopyCutAndPasteInACalculatorsTextBox()
        Calculator(Of fclsOhmsLaw)(Function() Main.mnuOhmsLaw,
            Sub(f)
                f.txtValue1.Text = "12"
                f.ActiveControl = f.txtValue1
                ' The clipboard is emptied, so the first paste has nothing to insert and the text
                ' stays 12.
                Clipboard.Clear()
                Main.mnuPaste.PerformClick()
                Assert.Equal("12", f.txtValue1.Text)
                ' Cut moves the whole 12 to the clipboard, and the paste into the second box shows
                ' it was kept.
                Main.mnuCut.PerformClick()
                Assert.Equal("", f.txtValue1.Text)
                f.ActiveControl = f.txtValue2
                Main.mnuPaste.PerformClick()
                Assert.Equal("12", f.txtValue2.Text)
                ' Copy leaves the text in place, and the paste back into the first box uses it.
                Main.mnuCopy.PerformClick()
                f.ActiveControl = f.txtValue1
                Main.mnuPaste.PerformClick()
                Assert.Equal("12", f.txtValue1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub StartShowsSplashRegistrationAndUpdateReminderAsTheSettingsSay()
        Dim Shown As New List(Of String)
        ' Answers the registration prompt; Shown lists the start-up windows in the order they opened.
        Dim Watch = Sub(Respond As Action(Of Form))
                        ' The handler is set on the UI thread before the restart that shows the
                        ' registration prompt.
                        UI.Run(Sub() UI.WhenShown(Function(f) TypeOf f Is fclsRegistration,
                                                  Sub(f)
                                                      Shown.Add(f.GetType.Name)
                                                      Respond(f)
                                                  End Sub))
                    End Sub
        Program.Start()
        UI.Run(Sub()
                   ' A stored registered version of 0 differs from the current one, so the prompt
                   ' shows at start. When the splash option is on, it follows the About window.
                   AllUsers.SaveSetting("Options", "RegisteredVersion", "0")
                   CurrentUser.SaveSetting("Options", "ShowSplashScreen", True)
                   UI.WhenShown(Function(f) TypeOf f Is fclsAbout, Sub(f) Shown.Add(f.GetType.Name))
               End Sub)
        ' Remind Me Later leaves the stored version at 0, so the prompt returns on the next start.
        Watch(Sub(f) UI.Click(f, "Remind Me Later"))
        Restart()
        Assert.Equal({"fclsAbout", "fclsRegistration"}, Shown)
        Assert.Equal("0", AllUsers.GetSetting("Options", "RegisteredVersion", ""))
        UI.Run(Sub() CurrentUser.SaveSetting("Options", "ShowSplashScreen", False))
        Shown.Clear()
        ' Ticking chkNever and closing stores the current version. After this start, the last
        ' update date reads today in DateString's MM-dd-yyyy form.
        Watch(Sub(f)
                  CType(f, fclsRegistration).chkNever.Checked = True
                  UI.Click(f, "Close")
              End Sub)
        Restart()
        Assert.Equal({"fclsRegistration"}, Shown)
        Assert.Equal(CurrentVersion, AllUsers.GetSetting("Options", "RegisteredVersion", ""))
        Assert.Equal(DateString, AllUsers.GetSetting("Options", "LastUpdate", ""))

        Shown.Clear()
        UI.Run(Sub()
                   ' With automatic updates on and the last check 40 days back, the start asks a
                   ' yes or no question. Answering No still resets the date to today.
                   CurrentUser.SaveSetting("Options", "AutoUpdate", True)
                   AllUsers.SaveSetting("Options", "LastUpdate", Now.AddDays(-40).ToString("MM-dd-yyyy"))
               End Sub)
        Dim Reminder = UI.AnswerMessage("No")
        Restart()
        Assert.StartsWith("It is 40 days since you last checked", Reminder())
        Assert.Equal(DateString, AllUsers.GetSetting("Options", "LastUpdate", ""))
        UI.Run(Sub()
                   ' The last check is put five days back and automatic updates are turned off
                   ' before the test ends.
                   AllUsers.SaveSetting("Options", "LastUpdate", Now.AddDays(-5).ToString("MM-dd-yyyy"))
                   CurrentUser.SaveSetting("Options", "AutoUpdate", False)
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsFileKeepsItsKeysAndGivesDefaultsForMissingSections()
        Dim Folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Jalrodex", "Settings Test")
        ' A folder left by an earlier run is removed so the file starts empty.
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        ' Each call makes a new XMLSettings over the same file, as separate runs of the program
        ' would.
        Dim Settings = Function() New XMLSettings(XMLSettings.SettingHive.CurrentUser, "Jalrodex", "Settings Test")
        Settings().SaveSetting("Windows", "MDITop", 5)
        ' A later run that saves before it reads keeps what the earlier run stored.
        Settings().SaveSetting("WinOpen", "OhmsLaw", True)
        Dim Read As XMLSettings = Settings()
        Assert.Equal(5, Read.GetSetting("Windows", "MDITop", 0))
        ' A section never saved returns the default given.
        Assert.Equal("Reports", Read.GetSetting("Options", "DefaultPath", "Reports"))
        Directory.Delete(Folder, True)
    End Sub

    <Fact>
    Public Sub ReportsAndProgramsOpenWithWhatOptionsSet()
        ' The editor is a shell script that writes its arguments to a file, so the test can read
        ' what the program launched it with.
        Dim Editor As String = Path.Combine(Path.GetTempPath, "EAEditor.sh")
        Dim Opened As String = Path.Combine(Path.GetTempPath, "EAOpened.txt")
        File.WriteAllText(Editor, "#!/bin/sh" & vbLf & "echo ""$@"" > """ & Opened & """" & vbLf)
        Process.Start("chmod", "+x """ & Editor & """").WaitForExit()
        ' Polls up to 30 times at 100 ms for the output file, then waits 100 ms more so the write
        ' has finished. Returns the trimmed text, or Nothing if the script never ran.
        Dim Ran = Function() As String
                      For Wait As Integer = 1 To 30
                          If File.Exists(Opened) Then Threading.Thread.Sleep(100) : Return File.ReadAllText(Opened).Trim
                          Threading.Thread.Sleep(100)
                      Next
                      Return Nothing
                  End Function
        Program.Start()
        UI.Run(Sub()
                   CurrentUser.SaveSetting("Options", "UseDefaultTextEditor", False)
                   CurrentUser.SaveSetting("Options", "TextEditorPath", Editor)
                   ' With no report saved yet, View Last Report shows a message instead of
                   ' starting the editor.
                   LastFileName = ""
                   Dim Message = UI.AnswerMessage("OK")
                   Main.mnuViewLastReport.PerformClick()
                   Assert.Equal("No report saved yet this session", Message())
               End Sub)
        File.Delete(Opened)
        Calculator(Of fclsPower)(Function() Main.mnuPower,
            Sub(f)
                f.txtValue1.Text = "5"
                f.txtValue2.Text = "2"
                ' Once a report is saved, View Last Report runs the chosen editor with the
                ' report's full path.
                SaveReport(f, Path.Combine(Path.GetTempPath, "Power Report.txt"))
                Main.mnuViewLastReport.PerformClick()
            End Sub)
        Assert.Equal(Path.Combine(Path.GetTempPath, "Power Report.txt"), Ran())

        File.Delete(Opened)
        UI.Run(Sub()
                   AllUsers.SaveSetting("Options", "CalcPath", Editor)
                   ' The calculator button runs whatever CalcPath names, with no arguments, so the
                   ' script writes an empty line.
                   Main.tsbCalculator.PerformClick()
               End Sub)
        Assert.Equal("", Ran())
        File.Delete(Opened)
        UI.Run(Sub()
                   CurrentUser.SaveSetting("UserApps", "App2Path", Editor)
                   ' User program 2 also runs with no arguments. A path that does not exist gives
                   ' a message naming program 3 by its stored name.
                   Main.RunUserApp(2)
                   CurrentUser.SaveSetting("UserApps", "App3Path", "/no/such/program")
                   CurrentUser.SaveSetting("UserApps", "App3Name", "Nothing")
                   Dim Message = UI.AnswerMessage("OK")
                   Main.RunUserApp(3)
                   Assert.StartsWith("Unable to open application Nothing", Message())
                   ' The editor and calculator settings changed here are set back before the test
                   ' ends.
                   CurrentUser.SaveSetting("Options", "UseDefaultTextEditor", True)
                   AllUsers.SaveSetting("Options", "CalcPath", Environment.SystemDirectory & "\calc.exe")
               End Sub)
        Assert.Equal("", Ran())
    End Sub

    <Fact>
    Public Sub LaunchedProgramsStartAgainOnceTheyHaveExited()
        Dim Script As String = Path.Combine(Path.GetTempPath, "EALaunched.sh")
        Dim Runs As String = Path.Combine(Path.GetTempPath, "EALaunched.txt")
        ' Each run appends one line, so the line count equals the number of launches.
        File.WriteAllText(Script, "#!/bin/sh" & vbLf & "echo run >> """ & Runs & """" & vbLf)
        Process.Start("chmod", "+x """ & Script & """").WaitForExit()
        File.Delete(Runs)
        ' Clicks the launch item and waits until the script has written its line and exited.
        Dim Launch = Sub(Item As Func(Of ToolStripItem), Count As Integer)
                         ' Waits up to five seconds for Count lines, then half a second more so
                         ' the script has exited, and requires exactly Count runs.
                         UI.Run(Sub() Item().PerformClick())
                         For Wait As Integer = 1 To 50
                             If File.Exists(Runs) AndAlso File.ReadAllLines(Runs).Length >= Count Then Exit For
                             Threading.Thread.Sleep(100)
                         Next
                         Threading.Thread.Sleep(500)
                         Assert.Equal(Count, File.ReadAllLines(Runs).Length)
                     End Sub
        ' The Options dialog points both the calculator path and user program 3 at the script.
        WithOptions(Sub(f)
                        f.txtCalcPath.Text = Script
                        f.chkUserApp3.Checked = True
                        f.txtUserApp3Path.Text = Script
                        f.txtUserApp3Name.Text = "Script"
                        UI.Click(f, "OK")
                    End Sub)
        Try
            ' The program 3 button, its menu item, the calculator menu item and the calculator
            ' button each start the script again once the previous run has ended, raising the
            ' count by one each time.
            Launch(Function() Main.tsbUserApp3, 1)
            Launch(Function() Main.mnuUserApp3, 2)
            Launch(Function() Main.mnuLaunchCalculator, 3)
            Launch(Function() Main.tsbCalculator, 4)
        Finally
            ' CalcPath and program 3 are set back even when a launch check fails.
            UI.Run(Sub()
                       AllUsers.SaveSetting("Options", "CalcPath", Environment.SystemDirectory & "\calc.exe")
                       CurrentUser.SaveSetting("UserApps", "App3Enabled", False)
                   End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        Program.Start()
        Dim Version As String = Nothing
        UI.Run(Sub()
                   ' The version text is read and the About window closed as soon as it shows.
                   UI.WhenShown(Function(f) TypeOf f Is fclsAbout,
                                Sub(f)
                                    Version = CType(f, fclsAbout).lblVersion.Text
                                    f.Close()
                                End Sub)
                   Main.mnuAbout.PerformClick()
               End Sub)
        ' The label holds the word Version followed by CurrentVersion.
        Assert.Equal("Version " & CurrentVersion, Version)
    End Sub

End Class
