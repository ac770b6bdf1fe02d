' Computes RC filter values in two modes: the cut-off frequency from a given C and R, or a
' resistor (and, optionally, a capacitor) for a target cut-off frequency. Any edit to an input
' text box or unit combo box runs Calculate, unless the IsInitialising flag is set. Clear and the
' auto/manual capacitor toggle raise that flag while they change controls in bulk, so those
' changes do not each trigger a recalculation. Results are written to text boxes, and Save_Body
' reads them back for both the saved and the printed report.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Electronics_Assistant.Assistant

Friend Class fclsRCFilterCalc
	Inherits fclsChildBase
	
	''' <summary>
	''' Backs IsInitialising and starts True, so change events raised while controls are set up
	''' before Load are ignored; Clear, called from Load, sets it to False.
	''' </summary>
	Private IsInitialised As Boolean = True
	
	Private Property IsInitialising() As Boolean
		Get
			Return IsInitialised
		End Get
		Set(ByVal value As Boolean)
			IsInitialised = value
		End Set
	End Property
	
	Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
		Me.Close()
	End Sub
	
    Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click
        Load_Help()
    End Sub
	
    Public Overrides Sub Load_Help()
        Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm", HelpNavigator.Topic, "RC Filter Calculator.htm")
    End Sub

    Private Sub cmdPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Click
        Print_Report()
    End Sub
	
	Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click
        Save_Report()
	End Sub
	
	Private Sub frmReactance_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Both panels share the same position and overlap; only their Visible flags decide which
        ' one shows.
        pnlCalc1Freq.Left = 8
        pnlCalc1Freq.Top = 81
        pnlCalc2CompVals.Left = 8
        pnlCalc2CompVals.Top = 81
		Clear()
	End Sub
	
	Private Sub frmReactance_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
		' The cast requires the MDI parent to be an fclsAssistant, whose menu item is passed along
		' with the form.
		FormCollection.RemoveForm(Me, CType(Me.MdiParent, fclsAssistant).mnuRCFilterCalc)
    End Sub
	
	Private Sub optCalcFreq_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCalcFreq.CheckedChanged
        ' Ignores the event while controls are being reset.
        If IsInitialising Then Exit Sub
		If optCalcFreq.Checked = True Then
			pnlCalc2CompVals.Visible = False
			pnlCalc1Freq.Visible = True
            ' The component-values panel is taller, so the form grows from 240 to 290 in that
            ' mode.
            Me.Height = 240
		Else
			pnlCalc2CompVals.Visible = True
			pnlCalc1Freq.Visible = False
            Me.Height = 290
        End If
		' Switching mode discards all entries and results from the previous mode.
		Clear()
	End Sub
	
	Private Sub Calculate()
		' Calculate both Fo and components
		Dim C As Decimal
		Dim R As Decimal
		Dim Fo As Decimal
		
		' F and CVal are reused as scratch variables and swap roles between the capacitance and
		' resistance conversions below.
		Dim F, CVal As Decimal

		' Determine what is to be calculated, then perform calculation and display results
		If optCalcFreq.Checked = True Then
			' First Method: Calculate Fo
			If txtCalc1C.Text = "" Or txtCalc1R.Text = "" Then
				txtCalc1CutoffFreq.Text = ""
            ElseIf Not CheckIfNumeric(txtCalc1C.Text) Or Not CheckIfNumeric(txtCalc1R.Text) Then
                txtCalc1CutoffFreq.Text = "Invalid Entry"
			Else
				' Apply units factor
				CVal = CDec(txtCalc1C.Text)
                ' The combo box's SelectedIndex is passed straight through as the unit selector.
                F = Assistant.Units_Capacitance(CVal, cboCalc1C.SelectedIndex)
                C = F
                F = CDec(txtCalc1R.Text)
                CVal = Assistant.Units_Resistance(F, cboCalc1R.SelectedIndex)
				R = CVal
				If C <= 0 Or R <= 0 Then
					txtCalc1CutoffFreq.Text = "C & R must both be > 0"
				Else
					' With C = 100 nF (1e-7 F) and R = 1000 ohms, Fo = 1 / (2π × 1e-4) ≈ 1591.5
					' Hz.
					Fo = CDec(1 / (2 * Math.PI * C * R))
					txtCalc1CutoffFreq.Text = Assistant.Format_Frequency(Fo)
				End If
			End If
		Else
			' Second Method: Calculate C & R for specified Fo
			If txtCalc2CutoffFreq.Text = "" Or optCalc2ManualC.Checked And txtCalc2CManual.Text = "" Then
				txtCalc2C.Text = ""
				txtCalc2R.Text = ""
				txtCalc2CPreferred.Text = ""
				txtCalc2RPreferred.Text = ""
            ElseIf Not CheckIfNumeric(txtCalc2CutoffFreq.Text) Or (optCalc2ManualC.Checked And Not CheckIfNumeric(txtCalc2CManual.Text)) Then
                txtCalc2C.Text = ""
                txtCalc2R.Text = "Invalid Entry"
                txtCalc2CPreferred.Text = ""
                txtCalc2RPreferred.Text = ""
			Else
                CVal = CDec(txtCalc2CutoffFreq.Text)
                ' Convert input to Hertz
                Dim FreqHz As Decimal = Assistant.Units_Frequency(CVal, cboCalc2CutoffFreq.SelectedIndex + 1)
                If FreqHz <= 0 Then
                    txtCalc2C.Text = ""
                    txtCalc2R.Text = "Frequency must be greater than 0"
                    txtCalc2CPreferred.Text = ""
                    txtCalc2RPreferred.Text = ""
                    Exit Sub
                End If
				
				' Check type of calculation - automatic or manual
                If optCalc2AutoC.Checked Then
                    ' automatic - start at 1 F and reduce by factors of ten until a resistance value between 1000 and 10000 is returned
                    C = 1
                    ' Each pass divides C by ten, which multiplies R by ten, so the closed window
                    ' 1000–10000 spanning one decade is eventually hit. At 1 kHz: C = 0.1 F gives
                    ' R ≈ 1.59 ohms, and so on down to C = 1e-7 F, which gives R ≈ 1591.5 ohms and
                    ' stops the loop.
                    Do
                        C = CDec(C / 10)
                        R = CDec(1 / (2 * Math.PI * C * FreqHz))
                    Loop While R < 1000 Or R > 10000
                    ' Only auto mode shows the computed C; in manual mode this box stays hidden.
                    txtCalc2C.Text = Assistant.Format_Capacitance(C)
                Else
                    ' Caclculate R for a given C
                    ' Convert to Farads
                    CVal = CDec(txtCalc2CManual.Text)
                    F = Assistant.Units_Capacitance(CVal, cboCalc2C.SelectedIndex)
                    C = F
                    ' Zero or negative capacitance would make the R formula divide by zero or give
                    ' a negative R.
                    If C <= 0 Then
                        txtCalc2R.Text = "C must be greater than 0"
                        txtCalc2CPreferred.Text = ""
                        txtCalc2RPreferred.Text = ""
                        Exit Sub
                    End If
                    ' R in ohms
                    R = CDec(1 / (2 * Math.PI * C * FreqHz))
                End If
                ' Display the results
                txtCalc2CPreferred.Text = Assistant.Format_Capacitance(Assistant.GetCapPrefVal(C))
                txtCalc2R.Text = Assistant.Format_Resistance(R)
                txtCalc2RPreferred.Text = Assistant.Format_Resistance(Assistant.GetResPrefVal(R))
			End If
		End If
	End Sub
	
	Private Sub Clear()

        ' Suppresses the TextChanged and SelectedIndexChanged handlers while every field is
        ' blanked and each unit combo is set to index 2.
        IsInitialising = True
        txtCalc1C.Text = ""
        txtCalc1CutoffFreq.Text = ""
        txtCalc1R.Text = ""
        txtCalc2C.Text = ""
        txtCalc2CutoffFreq.Text = ""
        txtCalc2R.Text = ""
        txtCalc2CPreferred.Text = ""
        txtCalc2RPreferred.Text = ""
        cboCalc1C.SelectedIndex = 2
        cboCalc1R.SelectedIndex = 2
        cboCalc2CutoffFreq.SelectedIndex = 2
        cboCalc2C.SelectedIndex = 2
        IsInitialising = False

	End Sub
	
    Public Overrides Sub Save_Report()

        ' Clear blanks both result boxes, so if both are empty nothing has been calculated in
        ' either mode and there is nothing to save.
        If txtCalc1CutoffFreq.Text = "" And txtCalc2R.Text = "" Then
            Save_Message()
            Exit Sub
        ElseIf Not Save_Header(Me.Text, Me.Handle.ToInt32) Then
            Exit Sub
        End If

        ' Report body
        Save_Body()

        ' Footer
        Save_Footer()
	End Sub

    Public Sub Save_Body()

        ' Both Save_Report and Print_Report call this between their header and footer steps, so
        ' the body is written with PrintLine to file number 1 in either case.
        PrintLine(1, "Formula:", TAB(15), "Fo = 1 / (2 * pi * R * C)")
        PrintLine(1)
        PrintLine(1, "Symbols:", TAB(15), "Fo = Cut-off Frequency (Units: Hertz)")
        PrintLine(1, TAB(15), "R = Resistance (Units: Ohms)")
        PrintLine(1, TAB(15), "C = Capacitance (Units: Farads)")
        PrintLine(1)
        If optCalcFreq.Checked = True Then
            PrintLine(1, "Data:", TAB(15), "Calculate " & optCalcFreq.Text)
            PrintLine(1, TAB(15), "C = " & txtCalc1C.Text & " " & cboCalc1C.Text)
            PrintLine(1, TAB(15), "R = " & txtCalc1R.Text & " " & cboCalc1R.Text)
            PrintLine(1)
            PrintLine(1, "Result:", TAB(15), "Fo = " & txtCalc1CutoffFreq.Text)
        Else
            PrintLine(1, "Data:", TAB(15), "Calculate " & optCalcCompVals.Text)
            PrintLine(1, TAB(15), "Fo = " & txtCalc2CutoffFreq.Text & " " & cboCalc2CutoffFreq.Text)
            ' The entered C is listed as input only in manual mode; in auto mode the computed C
            ' appears under the results instead.
            If optCalc2ManualC.Checked Then PrintLine(1, TAB(15), "C = " & txtCalc2CManual.Text & " " & cboCalc2C.Text)
            PrintLine(1)
            PrintLine(1, "Result:", TAB(15), "R = " & txtCalc2R.Text)
            ' GetResSeries and GetCapSeries append text naming the preferred-value series after
            ' each preferred result.
            PrintLine(1, TAB(15), "R Preferred = " & txtCalc2RPreferred.Text & GetResSeries())
            If optCalc2AutoC.Checked Then PrintLine(1, TAB(15), "C = " & txtCalc2C.Text)
            PrintLine(1, TAB(15), "C Preferred = " & txtCalc2CPreferred.Text & GetCapSeries())
        End If
    End Sub
	
    Public Overrides Sub Print_Report(Optional ByVal Preview As Boolean = False)

        If txtCalc1CutoffFreq.Text = "" And txtCalc2R.Text = "" Then
            Print_Message()
            Exit Sub
        End If

        ' Report header
        If Not Printing.Print_Header(Me.Text, Preview) Then Exit Sub
        ' Printing reuses the same body writer as saving, so both reports share identical content.
        Save_Body()

        ' Report footer
        Printing.Print_Finalise(Preview)

	End Sub
	
    Public Overrides Sub Show_InfoPanel()
        If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal
        fraInfo.Visible = True
        ' The form is widened to make room for the info frame, and narrowed again to 327 when the
        ' frame is hidden.
        Me.Width = 547
    End Sub

    Public Overrides Sub Hide_InfoPanel()
        If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal
        Me.Width = 327
        fraInfo.Visible = False
	End Sub
	
    ''' <summary>
    ''' A single handler serves every input box and unit combo box in both modes; Calculate itself
    ''' decides which mode's fields to read.
    ''' </summary>
    Private Sub txtCalc1C_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCalc1C.TextChanged, txtCalc1R.TextChanged, txtCalc2CutoffFreq.TextChanged, cboCalc2CutoffFreq.SelectedIndexChanged, cboCalc2C.SelectedIndexChanged, cboCalc2C.SelectedIndexChanged, cboCalc1R.SelectedIndexChanged, cboCalc1C.SelectedIndexChanged, txtCalc2CManual.TextChanged, txtCalc2CManual.TextChanged
        If IsInitialising Then Exit Sub
        Calculate()
    End Sub

    Private Sub optCalc2AutoC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCalc2AutoC.CheckedChanged
        ' Calculate capacitor automatically or enter capacitor value manually
        IsInitialising = True
        If optCalc2AutoC.Checked = True Then
            txtCalc2CManual.Visible = False
            cboCalc2C.Visible = False
            txtCalc2C.Visible = True
            lblCalc2C.Text = "C ="
        Else
            txtCalc2CManual.Visible = True
            cboCalc2C.Visible = True
            txtCalc2C.Visible = False
            ' Switching to manual mode resets the capacitance unit to index 2 and empties the
            ' entry box.
            cboCalc2C.SelectedIndex = 2
            lblCalc2C.Text = "Enter C:"
            txtCalc2CManual.Text = ""
        End If
        IsInitialising = False
        Calculate()
    End Sub
End Class
