Option Explicit On

Imports System.Globalization
Imports System.ComponentModel

Partial Friend Class fclsAssistant
	Inherits System.Windows.Forms.Form
	
	'Handles the MDI Windows's form load event.
	Private Sub frmAssistant_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
        ' Set options for toolbar and status bar
        MenuStrip1.BackColor = SystemColors.Control
        tsMainToolStrip.Renderer = New ToolStripSystemRenderer()
        ' The colour is stored as a packed ARGB integer, and FromArgb unpacks it.
        SetBackgroundColour(Color.FromArgb((CurrentUser.GetSetting("Options", "BackColour", -8355712))))
        If CurrentUser.GetSetting("Options", "ShowStatusBar", True) = False Then
            stsMainStatusStrip.Visible = False
            mnuViewStatusBar.Checked = False
        End If
        If CurrentUser.GetSetting("Options", "ShowToolBar", True) = False Then
            tsMainToolStrip.Visible = False
            mnuViewToolbar.Checked = False
        End If

        ' Use last size and position of window if possible
        WindowState = CType(CurrentUser.GetSetting("Windows", "MDIWindowState", 0), FormWindowState)
        ' Restoring a minimized state would start the main window hidden in the taskbar, so it is
        ' opened as Normal instead.
        If WindowState = FormWindowState.Minimized Then WindowState = FormWindowState.Normal
        Me.Left = CurrentUser.GetSetting("Windows", "MDILeft", 0)
        Me.Top = CurrentUser.GetSetting("Windows", "MDITop", 0)
        ' With no stored size, the form keeps its current width and height.
        Me.Width = CurrentUser.GetSetting("Windows", "MDIWidth", Me.Width)
        Me.Height = CurrentUser.GetSetting("Windows", "MDIHeight", Me.Height)

        ' Add version number to title bar
        CurrentVersion = Strings.Left(Application.ProductVersion, InStr(3, Application.ProductVersion, ".") - 1)
        Me.Text = Me.Text & " V" & CurrentVersion

        ' Find and add user apps to help menu
        LoadUserApps()

        ' Briefly show splash screen at startup
        If CurrentUser.GetSetting("Options", "ShowSplashScreen", True) Then
            ' StartTimer must be called before ShowDialog, because ShowDialog blocks Load until
            ' the splash closes.
            Dim frmAbout As New fclsAbout
            frmAbout.StartTimer()
            frmAbout.ShowDialog()
        End If

        ' First run of new version - ask to update registration
        If CurrentVersion <> AllUsers.GetSetting("Options", "RegisteredVersion", "0") Then
            ' RegisteredVersion defaults to "0", which never equals CurrentVersion, so the first
            ' run of any new version shows registration, and the update reminder is skipped on
            ' that run.
            Dim frmRegistration As New fclsRegistration
            frmRegistration.ShowDialog()

        Else
            ' Not the first run of a version - check it's not updated it
            If CurrentUser.GetSetting("Options", "AutoUpdate", True) Then
                ' DateString returns "MM-dd-yyyy", the same format saved to LastUpdate below, so
                ' both parse with one exact invariant pattern whatever the user's locale.
                Dim Update As System.DateTime = System.DateTime.ParseExact(DateString, "MM-dd-yyyy", CultureInfo.InvariantCulture)
                ' A missing LastUpdate falls back to a fixed old date, giving a large day count so
                ' the prompt appears.
                Dim LastUpdate As System.DateTime = System.DateTime.ParseExact(CStr(AllUsers.GetSetting("Options", "LastUpdate", "01-01-2012")), "MM-dd-yyyy", CultureInfo.InvariantCulture)
                ' The count is whole days from LastUpdate to today. At 30 or more the user is
                ' asked. From 10 to 29 a silent check runs. Under 10 nothing happens.
                Dim DaysSinceUpdate As Integer = CInt(DateDiff(DateInterval.Day, LastUpdate, Update))
                If DaysSinceUpdate >= 30 Then
                    If MsgBox("It is " & DaysSinceUpdate & " days since you last checked for updates to Electronics Assistant." & vbCrLf & "Do you want to check now? To do so you will need to connect to the internet.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Update Reminder") = MsgBoxResult.Yes Then Do_Update(False)
                    ' Today is recorded whether the user answers Yes or No, so declining postpones
                    ' the next prompt by another 30 days. The silent branch below saves no date
                    ' here.
                    AllUsers.SaveSetting("Options", "LastUpdate", DateString)
                ElseIf DaysSinceUpdate >= 10 Then
                    Do_Update(True)
                End If
            End If
        End If

        ' Load user preferred Series of resistors and capacitors from settings
        SelectedResSeries = CType(CurrentUser.GetSetting("Options", "PrefResSeries", 1), PrefSeries)
        ' A stored value that matches none of these cases leaves every resistor series item
        ' unchecked.
        Select Case SelectedResSeries
            Case PrefSeries.E12
                mnuResE12.Checked = True
            Case PrefSeries.E24
                mnuResE24.Checked = True
            Case PrefSeries.E48
                mnuResE48.Checked = True
            Case PrefSeries.E96
                mnuResE96.Checked = True
            Case PrefSeries.E192
                mnuResE192.Checked = True
        End Select
        ' Only E6, E12 and E24 have capacitor menu items. Any other stored or default value leaves
        ' all of them unchecked, while SelectedCapSeries still holds it.
        SelectedCapSeries = CType(CurrentUser.GetSetting("Options", "PrefCapSeries", 5), PrefSeries)
        Select Case SelectedCapSeries
            Case PrefSeries.E6
                mnuCapE6.Checked = True
            Case PrefSeries.E12
                mnuCapE12.Checked = True
            Case PrefSeries.E24
                mnuCapE24.Checked = True
        End Select
        ShowPrefSeries() ' Display preferred Series in menu structure

        ' Re-open all windows open at last close
        If CurrentUser.GetSetting("Options", "ReOpenWindows", True) Then
            ' Each saved WinOpen flag reopens its window through the same handler the menu uses,
            ' in this fixed order. A key missing from settings reads as False.
            If CurrentUser.GetSetting("WinOpen", "CapCalc", False) Then mnuCapCalc_Click(mnuCapCalc, New System.EventArgs())
            If CurrentUser.GetSetting("WinOpen", "CapChargePower", False) Then mnuCapChargePower_Click(mnuCapChargePower, New System.EventArgs())
            If CurrentUser.GetSetting("WinOpen", "CapConvert", False) Then mnuCapConvert_Click(mnuCapConvert, New System.EventArgs())
            If CurrentUser.GetSetting("WinOpen", "CapSeriesParallel", False) Then mnuCapSeriesParallel_Click(mnuCapSeriesParallel, New System.EventArgs())
            If CurrentUser.GetSetting("WinOpen", "LEDCalc", False) Then mnuLEDCalc_Click(mnuLEDCalc, New System.EventArgs())
            If CurrentUser.GetSetting("WinOpen", "OhmsLaw", False) Then mnuOhmsLaw_Click(mnuOhmsLaw, New System.EventArgs())
            If CurrentUser.GetSetting("WinOpen", "PDivider", False) Then mnuPDivider_Click(mnuPDivider, New System.EventArgs())
            If CurrentUser.GetSetting("WinOpen", "Power", False) Then mnuPower_Click(mnuPower, New System.EventArgs())
            If CurrentUser.GetSetting("WinOpen", "ResCalc", False) Then mnuResCalc_Click(mnuResCalc, New System.EventArgs())
            If CurrentUser.GetSetting("WinOpen", "ResSeriesParallel", False) Then mnuResSeriesParallel_Click(mnuResSeriesParallel, New System.EventArgs())
            If CurrentUser.GetSetting("WinOpen", "Wheatstone", False) Then mnuWheatstone_Click(mnuWheatstone, New System.EventArgs())
            If CurrentUser.GetSetting("WinOpen", "IndCalc", False) Then mnuIndCalc_Click(mnuIndCalc, New System.EventArgs())
            If CurrentUser.GetSetting("WinOpen", "RMSConvert", False) Then mnuRMSConvert_Click(mnuRMSConvert, New System.EventArgs())
            If CurrentUser.GetSetting("WinOpen", "FreqConvert", False) Then mnuFreqConvert_Click(mnuFreqConvert, New System.EventArgs())
            If CurrentUser.GetSetting("WinOpen", "VRegCalc", False) Then mnuVRegCalc_Click(mnuVRegCalc, New System.EventArgs())
            If CurrentUser.GetSetting("WinOpen", "555Calc", False) Then mnu555Calc_Click(mnu555Calc, New System.EventArgs())
            If CurrentUser.GetSetting("WinOpen", "RCFilterCalc", False) Then mnuRCFilterCalc_Click(mnuRCFilterCalc, New System.EventArgs())
            If CurrentUser.GetSetting("WinOpen", "ReacCalc", False) Then mnuReacCalc_Click(mnuReacCalc, New System.EventArgs())
        End If

        ' Or just arrange windows if none were open at last exit
        If Not CurrentUser.GetSetting("Options", "ReOpenWindows", True) Then mnuCascade_Click(mnuCascade, New System.EventArgs())

        ' Set the info panels to show or hide, depending on the user setting
        If CurrentUser.GetSetting("Options", "ShowInfo", True) = False Then
            ' Only the hidden case is set here, so the menu item and label must start in the shown
            ' state.
            mnuShowInfoPanels.Checked = False
            tslblShowHideInfo.Text = "Show Info"
            tslblShowHideInfo.ToolTipText = "Double-click to show info panels in calculators"
        End If

    End Sub
	
	' Saves program state for next run			
    Private Sub frmAssistant_Closing(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' Ask user to confirm closing program if setting is set and not already checked for update on start
        If Not UpdateReady And CurrentUser.GetSetting("Options", "ConfirmExit", True) Then
            ' When UpdateReady is set the prompt is skipped, because Do_Update closes the form
            ' itself once an update is ready. Answering No cancels the close and exits before the
            ' WinOpen keys are saved, so the stored layout stays as it was.
            If MsgBox("Are you sure you want to quit?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Electronics Assistant") = MsgBoxResult.No Then
                eventArgs.Cancel = True
                Exit Sub
            End If
        End If

        ' Record which windows are open now
        CurrentUser.SaveSetting("WinOpen", "CapCalc", mnuCapCalc.Checked)
        ' Each menu item's Checked state is what records an open window. These keys must match the
        ' ones read in Load word for word, including "555Calc", or that window will not reopen.
        CurrentUser.SaveSetting("WinOpen", "CapChargePower", mnuCapChargePower.Checked)
        CurrentUser.SaveSetting("WinOpen", "CapConvert", mnuCapConvert.Checked)
        CurrentUser.SaveSetting("WinOpen", "CapSeriesParallel", mnuCapSeriesParallel.Checked)
        CurrentUser.SaveSetting("WinOpen", "LEDCalc", mnuLEDCalc.Checked)
        CurrentUser.SaveSetting("WinOpen", "OhmsLaw", mnuOhmsLaw.Checked)
        CurrentUser.SaveSetting("WinOpen", "PDivider", mnuPDivider.Checked)
        CurrentUser.SaveSetting("WinOpen", "Power", mnuPower.Checked)
        CurrentUser.SaveSetting("WinOpen", "ResCalc", mnuResCalc.Checked)
        CurrentUser.SaveSetting("WinOpen", "ResSeriesParallel", mnuResSeriesParallel.Checked)
        CurrentUser.SaveSetting("WinOpen", "Wheatstone", mnuWheatstone.Checked)
        CurrentUser.SaveSetting("WinOpen", "IndCalc", mnuIndCalc.Checked)
        CurrentUser.SaveSetting("WinOpen", "RMSConvert", mnuRMSConvert.Checked)
        CurrentUser.SaveSetting("WinOpen", "FreqConvert", mnuFreqConvert.Checked)
        CurrentUser.SaveSetting("WinOpen", "VRegCalc", mnuVRegCalc.Checked)
        CurrentUser.SaveSetting("WinOpen", "555Calc", mnu555Calc.Checked)
        CurrentUser.SaveSetting("WinOpen", "RCFilterCalc", mnuRCFilterCalc.Checked)
        CurrentUser.SaveSetting("WinOpen", "ReacCalc", mnuReacCalc.Checked)

    End Sub		

	' Saves window position and bar visible settings
    Private Sub frmAssistant_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed

        ' The state is always saved, but bounds only in Normal state, so maximized bounds never
        ' replace the restored size. A minimized close keeps the earlier bounds, and Load turns
        ' Minimized back into Normal.
        CurrentUser.SaveSetting("Windows", "MDIWindowState", CInt(WindowState))
        If WindowState = FormWindowState.Normal Then
            CurrentUser.SaveSetting("Windows", "MDITop", Me.Top)
            CurrentUser.SaveSetting("Windows", "MDILeft", Me.Left)
            CurrentUser.SaveSetting("Windows", "MDIHeight", Me.Height)
            CurrentUser.SaveSetting("Windows", "MDIWidth", Me.Width)
        End If

        ' Save what toolbars are displayed on screen
        CurrentUser.SaveSetting("Options", "ShowStatusBar", stsMainStatusStrip.Visible)
        CurrentUser.SaveSetting("Options", "ShowToolBar", tsMainToolStrip.Visible)

        ' The update process is started last, after window state and bar settings are saved, so
        ' those settings are stored before it runs.
        If UpdateReady Then Process.Start(UpdatePath & RunCommand, Arguments)

    End Sub
		
	' Displays the program information
    Public Sub mnuAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAbout.Click
        Dim frmAbout As New fclsAbout
        frmAbout.ShowDialog()
    End Sub

    ' Arranges the MDI window's open children
    Public Sub mnuArrangeIcons_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuArrangeIcons.Click
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    ' Loads the capacitor calculator window
    Public Sub mnuCapCalc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCapCalc.Click
        Dim frmCapCalc As New fclsCapCalc
        ShowChildAtFront(Me, frmCapCalc, mnuCapCalc)
    End Sub

    ' Launches the capacitor charge time calculator
    Public Sub mnuCapChargePower_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCapChargePower.Click
        Dim frmCapChargePower As New fclsCapChargePower
        ShowChildAtFront(Me, frmCapChargePower, mnuCapChargePower)
    End Sub

    ' Loads the capacitor converter window
    Public Sub mnuCapConvert_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCapConvert.Click
        Dim frmCapConvert As New fclsCapConvert
        ShowChildAtFront(Me, frmCapConvert, mnuCapConvert)
    End Sub

    ' Loads the capacitor series and parallel calculator window
    Public Sub mnuCapSeriesParallel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCapSeriesParallel.Click
        Dim frmCapSeriesParallel As New fclsCapSeriesParallel
        ShowChildAtFront(Me, frmCapSeriesParallel, mnuCapSeriesParallel)
    End Sub

    ' Arranges the MDI window's open children to overlap horizontally
    Public Sub mnuCascade_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCascade.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    ' Checks for, and optionally downloads and installs updates to, the application
    Public Sub mnuCheckUpdate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCheckUpdate.Click
        Do_Update(False)
    End Sub		
		
    ' Below is the sub for clicking on the File Menu Option Close All
    ' This will close all of the windows that are currently open
    Public Sub mnuCloseAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCloseAll.Click
        ' MdiChildren returns an array of the children, so closing them inside the loop does not
        ' change the collection being walked.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next ChildForm
    End Sub

    ' Copies the selected text on the child form to the clipboard
    Public Sub mnuCopy_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCopy.Click, tsbCopy.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        If TypeOf ActiveMdiChild.ActiveControl Is TextBox Then
            ' With nothing selected, the whole text of the box is copied rather than nothing.
            If CType(ActiveMdiChild.ActiveControl, TextBox).SelectionLength = 0 Then
                Clipboard.SetDataObject(ActiveMdiChild.ActiveControl.Text)
            Else
                CType(ActiveMdiChild.ActiveControl, TextBox).Copy()
            End If
        End If
    End Sub

    ' Removes the control from the child form and copies it to the buffer
    Public Sub mnuCut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCut.Click, tsbCut.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        ' Cut first copies through the copy handler, then removes text under the same rule. With
        ' no selection the whole text is copied and cleared, otherwise only the selection.
        mnuCopy_Click(mnuCopy, New System.EventArgs())
        If TypeOf ActiveMdiChild.ActiveControl Is TextBox Then
            If CType(ActiveMdiChild.ActiveControl, TextBox).SelectionLength = 0 Then
                CType(ActiveMdiChild.ActiveControl, TextBox).Clear()
            Else
                CType(ActiveMdiChild.ActiveControl, TextBox).SelectedText = ""
            End If
        End If
    End Sub					
		
    ' Sends feedback with the subject containing the current window title
    Public Sub mnuEmail_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tsbEMailAuthor.Click, mnuEMail.Click
        Dim ActiveWin As String = ""
        ' When no child window is open, the feedback gets an empty window title.
        If MdiChildren.Length > 0 Then ActiveWin = ActiveMdiChild.Text
        SendFeedback(ActiveWin)
    End Sub
		
	' Ends the program
    Public Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub						
		
    ' Launches the frequency converter window
    Public Sub mnuFreqConvert_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFreqConvert.Click
        Dim frmFreqConvert As New fclsFreqConvert
        ShowChildAtFront(Me, frmFreqConvert, mnuFreqConvert)
    End Sub

    ' Shows the help file associated with the active form
    Public Sub mnuHelpActive_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpActive.Click, mnuHelpActiveContext.Click, tsbHelpActive.Click
        If ActiveMdiChild Is Nothing Then ' Use top level help if nothing open
            System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm")
        Else
            ' The cast assumes every MDI child inherits fclsChildBase. Any other child form here
            ' would raise an InvalidCastException.
            CType(ActiveMdiChild, fclsChildBase).Load_Help()
        End If
    End Sub

    ' Shows the help file for linking to other apps
    Public Sub mnuHelpLinking_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpLinking.Click
        System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm", HelpNavigator.Topic, "Distribution.htm")
    End Sub

    ' Displays the help file's contents, so the user can search for topics
    Public Sub mnuHelpTopics_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpTopics.Click
        System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm")
    End Sub

    ' Launches the inductor calculator window
    Public Sub mnuIndCalc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuIndCalc.Click
        Dim frmIndCalc As New fclsIndCalc
        ShowChildAtFront(Me, frmIndCalc, mnuIndCalc)
    End Sub

    ' Launches the LED resistor calculator window
    Public Sub mnuLEDCalc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuLEDCalc.Click
        Dim frmLEDCalc As New fclsLEDCalc
        ShowChildAtFront(Me, frmLEDCalc, mnuLEDCalc)
    End Sub

    ' Minimize all the MDI children windows
    Public Sub mnuMinAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMinAll.Click
        For Each ChildForm As Form In Me.MdiChildren
            ' The child is hidden while its state changes and shown again, so it ends visible and
            ' minimized.
            ChildForm.Visible = False
            ChildForm.WindowState = FormWindowState.Minimized
            ChildForm.Visible = True
        Next ChildForm
    End Sub

    ' Launches the ohm's law window
    Public Sub mnuOhmsLaw_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOhmsLaw.Click
        Dim frmOhmsLaw As New fclsOhmsLaw
        ShowChildAtFront(Me, frmOhmsLaw, mnuOhmsLaw)
    End Sub

    ' Displays the last saved report in Windows default or preferred text editor 
    Public Sub mnuViewLastReport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuViewLastReport.Click, tsbOpenLast.Click
        ' LastFileName stays empty until a report is saved in this session.
        If LastFileName = "" Then
            MsgBox("No report saved yet this session", MsgBoxStyle.Critical, "Open Report")
        ElseIf CurrentUser.GetSetting("Options", "UseDefaultTextEditor", True) Then
            ' Passing Nothing opens the report in the Windows default program. Otherwise the
            ' stored TextEditorPath is used.
            OpenFile(LastFileName, Nothing)
        Else
            OpenFile(LastFileName, CStr(CurrentUser.GetSetting("Options", "TextEditorPath", "")))
        End If
    End Sub

    ' Displays a chosen report in Windows default or preferred text editor
    Public Sub mnuViewReport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuViewReport.Click
        ' With no DefaultPath stored, the dialog starts in My Documents.
        Dim PathName As String = CStr(CurrentUser.GetSetting("Options", "DefaultPath", My.Computer.FileSystem.SpecialDirectories.MyDocuments))
        Dim dlgOpen As New OpenFileDialog
        With dlgOpen
            .Title = "Select Report to Open"
            .Filter = "Text Files|*.txt"
            .FilterIndex = 1
            .InitialDirectory = PathName
            If .ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' The Exit Sub skips the Dispose below, so the dialog is disposed here on cancel.
                dlgOpen.Dispose()
                Exit Sub
            Else
                If CurrentUser.GetSetting("Options", "UseDefaultTextEditor", True) Then
                    OpenFile(.FileName, Nothing)
                Else
                    OpenFile(.FileName, CStr(CurrentUser.GetSetting("Options", "TextEditorPath", "")))
                End If
            End If
            .Dispose()
        End With
    End Sub

    ' Displays the options window
    Public Sub mnuOptions_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tslblOptions.Click, mnuOptions.Click
        Dim frmOptions As New fclsOptions
        frmOptions.ShowDialog()
        ' ShowDialog returns only after the options form closes, so the background colour and user
        ' apps are re-read here to apply any changed settings.
        SetBackgroundColour(Color.FromArgb((CurrentUser.GetSetting("Options", "BackColour", -8355712))))
        LoadUserApps()
    End Sub

    ' Paste the contents of the clipboard into the currently selected control
    Public Sub mnuPaste_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPaste.Click, tsbPaste.Click

        If ActiveMdiChild Is Nothing Then Exit Sub
        If TypeOf ActiveMdiChild.ActiveControl Is TextBox Then
            Dim ClipText As System.Windows.Forms.IDataObject = Clipboard.GetDataObject()
            ' An empty clipboard, or contents with no text format, are ignored.
            If ClipText Is Nothing OrElse Not ClipText.GetDataPresent(DataFormats.Text) Then Exit Sub
            ' This mirrors copy and cut: with no selection the pasted text replaces the whole box,
            ' otherwise just the selection.
            If CType(ActiveMdiChild.ActiveControl, TextBox).SelectionLength = 0 Then
                ActiveMdiChild.ActiveControl.Text = CStr(ClipText.GetData(DataFormats.Text))
            Else
                CType(ActiveMdiChild.ActiveControl, TextBox).SelectedText = CStr(ClipText.GetData(DataFormats.Text))
            End If
        End If

    End Sub

    ' Loads the potential divider window
    Public Sub mnuPDivider_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPDivider.Click
        Dim frmPDivider As New fclsPDivider
        ShowChildAtFront(Me, frmPDivider, mnuPDivider)
    End Sub

    ' Loads the power window
    Public Sub mnuPower_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPower.Click
        Dim frmPower As New fclsPower
        ShowChildAtFront(Me, frmPower, mnuPower)
    End Sub

    ' Prints the report for the currently selected form
    Public Sub mnuPrintReport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPrintReport.Click, mnuPrintContext.Click, tsbPrintActive.Click
        If ActiveMdiChild IsNot Nothing Then CType(ActiveMdiChild, fclsChildBase).Print_Report(False)
    End Sub

    ' Loads the reactance calculator window
    Public Sub mnuReacCalc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuReacCalc.Click
        Dim frmReactance As New fclsReactance
        ShowChildAtFront(Me, frmReactance, mnuReacCalc)
    End Sub

    ' Launches the resistor monochrome and multicolour bands calculator window 
    Public Sub mnuResCalc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuResCalc.Click
        Dim frmResCalc As New fclsResCalc
        ShowChildAtFront(Me, frmResCalc, mnuResCalc)
    End Sub

    ' Loads the resistor series and parallel calculator window
    Public Sub mnuResSeriesParallel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuResSeriesParallel.Click
        Dim frmResSeriesParallel As New fclsResSeriesParallel
        ShowChildAtFront(Me, frmResSeriesParallel, mnuResSeriesParallel)
    End Sub

    ' Launches the RMS conversion window
    Public Sub mnuRMSConvert_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuRMSConvert.Click
        Dim frmRMSConvert As New fclsRMSConvert
        ShowChildAtFront(Me, frmRMSConvert, mnuRMSConvert)
    End Sub

    ' Launches the voltage regulator calculator window
    Private Sub mnuVRegCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVRegCalc.Click
        Dim frmVRegCalc As New fclsVRegCalc
        ShowChildAtFront(Me, frmVRegCalc, mnuVRegCalc)
    End Sub

    ' Launches the 555 calculator window
    Private Sub mnu555Calc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu555Calc.Click
        Dim frm555Calc As New fcls555Calc
        ShowChildAtFront(Me, frm555Calc, mnu555Calc)
    End Sub

    ' Launches the RC Filter calculator window
    Private Sub mnuRCFilterCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRCFilterCalc.Click
        Dim frmRCFilterCalc As New fclsRCFilterCalc
        ShowChildAtFront(Me, frmRCFilterCalc, mnuRCFilterCalc)
    End Sub

    ' Below is the sub for clicking on the Save As Menu Option
    ' It will save the data from the child form as a file to disk
    Public Sub mnuSaveReport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSaveReport.Click, mnuSaveContext.Click, tsbSaveActive.Click
        If ActiveMdiChild IsNot Nothing Then CType(ActiveMdiChild, fclsChildBase).Save_Report()
    End Sub

    ' Below is the sub for clicking on the Show Info Panels Menu Option
    ' It will show info panels in all child forms
    Public Sub mnuShowInfoPanels_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuShowInfoPanels.Click, tslblShowHideInfo.Click
        ' The new state is pushed to every open child and saved as ShowInfo, which Load reads to
        ' set the menu and label at next start.
        mnuShowInfoPanels.Checked = Not mnuShowInfoPanels.Checked
        If mnuShowInfoPanels.Checked Then
            tslblShowHideInfo.Text = "Hide Info"
            tslblShowHideInfo.ToolTipText = "Double-click to hide info panels in calculators"
            For Each ChildForm As Form In Me.MdiChildren
                ' Every open child is cast to fclsChildBase, so all children must inherit it.
                CType(ChildForm, fclsChildBase).Show_InfoPanel()
            Next ChildForm
        Else
            tslblShowHideInfo.Text = "Show Info"
            tslblShowHideInfo.ToolTipText = "Double-click to show info panels in calculators"
            For Each ChildForm As Form In Me.MdiChildren
                CType(ChildForm, fclsChildBase).Hide_InfoPanel()
            Next ChildForm
        End If
        CurrentUser.SaveSetting("Options", "ShowInfo", mnuShowInfoPanels.Checked)
    End Sub		
		
	' Arranges the MDI Windows form's open children in a horizontial tile format
    Public Sub mnuTileHorizontal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTileHorizontal.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub
		
	' Arranges the MDI Windows form's open children in a vertical tile format
    Public Sub mnuTileVertical_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTileVertical.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    ' Toggles the Viewing of the status bar
    Public Sub mnuViewStatusBar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuViewStatusBar.Click
        ' The bar and its menu check are flipped separately, and they stay in step only because
        ' Load sets both together. Closed saves the bar's Visible state.
        stsMainStatusStrip.Visible = Not stsMainStatusStrip.Visible
        mnuViewStatusBar.Checked = Not mnuViewStatusBar.Checked
    End Sub
		
	' Toggles the viewing of the toolbar
    Public Sub mnuViewToolbar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuViewToolbar.Click
        tsMainToolStrip.Visible = Not tsMainToolStrip.Visible
        mnuViewToolbar.Checked = Not mnuViewToolbar.Checked
    End Sub

    ' Launches the author's website in the default browser
    Public Sub mnuVisit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tsbVisitJalrodex.Click, mnuVisit.Click
        OpenURL("http://www.circuithelper.example")
    End Sub

    ' Launches the Wheatstone bridge calculator window
    Public Sub mnuWheatstone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuWheatstone.Click
        Dim frmWheatstone As New fclsWheatstone
        ShowChildAtFront(Me, frmWheatstone, mnuWheatstone)
    End Sub

    ' Looks for updates to the application on the web site and if found offers to download and install it
    Public Sub Do_Update(ByVal Silent As Boolean)

        ' Search for updates to Assistant and download and install them
        Dim Update As New fclsUpdater
        Update.Silent = Silent
        ' ShowDialog blocks until the updater closes, and only then is UpdateReady read.
        ' Me.Close() then runs Closing, which skips the exit prompt because UpdateReady is set,
        ' and Closed, which saves settings before starting the update process.
        Update.ShowDialog(Me)

        ' Close the app if an update was downloaded successfully - dialog already asked and confirmation
        If UpdateReady Then Me.Close()

    End Sub

    ' Shows the printer setup options
    Private Sub mnuPrintSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintSetup.Click, tslblPrintSetup.Click, mnuPrintSetupContext.Click
        SetPrintOptions()
    End Sub

    ' Set preffered value series for resistors
    Private Sub mnuResE12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuResE12.Click
        ' These items act as one choice. Each handler clears the others, saves the choice,
        ' refreshes the menus and then shows the change warning.
        mnuResE12.Checked = True
        mnuResE24.Checked = False
        mnuResE48.Checked = False
        mnuResE96.Checked = False
        mnuResE192.Checked = False
        SelectedResSeries = PrefSeries.E12
        ' Load casts this stored integer back to PrefSeries and compares it with the enum members,
        ' so each literal saved by these handlers must equal its enum value.
        CurrentUser.SaveSetting("Options", "PrefResSeries", 0)
        ShowPrefSeries()
        ShowSeriesChangeWarning()
    End Sub
    Private Sub mnuResE24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuResE24.Click
        mnuResE12.Checked = False
        mnuResE24.Checked = True
        mnuResE48.Checked = False
        mnuResE96.Checked = False
        mnuResE192.Checked = False
        SelectedResSeries = PrefSeries.E24
        CurrentUser.SaveSetting("Options", "PrefResSeries", 1)
        ShowPrefSeries()
        ShowSeriesChangeWarning()
    End Sub
    Private Sub mnuResE48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuResE48.Click
        mnuResE12.Checked = False
        mnuResE24.Checked = False
        mnuResE48.Checked = True
        mnuResE96.Checked = False
        mnuResE192.Checked = False
        SelectedResSeries = PrefSeries.E48
        CurrentUser.SaveSetting("Options", "PrefResSeries", 2)
        ShowPrefSeries()
        ShowSeriesChangeWarning()
    End Sub
    Private Sub mnuResE96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuResE96.Click
        mnuResE12.Checked = False
        mnuResE24.Checked = False
        mnuResE48.Checked = False
        mnuResE96.Checked = True
        mnuResE192.Checked = False
        SelectedResSeries = PrefSeries.E96
        CurrentUser.SaveSetting("Options", "PrefResSeries", 3)
        ShowPrefSeries()
        ShowSeriesChangeWarning()
    End Sub

End Class
