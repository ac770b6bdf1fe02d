' A potential divider calculator form with three modes chosen by option buttons: V2 from V1, R1
' and R2; R1 from V1, V2 and R2; or both R1 and R2 from V1, V2 and the total R1+R2. Each mode
' handler clears the form, relabels the three inputs and refills the unit combo boxes. Every input
' or unit change is routed to txtValue3_TextChanged, which validates the inputs, converts units,
' computes the result and formats it. IsInitialising suppresses all of this until the constructor
' finishes. Print_Report and Save_Report both write a header, then Save_Body, then a closing step.
Option Strict Off
Option Explicit On

Friend Class fclsPDivider
    Inherits Electronics_Assistant.fclsChildBase

#Region "Class Variables & Properties"

    'Add any class level variables here
    Private IsInitialised As Boolean = True         'Used to avoid repeated code when form var are set
    ''' <summary>
    ''' True means the form is still being built, so event handlers exit at once. The field starts
    ''' True and only the constructor sets it False.
    ''' </summary>
    Private Property IsInitialising() As Boolean
        Get
            Return IsInitialised
        End Get
        Set(ByVal Value As Boolean)
            IsInitialised = Value
        End Set
    End Property

#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Cleared only after InitializeComponent, so events raised while the designer code sets
        ' Checked, SelectedIndex or Text are ignored rather than running a calculation on
        ' half-built controls.
        IsInitialising = False
    End Sub

    ''' <summary>
    ''' All three unit combos and the first two text boxes funnel into txtValue3_TextChanged, so any
    ''' input change recalculates the whole result.
    ''' </summary>
    Private Sub cboValue1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboValue1.SelectedIndexChanged
        If IsInitialising Then Exit Sub
        txtValue3_TextChanged(txtValue3, New System.EventArgs())
    End Sub

    Private Sub cboValue2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboValue2.SelectedIndexChanged
        If IsInitialising Then Exit Sub
        txtValue3_TextChanged(txtValue3, New System.EventArgs())
    End Sub

    Private Sub cboValue3_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboValue3.SelectedIndexChanged
        If IsInitialising Then Exit Sub
        txtValue3_TextChanged(txtValue3, New System.EventArgs())
    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    ''' <summary>
    ''' Setting each Text to "" raises TextChanged, and that recalculation stops at the empty-field
    ''' check. The second and third combos are emptied so the mode handler can refill them without
    ''' duplicate items. cboValue1 keeps its items and is only reset to the first one.
    ''' </summary>
    Private Sub Clear_Text()
        txtResult1.Text = ""
        txtResult2.Text = ""
        txtValue1.Text = ""
        txtValue2.Text = ""
        txtValue3.Text = ""
        txtPreferred1.Text = ""
        txtPreferred2.Text = ""
        cboValue1.SelectedIndex = 0
        cboValue2.Items.Clear()
        cboValue3.Items.Clear()
    End Sub

    Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click
        Load_Help()
    End Sub

    Private Sub cmdPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Click
        Print_Report()
    End Sub

    Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click
        Save_Report()
    End Sub

    ''' <summary>
    ''' IsInitialising is already False here, so this sets up the V2 mode. That only happens if
    ''' optCalculateV2 is already checked, because the handler tests Checked.
    ''' </summary>
    Private Sub frmPDivider_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        optCalculateV2_CheckedChanged(optCalculateV2, New System.EventArgs())
    End Sub

    Private Sub frmPDivider_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        ' The cast assumes the MDI parent is an fclsAssistant. The form and that parent's
        ' mnuPDivider item are handed to FormCollection.RemoveForm.
        FormCollection.RemoveForm(Me, CType(MdiParent, fclsAssistant).mnuPDivider)
    End Sub

    Private Sub optCalculateR_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCalculateR.CheckedChanged
        If IsInitialising Then Exit Sub
        ' Checked is read late-bound under Option Strict Off. CheckedChanged fires on both the
        ' button losing its check and the one gaining it, so only the newly checked mode rebuilds
        ' the form.
        If eventSender.Checked Then
            Clear_Text()
            ' In this mode both R1 and R2 are results, so the second result and both
            ' preferred-value boxes are shown. The inputs are V1, V2 and the total resistance.
            txtResult2.Visible = True 'R2
            lblResult2.Visible = True
            txtPreferred2.Visible = True
            lblPreferred2.Visible = True
            txtPreferred1.Visible = True
            lblPreferred1.Visible = True
            lblEnterVal1.Text = "Enter V1:" 'V1(V2 o/c)
            lblEnterVal2.Text = "Enter V2:" 'V2
            lblEnterVal3.Text = "Enter R1+R2:" 'R1+R2
            lblResult1.Text = "R1 =" 'R1
            With cboValue2
                .Items.Add("Volts")
                .Items.Add("Millivolts")
                .Items.Add("Microvolts")
                ' Index 0 selects Volts. In the resistance combo below, index 2 selects Ohms.
                .SelectedIndex = 0
            End With
            With cboValue3
                .Items.Add("Megohms")
                .Items.Add("Kilohms")
                .Items.Add("Ohms")
                .Items.Add("Milliohms")
                .SelectedIndex = 2
            End With
        End If
    End Sub

    Private Sub optCalculateR1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCalculateR1.CheckedChanged
        If IsInitialising Then Exit Sub
        If eventSender.Checked Then
            Clear_Text()
            ' Only R1 is computed here, so the second result row is hidden while the R1 preferred
            ' value stays visible.
            txtResult2.Visible = False 'R2
            lblResult2.Visible = False
            txtPreferred2.Visible = False
            lblPreferred2.Visible = False
            txtPreferred1.Visible = True
            lblPreferred1.Visible = True
            lblEnterVal1.Text = "Enter V1:" 'V1(V2 o/c)
            lblEnterVal2.Text = "Enter V2:" 'V2
            lblEnterVal3.Text = "Enter R2:" 'R2
            lblResult1.Text = "R1 =" 'R1
            With cboValue2
                .Items.Add("Volts")
                .Items.Add("Millivolts")
                .Items.Add("Microvolts")
                .SelectedIndex = 0
            End With
            With cboValue3
                .Items.Add("Megohms")
                .Items.Add("Kilohms")
                .Items.Add("Ohms")
                .Items.Add("Milliohms")
                .SelectedIndex = 2
            End With
        End If
    End Sub

    Private Sub optCalculateV2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCalculateV2.CheckedChanged
        If IsInitialising Then Exit Sub
        If eventSender.Checked Then
            Clear_Text()
            txtResult2.Visible = False 'R2
            lblResult2.Visible = False
            ' The result is a voltage, so both preferred-resistor boxes are hidden. The second
            ' input becomes R1, so cboValue2 gets resistance units instead of voltage units.
            txtPreferred1.Visible = False
            lblPreferred1.Visible = False
            txtPreferred2.Visible = False
            lblPreferred2.Visible = False
            lblEnterVal1.Text = "Enter V1:" 'V1
            lblEnterVal2.Text = "Enter R1:" 'R1
            lblEnterVal3.Text = "Enter R2:" 'R2
            lblResult1.Text = "V2 =" 'V2
            With cboValue2
                .Items.Add("Megohms")
                .Items.Add("Kilohms")
                .Items.Add("Ohms")
                .Items.Add("Milliohms")
                .SelectedIndex = 2
            End With
            With cboValue3
                .Items.Add("Megohms")
                .Items.Add("Kilohms")
                .Items.Add("Ohms")
                .Items.Add("Milliohms")
                .SelectedIndex = 2
            End With
        End If
    End Sub

    Private Sub txtValue1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValue1.TextChanged
        If IsInitialising Then Exit Sub
        txtValue3_TextChanged(txtValue3, New System.EventArgs())
    End Sub

    Private Sub txtValue2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValue2.TextChanged
        If IsInitialising Then Exit Sub
        txtValue3_TextChanged(txtValue3, New System.EventArgs())
    End Sub

    Private Sub txtValue3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValue3.TextChanged
        ' Decimal arithmetic avoids binary rounding in the displayed values. A zero divisor would
        ' raise an exception rather than give infinity, which is why the checks below come first.
        Dim Volts_1, Volts_2, Resistance_1, Resistance_2, Value, Result As Decimal

        If IsInitialising Then Exit Sub

        'exit if any text box is not filled
        If txtValue1.Text = "" Or txtValue2.Text = "" Or txtValue3.Text = "" Then
            txtResult1.Text = ""
            txtResult2.Text = ""
            txtPreferred1.Text = ""
            txtPreferred2.Text = ""
            Exit Sub
        End If

        'check if valid entry 
        If Not CheckIfNumeric(txtValue1.Text) Or Not CheckIfNumeric(txtValue2.Text) Or Not CheckIfNumeric(txtValue3.Text) Then
            txtResult1.Text = "Invalid Entry!"
            txtResult2.Text = ""
            txtPreferred1.Text = ""
            txtPreferred2.Text = ""
            Exit Sub
        End If
        'check if values greater than zero
        If CDec(txtValue1.Text) <= 0 Or CDec(txtValue2.Text) <= 0 Or CDec(txtValue3.Text) <= 0 Then
            txtResult1.Text = "Error: All values must be > 0"
            txtResult2.Text = ""
            txtPreferred1.Text = ""
            txtPreferred2.Text = ""
            Exit Sub
        End If
        'Carry out calculation       
        If optCalculateV2.Checked = True Then
            'Calculate V2 -------------------------- V2 = (R2 / (R1 + R2)) * V1
            'First convert Values to same units
            Volts_1 = Units_CurrentVoltage(CDec(txtValue1.Text), cboValue1.SelectedIndex) 'V1
            Resistance_1 = Units_Resistance(CDec(txtValue2.Text), CSByte(cboValue2.SelectedIndex)) 'R1
            Resistance_2 = Units_Resistance(CDec(txtValue3.Text), CSByte(cboValue3.SelectedIndex)) 'R2
            'Calculate V2
            Value = (Resistance_2 / (Resistance_1 + Resistance_2)) * Volts_1 'V2
            txtResult1.Text = Format_Volts(Value) 'V2
            Exit Sub
        End If
        If optCalculateR.Checked = True Then
            'Calculate R2 --------------------------- R2 = (V2 / V1) * (R1 + R2)
            'First convert Values to same units
            Volts_1 = Units_CurrentVoltage(CDec(txtValue1.Text), cboValue1.SelectedIndex) 'V1
            Volts_2 = Units_CurrentVoltage(CDec(txtValue2.Text), cboValue2.SelectedIndex) 'V2
            Resistance_1 = Units_Resistance(CDec(txtValue3.Text), CSByte(cboValue3.SelectedIndex)) 'R1 + R2
            ' Since R1 = total*(1 - V2/V1), an equal V2 would give R1 = 0 and a larger one a
            ' negative R1. So V2 must be strictly less than V1.
            If (Volts_2 >= Volts_1) Then
                txtResult1.Text = "V1 must be greater than V2"
                txtResult2.Text = ""
                txtPreferred1.Text = ""
                txtPreferred2.Text = ""
                Exit Sub
            End If
            'Calculate R2 and then R1
            Result = ((Volts_2 / Volts_1) * Resistance_1) 'R2
            Value = Resistance_1 - Result 'R1
            txtResult1.Text = Format_Resistance(Value) 'R1
            ' Each exact value is shown beside its preferred value from GetResPrefVal. Both are
            ' formatted the same way.
            txtPreferred1.Text = Format_Resistance(GetResPrefVal(Value))
            txtResult2.Text = Format_Resistance(Result) 'R2
            txtPreferred2.Text = Format_Resistance(GetResPrefVal(Result))
            Exit Sub
        Else
            'Calculate R1 ---------------------------- R1 =  ((V1 / V2) * R2) - R2  
            'First convert Values to same units
            Volts_1 = Units_CurrentVoltage(CDec(txtValue1.Text), cboValue1.SelectedIndex) 'V1
            Volts_2 = Units_CurrentVoltage(CDec(txtValue2.Text), cboValue2.SelectedIndex) 'V2
            Resistance_2 = Units_Resistance(CDec(txtValue3.Text), CSByte(cboValue3.SelectedIndex)) 'R2
            ' Since R1 = (V1/V2 - 1)*R2, V2 >= V1 would give a zero or negative R1, so this case
            ' is stopped before dividing.
            If (Volts_2 >= Volts_1) Then
                txtResult1.Text = "V1 must be greater than V2"
                txtResult2.Text = ""
                txtPreferred1.Text = ""
                txtPreferred2.Text = ""
                Exit Sub
            End If
            'Calculate R1 
            Value = (((Volts_1 / Volts_2) * Resistance_2) - Resistance_2) 'R1
            txtResult1.Text = Format_Resistance(Value) 'R1 
            txtPreferred1.Text = Format_Resistance(GetResPrefVal(Value))
            Exit Sub
        End If
    End Sub

    Public Overrides Sub Print_Report(Optional ByVal Preview As Boolean = False)
        ' An empty first result means no calculation yet. Error text such as "Invalid Entry!" is
        ' not empty, so it still gets printed.
        If txtResult1.Text = "" Then
            Print_Message()
            Exit Sub
        End If
        ' The body and finalise steps run only if the header step returns True. Save_Body depends
        ' on the header running first.
        If Print_Header(Text, Preview) = False Then Exit Sub
        Save_Body()
        Print_Finalise(Preview)
    End Sub

    Public Overrides Sub Save_Report()
        If txtResult1.Text = "" Then
            Save_Message()
            Exit Sub
        End If
        ' Passes the form caption and the window handle as an integer. If this returns False, the
        ' body and footer are skipped.
        If Save_Header(Text, Handle.ToInt32) = False Then Exit Sub
        Save_Body()
        Save_Footer()
    End Sub

    ''' <summary>
    ''' Writes to file number 1, with values aligned at column 15. Each branch labels the inputs by
    ''' mode, since txtValue2 means R1 in V2 mode but V2 otherwise. Preferred lines end with the
    ''' GetResSeries text.
    ''' </summary>
    Public Sub Save_Body()
        PrintLine(1, "Formula:", TAB(15), "V2 = (R2 / (R1 + R2)) * V1")
        PrintLine(1)
        PrintLine(1, "Symbols:", TAB(15), "V1 = Supply Voltage to Ends of Divider(Units: ,Volts)")
        PrintLine(1, TAB(15), "V2 = Voltage Out Across Bottom Resistor (Units: Volts)")
        PrintLine(1, TAB(15), "R1 = Value of Top Resistor (Units: Ohms)")
        PrintLine(1, TAB(15), "R2 = Value of Bottom Resistor (Units: Ohms)")
        PrintLine(1)
        If optCalculateV2.Checked Then
            PrintLine(1, "Data:", TAB(15), "Calculate " & optCalculateV2.Text)
            PrintLine(1, TAB(15), "V1 = " & txtValue1.Text & " " & cboValue1.Text)
            PrintLine(1, TAB(15), "R1 = " & txtValue2.Text & " " & cboValue2.Text)
            PrintLine(1, TAB(15), "R2 = " & txtValue3.Text & " " & cboValue3.Text)
            PrintLine(1)
            PrintLine(1, "Result:", TAB(15), "V2 = " & txtResult1.Text)

        ElseIf optCalculateR.Checked Then
            PrintLine(1, "Data:", TAB(15), "Calculate " & optCalculateR.Text)
            PrintLine(1, TAB(15), "V1 = " & txtValue1.Text & " " & cboValue1.Text)
            PrintLine(1, TAB(15), "V2 = " & txtValue2.Text & " " & cboValue2.Text)
            PrintLine(1, TAB(15), "R1 + R2 = " & txtValue3.Text & " " & cboValue3.Text)
            PrintLine(1)
            PrintLine(1, "Results:", TAB(15), "R1 = " & txtResult1.Text)
            PrintLine(1, TAB(15), "R1 Preferred = " & txtPreferred1.Text & GetResSeries)
            PrintLine(1, TAB(15), "R2 = " & txtResult2.Text)
            PrintLine(1, TAB(15), "R2 Preferred = " & txtPreferred2.Text & GetResSeries)
        Else
            PrintLine(1, "Data:", TAB(15), "Calculate " & optCalculateR1.Text)
            PrintLine(1, TAB(15), "V1 = " & txtValue1.Text & " " & cboValue1.Text)
            PrintLine(1, TAB(15), "V2 = " & txtValue2.Text & " " & cboValue2.Text)
            PrintLine(1, TAB(15), "R2 = " & txtValue3.Text & " " & cboValue3.Text)
            PrintLine(1)
            PrintLine(1, "Result:", TAB(15), "R1 = " & txtResult1.Text)
            PrintLine(1, TAB(15), "R1 Preferred = " & txtPreferred1.Text & GetResSeries)
        End If

    End Sub

    Public Overrides Sub Load_Help()
        Dim HelpStr As String
        ' The help file is found relative to the application's startup folder, then opened at the
        ' calculator's topic.
        HelpStr = Windows.Forms.Application.StartupPath & "\Help\Assistant.chm"
        'Display the Electronics Assistant help file
        Help.ShowHelp(Me, HelpStr, HelpNavigator.Topic, "Potential Divider Calculator.htm")
    End Sub

    Public Overrides Sub Show_InfoPanel()
        ' The window is restored from minimized first so the width change takes effect. A width of
        ' 489 leaves room for fraInfo.
        If Me.WindowState = System.Windows.Forms.FormWindowState.Minimized Then Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        fraInfo.Visible = True
        Width = 489
    End Sub

    Public Overrides Sub Hide_InfoPanel()
        If Me.WindowState = System.Windows.Forms.FormWindowState.Minimized Then Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        ' Shrinking back to 329 and hiding fraInfo reverses Show_InfoPanel.
        Width = 329
        fraInfo.Visible = False
    End Sub

End Class
