' Converts a voltage between peak, peak-to-peak and RMS, recalculating whenever the input text or
' either unit list changes. Every change routes through cboConvertTo_SelectedIndexChanged, which
' normalises the input to peak and then scales it to the target unit. The IsInitialising flag
' keeps those handlers idle until the designer setup in New has finished. Printing and saving both
' check the result first and then share Save_Body between their header and closing calls.
Option Explicit On

Friend Class fclsRMSConvert
    Inherits Electronics_Assistant.fclsChildBase

    ' ******************************************************************************
    ' * CLASS DESCRIPTION: Calculator to convert voltages to/from pk-pk, peak, RMS *
    ' ******************************************************************************
    Private IsInitialised As Boolean = True

    Private Property IsInitialising() As Boolean
        Get
            Return IsInitialised
        End Get
        Set(ByVal Value As Boolean)
            IsInitialised = Value
        End Set
    End Property

    Private Sub cboConvertFrom_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboConvertFrom.SelectedIndexChanged
        If IsInitialising Then Exit Sub
        ' Reuses the To-list handler, which re-reads both lists, so a change of either unit gives
        ' the same recalculation.
        Call cboConvertTo_SelectedIndexChanged(cboConvertTo, New System.EventArgs())
    End Sub

    Private Sub cboConvertTo_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboConvertTo.SelectedIndexChanged
        If IsInitialising Then Exit Sub

        Dim Value As Decimal

        'Check if empty/invalid entry
        If txtConvertFrom.Text = "" Then
            txtConvertTo.Text = ""
            Exit Sub
        End If

        If Not (Assistant.CheckIfNumeric(txtConvertFrom.Text)) Then
            ' This text fails the numeric check in Print_Report and Save_Report, so an invalid
            ' result can't be reported.
            txtConvertTo.Text = "Invalid Entry!"
            Exit Sub
        End If

        'Convert from whatever it is to peak
        Select Case cboConvertFrom.SelectedIndex
            Case 0 : Value = CDec(txtConvertFrom.Text) 'peak
            Case 1 : Value = CDec(txtConvertFrom.Text) / 2 'pk-pk
            Case 2 : Value = CDec(txtConvertFrom.Text) * 1.414 'RMS
        End Select

        'Convert from peak to whatever it is
        Select Case cboConvertTo.SelectedIndex
            Case 0 : txtConvertTo.Text = Math.Round(Value, 3) 'peak
            Case 1 : txtConvertTo.Text = Math.Round(Value * 2, 3) 'pk-pk
            Case 2 : txtConvertTo.Text = Math.Round(Value / 1.414, 3) 'RMS
        End Select

    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click
        Call Load_Help()
    End Sub

    Private Sub cmdPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Click
        Call Print_Report()
    End Sub

    Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click
        Call Save_Report()
    End Sub

    Private Sub frmRMSConvert_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Use info panel?
        If CurrentUser.GetSetting("Options", "ShowInfoPanels", True) = False Then
            Call Hide_InfoPanel()
        End If

        ' Setting these indexes raises the change handlers, which run because the flag is already
        ' False; with empty input they only blank the result.
        cboConvertFrom.SelectedIndex = 0 'peak
        cboConvertTo.SelectedIndex = 2 'rms
    End Sub

    Private Sub frmRMSConvert_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        ' Requires the MDI parent to be fclsAssistant; the cast fails for any other parent.
        RemoveForm(Me, CType(MdiParent, Electronics_Assistant.fclsAssistant).mnuRMSConvert)
    End Sub

    Private Sub txtConvertFrom_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtConvertFrom.TextChanged
        If IsInitialising Then Exit Sub
        Call cboConvertTo_SelectedIndexChanged(cboConvertTo, New System.EventArgs())
    End Sub

    Public Overrides Sub Print_Report(Optional ByVal Preview As Boolean = False)

        'Check if valid
        If Not (Assistant.CheckIfNumeric(txtConvertTo.Text)) Or txtConvertTo.Text = "" Then
            Call Assistant.Print_Message()
            Exit Sub
        End If

        ' Body and finalise run only when the header succeeds.
        If Not (Print_Header(Text, Preview)) Then Exit Sub
        Call Save_Body()
        Call Print_Finalise(Preview)

    End Sub

    Public Overrides Sub Save_Report()

        'Check if valid
        If Not (CheckIfNumeric(txtConvertTo.Text)) Or txtConvertTo.Text = "" Then
            Call Save_Message()
            Exit Sub
        End If

        'Get the file name/number
        If Not (Save_Header(Text, Handle.ToInt32)) Then Exit Sub
        Call Save_Body()
        Call Save_Footer()

    End Sub

    Public Sub Save_Body()
        ' Writes to file number 1 and assumes that number is open when this runs.
        PrintLine(1, "Data:", TAB(15), "Convert " & txtConvertFrom.Text & " " & cboConvertFrom.Text & " to " & cboConvertTo.Text)
        PrintLine(1)
        PrintLine(1, "Result:", TAB(15), txtConvertFrom.Text & " " & cboConvertFrom.Text & " = " & txtConvertTo.Text & " " & cboConvertTo.Text)
    End Sub

    Public Overrides Sub Load_Help()
        Call Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm", HelpNavigator.Topic, "Peak - RMS Converter.htm")
    End Sub

    Public Overrides Sub Show_InfoPanel()
        ' The form is restored from minimised so that the height and button positions below take
        ' effect.
        If WindowState = FormWindowState.Minimized Then
            WindowState = FormWindowState.Normal
        End If

        ' A height of 358 leaves room for fraInfo, with the buttons moved below it to 290.
        Height = 358
        cmdSave.Top = 290
        cmdPrint.Top = 290
        cmdClose.Top = 290
        cmdHelp.Top = 290
        fraInfo.Visible = True
    End Sub

    Public Overrides Sub Hide_InfoPanel()
        If WindowState = FormWindowState.Minimized Then
            WindowState = FormWindowState.Normal
        End If

        fraInfo.Visible = False
        cmdSave.Top = 105
        cmdPrint.Top = 105
        cmdClose.Top = 105
        cmdHelp.Top = 105
        ' The buttons move up to 105 before the form shrinks to 173, so they stay inside the
        ' smaller form.
        Height = 173
    End Sub

    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        IsInitialising = False
    End Sub

End Class
