Option Strict Off
Option Explicit On

Imports System.Math
Friend Class fclsLEDCalc
    Inherits fclsChildBase

    ''' <summary>
    ''' Starts True so that handlers raised during InitializeComponent, such as optCommon being
    ''' checked or txtNoLEDsInSeries getting "1", return early; the constructor clears it once the
    ''' controls exist.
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
    ''' Indexed by cboLEDType.SelectedIndex, so entries 0 to 8 must stay in the same order as the
    ''' nine combo items; slots 9 and 10 are never set and stay 0.
    ''' </summary>
    Private VfData(10) As Single
    Private IfData(10) As Single

    Private Sub cboLEDType_SelectedIndexChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles cboLEDType.SelectedIndexChanged
        ' SelectedIndex is only ever set to 0 or picked from the list, since the combo is
        ' DropDownList, so it stays within 0 to 8.
        If IsInitialising Then Exit Sub


        lblLEDDetails.Text = "Vf = " & CStr(VfData(cboLEDType.SelectedIndex)) & "V        If = " & CStr(IfData(cboLEDType.SelectedIndex)) & "mA"
        ' Called directly because Calculate does not handle the combo's events.
        Calculate()
    End Sub


    Private Sub cmdClose_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdHelp_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles cmdHelp.Click
        Me.Load_Help()
    End Sub

    Private Sub cmdPrint_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles cmdPrint.Click
        Me.Print_Report()
    End Sub

    Private Sub cmdSave_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles cmdSave.Click
        Me.Save_Report()
    End Sub

    Private Sub frmLEDCalc_Load(eventSender As Object, eventArgs As System.EventArgs) Handles MyBase.Load
        'This happens when the form gets loaded

        VfData(0) = 2
        VfData(1) = 2.1
        VfData(2) = 2
        VfData(3) = 2.1
        VfData(4) = 1.7
        VfData(5) = 1.9
        VfData(6) = 2
        VfData(7) = 3.2
        VfData(8) = 3.6

        IfData(0) = 10
        IfData(1) = 20
        IfData(2) = 20
        IfData(3) = 20
        IfData(4) = 2
        IfData(5) = 2
        IfData(6) = 20
        IfData(7) = 20
        IfData(8) = 20

        ' Must run after both tables are filled, because setting SelectedIndex to 0 here raises
        ' SelectedIndexChanged, which reads VfData and IfData.
        optCommon_CheckedChanged(optCommon, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Assumes the form is an MDI child of fclsAssistant, since MdiParent is cast to that type.
    ''' </summary>
    Private Sub frmLEDCalc_Closed(eventSender As Object, eventArgs As System.EventArgs) Handles MyBase.Closed
        'Remove this form from the Tag button list and corresponding table
        RemoveForm(Me, CType(MdiParent, fclsAssistant).mnuLEDCalc)
    End Sub
    Private Sub optCommon_CheckedChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles optCommon.CheckedChanged
        If IsInitialising Then Exit Sub
        If eventSender.Checked Then
            lbl2.Text = "Select LED Type:"
            lbl3.Text = "Values for selected LED:"
            lblLEDDetails.Visible = True
            cboLEDType.Visible = True
            cboLEDType.TabStop = True
            ' Selecting index 0 also raises SelectedIndexChanged, which fills lblLEDDetails and
            ' recalculates.
            cboLEDType.SelectedIndex = 0
            txtVal1.Visible = False
            txtVal1.TabStop = False
            txtVal2.Visible = False
            txtVal2.TabStop = False

            ' Clearing txtVs raises Calculate, which then finds an empty field and blanks the
            ' outputs.
            txtVs.Text = ""
            txtResult.Text = ""
            txtPreferred.Text = ""
            txtResistorPower.Text = ""

            ' Resetting to "1" keeps the count field non-empty for the next calculation.
            txtNoLEDsInSeries.Text = "1"
        End If
    End Sub

    Private Sub optValues_CheckedChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles optValues.CheckedChanged
        If IsInitialising Then Exit Sub
        If eventSender.Checked Then
            lbl2.Text = "Forward Voltage Vf (Volts):"
            lbl3.Text = "Forward Current If (mA):"
            lbl4.Text = "Result ="

            lblLEDDetails.Visible = False
            cboLEDType.Visible = False
            cboLEDType.TabStop = False
            txtVal1.Visible = True
            txtVal1.TabStop = True
            txtVal2.Visible = True
            txtVal2.TabStop = True

            txtVs.Text = ""
            txtVal1.Text = ""
            txtVal2.Text = ""
            txtResult.Text = ""
            txtPreferred.Text = ""
            txtResistorPower.Text = ""

            txtNoLEDsInSeries.Text = "1"
        End If
    End Sub

    ''' <summary>
    ''' Runs on every keystroke in the four input boxes, so an empty box just blanks the outputs
    ''' instead of showing an error.
    ''' </summary>
    Private Sub Calculate() Handles txtNoLEDsInSeries.TextChanged, txtVal1.TextChanged, txtVal2.TextChanged, txtVs.TextChanged
        'This calculates the LED resistor by calling the functions to
        'get the result and then formatting it. If the user enters invalid data,
        'this is trapped here and error messages displayed.

        If IsInitialising Then Exit Sub

        Dim Vs, Vf, Result As Decimal
        Dim If0 As Decimal
        Dim NoLEDs As Integer

        'Check all fields have data (text <> ""), if not exit the sub
        If optCommon.Checked = True Then
            If txtVs.Text = "" Or txtNoLEDsInSeries.Text = "" Then
                txtResult.Text = ""
                txtPreferred.Text = ""
                txtResistorPower.Text = ""
                Exit Sub
            End If

            'Check all fields have numeric values, if not display error message and exit the sub
            If Not CheckIfNumeric((txtVs.Text)) Or Not CheckIfNumeric((txtNoLEDsInSeries.Text)) Then
                txtResult.Text = "Invalid Entry!"
                txtPreferred.Text = ""
                txtResistorPower.Text = ""
                Exit Sub
            End If

            'Copy the values for Vs and Vf from the array and convert the units
            Vs = CSng(txtVs.Text)
            Vf = VfData(cboLEDType.SelectedIndex)
            ' Implicit conversion under Option Strict Off rounds a fractional count to a whole
            ' number.
            NoLEDs = txtNoLEDsInSeries.Text
            If0 = Units_CurrentVoltage(IfData(cboLEDType.SelectedIndex), 1)

            'Validate the values are sensible - if not print error message and exit the sub
            If Vs <= (Vf * NoLEDs) Or Vs < 0 Then
                txtResult.Text = "Error: Check Vs >" & Str(Vf * NoLEDs) & " Volts"
                txtPreferred.Text = ""
                txtResistorPower.Text = ""
                Exit Sub
            End If
        Else
            'Check all fields have data (text <> ""), if not exit the sub
            If txtVs.Text = "" Or txtVal1.Text = "" Or txtVal2.Text = "" Or txtNoLEDsInSeries.Text = "" Then
                txtResult.Text = ""
                txtPreferred.Text = ""
                txtResistorPower.Text = ""
                Exit Sub
            End If

            'Check all fields have numeric values, if not display error message and exit the sub
            If Not CheckIfNumeric((txtVs.Text)) Or Not CheckIfNumeric((txtVal1.Text)) Or Not CheckIfNumeric((txtVal2.Text)) Or Not CheckIfNumeric((txtNoLEDsInSeries.Text)) Then
                txtResult.Text = "Invalid Entry!"
                txtPreferred.Text = ""
                txtResistorPower.Text = ""
                Exit Sub
            End If

            'Copy the values for Vs, Vf and If from the fields and convert the units
            Vs = CSng(txtVs.Text)
            Vf = CSng(txtVal1.Text)
            Vs = CSng(txtVs.Text)
            If0 = Units_CurrentVoltage(CDec(txtVal2.Text), 1)
            NoLEDs = txtNoLEDsInSeries.Text

            'Validate the values are sensible - if not print error message and exit the sub
            If Vs <= (Vf * NoLEDs) Or Vs <= 0 Or Vf <= 0 Or If0 <= 0 Then
                txtResult.Text = "Error: Check values > 0 & Vs >" & Str(Vf * NoLEDs) & " Volts"
                txtPreferred.Text = ""
                txtResistorPower.Text = ""
                Exit Sub
            End If
        End If

        'Calculate the series resistor
        Result = (Vs - Vf * NoLEDs) / If0
        'Format the value and print it in the result text box
        txtResult.Text = Format_Resistance(Result)
        'Print the nearest preferred value of the result
        txtPreferred.Text = Format_Resistance(GetResPrefVal(Result))
        'Calculate the power rating needed and display it
        txtResistorPower.Text = Format_Wattage(Result * If0 ^ 2)

    End Sub

    Overrides Sub Print_Report(Optional ByVal Preview As Boolean = False)
        'Called to print a text report
        'Variables are:
        'Preview - True to show print preview form, False to print report

        'Check if a report has been created. If not, print reminder message and exit sub.
        If txtResult.Text = "" Then
            Call Print_Message()
            Exit Sub
        End If

        'Print the header
        If Not Print_Header(Me.Text, Preview) Then Exit Sub

        'Print the body
        Save_Body()

        'Print the footer - either a print message or print preview.
        Print_Finalise(Preview)
    End Sub

    Overrides Sub Save_Report()
        'Called to save a text report

        'Check if a report has been created. If not, print reminder message and exit sub.
        If txtResult.Text = "" Then
            Call Save_Message()
            Exit Sub
        End If

        'Save the header
        If Not Save_Header(Me.Text, Me.Handle.ToInt32) Then Exit Sub

        'Save the body
        Save_Body()

        'Save the footer
        Save_Footer()
    End Sub

    ''' <summary>
    ''' Writes to file number 1; both callers run it only after their header step returned True.
    ''' </summary>
    Sub Save_Body()
        'Called to save a text report

        'Save the body
        PrintLine(1, "Formula:", TAB(15), "R = (Vs - (Vf * No. of LEDs)) / If")
        PrintLine(1)
        PrintLine(1, "Symbols:", TAB(15), "R = LED Series Resistor (Units: Ohms)")
        PrintLine(1, TAB(15), "Vs = Supply Voltage (Units: Volts)")
        PrintLine(1, TAB(15), "Vf = LED Forward Voltage (Units: Volts)")
        PrintLine(1, TAB(15), "If = LED Forward (Units: Amps)")
        PrintLine(1)
        PrintLine(1, "Data:", TAB(15), "Vs = " & txtVs.Text & " Volts")
        If optCommon.Checked Then
            PrintLine(1, TAB(15), "Calculate " & optCommon.Text)
            PrintLine(1, TAB(15), "LED Type = " & cboLEDType.Text & " (Vf = " & Str(VfData(cboLEDType.SelectedIndex)) & " Volts, If = " & Str(IfData(cboLEDType.SelectedIndex)) & " Milliamps)")
        Else
            PrintLine(1, TAB(15), "Calculate " & optValues.Text)
            PrintLine(1, TAB(15), "Vf = " & txtVal1.Text & " Volts")
            PrintLine(1, TAB(15), "If = " & txtVal2.Text & " Milliamps")
        End If
        PrintLine(1, TAB(15), "Number of LEDs in Series = " & txtNoLEDsInSeries.Text)
        PrintLine(1)
        PrintLine(1, "Result:", TAB(15), "R = " & txtResult.Text)
        PrintLine(1, TAB(15), "R Preferred = " & txtPreferred.Text & GetResSeries())
        PrintLine(1, TAB(15), "Resistor Power Dissipation = " & txtResistorPower.Text)
    End Sub

    Overrides Sub Load_Help()
        'Called to load Help file related to this form

        'Load the help file with a topic relating to this form
        Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm", HelpNavigator.Topic, "LED Calculator.htm")
    End Sub

    Overrides Sub Show_InfoPanel()
        'Called to show the Info panel attached to this form

        'Make the InfoPanel visible
        If Me.WindowState = System.Windows.Forms.FormWindowState.Minimized Then Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.fraInfo.Visible = True
        ' fraInfo ends at x 490, so this width shows the whole panel.
        Me.Width = 518
    End Sub

    Overrides Sub Hide_InfoPanel()
        'Called to hide the Info panel attached to this form

        'Hide the InfoPanel
        If Me.WindowState = System.Windows.Forms.FormWindowState.Minimized Then Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        ' The input controls end near x 283 and fraInfo starts at x 289, so this width shows only
        ' the input side.
        Me.Width = 305
        Me.fraInfo.Visible = False
    End Sub

End Class
