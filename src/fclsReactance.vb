' Calculates capacitive or inductive reactance from a frequency and a capacitance or inductance
' entered in chosen units, recalculating whenever a text box or unit list changes. The XC and XL
' option handlers clear the inputs and reload the unit list, and the initialising flag keeps every
' handler idle until InitializeComponent has finished. Save_Report and Print_Report each stop with
' a message when there is no result, then write their own header, the shared Save_Body lines and
' their own footer. Show_InfoPanel and Hide_InfoPanel resize the form so the info frame is shown
' or falls outside it.
Option Strict Off
Option Explicit On

Friend Class fclsReactance

	''' <summary>
	''' Starts True so handlers raised while InitializeComponent sets control values exit before
	''' calling Calculate on a half-built form.
	''' </summary>
	Private IsInitialised As Boolean = True

	Private Property IsInitialising() As Boolean
		Get
			Return IsInitialised
		End Get
		Set(ByVal Value As Boolean)
			IsInitialised = Value
		End Set
	End Property

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Cleared only after InitializeComponent; clearing it earlier would let designer-set
        ' values run Calculate.
        IsInitialising = False
    End Sub

    Private Sub cboCorL_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboCorL.SelectedIndexChanged
        If IsInitialising Then Exit Sub
        Calculate()
    End Sub

    Private Sub cboFreq_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboFreq.SelectedIndexChanged
        If IsInitialising Then Exit Sub
        Calculate()
    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdHelp_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdHelp.Click
        Load_Help()
    End Sub

    Public Overrides Sub Load_Help()
        System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm", HelpNavigator.Topic, "Reactance Calculator.htm")
    End Sub

    Private Sub cmdPrint_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdPrint.Click
        Print_Report()
    End Sub

    Private Sub cmdSave_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdSave.Click
        Save_Report()
    End Sub

    Private Sub frmReactance_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
        ' Runs the XC handler by hand so the form opens in capacitance mode with its unit list
        ' filled, provided optXC is checked.
        optXC_CheckedChanged(optXC, New System.EventArgs())
    End Sub

    Private Sub frmReactance_Closed(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Closed
        RemoveForm(Me, CType(MdiParent, fclsAssistant).mnuReacCalc)
    End Sub

    Private Sub optXC_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles optXC.CheckedChanged
        If IsInitialising Then Exit Sub

        ' CheckedChanged fires for the option losing its check as well, so only the newly checked
        ' one resets the form; Checked is read late-bound under Option Strict Off.
        If eventSender.Checked Then
            cboCorL.Items.Clear()
            ' Blanking the text boxes raises TextChanged, and Calculate then just clears the
            ' result.
            txtCorL.Text = ""
            txtFreq.Text = ""
            txtResult.Text = ""
            lblCorL.Text = "Enter C:"
            cboCorL.Items.Add("Farads")
            cboCorL.Items.Add("Millifarads")
            cboCorL.Items.Add("Microfarads")
            cboCorL.Items.Add("Nanofarads")
            cboCorL.Items.Add("Picofarads")
            ' Setting SelectedIndex raises SelectedIndexChanged, but Calculate exits early because
            ' the boxes are blank.
            cboCorL.SelectedIndex = 2
            cboFreq.SelectedIndex = 2
        End If
    End Sub

    Private Sub optXL_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles optXL.CheckedChanged
        If IsInitialising Then Exit Sub

        If eventSender.Checked Then
            cboCorL.Items.Clear()
            txtCorL.Text = ""
            txtFreq.Text = ""
            txtResult.Text = ""
            lblCorL.Text = "Enter L:"
            cboCorL.Items.Add("Henrys")
            cboCorL.Items.Add("Millihenrys")
            cboCorL.Items.Add("Microhenrys")
            ' Henry units keep the same order as the first three farad units, so index 2 means
            ' micro in both lists.
            cboCorL.SelectedIndex = 2
            cboFreq.SelectedIndex = 2
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order: blank, then non-numeric, then non-positive; the numeric check must come
    ''' before CDec, which cannot convert text that is not a number.
    ''' </summary>
    Private Sub Calculate()
        Dim Radian, Freq As Double
        Dim CorL As Decimal

        ' Clear result if any entry left blank
        If txtFreq.Text = "" Or txtCorL.Text = "" Then
            txtResult.Text = ""
            Exit Sub
        End If

        ' Error if value entered that is not numeric
        If Not CheckIfNumeric(txtFreq.Text) Or Not CheckIfNumeric(txtCorL.Text) Then
            txtResult.Text = "Invalid Entry"
            Exit Sub
        End If

        ' Error if entered value <= 0
        If CDec(txtFreq.Text) <= 0 Or CDec(txtCorL.Text) <= 0 Then
            txtResult.Text = "Invalid Entry"
            Exit Sub
        End If

        ' Approximates 2 pi.
        Radian = 6.28318
        Freq = Radian * CDbl(Units_Resistance(CDec(txtFreq.Text), CSByte(cboFreq.SelectedIndex)))
        ' The same scaling function serves inductance, as the henry list matches the farad list's
        ' order for its three entries.
        CorL = CDec(Freq * CDbl(Units_Capacitance(CDec(txtCorL.Text), CSByte(cboCorL.SelectedIndex))))

        ' For example, if f scales to 1000 and C to 0.000001, Freq is 6283.18, the product is
        ' 0.00628318 and XC becomes about 159.15.
        If optXC.Checked Then CorL = 1 / CorL
        txtResult.Text = Format_Resistance(CorL)
    End Sub

    Private Sub txtCorL_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles txtCorL.TextChanged
        If IsInitialising Then Exit Sub
        Calculate()
    End Sub

    Private Sub txtFreq_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles txtFreq.TextChanged
        If IsInitialising Then Exit Sub
        Calculate()
    End Sub

    Public Overrides Sub Save_Report()

        ' Check formula is calculated
        If txtResult.Text = "" Then
            Save_Message()
            Exit Sub
        End If

        ' Output header and input parameters
        If Not Save_Header(Text, Handle.ToInt32()) Then Exit Sub

        Save_Body()

        ' Output footer
        Save_Footer()

    End Sub

    ''' <summary>
    ''' Writes to file number 1, lining up the text at column 15; Print_Report reuses it, so printed
    ''' and saved bodies match.
    ''' </summary>
    Public Sub Save_Body()

        ' Formula and result
        If optXC.Checked Then
            PrintLine(1, "Formula:", TAB(15), "XC = 1 / (2 * pi * f * C)")
        Else
            PrintLine(1, "Formula:", TAB(15), "XL = 2 * pi * f * L")
        End If

        ' Symbols
        PrintLine(1)
        PrintLine(1, "Symbols:", TAB(15), "f = Frequency (Units: Hertz)")
        PrintLine(1, TAB(15), "C = Capacitance (Units: Farads)")
        PrintLine(1, TAB(15), "L = Inductance (Units: Henrys)")

        PrintLine(1)

        If optXC.Checked Then
            ' Data
            PrintLine(1, "Data:", TAB(15), "Calculate " & optXC.Text)
            PrintLine(1, TAB(15), "f = " & txtFreq.Text & " " & cboFreq.Text)
            PrintLine(1, TAB(15), "C = " & txtCorL.Text & " " & cboCorL.Text)

            PrintLine(1)

            ' Result
            PrintLine(1, "Result:", TAB(15), "XC = " & txtResult.Text)
        Else
            ' Data
            PrintLine(1, "Data:", TAB(15), "Calculate " & optXL.Text)
            PrintLine(1, TAB(15), "f = " & txtFreq.Text & " " & cboFreq.Text)
            PrintLine(1, TAB(15), "L = " & txtCorL.Text & " " & cboCorL.Text)

            PrintLine(1)

            ' Result
            PrintLine(1, "Result:", TAB(15), "XL = " & txtResult.Text)
        End If

    End Sub

    Public Overrides Sub Print_Report(Optional ByVal Preview As Boolean = False)

        ' Check formula is calculated
        If txtResult.Text = "" Then
            Print_Message()
            Exit Sub
        End If

        ' Print header and input parameters
        If Not Print_Header(Me.Text, Preview) Then Exit Sub

        Save_Body()

        ' Print the footer
        Print_Finalise(Preview)

    End Sub

    Public Overrides Sub Show_InfoPanel()
        ' Restores a minimized window first so the new width takes effect.
        If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal
        fraInfo.Visible = True
        ' 537 is wide enough to show the info frame beside the calculator.
        Me.Width = 537
    End Sub

    Public Overrides Sub Hide_InfoPanel()
        If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal
        ' 537 is the 521 client width plus a 16-pixel border, so 327 leaves a client width of 311.
        ' The frame at x = 311 falls just outside the window and is hidden.
        Me.Width = 327
        fraInfo.Visible = False
    End Sub
End Class
