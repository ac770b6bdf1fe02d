''' <summary>
''' Power calculator form that solves one of five formulas (P = V * I, V = P / I, I = P / V, I^2 * R
''' and V^2 / R) from two entered values and their chosen units. The option buttons pick the formula
''' and refill both unit lists. Every text or unit change then runs Calculate, which checks the
''' input, converts each value through the unit helpers and writes a formatted result. The
''' IsInitialised flag keeps all these handlers idle until the constructor finishes. Print and save
''' both use Save_Body, which writes the formula, symbols, inputs and result once a header step has
''' succeeded.
''' </summary>
Friend Class fclsPower

    ''' <summary>
    ''' Starts True so that events raised while InitializeComponent sets up the controls are
    ''' ignored; the constructor clears it afterwards.
    ''' </summary>
    Private IsInitialised As Boolean = True

    ''' <summary>
    ''' The event handlers below use this as their guard; despite its different name it reads and
    ''' writes the same field.
    ''' </summary>
    Private Property IsInitialising() As Boolean
        Get
            Return IsInitialised
        End Get
        Set(value As Boolean)
            IsInitialised = value
        End Set
    End Property

	Public Sub New()
		MyBase.New()
		
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		' Cleared only after InitializeComponent, so from here on option, text and unit changes
		' reach Calculate.
		IsInitialising = False
	End Sub

    Private Sub cboValue1_TextChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboValue1.TextChanged
        If IsInitialising Then Exit Sub
        Calculate()
    End Sub

	''' <summary>
	''' Routes a list selection to the TextChanged handler, so both ways of changing a unit end in
	''' the same Calculate call.
	''' </summary>
	Private Sub cboValue1_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboValue1.SelectedIndexChanged
		If IsInitialising Then Exit Sub
		cboValue1_TextChanged(cboValue1, New System.EventArgs())
	End Sub

    Private Sub cboValue2_TextChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboValue2.TextChanged
        If IsInitialising Then Exit Sub
        Calculate()
    End Sub

	Private Sub cboValue2_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboValue2.SelectedIndexChanged
		If IsInitialising Then Exit Sub
		cboValue2_TextChanged(cboValue2, New System.EventArgs())
	End Sub

    Private Sub cmdClose_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdHelp_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click
        Load_Help()
    End Sub

    Private Sub cmdPrint_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Click
        Print_Report()
    End Sub

    Private Sub cmdSave_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click
        Save_Report()
    End Sub

	Private Sub frmPower_Load(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        optP_CheckedChanged(optP, New System.EventArgs())
    End Sub

	Private Sub frmPower_Closed(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
        ' Removes the form from the collection together with the parent's mnuPower item; the cast
        ' assumes the MDI parent is an fclsAssistant.
        FormCollection.RemoveForm(Me, CType(MdiParent, fclsAssistant).mnuPower)
    End Sub

    Private Sub optI_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles optI.CheckedChanged
        If IsInitialising Then Exit Sub
        ' eventSender is typed Object, so Checked is resolved by late binding; the event also
        ' fires for the option being unchecked, and this test skips that case.
        If eventSender.Checked Then
            ' Clearing first empties both unit lists, otherwise the Add calls would append to the
            ' previous formula's units; blanking the text boxes also resets the result through
            ' Calculate.
            Clear_Text()
            lblFormula.Text = "Formula: I = P / V"
            lblEnterVal1.Text = "Enter P:"
            lblEnterVal2.Text = "Enter V:"
            cboValue1.Items.Add("Watts")
            cboValue1.Items.Add("Milliwatts")
            cboValue1.Items.Add("Microwatts")
            ' Setting the index raises SelectedIndexChanged, which runs Calculate; with the inputs
            ' just cleared it only blanks txtResult.
            cboValue1.SelectedIndex = 0
            cboValue2.Items.Add("Volts")
            cboValue2.Items.Add("Millivolts")
            cboValue2.Items.Add("Microvolts")
            cboValue2.SelectedIndex = 0
        End If
    End Sub

    Private Sub optP_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles optP.CheckedChanged
        If IsInitialising Then Exit Sub
        If eventSender.Checked Then
            Clear_Text()
            lblFormula.Text = "Formula: P = V * I"
            lblEnterVal1.Text = "Enter V:"
            lblEnterVal2.Text = "Enter I:"
            cboValue1.Items.Add("Volts")
            cboValue1.Items.Add("Millivolts")
            cboValue1.Items.Add("Microvolts")
            cboValue1.SelectedIndex = 0
            cboValue2.Items.Add("Amps")
            cboValue2.Items.Add("Milliamps")
            cboValue2.Items.Add("Microamps")
            cboValue2.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Shared by all five option handlers; each cleared text box raises TextChanged, and Calculate
    ''' then sees an empty input and blanks txtResult again.
    ''' </summary>
    Private Sub Clear_Text()
        txtResult.Text = ""
        txtValue1.Text = ""
        txtValue2.Text = ""
        cboValue1.Items.Clear()
        cboValue2.Items.Clear()
    End Sub

    Private Sub optI2R_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles optI2R.CheckedChanged
        If IsInitialising Then Exit Sub
        If eventSender.Checked Then
            Clear_Text()
            lblFormula.Text = "Formula: Power Dissipated in a Resistor = I^2 * R"
            lblEnterVal1.Text = "Enter I:"
            lblEnterVal2.Text = "Enter R:"
            cboValue1.Items.Add("Amps")
            cboValue1.Items.Add("Milliamps")
            cboValue1.Items.Add("Microamps")
            cboValue1.SelectedIndex = 0
            cboValue2.Items.Add("Megohms")
            cboValue2.Items.Add("Kilohms")
            cboValue2.Items.Add("Ohms")
            cboValue2.Items.Add("Milliohms")
            ' Index 2 is Ohms in this four-item list, so resistance defaults to plain ohms while
            ' current defaults to amps.
            cboValue2.SelectedIndex = 2
        End If
    End Sub

    Private Sub optV2R_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles optV2R.CheckedChanged
        If IsInitialising Then Exit Sub
        If eventSender.Checked Then
            Clear_Text()
            lblFormula.Text = "Formula: Power Dissipated in a Resistor = V^2 / R"
            lblEnterVal1.Text = "Enter V:"
            lblEnterVal2.Text = "Enter R:"
            cboValue1.Items.Add("Volts")
            cboValue1.Items.Add("Millivolts")
            cboValue1.Items.Add("Microvolts")
            cboValue1.SelectedIndex = 0
            cboValue2.Items.Add("Megohms")
            cboValue2.Items.Add("Kilohms")
            cboValue2.Items.Add("Ohms")
            cboValue2.Items.Add("Milliohms")
            ' Same Ohms default as the I^2 * R layout.
            cboValue2.SelectedIndex = 2
        End If
    End Sub

    Private Sub optV_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles optV.CheckedChanged
        If IsInitialising Then Exit Sub
        If eventSender.Checked Then
            Clear_Text()
            lblFormula.Text = "Formula: V = P / I"
            lblEnterVal1.Text = "Enter P:"
            lblEnterVal2.Text = "Enter I:"
            cboValue1.Items.Add("Watts")
            cboValue1.Items.Add("Milliwatts")
            cboValue1.Items.Add("Microwatts")
            cboValue1.SelectedIndex = 0
            cboValue2.Items.Add("Amps")
            cboValue2.Items.Add("Milliamps")
            cboValue2.Items.Add("Microamps")
            cboValue2.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Reads both inputs fresh on each call, so it keeps no state between edits; the checked option
    ''' decides both the formula and the result formatter.
    ''' </summary>
    Private Sub Calculate()

        Dim Value1 As Decimal
        Dim Value2 As Decimal
        Dim Result As Decimal

        ' An empty field gives a blank result rather than an error, so a half-typed entry shows
        ' nothing.
        If txtValue1.Text = "" Or txtValue2.Text = "" Then
            txtResult.Text = ""
            Exit Sub
        End If
        If Not CheckIfNumeric(txtValue1.Text) Or Not CheckIfNumeric(txtValue2.Text) Then
            txtResult.Text = "Invalid Entry"
            Exit Sub
        End If
        If CDec(txtValue1.Text) <= 0 Or CDec(txtValue2.Text) <= 0 Then
            txtResult.Text = "Invalid Entry"
            Exit Sub
        End If

        ' Each converter receives the selected index of its unit list, so reordering the Add calls
        ' in the option handlers changes the conversion applied.
        If optP.Checked Then
            Value1 = Units_CurrentVoltage(txtValue1.Text, cboValue1.SelectedIndex)
            Value2 = Units_CurrentVoltage(txtValue2.Text, cboValue2.SelectedIndex)
            Result = Value1 * Value2
            txtResult.Text = Format_Wattage(Result)

        ElseIf optV.Checked Then
            Value1 = Units_CurrentVoltage(txtValue1.Text, cboValue1.SelectedIndex)
            Value2 = Units_CurrentVoltage(txtValue2.Text, cboValue2.SelectedIndex)
            Result = Value1 / Value2
            txtResult.Text = Format_Volts(Result)

        ElseIf optI.Checked Then
            Value1 = Units_CurrentVoltage(txtValue1.Text, cboValue1.SelectedIndex)
            Value2 = Units_CurrentVoltage(txtValue2.Text, cboValue2.SelectedIndex)
            Result = Value1 / Value2
            txtResult.Text = Format_Current(Result)

        ElseIf optI2R.Checked Then
            Value1 = Units_CurrentVoltage(txtValue1.Text, cboValue1.SelectedIndex)
            ' Resistance goes through its own converter, which takes the parsed Decimal and the
            ' index narrowed to SByte.
            Value2 = Units_Resistance(CDec(txtValue2.Text), CSByte(cboValue2.SelectedIndex))
            ' The ^ operator works in Double, so this expression is computed as Double and
            ' converted back to Decimal on assignment.
            Result = Value1 ^ 2 * Value2
            txtResult.Text = Format_Wattage(Result)

        Else
            ' Reached when optV2R is checked, and also as the fallback if no option is checked.
            Value1 = Units_CurrentVoltage(txtValue1.Text, cboValue1.SelectedIndex)
            Value2 = Units_Resistance(CDec(txtValue2.Text), CSByte(cboValue2.SelectedIndex))
            Result = Value1 ^ 2 / Value2
            txtResult.Text = Format_Wattage(Result)
        End If

    End Sub

    Private Sub txtValue1_TextChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtValue1.TextChanged
        If IsInitialising Then Exit Sub
        Calculate()
    End Sub

    Private Sub txtValue2_TextChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtValue2.TextChanged
        If IsInitialising Then Exit Sub
        Calculate()
    End Sub

    ''' <summary>
    ''' An empty result means there is nothing to report, so a message is shown instead; if
    ''' Print_Header returns False, nothing more is written. Printing reuses Save_Body, so both
    ''' outputs carry the same text.
    ''' </summary>
    Public Overrides Sub Print_Report(Optional Preview As Boolean = False)

        If txtResult.Text = "" Then
            Print_Message()
            Exit Sub
        End If

        If Not Print_Header(Text, Preview) Then Exit Sub
        Save_Body()
        Print_Finalise(Preview)

    End Sub

    Public Overrides Sub Save_Report()

        If txtResult.Text = "" Then
            Save_Message()
            Exit Sub
        End If

        ' The header receives the form caption and its window handle; the body and footer are
        ' written only when it succeeds.
        If Not Save_Header(Text, Me.Handle.ToInt32) Then Exit Sub
        Save_Body()
        Save_Footer()

    End Sub

	''' <summary>
	''' Writes to file number 1, which both report paths reach only after their header step
	''' succeeds. TAB(15) aligns the values in one column, and the inputs are echoed as typed with
	''' the unit name from each list, not converted.
	''' </summary>
	Public Sub Save_Body()

		If optP.Checked Then
			PrintLine(1, "Formula:", TAB(15), "P = V * I")
		ElseIf optV.Checked Then
			PrintLine(1, "Formula:", TAB(15), "V = P / I")
		ElseIf optI.Checked Then
			PrintLine(1, "Formula:", TAB(15), "I = P / V")
		ElseIf optI2R.Checked Then
			PrintLine(1, "Formula:", TAB(15), "P = I^2 * R")
		Else
			PrintLine(1, "Formula:", TAB(15), "P = V^2 / R")
		End If
		PrintLine(1)
		PrintLine(1, "Symbols:", TAB(15), "P = Power (Units: Watts)")
		PrintLine(1, TAB(15), "V = Voltage (Units: Volts)")
		PrintLine(1, TAB(15), "I = Current (Units: Amps)")
		PrintLine(1, TAB(15), "R = Resistance (Units: Ohms)")
		PrintLine(1)
		' The symbol printed for each input follows the same order as the Enter labels set by the
		' option handlers, so the two must change together.
		If optP.Checked Then
			PrintLine(1, "Data:", TAB(15), "Calculate " + optP.Text)
			PrintLine(1, TAB(15), "V = " + txtValue1.Text + " " + cboValue1.Text)
			PrintLine(1, TAB(15), "I = " + txtValue2.Text + " " + cboValue2.Text)
			PrintLine(1)
			PrintLine(1, "Result:", TAB(15), "P = " + txtResult.Text)
		ElseIf optV.Checked Then
			PrintLine(1, "Data:", TAB(15), "Calculate " + optV.Text)
			PrintLine(1, TAB(15), "P = " + txtValue1.Text + " " + cboValue1.Text)
			PrintLine(1, TAB(15), "I = " + txtValue2.Text + " " + cboValue2.Text)
			PrintLine(1)
			PrintLine(1, "Result:", TAB(15), "V = " + txtResult.Text)
		ElseIf optI.Checked Then
			PrintLine(1, "Data:", TAB(15), "Calculate " + optI.Text)
			PrintLine(1, TAB(15), "P = " + txtValue1.Text + " " + cboValue1.Text)
			PrintLine(1, TAB(15), "V = " + txtValue2.Text + " " + cboValue2.Text)
			PrintLine(1)
			PrintLine(1, "Result:", TAB(15), "I = " + txtResult.Text)
		ElseIf optI2R.Checked Then
			PrintLine(1, "Data:", TAB(15), "Calculate " + optI2R.Text)
			PrintLine(1, TAB(15), "I = " + txtValue1.Text + " " + cboValue1.Text)
			PrintLine(1, TAB(15), "R = " + txtValue2.Text + " " + cboValue2.Text)
			PrintLine(1)
			PrintLine(1, "Result:", TAB(15), "P = " + txtResult.Text)
		Else
			PrintLine(1, "Data:", TAB(15), "Calculate " + optV2R.Text)
			PrintLine(1, TAB(15), "V = " + txtValue1.Text + " " + cboValue1.Text)
			PrintLine(1, TAB(15), "R = " + txtValue2.Text + " " + cboValue2.Text)
			PrintLine(1)
			PrintLine(1, "Result:", TAB(15), "P = " + txtResult.Text)
		End If

	End Sub

	Public Overrides Sub Load_Help()

        ' Opens the compiled help file from the Help folder under the application's startup path,
        ' at the power calculator topic.
        Help.ShowHelp(Me, Application.StartupPath + "\Help\Assistant.chm",
                      HelpNavigator.Topic, "Power Calculator.htm")

    End Sub

	Public Overrides Sub Show_InfoPanel()

		' Restores a minimized window first, then widens the form so the panel has room.
		If WindowState = FormWindowState.Minimized Then
			WindowState = FormWindowState.Normal
		End If
		fraInfo.Visible = True
		' 488 is the wide layout that shows fraInfo; Hide_InfoPanel returns to 327.
		Width = 488

	End Sub

	Public Overrides Sub Hide_InfoPanel()

		If WindowState = FormWindowState.Minimized Then
			WindowState = FormWindowState.Normal
		End If
		' Narrows to 327 and then hides fraInfo, the reverse of Show_InfoPanel.
		Width = 327
		fraInfo.Visible = False

	End Sub

End Class
