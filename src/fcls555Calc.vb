Option Strict Off
Option Explicit On
Friend Class fcls555Calc
	Inherits Electronics_Assistant.fclsChildBase
	
    ''' <summary>
    ''' Starts True so that events raised while InitializeComponent sets Checked and Text exit early
    ''' in ClearData and the calculation handlers. The constructor clears it. Despite its name, a
    ''' True value means the form is still initialising.
    ''' </summary>
    Private IsInitialised As Boolean = True 'Form variable indicating status of form initialisation.

	'variable to store calculator running mode 1=astable component values
	'2 = astable frequency 3 = monostable delay time 4 = monostable trigger period
	Dim Mode As Short
	
    ''' <summary>
    ''' Get the form's initialising status.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property IsInitialising() As Boolean
        Get
            Return Me.IsInitialised
        End Get

        Set(ByVal value As Boolean)
            Me.IsInitialised = value
        End Set

    End Property

    ''' <summary>
    ''' Handles all initialisations when the form is first opened. Need to initialise
    ''' this here to ensure that the controls are completely initialised before this
    ''' is done.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' The flag is cleared only after InitializeComponent returns, so no handler works on
        ' half-built controls.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'All initialising done, clear flag.
        Me.IsInitialising = False

    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
		
        Me.Close()
		
	End Sub
	
	Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click
		
        Load_Help()
		
	End Sub
	
	Public Overrides Sub Load_Help()
		
        Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm", HelpNavigator.Topic, "555 Calculator.htm")
		
	End Sub
	
	Private Sub cmdPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Click
		
        Print_Report()
		
	End Sub
	
	Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click
		
        Save_Report()
		
	End Sub
	
    Private Sub frm555Calc_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' All four panels are moved to one spot. They overlap, and SetMode keeps exactly one of
        ' them visible.
        pnlCalc1AstCompVals.Left = 11
        pnlCalc1AstCompVals.Top = 127
        pnlCalc2AstFreq.Left = 11
        pnlCalc2AstFreq.Top = 127
        pnlCalc3MonCompVals.Left = 11
        pnlCalc3MonCompVals.Top = 127
        pnlCalc4MonPeriod.Left = 11
        pnlCalc4MonPeriod.Top = 127

        ' ClearData was skipped during construction, so the unit combo defaults are first set
        ' here. SetMode then picks the panel from the final radio button states.
        ClearData()
        SetMode()

    End Sub
	
	''' <summary>
	''' Requires MdiParent to be an fclsAssistant. With no MDI parent, reading mnu555Calc throws.
	''' </summary>
	Private Sub frm555Calc_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		
		'Deregister form
		FormCollection.RemoveForm(Me, CType(Me.MdiParent, fclsAssistant).mnu555Calc)
		
	End Sub
	
	Public Overrides Sub Save_Report()
		
		' One result box per mode is tested, and text in any of them lets the report go ahead.
		' Every mode switch runs ClearData, so the boxes of inactive modes are blank.
		If txtCalc1R1.Text = "" And txtCalc2Frequency.Text = "" And txtCalc3R1.Text = "" And txtCalc4Period.Text = "" Then
			
			Call Assistant.Save_Message()
			Exit Sub
			
		End If

        ' A False return stops before any body line is written.
        If Not Assistant.Save_Header(Me.Text, Me.Handle.ToInt32()) Then Exit Sub 'Generate header for top of report & get save location
		
		Call Save_Body() 'Write report body
		
		Call Assistant.Save_Footer() 'Generate footer & close file
		
	End Sub
	
	''' <summary>
	''' Writes every line to file number 1, for saving and for printing alike. Whichever header call
	''' runs first must leave output on that number. The boxes with "Or" in their names are read
	''' according to which optCalcFrom button is checked.
	''' </summary>
	Public Sub Save_Body()
		
		If optAstable.Checked = True Then
			
			' Worked numbers: R1 = 1 kΩ, R2 = 10 kΩ, C1 = 10 nF gives T = 0.693 × 21 kΩ × 10 nF ≈
			' 145.5 µs and f = 1.44 / 210 µs ≈ 6.86 kHz. 1.44 is about 1 / 0.693.
			PrintLine(1, "Formula:", TAB(15), "T = 0.693 * (R1 + (2 * R2)) * C1 (without diode)")
			PrintLine(1, TAB(15), "f = 1.44 / ((R1 + (2 * R2)) * C1) (without diode)")
			PrintLine(1)
			PrintLine(1, TAB(15), "T = 0.693 * (R1 + R2) * C1 (with diode)")
			PrintLine(1, TAB(15), "f = 1.44 / ((R1 + R2) * C1) (with diode)")
			
		Else
			
			PrintLine(1, "Formula:", TAB(15), "T = 1.1 * R1 * C1")
			
		End If
		
		PrintLine(1)
		PrintLine(1, "Symbols:", TAB(15), "T = Time period (Units: Seconds)")
		PrintLine(1, TAB(15), "f = Frequency (Units: Hertz)")
		PrintLine(1, TAB(15), "Mark = High time of output waveform (Units: Seconds)")
		PrintLine(1, TAB(15), "Space = Low time of output waveform (Units: Seconds)")
		PrintLine(1, TAB(15), "Duty Cycle = % of period T in which output is high (mark)")
		PrintLine(1)
		
		If optAstable.Checked = True Then
			
			PrintLine(1, "Data:", TAB(15), "Mode: Astable")
			
			If optCalcComponents.Checked = True Then
				
				PrintLine(1, TAB(15), "Calculate component values")
				
				If optCalcFromFreq.Checked = True Then
					
					PrintLine(1, TAB(15), "Frequency = " & txtCalc1FreqOrTorTM.Text & " " & cboCalc1FreqOrTorTM.Text)
					PrintLine(1, TAB(15), "Duty Cycle = " & txtCalc1DCOrTS.Text & " %")
					PrintLine(1)
					PrintLine(1, "Results:", TAB(15), "Period = " & txtCalc1PeriodOrFreq.Text)
					PrintLine(1, TAB(15), "Mark = " & txtCalc1MarkOrPeriod.Text)
					PrintLine(1, TAB(15), "Space = " & txtCalc1SpaceOrDCycle.Text)
					
				ElseIf optCalcFromPeriod.Checked = True Then 
					
					PrintLine(1, TAB(15), "Period = " & txtCalc1FreqOrTorTM.Text & " " & cboCalc1FreqOrTorTM.Text)
					PrintLine(1, TAB(15), "Duty Cycle = " & txtCalc1DCOrTS.Text & " %")
					PrintLine(1)
					PrintLine(1, "Results:", TAB(15), "Frequency = " & txtCalc1PeriodOrFreq.Text)
					PrintLine(1, TAB(15), "Mark = " & txtCalc1MarkOrPeriod.Text)
					PrintLine(1, TAB(15), "Space = " & txtCalc1SpaceOrDCycle.Text)
					
				Else
					
					' In mark/space mode the input boxes hold mark and space. The result boxes
					' hold frequency, period and duty cycle, in that order.
					PrintLine(1, TAB(15), "Mark = " & txtCalc1FreqOrTorTM.Text & " " & cboCalc1FreqOrTorTM.Text)
					PrintLine(1, TAB(15), "Space = " & txtCalc1DCOrTS.Text & " " & cboCalc1TS.Text)
					PrintLine(1)
					PrintLine(1, "Results:", TAB(15), "Frequency = " & txtCalc1PeriodOrFreq.Text)
					PrintLine(1, TAB(15), "Period = " & txtCalc1MarkOrPeriod.Text)
					PrintLine(1, TAB(15), "Duty Cycle = " & txtCalc1SpaceOrDCycle.Text)
					
				End If
				
				PrintLine(1, TAB(15), "C1 = " & txtCalc1C1.Text)
				PrintLine(1, TAB(15), "R1 = " & txtCalc1R1.Text)
				PrintLine(1, TAB(15), "R1 nearest preferred value = " & txtCalc1R1Pref.Text & Assistant.GetResSeries)
				PrintLine(1, TAB(15), "R2 = " & txtCalc1R2.Text)
                PrintLine(1, TAB(15), "R2 nearest preferred value = " & txtCalc1R2Pref.Text & Assistant.GetResSeries)
                PrintLine(1)

				' The diode line is chosen from the label colour. CalcCompValsAstable sets it Red
				' for duty cycle <= 50 % and Green otherwise, so changing those colours changes
				' the report.
				If lblCalc1DiodeRequired.ForeColor = System.Drawing.Color.Red Then
					PrintLine(1, TAB(15), "Diode D1 is required")
				Else
					PrintLine(1, TAB(15), "Diode D1 should not be fitted")
				End If
				
				If lblCalc1Warning.Text <> "" Then
					
					PrintLine(1)
					PrintLine(1, Assistant.WordWrap(lblCalc1Warning.Text, 70))
					
				End If
				
			Else
				
				PrintLine(1, TAB(15), "Calculate output period & frequency")
				PrintLine(1, TAB(15), "C1 = " & txtCalc2C1.Text & " " & cboCalc2C1.Text)
				PrintLine(1, TAB(15), "R1 = " & txtCalc2R1.Text & " " & cboCalc2R1.Text)
                PrintLine(1, TAB(15), "R2 = " & txtCalc2R2.Text & " " & cboCalc2R2.Text)
                If chkCalc2DiodeFitted.Checked Then
                    PrintLine(1, TAB(15), "Diode D1 fitted = Yes")
                Else
                    PrintLine(1, TAB(15), "Diode D1 fitted = No")
                End If
                PrintLine(1)
                PrintLine(1, "Results:", TAB(15), "Mark = " & txtCalc2Mark.Text)
				PrintLine(1, TAB(15), "Space = " & txtCalc2Space.Text)
				PrintLine(1, TAB(15), "Period = " & txtCalc2Period.Text)
				PrintLine(1, TAB(15), "Frequency = " & txtCalc2Frequency.Text)
				PrintLine(1, TAB(15), "Duty Cycle = " & txtCalc2DutyCycle.Text)
				
			End If
			
		Else
			
			PrintLine(1, "Data:", TAB(15), "Mode: Monostable")
			
			If optCalcComponents.Checked = True Then
				
				PrintLine(1, TAB(15), "Calculate component values")
				PrintLine(1, TAB(15), "Period = " & txtCalc3Period.Text & " " & cboCalc3Period.Text)
				PrintLine(1)
				PrintLine(1, "Results:", TAB(15), "C1 = " & txtCalc3C1.Text)
				PrintLine(1, TAB(15), "R1 = " & txtCalc3R1.Text)
				PrintLine(1, TAB(15), "R1 nearest preferred value = " & txtCalc3R1Pref.Text & Assistant.GetResSeries)
				
				If lblCalc3Warning.Text <> "" Then
					
					PrintLine(1)
					PrintLine(1, Assistant.WordWrap(lblCalc3Warning.Text, 70))
					
				End If
				
			Else
				
				PrintLine(1, TAB(15), "Calculate output period")
				
				PrintLine(1, TAB(15), "C1 = " & txtCalc4C1.Text & " " & cboCalc4C1.Text)
				PrintLine(1, TAB(15), "R1 = " & txtCalc4R1.Text & " " & cboCalc4R1.Text)
				PrintLine(1)
				PrintLine(1, "Result:", TAB(15), "Period = " & txtCalc4Period.Text)
				
			End If
			
		End If
		
	End Sub
	
	''' <summary>
	''' Uses the same blank-result test as Save_Report, and the same Save_Body output.
	''' </summary>
	Public Overrides Sub Print_Report(Optional ByVal Preview As Boolean = False)
		
		If txtCalc1R1.Text = "" And txtCalc2Frequency.Text = "" And txtCalc3R1.Text = "" And txtCalc4Period.Text = "" Then
			
			Call Assistant.Print_Message()
			Exit Sub
			
		End If

        If Not Printing.Print_Header(Me.Text, Preview) Then Exit Sub
		
		Call Save_Body()
		
        Call Printing.Print_Finalise(Preview)
		
	End Sub
	
	Public Overrides Sub Show_InfoPanel()
		
		If Me.WindowState = FormWindowState.Minimized Then
			Me.WindowState = FormWindowState.Normal
		End If
		
        fraInfo.Visible = True
		' fraInfo starts at x 311, so a width of 327 leaves only the calculator column and 522
		' shows the panel whole.
		Me.Width = 522
		
	End Sub
	
	Public Overrides Sub Hide_InfoPanel()
		
		If Me.WindowState = FormWindowState.Minimized Then
			Me.WindowState = FormWindowState.Normal
		End If
		
        fraInfo.Visible = False
		Me.Width = 327
		
	End Sub
	
	''' <summary>
	''' A RadioButton raises CheckedChanged when it is unchecked too, so this also fires when
	''' Monostable is chosen. optCalcComponents covers optCalcFreq the same way.
	''' </summary>
	Private Sub optAstable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAstable.CheckedChanged
		
		Call ClearData()
		Call SetMode()
		
	End Sub
	
	Private Sub optCalcComponents_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCalcComponents.CheckedChanged
		
		Call ClearData()
		Call SetMode()
		
	End Sub
	
	''' <summary>
	''' Every panel is hidden first, so exactly one is visible afterwards.
	''' </summary>
	Private Sub SetMode()
		
		pnlCalc1AstCompVals.Visible = False
		pnlCalc2AstFreq.Visible = False
		pnlCalc3MonCompVals.Visible = False
		pnlCalc4MonPeriod.Visible = False
		
		If optAstable.Checked = True Then
			
			If optCalcComponents.Checked = True Then
				
				pnlCalc1AstCompVals.Visible = True

                ' Lays out the labels and unit list of pnlCalc1AstCompVals for the checked input
                ' style, and clears the data again.
                If optCalcFromPeriod.Checked Then
                    CalcFromPeriod()
                ElseIf optCalcFromMarkSpace.Checked Then
                    CalcFromMarkSpace()
                Else
                    CalcFromFreq()
                End If

				Mode = 1
				
			Else
				
				pnlCalc2AstFreq.Visible = True
				
				Mode = 2
				
			End If
			
		Else
			
			If optCalcComponents.Checked = True Then
				
				pnlCalc3MonCompVals.Visible = True
				
				Mode = 3
				
			Else
				
				pnlCalc4MonPeriod.Visible = True
				
				Mode = 4
				
			End If
			
		End If
		
	End Sub
	
	Private Sub ClearData()
		
		' Skipped during construction. The Load handler does the first real clear.
		If Me.IsInitialising = True Then
			Exit Sub
		End If
		
		'Astable mode
		txtCalc1C1.Text = ""
		txtCalc1R1.Text = ""
		txtCalc1R2.Text = ""
		txtCalc1PeriodOrFreq.Text = ""
		txtCalc1DCOrTS.Text = ""
		txtCalc1FreqOrTorTM.Text = ""
        txtCalc1MarkOrPeriod.Text = ""
        txtCalc1R1Pref.Text = ""
        txtCalc1R2Pref.Text = ""
		txtCalc1SpaceOrDCycle.Text = ""
		
		txtCalc2C1.Text = ""
		' Setting SelectedIndex and Text raises the calculation handlers. With the inputs blank
		' they only clear results. The indexes follow the designer item order: 2 = Microfarads, 1
		' = Kilohms, 1 = Milliseconds.
		cboCalc2C1.SelectedIndex = 2
		txtCalc2R1.Text = ""
		cboCalc2R1.SelectedIndex = 1
		txtCalc2R2.Text = ""
		cboCalc2R2.SelectedIndex = 1
		txtCalc2Period.Text = ""
		txtCalc2Mark.Text = ""
		txtCalc2Space.Text = ""
		txtCalc2DutyCycle.Text = ""
        txtCalc2Frequency.Text = ""
        chkCalc2DiodeFitted.Checked = False
		
		'Monostable Mode
		txtCalc3C1.Text = ""
		txtCalc3R1.Text = ""
		txtCalc3Period.Text = ""
		cboCalc3Period.SelectedIndex = 1
		
		txtCalc4C1.Text = ""
		txtCalc4R1.Text = ""
		txtCalc4Period.Text = ""
		cboCalc4C1.SelectedIndex = 2
		cboCalc4R1.SelectedIndex = 1
		
	End Sub

	Private Sub CalcCompValsMonostable(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCalc3Period.SelectedIndexChanged, txtCalc3Period.TextChanged

        If Me.IsInitialising = True Then Exit Sub

        ' Non-numeric input clears every result without a message. A zero or negative period puts
        ' its message in the C1 box.
        If Not Assistant.CheckIfNumeric(txtCalc3Period.Text) Then
            ClearAllResults()
            Exit Sub
        ElseIf CDec(txtCalc3Period.Text) <= 0 Then
            ClearAllResults()
            txtCalc3C1.Text = "Period must be > 0"
            Exit Sub
        End If

        ' The index follows the order of cboCalc3Period: Seconds, Milliseconds, Microseconds.
        Dim dblIT As Decimal = Assistant.Units_CurrentVoltage(CDec(txtCalc3Period.Text), CSByte(cboCalc3Period.SelectedIndex))
		Dim dblIRatio As Decimal  'This variable is a tempary store to hold the ratio of IC1 to IR1 to be increased
		'until the QVC component values are obtained
		
        'Set the intital ratio.
        dblIRatio = 1

        'dblIT is with a ratio of 1, RIT will be equal to the component time
		'/from this assuption IRatio can be found and therefor IC1 and IR1
		
        Dim dblIR1 As Decimal = dblIT / 1.1
        ' Starts from C1 = 1 F (dblIRatio) and R1 = T / 1.1, then moves decades from C1 to R1
        ' while R × C stays T / 1.1. It stops once C1 is at most 100 µF and R1 is at least 10 kΩ.
        ' Example: T = 10 ms ends at C1 = 100 nF and R1 of about 90.9 kΩ. R1 grows tenfold each
        ' pass, so the loop always ends.
        Do While dblIR1 < 10000 Or dblIRatio > 0.0001

            dblIRatio = dblIRatio / 10
            dblIR1 = dblIR1 * 10

        Loop
		
		'Display results, convert readings back to the required units and round them as necesscary
		
		txtCalc3C1.Text = Assistant.Format_Capacitance(dblIRatio)
        txtCalc3R1.Text = Assistant.Format_Resistance(dblIR1)

        'GetResPrefVal(Value as decimal) will return the nearest preferred
        'value of resistance nearest to the value passed to it. The result
        'should be in lowest terms (ex: 100 or 10k). Value parsed to 
        'GetResPrefVal must be in ohms. 
        txtCalc3R1Pref.Text = Assistant.Format_Resistance(Assistant.GetResPrefVal(dblIR1))
        'advise user about their results!
        If dblIRatio < 0.00000000047 _
        Or dblIR1 < 1000 Then
            ' C1 below 470 pF or R1 below 1 kΩ counts as too short. C1 above 470 µF or R1 above
            ' 3.3 MΩ counts as too long.
            lblCalc3Warning.Text = "Warning: Period is too low. The calculated " & _
            "values may give unpredictable results!"

        ElseIf dblIRatio > 0.00047 _
                        Or dblIR1 > 3300000 Then
            lblCalc3Warning.Text = "Warning: Period is too high. The calculated " & _
            "values may give unpredictable results!"
        Else
            lblCalc3Warning.Text = ""
        End If

	End Sub
	
    ''' <summary>
    ''' T = 1.1 × R1 × C1, so 100 kΩ and 10 µF give 1.1 s. The unit indexes follow the combo orders,
    ''' Farads to Picofarads and Megohms to Milliohms.
    ''' </summary>
    Private Sub CalcPeriodMonostable(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCalc4R1.TextChanged, txtCalc4C1.TextChanged, cboCalc4R1.SelectedIndexChanged, cboCalc4C1.SelectedIndexChanged

        'Only calculate if initialised
        If Me.IsInitialising = True Then Exit Sub

		If Assistant.CheckIfNumeric(txtCalc4C1.Text) = False Or Assistant.CheckIfNumeric(txtCalc4R1.Text) = False Then
			
			Call ClearAllResults()
			Exit Sub
			
		End If
		
		Dim IC1 As Decimal
		Dim IR1 As Decimal
		Dim IT As Decimal 'Component times
		
		'Put userdata into a temp variable, convert it to the right units
		'and put it in dblIC1 or dblIR1
		IC1 = Assistant.Units_Capacitance(CDec(txtCalc4C1.Text), cboCalc4C1.SelectedIndex)
		IR1 = Assistant.Units_Resistance(CDec(txtCalc4R1.Text), cboCalc4R1.SelectedIndex)
		
		' Checked after unit conversion, so a zero in either box is refused whatever unit is
		' chosen.
		If IC1 <= 0 Or IR1 <= 0 Then
			
			Call ClearAllResults()
            txtCalc4Period.Text = "C1 & R1 must be > 0"
            Exit Sub
			
		End If
		
		''in later calcutions It will be important the resistance is stored in ohms.
		IT = 1.1 * IC1 * IR1
		
		'convert values back to original units and displays
        txtCalc4Period.Text = Assistant.Format_Time(IT)


	End Sub
	
    Private Sub CalcFrequencyAstable(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCalc2R2.TextChanged, txtCalc2R1.TextChanged, txtCalc2C1.TextChanged, cboCalc2R2.SelectedIndexChanged, cboCalc2R1.SelectedIndexChanged, cboCalc2C1.SelectedIndexChanged, chkCalc2DiodeFitted.CheckedChanged

        'Only calculate if initialised.
        If Me.IsInitialising = True Then Exit Sub

        'Check that user inputs are numeric or clear & exit.
        If Assistant.CheckIfNumeric(txtCalc2C1.Text) = False _
        Or Assistant.CheckIfNumeric(txtCalc2R1.Text) = False _
        Or Assistant.CheckIfNumeric(txtCalc2R2.Text) = False Then
            Call ClearAllResults()
            Exit Sub
        End If

		Dim IC1 As Decimal
		Dim IR1 As Decimal
        Dim IR2 As Decimal
		Dim ITMark As Decimal
		Dim ITSpace As Decimal
		Dim IT As Decimal
		
		
		'Put userdata into a temp variable, convert it to the right units
		'and put it in dblIC1, dblIR1 or dblIR2
		IC1 = Assistant.Units_Capacitance(CDec(txtCalc2C1.Text), cboCalc2C1.SelectedIndex)
		IR1 = Assistant.Units_Resistance(CDec(txtCalc2R1.Text), cboCalc2R1.SelectedIndex)
        IR2 = Assistant.Units_Resistance(CDec(txtCalc2R2.Text), cboCalc2R2.SelectedIndex)

        ' With D1 fitted, mark depends on R1 only, while space always uses R2. Example without D1:
        ' R1 = 1 kΩ, R2 = 10 kΩ, C1 = 10 nF gives mark 76.2 µs, space 69.3 µs, T 145.5 µs, about
        ' 6.87 kHz and 52 %.
        If chkCalc2DiodeFitted.Checked = True Then
            ITMark = 0.693 * IR1 * IC1
        Else
            ITMark = 0.693 * (IR1 + IR2) * IC1
        End If

        ITSpace = 0.693 * IR2 * IC1
        IT = ITMark + ITSpace

        ' Guards the 1 / IT below. All-zero components end here.
        If IT <= 0 Then

            Call ClearAllResults()
            txtCalc2Mark.Text = "Invalid Entry!"
            Exit Sub

        End If

        'convert values back to original units and displays
        txtCalc2Mark.Text = Assistant.Format_Time(ITMark)
        txtCalc2Space.Text = Assistant.Format_Time(ITSpace)
        txtCalc2Period.Text = Assistant.Format_Time(IT)
        ' Math.Round on a Decimal rounds halves to even, so a 52.5 % duty cycle shows as 52 %.
        txtCalc2Frequency.Text = Assistant.Format_Frequency(1 / IT)
        'Duty cycle
        txtCalc2DutyCycle.Text = Math.Round(ITMark / IT * 100) & " %"

    End Sub
	
	
    Private Sub CalcCompValsAstable(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCalc1FreqOrTorTM.TextChanged, txtCalc1DCOrTS.TextChanged, cboCalc1FreqOrTorTM.SelectedIndexChanged, cboCalc1TS.SelectedIndexChanged

        'Only calculate if initialised.
        If Me.IsInitialising = True Then Exit Sub

        'Check that user inputs are numeric or clear & exit.
        If Assistant.CheckIfNumeric(txtCalc1FreqOrTorTM.Text) = False Or _
        Assistant.CheckIfNumeric(txtCalc1DCOrTS.Text) = False Then
            Call ClearAllResults()
            Exit Sub
        End If

        'This section decides wether the user wants to calculate component values using a frequency
        '& duty cycle or a period & duty cycle. The user may also decide to calculate the values
        'by specifying the marking & spacing periods. All variables are declared at the top of the
        'sub procedure.             

        Dim IC1 As Decimal
        Dim IR1 As Decimal
        Dim IT As Decimal
        Dim IDC As Decimal
        Dim [IF] As Decimal
        Dim ITMark As Decimal
        Dim ITSpace As Decimal
        Dim IR2 As Decimal

        'True = use diode. False = do not use diode.
        Dim blnUseDiode As Boolean = False

        Dim blnContinue As Boolean = True

        'Get userdata and situate as nessesary
        If optCalcFromFreq.Checked = True Then
            ' The frequency combo lists only Kilohertz and Hertz (see CalcFromFreq), so its index
            ' is shifted by 2 before conversion. The offset must follow any change to that list.
            [IF] = Assistant.Units_Frequency(CDec(Me.txtCalc1FreqOrTorTM.Text), CSByte(Me.cboCalc1FreqOrTorTM.SelectedIndex + 2))
            If [IF] <= 0 Then
                ClearAllResults()

                txtCalc1PeriodOrFreq.Text = "Frequency must be > 0"
                Exit Sub
            End If

            ' Text / 100 relies on Option Strict Off to convert the string. In this mode the box
            ' takes at most two characters.
            IDC = Me.txtCalc1DCOrTS.Text / 100 'Duty cycle
            IT = 1 / [IF] 'Componnent period
            ITMark = IT * IDC
            ITSpace = IT - ITMark

            'convert values back to original units and displays
            txtCalc1PeriodOrFreq.Text = Assistant.Format_Time(IT)
            txtCalc1MarkOrPeriod.Text = Assistant.Format_Time(ITMark)
            txtCalc1SpaceOrDCycle.Text = Assistant.Format_Time(ITSpace)

        ElseIf optCalcFromPeriod.Checked = True Then

            IT = Assistant.Units_CurrentVoltage(CDec(Me.txtCalc1FreqOrTorTM.Text), CSByte(Me.cboCalc1FreqOrTorTM.SelectedIndex))
            If IT <= 0 Then
                ClearAllResults()
                txtCalc1PeriodOrFreq.Text = "Period must be > 0"
                Exit Sub
            End If

            IDC = Me.txtCalc1DCOrTS.Text / 100        'Duty cycle
            [IF] = 1 / IT 'Frequency
            ITMark = IT * IDC
            ITSpace = IT - ITMark

            'convert values back to original units and displays
            txtCalc1PeriodOrFreq.Text = Assistant.Format_Frequency([IF])
            txtCalc1MarkOrPeriod.Text = Assistant.Format_Time(ITMark)
            txtCalc1SpaceOrDCycle.Text = Assistant.Format_Time(ITSpace)

        Else

            ' Mark and space each have their own unit combo.
            ITMark = Assistant.Units_CurrentVoltage(CDec(Me.txtCalc1FreqOrTorTM.Text), CSByte(Me.cboCalc1FreqOrTorTM.SelectedIndex))
            ITSpace = Assistant.Units_CurrentVoltage(CDec(Me.txtCalc1DCOrTS.Text), CSByte(Me.cboCalc1TS.SelectedIndex))
            If ITMark <= 0 Or ITSpace <= 0 Then

                ClearAllResults()
                txtCalc1PeriodOrFreq.Text = "Mark and Space must be > 0"
                Exit Sub

            End If
            IT = ITMark + ITSpace
            [IF] = 1 / IT
            IDC = ITMark / IT

            'convert values back to original units and displays
            txtCalc1PeriodOrFreq.Text = Assistant.Format_Frequency([IF])
            txtCalc1MarkOrPeriod.Text = Assistant.Format_Time(IT)
            txtCalc1SpaceOrDCycle.Text = Math.Round(IDC * 100) & "%"

        End If

        'Don't try to continue of the calculated frequency is zero.
        If [IF] <= 0 Then
            ClearAllResults()
            txtCalc1PeriodOrFreq.Text = "Frequency must be > 0"
            Exit Sub
        End If

        'if duty cycle is < 0.5 then a diode needs to be fitted in the circuit
        If IDC <= 0.5 Then
            ' At 50 % or less, mark is not longer than space, so R1 without D1 would come out zero
            ' or negative. The diode path is therefore forced here.
            blnUseDiode = True
            lblCalc1DiodeRequired.Text = "Diode D1 must be fitted (duty cycle <= 50%)"
            lblCalc1DiodeRequired.ForeColor = Color.Red
        Else
            lblCalc1DiodeRequired.Text = "Diode D1 should not be fitted (duty cycle > 50%)"
            lblCalc1DiodeRequired.ForeColor = Color.Green
        End If


        'This code detemrines the Capacitor (IC1) and two resistors (IR1 & IR2).
        'A diode may or may not be used depending on the user inputs. As a result it
        'is important to calculate based on a sound value of C1. In other words we need
        'to take a starting point to calculate from. A good value to start with would be
        '1nF as seen below. If the resistor values come out too high, C1 is increased
        'and the calculation is repeated.


        '// e.g. en/wiki/File:555_astable.svg
        IC1 = 0.000000001
        ' C1 starts at 1 nF and rises by decades while either resistor is above 1 MΩ, up to a
        ' ceiling of 100 µF. Example: 1 kHz at 30 % gives mark 0.3 ms and space 0.7 ms. At 1 nF,
        ' R2 is about 1.01 MΩ, so C1 becomes 10 nF, giving R2 about 101 kΩ and R1 about 43.3 kΩ.
        Do
            IR2 = ITSpace / (0.693 * IC1)

            If blnUseDiode = True Then
                IR1 = ITMark / (0.693 * IC1)
            Else
                ' Without D1 the mark uses R1 + R2, so R2 is subtracted here. The result is
                ' positive only when mark is longer than space.
                IR1 = ITMark / (0.693 * IC1) - IR2
            End If

            If (IR1 > 1000000 Or IR2 > 1000000) And IC1 < 0.0001 Then 'If values are above sound then increase C1 & try again.
                IC1 = IC1 * 10
            ElseIf IR1 < 1000 Or IR2 < 1000 Then
                blnContinue = False
            Else
                blnContinue = False
            End If

        Loop While blnContinue = True

        'convert values back to original units and displays
        txtCalc1C1.Text = Assistant.Format_Capacitance(IC1)
        txtCalc1R1.Text = Assistant.Format_Resistance(IR1)
        txtCalc1R2.Text = Assistant.Format_Resistance(IR2)

        'GetResPrefVal(Value as decimal) will return the nearest preferred
        'value of resistance nearest to the value passed to it. The result
        'should be in lowest terms (ex: 100 or 10k). Value parsed to 
        'GetResPrefVal must be in ohms. 
        txtCalc1R1Pref.Text = Assistant.Format_Resistance(Assistant.GetResPrefVal(IR1))
        txtCalc1R2Pref.Text = Assistant.Format_Resistance(Assistant.GetResPrefVal(IR2))

        'Advise user about their results!
        If IR1 < 1000 Or IR2 < 1000 Then
            ' Tests the final values, so a resistor still above 1 MΩ when C1 has reached 100 µF
            ' gets the second warning.
            lblCalc1Warning.Text = "Warning: Frequency is too high or duty cycle " & _
            "too low. The calculated values may give unpredictable results!"

        ElseIf IR1 > 1000000 Or IR2 > 1000000 Then
            lblCalc1Warning.Text = "Warning: Frequency is too low or duty cyle " & _
            "too high. The calculated values may give unpredictable results!"
        Else
            lblCalc1Warning.Text = ""
        End If

    End Sub
	
	
    Private Sub optCalcFromFreq_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCalcFromFreq.CheckedChanged
		
		Call CalcFromFreq()
		
	End Sub
	
	Private Sub optCalcFromPeriod_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCalcFromPeriod.CheckedChanged
		
		Call CalcFromPeriod()
		
	End Sub
	
	Private Sub optCalcFromMarkSpace_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCalcFromMarkSpace.CheckedChanged
		
		Call CalcFromMarkSpace()
		
	End Sub
	
	Private Sub CalcFromFreq()
		
		Call ClearData()
		
		'Motify labels and combo boxes
		lblCalc1DCOrTS.Text = "Duty Cycle:"
		lblCalc1FreqOrTOrTM.Text = "Frequency:"
		' Items.Clear and the new SelectedIndex both raise SelectedIndexChanged. The inputs were
		' just cleared, so CalcCompValsAstable only clears results. Index 1 selects Hertz.
		cboCalc1FreqOrTorTM.Items.Clear()
		cboCalc1FreqOrTorTM.Items.Add("Kilohertz")
		cboCalc1FreqOrTorTM.Items.Add("Hertz")
		cboCalc1FreqOrTorTM.SelectedIndex = 1
		cboCalc1TS.Visible = False
		txtCalc1DCOrTS.Width = 51
		' Caps the duty cycle at two characters. CalcFromMarkSpace sets 0 to lift the limit for
		' the space time.
		txtCalc1DCOrTS.MaxLength = 2
		
		lblCalc1PeriodOrFreq.Text = "Period (T) ="
		lblCalc1MarkOrPeriod.Text = "Mark ="
		lblCalc1SpaceOrDCycle.Text = "Space ="
		txtCalc1SpaceOrDCycle.Width = 193
		
	End Sub
	
	Private Sub CalcFromPeriod()
		
		Call ClearData()
		
		'Motify labels and combo boxes
		lblCalc1DCOrTS.Text = "Duty Cycle:"
		lblCalc1FreqOrTOrTM.Text = "Period (T):"
		cboCalc1FreqOrTorTM.Items.Clear()
		cboCalc1FreqOrTorTM.Items.Add("Seconds")
		cboCalc1FreqOrTorTM.Items.Add("Milliseconds")
		cboCalc1FreqOrTorTM.Items.Add("Microseconds")
		cboCalc1FreqOrTorTM.SelectedIndex = 1
		cboCalc1TS.Visible = False
		txtCalc1DCOrTS.Width = 51
		txtCalc1DCOrTS.MaxLength = 2
		
        lblCalc1PeriodOrFreq.Text = "Frequency ="
		lblCalc1MarkOrPeriod.Text = "Mark ="
		lblCalc1SpaceOrDCycle.Text = "Space ="
		txtCalc1SpaceOrDCycle.Width = 193
		
	End Sub
	
	Private Sub CalcFromMarkSpace()
		
		Call ClearData()
		
		'Motify labels and combo boxes
		lblCalc1DCOrTS.Text = "Space:"
		lblCalc1FreqOrTOrTM.Text = "Mark:"
		cboCalc1FreqOrTorTM.Items.Clear()
		cboCalc1FreqOrTorTM.Items.Add("Seconds")
		cboCalc1FreqOrTorTM.Items.Add("Milliseconds")
		cboCalc1FreqOrTorTM.Items.Add("Microseconds")
		cboCalc1FreqOrTorTM.SelectedIndex = 1
		' cboCalc1TS is visible only in mark/space mode, where it gives the space its own unit.
		' Index 1 is Milliseconds.
		cboCalc1TS.SelectedIndex = 1
		cboCalc1TS.Visible = True
		txtCalc1DCOrTS.Width = 97
		txtCalc1DCOrTS.MaxLength = 0
		
		lblCalc1PeriodOrFreq.Text = "Frequency ="
		lblCalc1MarkOrPeriod.Text = "Period (T) ="
		lblCalc1SpaceOrDCycle.Text = "Duty Cycle ="
		txtCalc1SpaceOrDCycle.Width = 51
		
	End Sub
	
	''' <summary>
	''' Leaves inputs and unit choices as they are, unlike ClearData. It also blanks the warning and
	''' diode labels.
	''' </summary>
	Private Sub ClearAllResults()
		
		''clean results
		txtCalc1PeriodOrFreq.Text = ""
		txtCalc1MarkOrPeriod.Text = ""
		txtCalc1SpaceOrDCycle.Text = ""
		txtCalc1C1.Text = ""
		txtCalc1R1.Text = ""
        txtCalc1R1Pref.Text = ""
		txtCalc1R2.Text = ""
        txtCalc1R2Pref.Text = ""
        lblCalc1Warning.Text = ""
        lblCalc1DiodeRequired.Text = ""

		txtCalc2Mark.Text = ""
		txtCalc2Space.Text = ""
		txtCalc2Period.Text = ""
        txtCalc2Frequency.Text = ""
        txtCalc2DutyCycle.Text = ""
		
		txtCalc3C1.Text = ""
		txtCalc3R1.Text = ""
        txtCalc3R1Pref.Text = ""
        lblCalc3Warning.Text = ""
		
		txtCalc4Period.Text = ""
		
	End Sub

End Class
