' Handles the main form's menu and toolbar actions for preferred component series, external
' programs and web pages. Choosing a resistor or capacitor series updates the checked menu item,
' the SelectedResSeries or SelectedCapSeries field and the stored user setting. ShowPrefSeries
' then redraws the status label, and ShowSeriesChangeWarning may warn that earlier results are
' stale. The calculator and up to three user-configured programs are tracked through static
' Process references, so a second click brings the running copy forward instead of starting
' another. LoadUserApps builds the user program entries from settings, and the remaining handlers
' forward to the active child's report or to OpenURL.
Option Explicit On
Option Infer Off

Imports System.IO
Imports System.Net.WebRequestMethods
Imports Microsoft.Win32
Imports System.Data.SqlTypes

Partial Friend Class fclsAssistant
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Renderer that drops the toolstrip border. Every ToolStrip passed in satisfies the type test,
    ''' so the base border drawing runs only when e.ToolStrip is Nothing.
    ''' </summary>
    Public Class ToolStripRenderer
        Inherits ToolStripSystemRenderer
        Protected Overrides Sub OnRenderToolStripBorder(e As ToolStripRenderEventArgs)
            If Not TypeOf e.ToolStrip Is ToolStrip Then
                MyBase.OnRenderToolStripBorder(e)
            End If
        End Sub
    End Class

    'Preferred Series selection handlers
    Private Sub E192ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles mnuResE192.Click
        ' The resistor series items behave as one radio group. The E12 to E96 items are unchecked
        ' by hand before E192 is checked, so only one stays ticked.
        mnuResE12.Checked = False
        mnuResE24.Checked = False
        mnuResE48.Checked = False
        mnuResE96.Checked = False
        mnuResE192.Checked = True
        ' The field must be set before ShowPrefSeries, because that method reads it to build the
        ' label. The setting write stores the choice under Options/PrefResSeries for later
        ' sessions.
        SelectedResSeries = PrefSeries.E192
        CurrentUser.SaveSetting("Options", "PrefResSeries", PrefSeries.E192)
        ShowPrefSeries()
        ShowSeriesChangeWarning()
    End Sub
    Private Sub mnuCapE6_Click(sender As System.Object, e As System.EventArgs) Handles mnuCapE6.Click
        ' The capacitor handlers follow the same pattern over their three items. Each sets
        ' SelectedCapSeries and stores it under Options/PrefCapSeries before refreshing the label.
        mnuCapE6.Checked = True
        mnuCapE12.Checked = False
        mnuCapE24.Checked = False
        SelectedCapSeries = PrefSeries.E6
        CurrentUser.SaveSetting("Options", "PrefCapSeries", PrefSeries.E6)
        ShowPrefSeries()
        ShowSeriesChangeWarning()
    End Sub
    Private Sub mnuCapE12_Click(sender As System.Object, e As System.EventArgs) Handles mnuCapE12.Click
        mnuCapE6.Checked = False
        mnuCapE12.Checked = True
        mnuCapE24.Checked = False
        SelectedCapSeries = PrefSeries.E12
        CurrentUser.SaveSetting("Options", "PrefCapSeries", PrefSeries.E12)
        ShowPrefSeries()
        ShowSeriesChangeWarning()
    End Sub
    Private Sub mnuCapE24_Click(sender As System.Object, e As System.EventArgs) Handles mnuCapE24.Click
        mnuCapE6.Checked = False
        mnuCapE12.Checked = False
        mnuCapE24.Checked = True
        SelectedCapSeries = PrefSeries.E24
        CurrentUser.SaveSetting("Options", "PrefCapSeries", PrefSeries.E24)
        ShowPrefSeries()
        ShowSeriesChangeWarning()
    End Sub

    Private Sub ShowPrefSeries()
        Dim ResSeriesStr, CapSeriesStr As String

        ' Only the four listed values get their own text. Any other resistor value, E192 included,
        ' falls to Case Else and shows as E192.
        Select Case SelectedResSeries
            Case PrefSeries.E12 : ResSeriesStr = "E12 (10%)"
            Case PrefSeries.E24 : ResSeriesStr = "E24 (5%)"
            Case PrefSeries.E48 : ResSeriesStr = "E48 (2%)"
            Case PrefSeries.E96 : ResSeriesStr = "E96 (1%)"
            Case Else : ResSeriesStr = "E192 (<1%)"
        End Select

        ' Likewise, any capacitor value other than E6 or E12 is shown as E24.
        Select Case SelectedCapSeries
            Case PrefSeries.E6 : CapSeriesStr = "E6 (20%)"
            Case PrefSeries.E12 : CapSeriesStr = "E12 (10%)"
            Case Else : CapSeriesStr = "E24 (5%)"
        End Select


        ' For example, SelectedResSeries = E96 and SelectedCapSeries = E6 give "R: E96 (1%)  C: E6
        ' (20%)".
        tslblPrefSeries.Text = "R: " & ResSeriesStr & "  C: " & CapSeriesStr
        tslblPrefSeries.Visible = True

    End Sub

    Private Sub ShowSeriesChangeWarning()
        ' The default of True means the warning appears until the user's
        ' Options/SeriesChangeWarning setting is turned off.
        If CurrentUser.GetSetting("Options", "SeriesChangeWarning", True) Then
            MsgBox("Completed calculations will not be updated automatically. Re-calculate the results to update the preferred values to the newly selected series.", MsgBoxStyle.Exclamation, "Preferred Series Changed")
        End If
    End Sub

    Private Sub tsbCalculator_Click(sender As System.Object, e As System.EventArgs) Handles tsbCalculator.Click, mnuLaunchCalculator.Click
        ' Static keeps the process handle across clicks. This lets later clicks activate the
        ' running calculator instead of launching a new one.
        Static ThisProc As Process = Nothing
        If ThisProc IsNot Nothing Then
            Try
                If ThisProc.HasExited Then ThisProc = Nothing Else AppActivate(ThisProc.Id)
            Catch ex As Exception
                ' A process that has exited, or that AppActivate can't reach, is cleared, which lets
                ' the next block start a fresh copy.
                ThisProc = Nothing
            End Try
        End If
        If ThisProc Is Nothing Then
            Try
                ' Without an Options/CalcPath setting, calc.exe in the system directory is used.
                ' If Process.Start returns Nothing because no new process was started, ThisProc
                ' stays Nothing and the next click tries again.
                ThisProc = Process.Start(AllUsers.GetSetting("Options", "CalcPath", Environment.SystemDirectory.ToString & "\calc.exe"))
            Catch ex As Exception
                MsgBox("Unable to open Calculator. Check the path is set correctly in the options dialog.", MsgBoxStyle.Exclamation, "Calculator not found")
            End Try
        End If
    End Sub

    Public Sub SetBackgroundColour(BgColour As Color)
        Dim objMDIClient As MdiClient = Nothing
        ' The MDI background is painted by the form's MdiClient control, not the form itself, so
        ' the first MdiClient found is recoloured and the search stops.
        For Each objControl As Control In Me.Controls()
            objMDIClient = TryCast(objControl, MdiClient)
            If objMDIClient IsNot Nothing Then
                objMDIClient.BackColor = BgColour
                Return
            End If
        Next

    End Sub

    Private Sub LoadUserApps()
        Dim Path As String
        Dim TempIcon As Bitmap

        ' Each of the three slots is driven by its own AppNEnabled, AppNPath and AppNName
        ' settings. A disabled slot hides both its menu item and toolbar button.
        If CurrentUser.GetSetting("UserApps", "App1Enabled", False) Then
            Path = CurrentUser.GetSetting("UserApps", "App1Path", "")
            ' One icon from SetIcon is shared by the menu item and the toolbar button.
            TempIcon = SetIcon(Path)
            With mnuUserApp1
                .Text = "Launch " & CurrentUser.GetSetting("UserApps", "App1Name", "User Application 1")
                .Image = TempIcon
                .Visible = True
            End With
            With tsbUserApp1
                ' The button text is copied from the menu item, so the menu text must be set first
                ' for both to match.
                .Text = mnuUserApp1.Text
                .Image = TempIcon
                .Visible = True
            End With
        Else
            mnuUserApp1.Visible = False
            tsbUserApp1.Visible = False
        End If

        If CurrentUser.GetSetting("UserApps", "App2Enabled", False) Then
            Path = CurrentUser.GetSetting("UserApps", "App2Path", "")
            TempIcon = SetIcon(Path)
            With mnuUserApp2
                .Text = "Launch " & CurrentUser.GetSetting("UserApps", "App2Name", "User Application 2")
                .Image = TempIcon
                .Visible = True
            End With
            With tsbUserApp2
                .Text = mnuUserApp2.Text
                .Image = TempIcon
                .Visible = True
            End With
        Else
            mnuUserApp2.Visible = False
            tsbUserApp2.Visible = False
        End If

        If CurrentUser.GetSetting("UserApps", "App3Enabled", False) Then
            Path = CurrentUser.GetSetting("UserApps", "App3Path", "")
            TempIcon = SetIcon(Path)
            With mnuUserApp3
                .Text = "Launch " & CurrentUser.GetSetting("UserApps", "App3Name", "User Application 3")
                .Image = TempIcon
                .Visible = True
            End With
            With tsbUserApp3
                .Text = mnuUserApp3.Text
                .Image = TempIcon
                .Visible = True
            End With
        Else
            mnuUserApp3.Visible = False
            tsbUserApp3.Visible = False
        End If
    End Sub

    Public Sub RunUserApp(AppNo As Short)
        ' Bounds 0 to 2 give one slot per program. AppNo must be 1 to 3 and is shifted to a
        ' zero-based index, so AppNo 2 uses ThisProc(1) and the App2Path setting.
        Static ThisProc(2) As Process

        'try to activate the app if already running
        If ThisProc(AppNo - 1) IsNot Nothing Then
            Try
                If ThisProc(AppNo - 1).HasExited Then ThisProc(AppNo - 1) = Nothing Else AppActivate(ThisProc(AppNo - 1).Id)
            Catch ex As Exception
                ' An exited or unreachable process is cleared so the next block starts a new copy.
                ThisProc(AppNo - 1) = Nothing
            End Try
        End If

        'Start app if not already running
        If ThisProc(AppNo - 1) Is Nothing Then
            Try
                ' An unset path defaults to an empty string, which makes Process.Start throw. The
                ' failure then lands in the message below.
                ThisProc(AppNo - 1) = Process.Start(CurrentUser.GetSetting("UserApps", "App" & AppNo & "Path", ""))
            Catch ex As Exception
                ' The configured name is read again here only to label the failure message, with
                ' "User Application N" when none is set.
                Dim AppName As String = CurrentUser.GetSetting("UserApps", "App" & AppNo & "Name", "User Application " & AppNo)
                MsgBox("Unable to open application " & AppName & " . Please check the path is set correctly in the options dialog", MsgBoxStyle.Exclamation, "Application not found")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The menu item and toolbar button for a slot share one handler, so both reach the same
    ''' tracked process.
    ''' </summary>
    Private Sub tsbUserApp1_Click(sender As System.Object, e As System.EventArgs) Handles mnuUserApp1.Click, tsbUserApp1.Click
        RunUserApp(1)
    End Sub

    Private Sub tsbUserApp2_Click(sender As System.Object, e As System.EventArgs) Handles mnuUserApp2.Click, tsbUserApp2.Click
        RunUserApp(2)
    End Sub

    Private Sub tsbUserApp3_Click(sender As System.Object, e As System.EventArgs) Handles mnuUserApp3.Click, tsbUserApp3.Click
        RunUserApp(3)
    End Sub

    Private Sub mnuPreviewReport_Click(sender As System.Object, e As System.EventArgs) Handles mnuPreviewReport.Click, mnuPreviewContext.Click
        If ActiveMdiChild IsNot Nothing Then
            ' The cast assumes every MDI child derives from fclsChildBase. A child of another type
            ' would raise InvalidCastException here.
            CType(ActiveMdiChild, fclsChildBase).Print_Report(True)
        End If
    End Sub

    'Help menu handlers
    Private Sub mnuDonate_Click(sender As System.Object, e As System.EventArgs) Handles mnuDonate.Click
        ' Each help item opens a fixed web page through OpenURL, with a query value added to every
        ' address.
        OpenURL("http://www.partsguide.example/donate.php?src=ea")
    End Sub

    Private Sub mnuPinoutData_Click(sender As System.Object, e As System.EventArgs) Handles mnuPinoutData.Click
        OpenURL("http://www.partsguide.example/pin-out/?src=ea")
    End Sub

    Private Sub mnuTechnicalData_Click(sender As System.Object, e As System.EventArgs) Handles mnuTechnicalData.Click
        OpenURL("http://www.partsguide.example/data/?src=ea")
    End Sub

    Private Sub mnuWebLinks_Click(sender As System.Object, e As System.EventArgs) Handles mnuWebLinks.Click
        OpenURL("http://www.partsguide.example/links/?src=ea")
    End Sub

    ''' <summary>
    ''' The support forum is reachable from both the menu and the toolbar through this one handler.
    ''' </summary>
    Private Sub mnuSupportForum_Click(sender As System.Object, e As System.EventArgs) Handles mnuSupportForum.Click, tsbSupportForum.Click
        OpenURL("http://www.partsguide.example/assist/forum/support/?src=ea")
    End Sub

    Private Sub mnuForum_Click(sender As System.Object, e As System.EventArgs) Handles mnuForum.Click
        OpenURL("http://www.partsguide.example/assist/forum/?src=ea")
    End Sub

End Class
