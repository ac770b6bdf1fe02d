''' <summary>Starts the main window once, as the program does, with settings that keep start-up prompts away.</summary>
Module Program

    Public ReadOnly Property Main As fclsAssistant
        Get
            Return Global.Electronics_Assistant.My.MyProject.Forms.fclsAssistant
        End Get
    End Property

    Private Seeded As Boolean

    ''' <summary>
    ''' Shows the main window unless it is open; after it has closed (as an update closes it) a new
    ''' one starts, as at the program's next start. The settings are seeded before the first start only.
    ''' </summary>
    Public Sub Start()
        UI.Run(Sub()
                   If Main.Visible Then Return
                   If Seeded Then
                       Main.Show()
                       Return
                   End If
                   Seeded = True
                   Dim Version As Version = GetType(fclsAssistant).Assembly.GetName().Version
                   AllUsers.SaveSetting("Options", "RegisteredVersion", Version.Major & "." & Version.Minor)
                   CurrentUser.SaveSetting("Options", "ShowSplashScreen", False)
                   CurrentUser.SaveSetting("Options", "AutoUpdate", False)
                   AllUsers.SaveSetting("Options", "LastUpdate", DateString)
                   CurrentUser.SaveSetting("Options", "ConfirmExit", False)
                   Main.Show()
               End Sub)
    End Sub

    ''' <summary>Opens a calculator through its menu item, hands it to Check and closes it again.</summary>
    Public Sub Calculator(Of T As Form)(ByVal Item As Func(Of ToolStripMenuItem), ByVal Check As Action(Of T))
        Start()
        UI.Run(Sub()
                   Item().PerformClick()
                   Dim Child As T = CType(Main.ActiveMdiChild, T)
                   Try
                       Check(Child)
                   Finally
                       Child.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>Saves the calculator's report through its Save button, typing FileName into the Save dialog, and returns the file's text.</summary>
    Public Function SaveReport(ByVal Child As fclsChildBase, ByVal FileName As String) As String
        File.Delete(FileName)
        CurrentUser.SaveSetting("Options", "OpenReportAfterSave", False)
        UI.WhenShown(Function(d) d.Text = "Save Report",
                     Sub(d)
                         d.Controls.OfType(Of ComboBox).First(Function(c) c.Text = Child.Text).Text = FileName
                         UI.Click(d, "Save")
                     End Sub)
        Child.Save_Report()
        Return File.ReadAllText(FileName)
    End Function

End Module
