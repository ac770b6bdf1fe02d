Option Strict Off
Option Explicit On
Friend Class fclsOhmsLaw
	Inherits Electronics_Assistant.fclsChildBase

    ''' <summary>
    ''' Wraps the field below; it reads True until the constructor finishes, so handlers raised
    ''' while InitializeComponent sets control properties return early.
    ''' </summary>
    Private Property IsInitialising() As Boolean
        Get
            Return IsInitialised
        End Get
        Set(ByVal Value As Boolean)
            IsInitialised = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts True because field initialisers run before the constructor body, which covers the
    ''' whole InitializeComponent call.
    ''' </summary>
    Private IsInitialised As Boolean = True
    'Ohms Law Calculator Form for Electronics Assistant
    'Initial Development: 02/10/2004

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' From here on, handlers act; the Load event then builds the first layout.
        IsInitialised = False
    End Sub

    ''' <summary>
    ''' This also fires while an option handler clears and refills the combos; Calculate then finds
    ''' empty text boxes and only blanks the results.
    ''' </summary>
    Private Sub cboValue1_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboValue1.SelectedIndexChanged
        If IsInitialising Then Exit Sub
        Calculate()
    End Sub

    Private Sub cboValue2_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboValue2.SelectedIndexChanged
        If IsInitialising Then Exit Sub
        Calculate()
    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    Private Sub cmdHelp_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdHelp.Click
        Load_Help()
    End Sub

    Private Sub cmdPrint_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdPrint.Click
        Print_Report()
    End Sub

    Private Sub cmdSave_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdSave.Click
        Save_Report()
    End Sub

    Private Sub frmOhmsLaw_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
        ' Calls the V handler directly with optV as sender; it fills the combos only if optV is
        ' already checked, so the V layout appears at start only in that case.
        optV_CheckedChanged(optV, New System.EventArgs())
    End Sub

    Private Sub frmOhmsLaw_Closed(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Closed
        ' Requires MdiParent to be an fclsAssistant, since its mnuOhmsLaw item is passed to
        ' RemoveForm.
        Call RemoveForm(Me, CType(MdiParent, fclsAssistant).mnuOhmsLaw)
    End Sub

    Private Sub optI_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles optI.CheckedChanged
        If IsInitialising Then Exit Sub
        ' CheckedChanged fires for both the button losing and the button gaining the check;
        ' testing Checked makes only the new choice rebuild. The late-bound Checked call relies on
        ' Option Strict Off.
        If eventSender.Checked Then

            ' Emptying the combos first stops their item lists from growing on every switch.
            Clear_Text()

            txtPreferred.Visible = False
            lblPreferred.Visible = False

            lblFormula.Text = "Formula: I = V / R"
            lblEnterVal1.Text = "Enter V:"
            lblEnterVal2.Text = "Enter R:"

            cboValue1.Items.Add("Volts")
            cboValue1.Items.Add("Millivolts")
            cboValue1.Items.Add("Microvolts")
            cboValue1.SelectedIndex = 0 'Volts

            cboValue2.Items.Add("Megohms")
            cboValue2.Items.Add("Kilohms")
            cboValue2.Items.Add("Ohms")
            cboValue2.Items.Add("Milliohms")
            ' Index 2 is "Ohms" in this four-item list, so resistance defaults to plain ohms.
            cboValue2.SelectedIndex = 2 'Ohms

        End If
    End Sub

    Private Sub optR_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles optR.CheckedChanged
        If IsInitialising Then Exit Sub
        If eventSender.Checked Then

            Clear_Text()

            ' The preferred-value box is shown only in R mode and starts empty.
            txtPreferred.Text = ""
            txtPreferred.Visible = True
            lblPreferred.Visible = True

            lblFormula.Text = "Formula: R = V / I"
            lblEnterVal1.Text = "Enter V:"
            lblEnterVal2.Text = "Enter I:"

            cboValue1.Items.Add("Volts")
            cboValue1.Items.Add("Millivolts")
            cboValue1.Items.Add("Microvolts")
            cboValue1.SelectedIndex = 0 'Volts

            cboValue2.Items.Add("Amps")
            cboValue2.Items.Add("Milliamps")
            cboValue2.Items.Add("Microamps")
            ' Both R-mode lists run base unit, milli, micro, so the same conversion helper can
            ' serve both inputs.
            cboValue2.SelectedIndex = 0 'Amps

        End If
    End Sub

    Private Sub optV_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles optV.CheckedChanged
        If IsInitialising Then Exit Sub
        If eventSender.Checked Then

            Clear_Text()

            txtPreferred.Visible = False
            lblPreferred.Visible = False

            lblFormula.Text = "Formula: V = I * R"
            lblEnterVal1.Text = "Enter I:"
            lblEnterVal2.Text = "Enter R:"

            cboValue1.Items.Add("Amps")
            cboValue1.Items.Add("Milliamps")
            cboValue1.Items.Add("Microamps")
            cboValue1.SelectedIndex = 0 'Amps

            cboValue2.Items.Add("Megohms")
            cboValue2.Items.Add("Kilohms")
            cboValue2.Items.Add("Ohms")
            cboValue2.Items.Add("Milliohms")
            cboValue2.SelectedIndex = 2 'Ohms

        End If
    End Sub

    ''' <summary>
    ''' Clearing the text boxes raises TextChanged, and Calculate then blanks the result fields.
    ''' Clearing the items also drops each combo's selection.
    ''' </summary>
    Private Sub Clear_Text()
        txtValue1.Text = ""
        txtValue2.Text = ""
        txtResult.Text = ""
        cboValue1.Items.Clear()
        cboValue2.Items.Clear()
    End Sub

    Private Sub txtValue1_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles txtValue1.TextChanged
        If IsInitialising Then Exit Sub
        Calculate()
    End Sub

    Private Sub txtValue2_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles txtValue2.TextChanged
        If IsInitialising Then Exit Sub
        Calculate()
    End Sub

    Private Sub Calculate()
        Dim Calc As Decimal
        ' Empty input is not an error; it just blanks the outputs. Or evaluates both sides, which
        ' is harmless for these comparisons.
        If txtValue1.Text = "" Or txtValue2.Text = "" Then
            txtResult.Text = ""
            txtPreferred.Text = ""
        ElseIf Not CheckIfNumeric(txtValue1.Text) Or Not CheckIfNumeric(txtValue2.Text) Then
            txtResult.Text = "Invalid Entry"
            txtPreferred.Text = ""
        ElseIf CDec(txtValue1.Text) <= 0 Or CDec(txtValue2.Text) <= 0 Then
            txtResult.Text = "Invalid Entry" 'Don't allow negative resistances!!
            txtPreferred.Text = ""
        Else
            ' The selected index, not the unit text, is passed to the helpers, so the order of
            ' items added in the option handlers must match what the helpers expect; for example,
            ' choosing "Milliamps" passes 1.
            If optV.Checked Then 'calculate V
                'V = I * R
                Calc = (Units_CurrentVoltage(CDec(txtValue1.Text), cboValue1.SelectedIndex) * Units_Resistance(CDec(txtValue2.Text), cboValue2.SelectedIndex))
                txtResult.Text = Format_Volts(Calc)
            ElseIf optI.Checked Then  'calculate I
                'I = V / R
                Calc = (Units_CurrentVoltage(CDec(txtValue1.Text), cboValue1.SelectedIndex) / Units_Resistance(CDec(txtValue2.Text), cboValue2.SelectedIndex))
                txtResult.Text = Format_Current(Calc)
            Else 'calculate R
                'R = V / I
                Calc = (Units_CurrentVoltage(CDec(txtValue1.Text), cboValue1.SelectedIndex) / Units_CurrentVoltage(CDec(txtValue2.Text), cboValue2.SelectedIndex))
                txtResult.Text = Format_Resistance(Calc)
                ' This is only set here (the error branches clear it), and the box is hidden for V and I.
                txtPreferred.Text = Format_Resistance(GetResPrefVal(Calc))
            End If
        End If
    End Sub

    ''' <summary>
    ''' An empty result means nothing has been calculated, so a message is shown instead of a
    ''' report.
    ''' </summary>
    Public Overrides Sub Save_Report()
        If txtResult.Text = "" Then
            Save_Message()
            Exit Sub
        ElseIf Not Save_Header(Text, Handle.ToInt32) = True Then
            Exit Sub
        End If
        'Add Result and finalise Report
        Save_Body()
        Save_Footer()
    End Sub

    ''' <summary>
    ''' Writes to file number 1, so it depends on the header call leaving that file open. Both the
    ''' save and print paths call it, so each header must set up file 1.
    ''' </summary>
    Public Sub Save_Body()
        If optV.Checked Then
            PrintLine(1, "Formula:", TAB(15), "V = I * R")
        ElseIf optI.Checked Then
            PrintLine(1, "Formula:", TAB(15), "I = V / R")
        Else
            PrintLine(1, "Formula:", TAB(15), "R = V / I")
        End If
        PrintLine(1)
        PrintLine(1, "Symbols:", TAB(15), "V = Voltage (Units: Volts)")
        PrintLine(1, TAB(15), "I = Current (Units: Amps)")
        PrintLine(1, TAB(15), "R = Resistance (Units: Ohms)")
        PrintLine(1)
        If optV.Checked Then
            PrintLine(1, "Data:", TAB(15), "Calculate " & optV.Text)
            PrintLine(1, TAB(15), "I = " & txtValue1.Text & " " & cboValue1.Text)
            PrintLine(1, TAB(15), "R = " & txtValue2.Text & " " & cboValue2.Text)
            PrintLine(1)
            PrintLine(1, "Result:", TAB(15), "V = " & txtResult.Text)
        ElseIf optI.Checked Then
            PrintLine(1, "Data:", TAB(15), "Calculate " & optI.Text)
            PrintLine(1, TAB(15), "V = " & txtValue1.Text & " " & cboValue1.Text)
            PrintLine(1, TAB(15), "R = " & txtValue2.Text & " " & cboValue2.Text)
            PrintLine(1)
            PrintLine(1, "Result:", TAB(15), "I = " & txtResult.Text)
        Else
            PrintLine(1, "Data:", TAB(15), "Calculate " & optR.Text)
            PrintLine(1, TAB(15), "V = " & txtValue1.Text & " " & cboValue1.Text)
            PrintLine(1, TAB(15), "I = " & txtValue2.Text & " " & cboValue2.Text)
            PrintLine(1)
            PrintLine(1, "Result:", TAB(15), "R = " & txtResult.Text)
            ' Only R mode has a preferred value; GetResSeries is appended straight after it with
            ' no separator.
            PrintLine(1, TAB(15), "R Preferred = " & txtPreferred.Text & GetResSeries())
        End If
    End Sub

    ''' <summary>
    ''' Uses the same body as saving, then hands the preview flag to Print_Finalise.
    ''' </summary>
    Public Overrides Sub Print_Report(Optional ByVal Preview As Boolean = False)
        If txtResult.Text = "" Then
            Print_Message()
            Exit Sub
        ElseIf Not Print_Header(Text, Preview) Then
            Exit Sub
        End If
        'Add Result and finalise Report
        Save_Body()
        Print_Finalise(Preview)
    End Sub

    Public Overrides Sub Load_Help()
        ' The help file is found relative to the application's startup folder.
        Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm",
        HelpNavigator.Topic, "Ohms Law Calculator.htm")
    End Sub

    Public Overrides Sub Show_InfoPanel()
        ' Restores a minimised window first so the width change applies to a normal window.
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
        End If
        fraInfo.Visible = True
        ' 489 is wide enough to show the info frame; Hide_InfoPanel narrows the form back to 329.
        Me.Width = 489
    End Sub

    Public Overrides Sub Hide_InfoPanel()
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
        End If
        Me.Width = 329
        fraInfo.Visible = False
    End Sub
End Class
