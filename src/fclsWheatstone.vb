' Calculates a Wheatstone bridge in one of two modes: the R4 value that balances the bridge, with
' a preferred-value suggestion, or the output voltage for four given resistors and a supply
' voltage. The two option buttons switch the visible inputs and clear them. Every edit to a value
' box or unit combo goes through txtValue1_TextChanged, which validates, converts to common units,
' computes and displays the result. A flag set around InitializeComponent stops these handlers
' from running while the designer fills the controls. Saving and printing both use Save_Body and
' are refused while the result box is empty.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Partial Friend Class fclsWheatstone
    Inherits fclsChildBase

    ''' <summary>
    ''' True from the start of the constructor until InitializeComponent returns; every event
    ''' handler checks it through IsInitialising and exits while it is True.
    ''' </summary>
    Private IsInitialised As Boolean

    ''' <summary>
    ''' Reads and writes the same field as IsInitialised, so both names refer to one flag.
    ''' </summary>
    Private Property IsInitialising As Boolean
        Get
            Return IsInitialised
        End Get
        Set(ByVal Value As Boolean)
            IsInitialised = Value
        End Set
    End Property

    Public Sub New()

        ' Set before InitializeComponent because assigning designer values raises TextChanged,
        ' SelectedIndexChanged and CheckedChanged, and the handlers would otherwise read controls
        ' that are not yet fully set up.
        IsInitialised = True
        InitializeComponent()
        IsInitialising = False
    End Sub

    ''' <summary>
    ''' Each unit combo and value box has a handler that does nothing except rerun the shared
    ''' calculation, so any single change refreshes the result.
    ''' </summary>
    Private Sub cboValue1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboValue1.TextChanged
        If IsInitialising Then Exit Sub
        txtValue1_TextChanged(txtValue1, New System.EventArgs())
    End Sub

    Private Sub cboValue1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboValue1.SelectedIndexChanged
        If IsInitialising Then Exit Sub
        txtValue1_TextChanged(txtValue1, New System.EventArgs())
    End Sub

    Private Sub cboValue2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboValue2.TextChanged
        If IsInitialising Then Exit Sub
        txtValue1_TextChanged(txtValue1, New System.EventArgs())
    End Sub

    Private Sub cboValue2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboValue2.SelectedIndexChanged
        If IsInitialising Then Exit Sub
        txtValue1_TextChanged(txtValue1, New System.EventArgs())
    End Sub

    Private Sub cboValue3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboValue3.TextChanged
        If IsInitialising Then Exit Sub
        txtValue1_TextChanged(txtValue1, New System.EventArgs())
    End Sub

    Private Sub cboValue3_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboValue3.SelectedIndexChanged
        If IsInitialising Then Exit Sub
        txtValue1_TextChanged(txtValue1, New System.EventArgs())
    End Sub

    Private Sub cboValue4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboValue4.TextChanged
        If IsInitialising Then Exit Sub
        txtValue1_TextChanged(txtValue1, New System.EventArgs())
    End Sub

    Private Sub cboValue4_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboValue4.SelectedIndexChanged
        If IsInitialising Then Exit Sub
        txtValue1_TextChanged(txtValue1, New System.EventArgs())
    End Sub

    Private Sub cboValue5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboValue5.TextChanged
        If IsInitialising Then Exit Sub
        txtValue1_TextChanged(txtValue1, New System.EventArgs())
    End Sub

    Private Sub cboValue5_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboValue5.SelectedIndexChanged
        If IsInitialising Then Exit Sub
        txtValue1_TextChanged(txtValue1, New System.EventArgs())
    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Me.Close()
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

    Private Sub frmWheatstone_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Load
        ' Applies the R4 layout and clears the inputs on first show, but only when optR4 is
        ' already checked, because the handler acts only on a checked sender.
        optR4_CheckedChanged(optR4, New System.EventArgs())
    End Sub

    Private Sub frmWheatstone_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
        ' Assumes the MDI parent is an fclsAssistant; CType throws if the form has another parent
        ' or none.
        FormCollection.RemoveForm(Me, CType(Me.MdiParent, fclsAssistant).mnuWheatstone)
    End Sub

    ''' <summary>
    ''' Each assignment raises a change event that reruns the calculation, and the blank fields make
    ''' it clear the result at once. The resistor combos are reset to index 2 and the voltage combo
    ''' to index 0.
    ''' </summary>
    Private Sub Clear_Text()
        txtValue1.Text = ""
        txtValue2.Text = ""
        txtValue3.Text = ""
        txtValue4.Text = ""
        txtValue5.Text = ""
        txtResult.Text = ""
        cboValue1.SelectedIndex = 2
        cboValue2.SelectedIndex = 2
        cboValue3.SelectedIndex = 2
        cboValue4.SelectedIndex = 2
        cboValue5.SelectedIndex = 0
    End Sub

    Private Sub optR4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optR4.CheckedChanged
        If IsInitialising Then Exit Sub
        ' eventSender is late-bound (Option Strict Off), so Checked is resolved at run time. It is
        ' False for the button being cleared, and only the newly checked button changes the
        ' layout.
        If eventSender.Checked Then

            lblFormula.Text = "Formula: R4 = (R3 * R2) / R1"
            Clear_Text()
            lblEnterVal4.Visible = False
            txtValue4.Visible = False
            cboValue4.Visible = False
            lblEnterVal5.Text = "R4 Preferred Value = "
            txtPreferred.Text = ""
            txtPreferred.Visible = True
            txtValue5.Visible = False
            cboValue5.Visible = False
            ' Moves the result row up to the place of the hidden R4 row so no gap is left.
            lblResult.Top = lblEnterVal4.Top
            lblResult.Text = "R4 ="
            txtResult.Top = txtValue4.Top
        End If
    End Sub

    Private Sub optVbridge_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optVbridge.CheckedChanged
        If IsInitialising Then Exit Sub
        If eventSender.Checked Then

            lblFormula.Text = "Vbridge = (R4 / (R3 + R4)) - (R2 / (R1 + R2)) * V"
            Clear_Text()
            lblEnterVal4.Visible = True
            txtValue4.Visible = True
            cboValue4.Visible = True
            lblEnterVal5.Text = "Enter V:"
            txtPreferred.Visible = False
            txtValue5.Visible = True
            cboValue5.Visible = True
            ' Puts the result row back one row below the V row, at its designer position.
            lblResult.Top = 2 * lblEnterVal5.Top - lblEnterVal4.Top
            lblResult.Text = "Vbridge ="
            txtResult.Top = 2 * txtValue5.Top - txtValue4.Top
        End If
    End Sub

    ''' <summary>
    ''' The single calculation routine, whichever control raised the event; the mode is read from
    ''' optR4 each time rather than stored.
    ''' </summary>
    Private Sub txtValue1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValue1.TextChanged
        If IsInitialising Then Exit Sub
        Dim UnitRes1 As Decimal
        Dim UnitRes2 As Decimal
        Dim UnitRes3 As Decimal
        Dim UnitRes4 As Decimal
        Dim UnitV As Decimal
        Dim Res As Decimal
        Dim ResunitValue As Decimal
        Dim ResUnitIndex As SByte
        If optR4.Checked = True Then

            '-- Calculate R4 value for balanced bridge
            If txtValue1.Text = "" Or txtValue2.Text = "" Or txtValue3.Text = "" Then
                txtResult.Text = ""
                txtPreferred.Text = ""
                Exit Sub
            End If
            '-- Validate entered data
            If Not CheckIfNumeric(txtValue1.Text) Or Not CheckIfNumeric(txtValue2.Text) Or Not CheckIfNumeric(txtValue3.Text) Then
                txtResult.Text = "Invalid Data Entered!"
                txtPreferred.Text = ""
                Exit Sub
            End If
            ' Rejecting zero and negative values keeps R1 from being zero in the division below.
            If CDec(txtValue1.Text) <= 0 Or CDec(txtValue2.Text) <= 0 Or CDec(txtValue3.Text) <= 0 Then
                txtResult.Text = "Invalid! Check Values > 0"
                txtPreferred.Text = ""
                Exit Sub
            End If
            '-- Convert values to common unitistor value
            ResunitValue = CDec(txtValue1.Text)
            ResUnitIndex = CSByte(cboValue1.SelectedIndex)
            UnitRes1 = Units_Resistance(ResunitValue, ResUnitIndex)
            ResunitValue = CDec(txtValue2.Text)
            ResUnitIndex = CSByte(cboValue2.SelectedIndex)
            UnitRes2 = Units_Resistance(ResunitValue, ResUnitIndex)
            ResunitValue = CDec(txtValue3.Text)
            ResUnitIndex = CSByte(cboValue3.SelectedIndex)
            UnitRes3 = Units_Resistance(ResunitValue, ResUnitIndex)
            '-- Calculate result (R4)
            Res = UnitRes3 * UnitRes2 / UnitRes1
            '-- Display result
            txtResult.Text = Format_Resistance(Res)
            ' The preferred value is computed from the exact R4, and both are formatted the same
            ' way.
            txtPreferred.Text = Format_Resistance(GetResPrefVal(Res))
        Else

            '-- Calculate Vbridge value
            If txtValue1.Text = "" Or txtValue2.Text = "" Or txtValue3.Text = "" Or txtValue4.Text = "" Or txtValue5.Text = "" Then
                txtResult.Text = ""
                Exit Sub
            End If
            '-- Validate entered data
            If Not CheckIfNumeric(txtValue1.Text) Or Not CheckIfNumeric(txtValue2.Text) Or Not CheckIfNumeric(txtValue3.Text) Or Not CheckIfNumeric(txtValue4.Text) Or Not CheckIfNumeric(txtValue5.Text) Then
                txtResult.Text = "Invalid Data Entered!"
                Exit Sub
            End If
            ' Every value must be positive, so R1+R2 and R3+R4 can never be zero below.
            If CDec(txtValue1.Text) <= 0 Or CDec(txtValue2.Text) <= 0 Or CDec(txtValue3.Text) <= 0 Or CDec(txtValue4.Text) <= 0 Or CDec(txtValue5.Text) <= 0 Then
                txtResult.Text = "Invalid! Check Values > 0"
                Exit Sub
            End If
            '-- Convert values to common unitistor value
            ResunitValue = CDec(txtValue1.Text)
            ResUnitIndex = CSByte(cboValue1.SelectedIndex)
            UnitRes1 = Units_Resistance(ResunitValue, ResUnitIndex)
            ResunitValue = CDec(txtValue2.Text)
            ResUnitIndex = CSByte(cboValue2.SelectedIndex)
            UnitRes2 = Units_Resistance(ResunitValue, ResUnitIndex)
            ResunitValue = CDec(txtValue3.Text)
            ResUnitIndex = CSByte(cboValue3.SelectedIndex)
            UnitRes3 = Units_Resistance(ResunitValue, ResUnitIndex)
            ResunitValue = CDec(txtValue4.Text)
            ResUnitIndex = CSByte(cboValue4.SelectedIndex)
            UnitRes4 = Units_Resistance(ResunitValue, ResUnitIndex)
            ' The supply voltage goes through Units_CurrentVoltage with its own combo rather than
            ' the resistance converter.
            UnitV = Units_CurrentVoltage(CDec(txtValue5.Text), CSByte(cboValue5.SelectedIndex))
            '-- Calculate result (Vbridge)
            UnitRes1 = (UnitRes2 / (UnitRes1 + UnitRes2))
            UnitRes3 = (UnitRes4 / (UnitRes3 + UnitRes4))
            ' For example, R1 = R2 = 1k gives 0.5, and R3 = 1k with R4 = 3k gives 0.75; with V =
            ' 10 the result is (0.75-0.5)*10 = 2.5 V.
            UnitRes1 = (UnitRes3 - UnitRes1) * UnitV
            '-- Display result
            If UnitRes1 < 0 Then
                txtResult.Text = "-" & Format_Volts(CDec(Mid(CStr(UnitRes1), 2)))
            Else
                txtResult.Text = Format_Volts(UnitRes1)
            End If
        End If
    End Sub

    Private Sub txtValue2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValue2.TextChanged
        If IsInitialising Then Exit Sub
        txtValue1_TextChanged(txtValue1, New System.EventArgs())
    End Sub

    Private Sub txtValue3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValue3.TextChanged
        If IsInitialising Then Exit Sub
        txtValue1_TextChanged(txtValue1, New System.EventArgs())
    End Sub

    Private Sub txtValue4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValue4.TextChanged
        If IsInitialising Then Exit Sub
        txtValue1_TextChanged(txtValue1, New System.EventArgs())
    End Sub

    Private Sub txtValue5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValue5.TextChanged
        If IsInitialising Then Exit Sub
        txtValue1_TextChanged(txtValue1, New System.EventArgs())
    End Sub

    '----------------------------------
    '-- Common forms routines
    '----------------------------------
    Public Overrides Sub Load_Help()
        ' Opens the calculator's topic in the help file under the application's startup folder.
        Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm", HelpNavigator.Topic, "Wheatstone Bridge Calculator.htm")
    End Sub

    Public Overrides Sub Save_Report()
        ' The result box doubles as the "nothing calculated" test: an empty result shows
        ' Save_Message instead of writing. A false return from Save_Header ends the save before
        ' the body and footer are written.
        If txtResult.Text = "" Then Save_Message() : Exit Sub
        If Not Save_Header(Text, Me.Handle.ToInt32) Then Exit Sub
        Save_Body()
        Save_Footer()
    End Sub

    Public Sub Save_Body()
        ' Writes to file number 1, so it must run only after a header call has left that file
        ' open. Both Save_Report and Print_Report call it that way.
        PrintLine(1, "Formulae:", TAB(15), "For a balanced bridge R4 = (R3 * R2) / R1")
        PrintLine(1, TAB(15), "Vbridge = (R4 / (R3 + R4)) - (R2 / (R1 + R2)) * V")
        PrintLine(1)
        PrintLine(1, "Symbols:", TAB(15), "R1 to R4 = Bridge resistor values - see diagram (Units: Ohms)")
        PrintLine(1, TAB(15), "Vbridge = Voltage across bridge - see diagram (Units: Volts)")
        PrintLine(1, TAB(15), "V = Supply voltage (Units: Volts)")
        PrintLine(1)
        ' The data written follows the current mode, so the report matches the visible layout only
        ' while the option buttons are unchanged since the last calculation.
        If optR4.Checked Then

            PrintLine(1, "Data:", TAB(15), "Calculate " & optR4.Text)
            PrintLine(1, TAB(15), "R1 = " & txtValue1.Text & " " & cboValue1.Text)
            PrintLine(1, TAB(15), "R2 = " & txtValue2.Text & " " & cboValue2.Text)
            PrintLine(1, TAB(15), "R3 = " & txtValue3.Text & " " & cboValue3.Text)
            PrintLine(1)
            PrintLine(1, "Result:", TAB(15), "R4 = " & txtResult.Text)
            ' Adds the GetResSeries text directly after the preferred value, with no separator
            ' added here.
            PrintLine(1, TAB(15), "R4 Preferred = " & txtPreferred.Text & GetResSeries())
        Else

            PrintLine(1, "Data:", TAB(15), "Calculate " & optVbridge.Text)
            PrintLine(1, TAB(15), "R1 = " & txtValue1.Text & " " & cboValue1.Text)
            PrintLine(1, TAB(15), "R2 = " & txtValue2.Text & " " & cboValue2.Text)
            PrintLine(1, TAB(15), "R3 = " & txtValue3.Text & " " & cboValue3.Text)
            PrintLine(1, TAB(15), "R4 = " & txtValue4.Text & " " & cboValue4.Text)
            PrintLine(1, TAB(15), "V = " & txtValue5.Text & " " & cboValue5.Text)
            PrintLine(1)
            PrintLine(1, "Result:", TAB(15), "Vbridge = " & txtResult.Text)
        End If
    End Sub

    Public Overrides Sub Print_Report(Optional ByVal Preview As Boolean = False)
        ' Uses the same empty-result guard as saving, then reuses Save_Body for the printed text;
        ' Preview is passed through to the header and finalise calls.
        If txtResult.Text = "" Then Print_Message() : Exit Sub
        If Not Print_Header(Text, Preview) Then Exit Sub
        Save_Body()
        Print_Finalise(Preview)
    End Sub

    Public Overrides Sub Show_InfoPanel()

        ' Restores a minimized window before changing its width, so the new width applies to the
        ' normal window.
        If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal
        fraInfo.Visible = True
        ' The wider form (529) leaves room for the info frame; Hide_InfoPanel shrinks it back to
        ' 329.
        Me.Width = 529
    End Sub

    Public Overrides Sub Hide_InfoPanel()

        If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal
        ' The width is reduced before the frame is hidden, the reverse of the order used when
        ' showing it.
        Me.Width = 329
        fraInfo.Visible = False
    End Sub
End Class
