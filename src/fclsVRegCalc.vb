' Implements a voltage regulator calculator form with three modes chosen by option buttons: output
' voltage from a regulator type and two resistors, resistor values and regulator choice for a
' wanted output, and power dissipated for a given current and voltage drop. TextChanged,
' SelectedIndexChanged and CheckedChanged handlers call the calculation routine for the visible
' mode, which validates the text fields and writes formatted results back into output text boxes.
' An initialising flag blocks the handlers and ClearData until the constructor has finished
' building the controls. Saving and printing both write the same body of formulas, inputs and
' results once a header call succeeds.
Option Strict Off
Option Explicit On
Friend Class fclsVRegCalc
    Inherits fclsChildBase
    ''' <summary>
    ''' Backing value for IsInitialising; it starts True, so every handler exits while
    ''' InitializeComponent sets control values, and the constructor clears it afterwards.
    ''' </summary>
    Private IsInitialised As Boolean = True
    Private Property IsInitialising As Boolean
        Get
            Return IsInitialised
        End Get
        Set(value As Boolean)
            IsInitialised = value
        End Set
    End Property
    ''' <summary>
    ''' Parallel to RegTypes, so an index selects both a nominal voltage and its label. Index 0 is
    ''' the adjustable part and has no fixed voltage; the fixed entries ascend, which the downward
    ''' search in CalcComponentValues depends on.
    ''' </summary>
    Private RegVoltages() As Decimal = {0, 5, 9, 12, 15}
    Private RegTypes() As String = {"Adjustable (xx317 / xx319)", "Fixed 5V (78x05 / 79x05)", "Fixed 9V (78x09 / 79x09)", "Fixed 12V (78x12 / 79x12)", "Fixed 15V (78x15 / 79x15)"}

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Only from here on do control events trigger calculations.
        IsInitialising = False
    End Sub
  Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click

    Me.Close()

  End Sub
  Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click

    Load_Help()

  End Sub
  Public Overrides Sub Load_Help()

    ' Opens the compiled help file under the application folder at this calculator's topic.
    Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm", HelpNavigator.Topic, "Voltage Regulator Calculator.htm")

  End Sub
  Private Sub cmdPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Click

    Print_Report()

  End Sub
  Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click

    Save_Report()

  End Sub
  Private Sub frmVRegCalc_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

    ' All three mode panels share one position and overlap; SetMode makes only one of them
    ' visible.
    pnlCalcCompVals.Left = 8
    pnlCalcCompVals.Top = 98

    pnlCalcVoltage.Left = 8
    pnlCalcVoltage.Top = 98

    pnlCalcDissipation.Left = 8
    pnlCalcDissipation.Top = 98

    ' The flag is already False here, so resetting each field raises the recalculation handlers,
    ' which blank the results for empty inputs.
    ClearData()
    SetMode()

  End Sub
  Private Sub frmVRegCalc_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed

    ' Takes the form and its menu item out of the application's form collection; DirectCast throws
    ' if the MDI parent is not fclsAssistant.
    FormCollection.RemoveForm(Me, DirectCast(MdiParent, fclsAssistant).mnuVRegCalc)

  End Sub
    Public Overrides Sub Save_Report()
        ' A result field from each mode is tested, and a message is shown only when all three are
        ' empty.
        If txtCalc1VIn.Text = "" And txtCalc2MinVIn.Text = "" And txtCalc3PowerDissipated.Text = "" Then

            Call Assistant.Save_Message()

        Else

            ' A False result from the header call aborts the save before any body lines are
            ' written.
            If Assistant.Save_Header(Me.Text, Me.Handle.ToInt32) = False Then Exit Sub

            Call Save_Body()
            Call Assistant.Save_Footer()
        End If

    End Sub
    ''' <summary>
    ''' Every line goes to file number 1, so the caller must have that file open; both Save_Report
    ''' and Print_Report call their header routine first. The output has three blocks: formula,
    ''' symbol legend, then the inputs and results of whichever mode option is checked.
    ''' </summary>
    Public Sub Save_Body()


        If optCalcVoltage.Checked Then

            ' Index 0 of the regulator list is the adjustable type with its 1.25 V reference.
            If cboCalc1RegType.SelectedIndex = 0 Then
                PrintLine(1, "Formula:", TAB(15), "VOut = 1.25 * (1 + (R2 / R1))")
            Else
                PrintLine(1, "Formula:", TAB(15), "VOut = VReg * (1 + (R2 / R1))")
            End If

        ElseIf optCalcCompVals.Checked Then
            If optCalc2Adjustable.Checked Then
                PrintLine(1, "Formula:", TAB(15), "Choose R1 for selected minimum current")
                PrintLine(1, TAB(15), "R2 = ((VOut / 1.25) - 1) * R1")
            Else
                PrintLine(1, "Formula:", TAB(15), "Choose neaest higher voltage regulator for selected Vout")
                PrintLine(1, "Formula:", TAB(15), "Choose R1 for selected minimum current")
                PrintLine(1, "Formula:", TAB(15), "R2 = ((VOut / VReg) - 1) * R1")
            End If

        Else

            PrintLine(1, "Formula:", TAB(15), "P = I * (VIn - VOut")

        End If

        PrintLine(1)

        PrintLine(1, "Symbols:", TAB(15), "P = Power (Units: Watts)")
        PrintLine(1, TAB(15), "VIn = Input Voltage (Units: Volts)")
        PrintLine(1, TAB(15), "VOut = Output Voltage (Units: Volts)")
        PrintLine(1, TAB(15), "VReg = Regulator Voltage (Units: Volts)")
        PrintLine(1, TAB(15), "I = Current (Units: Amps)")
        PrintLine(1, TAB(15), "R = Resistance (Units: Ohms)")

        PrintLine(1)
        If optCalcVoltage.Checked Then

            PrintLine(1, "Data:", TAB(15), "Calculate output voltage")
            PrintLine(1, TAB(15), "Regulator Type = " & cboCalc1RegType.Text)
            PrintLine(1, TAB(15), "R1 = " & txtCalc1R1.Text & " " & cboCalc1R1.Text)
            PrintLine(1, TAB(15), "R2 = " & txtCalc1R2.Text & " " & cboCalc1R2.Text)
            PrintLine(1)

            PrintLine(1, "Results:", TAB(15), "VOut = " & txtCalc1VOut.Text)
            PrintLine(1, TAB(15), "Minimum required VIn = " & txtCalc1VIn.Text)


        ElseIf optCalcCompVals.Checked Then

            PrintLine(1, "Data:", TAB(15), "Calculate component values")
            PrintLine(1, TAB(15), "VOut = " & txtCalc2VOut.Text & " Volts")
            If optCalc2Adjustable.Checked Then
                PrintLine(1, TAB(15), "Regulator type = Adjustable")
            Else
                PrintLine(1, TAB(15), "Regulator type = Fixed")
            End If
            If optCalc2_10mA.Checked Then
                PrintLine(1, TAB(15), "Minimum current = 10 mA")
            Else
                PrintLine(1, TAB(15), "Minimum current = 5 mA")
            End If
            PrintLine(1)

            PrintLine(1, "Results:", TAB(15), "R1 = " & txtCalc2R1.Text)
            ' The preferred values get the resistor series text from GetResSeries appended to
            ' them.
            PrintLine(1, TAB(15), "R1 nearest preferred value = " & txtCalc2R1Pref.Text & Assistant.GetResSeries())
            PrintLine(1, TAB(15), "R2 = " & txtCalc2R2.Text)
            PrintLine(1, TAB(15), "R2 nearest preferred value = " & txtCalc2R2Pref.Text & Assistant.GetResSeries())
            PrintLine(1, TAB(15), "Regulator required = " & txtCalc2RegulatorRequired.Text)
            PrintLine(1, TAB(15), "Minimum required VIn = " & txtCalc2MinVIn.Text)

        Else

            PrintLine(1, "Data:", TAB(15), "Calculate power dissipation")
            PrintLine(1, TAB(15), "I = " & txtCalc3Current.Text & " " & cboCalc3Current.Text)
            PrintLine(1, TAB(15), "VIn = " & txtCalc3VIn.Text & " Volts")
            PrintLine(1, TAB(15), "VOut = " & txtCalc3VOut.Text & " Volts")
            PrintLine(1)

            PrintLine(1, "Result:", TAB(15), "P = " & txtCalc3PowerDissipated.Text)

        End If

    End Sub
    Public Overrides Sub Print_Report(Optional ByVal Preview As Boolean = False)


        If txtCalc1VIn.Text = "" And txtCalc2MinVIn.Text = "" And txtCalc3PowerDissipated.Text = "" Then

            Call Assistant.Print_Message()

        Else

            ' Preview goes to both the header and the finalise calls, so one path serves printing
            ' and print preview.
            If Printing.Print_Header(Me.Text, Preview) = False Then Exit Sub

            Call Save_Body()

            Call Printing.Print_Finalise(Preview)

        End If

    End Sub
    Public Overrides Sub Show_InfoPanel()

        ' A minimized window is restored first, so the new width applies to the visible form.
        If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal
        fraInfo.Visible = True
        ' The wider width makes room for the information frame beside the calculator.
        Me.Width = 561

    End Sub
    Public Overrides Sub Hide_InfoPanel()

        If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal
        Me.Width = 327
        fraInfo.Visible = False

    End Sub
    ''' <summary>
    ''' Shared by every input of the voltage mode. It also handles its own result box, so writing a
    ''' result re-runs the calculation once, and that run stops because it writes the same text.
    ''' </summary>
    Private Sub txtCalc1VIn_TextChanged(sender As Object, e As EventArgs) Handles txtCalc1VIn.TextChanged, txtCalc1R1.TextChanged, txtCalc1R2.TextChanged, cboCalc1R1.SelectedIndexChanged, cboCalc1R2.SelectedIndexChanged, cboCalc1RegType.SelectedIndexChanged


        If IsInitialising Then Exit Sub

        CalcVoltageOut()

    End Sub
    Private Sub txtCalc2VOut_TextChanged(sender As Object, e As EventArgs) Handles txtCalc2VOut.TextChanged, optCalc2Adjustable.CheckedChanged, optCalc2_10mA.CheckedChanged

        If IsInitialising Then Exit Sub

        CalcComponentValues()

    End Sub
    Private Sub CalcVoltageOut()

        Dim VIn As Decimal
        Dim VReg As Decimal
        Dim R1 As Decimal
        Dim R2 As Decimal

        ' Non-numeric resistor text blanks both results rather than raising a conversion error.
        If Assistant.CheckIfNumeric(txtCalc1R1.Text) = False Or Assistant.CheckIfNumeric(txtCalc1R2.Text) = False Then

            txtCalc1VOut.Text = ""
            txtCalc1VIn.Text = ""
            Exit Sub

        End If


        ' The unit combo index scales the typed value, for example kilohms to ohms, before the
        ' formulas use it.
        R1 = Assistant.Units_Resistance(CType(txtCalc1R1.Text, Decimal), cboCalc1R1.SelectedIndex)
        R2 = Assistant.Units_Resistance(CType(txtCalc1R2.Text, Decimal), cboCalc1R2.SelectedIndex)

        If R1 <= 0 Or R2 <= 0 Then

            txtCalc1VOut.Text = "R1 & R2 must be > 0"
            txtCalc1VIn.Text = ""

        Else

            ' Adjustable example: R1 = 240, R2 = 720 gives 1.25 * (1 + 3) = 5 V. Fixed 5 V
            ' example: R1 = R2 = 1000 gives (5 / 1000) * 1000 + 5 = 10 V.
            If cboCalc1RegType.SelectedIndex = 0 Then VReg = 1.25 * (1 + (R2 / R1)) Else VReg = ((RegVoltages(cboCalc1RegType.SelectedIndex) / R1) * R2) + RegVoltages(cboCalc1RegType.SelectedIndex)
            txtCalc1VOut.Text = Assistant.Format_Volts(VReg)


            ' The minimum input is taken as the output plus 2 V of headroom, so 5 V out needs 7 V
            ' in.
            VIn = VReg + 2
            txtCalc1VIn.Text = Assistant.Format_Volts(VIn)

        End If

    End Sub
    Private Sub CalcComponentValues()

        Dim VOut As Decimal
        Dim VDropReq As Decimal
        Dim R1 As Decimal
        Dim R2 As Decimal
        Dim Current As Decimal

        If Assistant.CheckIfNumeric(txtCalc2VOut.Text) = False Then

            txtCalc2R1.Text = ""
            txtCalc2R1Pref.Text = ""

            txtCalc2R2.Text = ""
            txtCalc2R2Pref.Text = ""

            txtCalc2RegulatorRequired.Text = ""
            txtCalc2MinVIn.Text = ""

            Exit Sub

        End If

        ' Only numeric text reaches this point, so the conversion does not fail on bad input.
        VOut = CType(txtCalc2VOut.Text, Decimal)

        If optCalc2Adjustable.Checked Then

            'For an adjustable regulator minimum current is 5mA
            'at 1.25V, so for this regulator minimum resistance is 250 ohms

            If VOut < 1.25 Or VOut > 37 Then

                txtCalc2R1.Text = "VOut must be between 1.25"
                txtCalc2R1Pref.Text = "and 37 volts"

                txtCalc2R2.Text = ""
                txtCalc2R2Pref.Text = ""
                txtCalc2RegulatorRequired.Text = ""
                txtCalc2MinVIn.Text = ""

                Exit Sub

            End If

            ' Worked example: VOut = 5 at 5 mA gives R1 = 240 and R2 = (5 / 1.25 - 1) * 240 = 720;
            ' at 10 mA R1 = 120 and R2 = 360.
            If optCalc2_5mA.Checked Then
                'For a 5mA current R1 = 240 Ohms
                R1 = 240
            Else
                'For a 10mA current R1 = 120 Ohms
                R1 = 120
            End If

            'Formula for selecting R1 & R2 is 
            'VOut = 1.25 * (1 + (R2 / R1)) 
            'if R1 is chosen to pass minimum current (5 or 10mA)
            'R2 can be calculated
            R2 = ((VOut / 1.25) - 1) * R1

            'Only one regulator type for adjustables
            txtCalc2RegulatorRequired.Text = RegTypes(0)

        Else

            ' The search starts at the highest fixed regulator, 15 V, so any VOut above that is
            ' rejected.
            Dim i As Int16 = RegVoltages.Length - 1
            If VOut > RegVoltages(i) Then

                txtCalc2R1.Text = "VOut > highest regulator voltage"
                txtCalc2R1Pref.Text = "Try using adjustable regulator"

                txtCalc2R2.Text = ""
                txtCalc2R2Pref.Text = ""

                txtCalc2RegulatorRequired.Text = ""
                txtCalc2MinVIn.Text = ""

                Exit Sub

            Else
                'Find which voltage regulator is required
                While RegVoltages(i) > VOut
                    ' The loop stops at index 1 and never picks the adjustable entry. Example:
                    ' VOut = 10 steps from 15 to 12 to 9 and selects the 9 V part; VOut = 3 stops
                    ' at 5 V, which makes VDropReq negative.
                    If i = 1 Then Exit While
                    i -= 1
                End While

                txtCalc2RegulatorRequired.Text = RegTypes(i)

                ' The voltage that the resistors must add above the regulator's own output.
                VDropReq = VOut - RegVoltages(i)

                If VDropReq < 0 Then

                    txtCalc2R1.Text = "VOut < lowest regulator voltage"
                    txtCalc2R1Pref.Text = "Try using adjustable regulator"

                    txtCalc2R2.Text = ""
                    txtCalc2R2Pref.Text = ""

                    txtCalc2RegulatorRequired.Text = ""
                    txtCalc2MinVIn.Text = ""

                    Exit Sub

                ElseIf VDropReq = 0 Then
                    ' An exact match such as VOut = 5 needs no divider, and the routine exits
                    ' before the preferred-value lookup.
                    txtCalc2R1.Text = "Not Required"

                    txtCalc2R2.Text = "0 Ohms (shorting link)"
                    txtCalc2R1Pref.Text = ""
                    txtCalc2R2Pref.Text = ""
                    txtCalc2MinVIn.Text = Assistant.Format_Volts(VOut + 2)

                    Exit Sub
                Else
                    'As current drawn through R2 is small the current
                    'flowing is the current drawn by the regulator
                    'based on the selected regulator requirements
                    Dim RTotal As Decimal
                    ' The chosen current flows through both resistors. Example: VOut = 10 with the
                    ' 9 V part at 10 mA gives RTotal = 1000, R2 = 100 and R1 = 900. Dividing by
                    ' the Double literal gives a Double, which CType turns back into Decimal.
                    If optCalc2_10mA.Checked Then
                        RTotal = CType(VOut / 0.01, Decimal)
                        R2 = CType(VDropReq / 0.01, Decimal)
                    Else
                        RTotal = CType(VOut / 0.005, Decimal)
                        R2 = CType(VDropReq / 0.005, Decimal)
                    End If

                    R1 = RTotal - R2
                End If

            End If
        End If

        txtCalc2R1.Text = Assistant.Format_Resistance(R1)
        txtCalc2R2.Text = Assistant.Format_Resistance(R2)

        ' Each calculated resistance is rounded to a preferred value by GetResPrefVal before
        ' formatting.
        txtCalc2R1Pref.Text = Assistant.Format_Resistance(Assistant.GetResPrefVal(R1))
        txtCalc2R2Pref.Text = Assistant.Format_Resistance(Assistant.GetResPrefVal(R2))

        ' The output text is read again as Double, and 2 V of headroom is added, as in the voltage
        ' mode.
        txtCalc2MinVIn.Text = Assistant.Format_Volts(CType(txtCalc2VOut.Text, Double) + 2)

    End Sub
    Private Sub CalcDissipation()
        Dim Current, VDrop, PowerDissipation As Decimal

        ' All three inputs must be numeric before any conversion; otherwise the result is simply
        ' blanked.
        If Not (Assistant.CheckIfNumeric(txtCalc3VIn.Text) And Assistant.CheckIfNumeric(txtCalc3VOut.Text) And Assistant.CheckIfNumeric(txtCalc3Current.Text)) Then
            txtCalc3PowerDissipated.Text = ""
        Else
            ' The unit combo index scales the typed current before the power calculation.
            Current = Assistant.Units_CurrentVoltage(txtCalc3Current.Text, cboCalc3Current.SelectedIndex)

            If Current <= 0 Or CType(txtCalc3VIn.Text, Decimal) <= 0 Or CType(txtCalc3VOut.Text, Decimal) <= 0 Then
                txtCalc3PowerDissipated.Text = "All values must be > 0"
            Else
                ' The Double difference is narrowed to Decimal implicitly, which Option Strict Off
                ' allows.
                VDrop = CType(txtCalc3VIn.Text, Double) - CType(txtCalc3VOut.Text, Double)

                If VDrop <= 0 Then
                    txtCalc3PowerDissipated.Text = "VIn must be greater than VOut"
                Else
                    ' Example: I = 0.5 A, VIn = 12, VOut = 5 gives a 7 V drop and 3.5 W.
                    PowerDissipation = Current * VDrop
                    txtCalc3PowerDissipated.Text = Assistant.Format_Wattage(PowerDissipation)
                End If

            End If
        End If

    End Sub
    ''' <summary>
    ''' Switching radio buttons raises CheckedChanged on both the button being cleared and the one
    ''' being set, so the reset and layout run twice for each switch.
    ''' </summary>
    Private Sub optCalcVoltage_CheckedChanged(sender As Object, e As EventArgs) Handles optCalcVoltage.CheckedChanged, optCalcCompVals.CheckedChanged, optPowerDissipation.CheckedChanged


        ' Clearing first discards results from the previous mode before its panel is hidden.
        ClearData()
        SetMode()

    End Sub
    Private Sub SetMode()

        If optCalcVoltage.Checked Then

            pnlCalcCompVals.Visible = False
            pnlCalcDissipation.Visible = False
            pnlCalcVoltage.Visible = True
            ' Form height is set to suit each panel; the component-values panel needs the tallest
            ' form.
            Me.Height = 360


        ElseIf optCalcCompVals.Checked Then

            pnlCalcVoltage.Visible = False
            pnlCalcDissipation.Visible = False
            pnlCalcCompVals.Visible = True
            Me.Height = 368

        Else

            pnlCalcCompVals.Visible = False
            pnlCalcVoltage.Visible = False
            pnlCalcDissipation.Visible = True
            Me.Height = 360

        End If
    End Sub
    'Clears all the data fields
    Private Sub ClearData()

        ' This also skips any clearing triggered during construction; the Load handler calls
        ' ClearData again once the flag is off.
        If IsInitialising Then Exit Sub


        'Regulator voltage calculator
        txtCalc1VIn.Text = ""
        txtCalc1R1.Text = ""
        ' Combo indexes are set as well as text, so each mode starts with default units and the
        ' adjustable regulator.
        cboCalc1R1.SelectedIndex = 2
        txtCalc1R2.Text = ""
        cboCalc1R2.SelectedIndex = 2
        cboCalc1RegType.SelectedIndex = 0

        'Resistor values calculator
        txtCalc2VOut.Text = ""
        txtCalc2MinVIn.Text = ""
        txtCalc2R1.Text = ""
        txtCalc2R1Pref.Text = ""
        txtCalc2R2.Text = ""
        txtCalc2R2Pref.Text = ""
        txtCalc2RegulatorRequired.Text = ""

        'Power dissapation calculator
        txtCalc3VIn.Text = ""
        txtCalc3VOut.Text = ""
        txtCalc3Current.Text = ""
        ' Resetting the current unit combo also raises the dissipation handler, which blanks the
        ' result for the empty inputs.
        cboCalc3Current.SelectedIndex = 0
        txtCalc3PowerDissipated.Text = ""

    End Sub
    ''' <summary>
    ''' Each input of the dissipation mode, including its unit combo, triggers a full recalculation.
    ''' </summary>
    Private Sub txtCalc3VIn_TextChanged(sender As Object, e As EventArgs) Handles txtCalc3VIn.TextChanged, txtCalc3VOut.TextChanged, txtCalc3Current.TextChanged, cboCalc3Current.SelectedIndexChanged


        If IsInitialising Then Exit Sub


        CalcDissipation()

    End Sub
    End Class
