' Works out the combined capacitance of a user-built list of capacitors, either in series or in
' parallel, and compares it with an optional target value. Each accepted entry is converted by
' Units_Capacitance and stored in ValuesList, while its display text goes into lstValues at the
' same position. UpdateTotal recomputes Total from ValuesList, shows it with its nearest preferred
' value, and then calls CalcAdvanced to fill the target fields. The two lists must stay
' index-aligned, because removal uses the list box index to find the Collection item. Switching
' between series and parallel wipes every entry through ClearData.
Option Explicit On

Friend Class fclsCapSeriesParallel
    Inherits fclsChildBase
    ''' <summary>
    ''' Starts True so that CheckedChanged events raised inside InitializeComponent return early.
    ''' The constructor sets it False once the controls exist.
    ''' </summary>
    Private IsInitialised As Boolean = True
    ''' <summary>
    ''' A 1-based Collection of Decimal values, kept in the same order as the items in lstValues.
    ''' </summary>
    Private ValuesList As New Collection
    ''' <summary>
    ''' Combined capacitance in the same units as ValuesList. CalcAdvanced treats zero as "no result
    ''' yet".
    ''' </summary>
    Dim Total As Decimal

    Private Property IsInitialising() As Boolean
        Get
            Return IsInitialised
        End Get
        Set(ByVal value As Boolean)
            IsInitialised = value
        End Set
    End Property

#Region "Control Procedures"

    Public Sub New()
        InitializeComponent()
        ' Cleared only after InitializeComponent, so designer-set option states do not trigger the
        ' clear-all logic.
        IsInitialising = False
    End Sub

    Private Sub cmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Click
        Const Msg1 As String = "Invalid value! Total remains unchanged."
        Const Title As String = "Series / Parallel Capacitors"

        'Check the value is numeric and positive
        If txtValue.Text = "" Then 'Blank
            txtValue.Focus()
            Exit Sub
        ElseIf Not CheckIfNumeric(txtValue.Text) Then 'Not numeric
            Call MsgBox(Msg1, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Title)
            txtValue.Focus()
            Exit Sub
        ElseIf CType(txtValue.Text, Decimal) <= 0 Then 'Non-positive
            Call MsgBox(Msg1, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Title)
            txtValue.Focus()
            Exit Sub
        End If

        ' The unit combo index is passed as SByte to Units_Capacitance. The same index picks the
        ' display suffix below.
        Dim Value As Decimal = Units_Capacitance(CType(txtValue.Text, Decimal), CType(cboValue.SelectedIndex, SByte))
        ValuesList.Add(Value)

        ' The suffix is for display only; an index outside 0–4 leaves it blank.
        Dim Postfix As String = ""
        Select Case cboValue.SelectedIndex
            Case 0 : Postfix = "F"
            Case 1 : Postfix = "mF"
            Case 2 : Postfix = "uF"
            Case 3 : Postfix = "nF"
            Case 4 : Postfix = "pF"
        End Select
        ' Appended last so its position matches the ValuesList item just added.
        lstValues.Items.Add(Trim(txtValue.Text) & " " & Postfix)

        Call UpdateTotal()

        'Blank value entry box
        txtValue.Text = ""
        cmdClear.Enabled = True
    End Sub

    Private Sub cmdClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClear.Click
        Call ClearData()
    End Sub

    ''' <summary>
    ''' Resets both value stores and every output box. UpdateTotal also calls this when the last
    ''' value is removed.
    ''' </summary>
    Private Sub ClearData()
        txtValue.Text = ""
        txtTotal.Text = ""
        Total = 0
        ValuesList.Clear()
        lstValues.Items.Clear()
        txtPreferred.Text = ""
        txtError.Text = ""
        txtPCError.Text = ""
        txtRemainder.Text = ""
        txtPreferredRemainder.Text = ""
        cmdClear.Enabled = False
        txtValue.Focus()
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

    Private Sub frmCapSeriesParallel_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Assign defaults
        cboValue.SelectedIndex = 2
        ' Index 2 is the default selection for both unit combos. For cboValue, that index shows as
        ' "uF" in cmdAdd_Click's suffix mapping.
        cboTarget.SelectedIndex = 2
        'Assign initial formula
        lblFormula.Text = "Formula: (1/C) = (1/C1) + (1/C2) + (1/C3) + ..."
    End Sub

    Private Sub frmCapSeriesParallel_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        ' Assumes this form is an MDI child of fclsAssistant; the cast fails otherwise.
        Call RemoveForm(Me, CType(Me.MdiParent, fclsAssistant).mnuCapSeriesParallel)
    End Sub

    Private Sub optParallel_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optParallel.CheckedChanged
        ' Ignores events fired while the form is still being built.
        If IsInitialising Then Exit Sub

        'Display Formula
        If eventSender.Checked Then
            ' Existing entries are cleared, so a total is never built from values entered under
            ' the other formula.
            lblFormula.Text = "Formula: C = C1 + C2 + C3 + ..."
            'Clear all values
            cmdClear_Click(cmdClear, New System.EventArgs())
        End If
    End Sub

    Private Sub optSeries_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSeries.CheckedChanged
        If IsInitialising Then Exit Sub

        'Display Formula
        If eventSender.Checked Then
            lblFormula.Text = "Formula: (1/C) = (1/C1) + (1/C2) + (1/C3) + ..."
            'Clear all values
            cmdClear_Click(cmdClear, New System.EventArgs())
        End If
    End Sub

    Private Sub btnShowAdvanced_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowAdvanced.Click
        btnShowAdvanced.Visible = False
        btnHideAdvanced.Visible = True
        pnlAdvanced.Visible = True
        ' Makes the window taller to show the advanced panel; btnHideAdvanced_Click restores 306.
        Me.Height = 450
    End Sub

    Private Sub btnHideAdvanced_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHideAdvanced.Click
        Me.Height = 306
        pnlAdvanced.Visible = False
        btnShowAdvanced.Visible = True
        btnHideAdvanced.Visible = False
    End Sub

    ''' <summary>
    ''' Compares Total with the target and works out the extra capacitor needed to reach it. In
    ''' parallel mode, Total 10 uF with target 15 uF gives Difference 5 uF, a remainder of 5 uF and
    ''' an error of 33.3%.
    ''' </summary>
    Private Sub CalcAdvanced()
        'Exit if total is zero, no total, no target value or target value is not a number
        If Total = 0 Or txtTarget.Text = "" Or Not CheckIfNumeric(txtTarget.Text) Then
            txtError.Text = ""
            txtPCError.Text = ""
            txtRemainder.Text = ""
            txtPreferredRemainder.Text = ""
            Exit Sub
        End If

        ' Same unit conversion as the entered values, so Target and Total can be compared
        ' directly.
        Dim Target As Decimal = Units_Capacitance(CType(txtTarget.Text, Decimal), CSByte(cboTarget.SelectedIndex))
        Dim Difference As Decimal

        If optParallel.Checked Then
            'C = C1 + C2 + ...
            'C1 = C - C2 - ...
            Difference = Math.Abs(Target - Total)
            ' An exact match needs no extra capacitor.
            If Difference = 0 Then
                txtRemainder.Text = "None"
                txtPreferredRemainder.Text = "N/A"
            ElseIf Total > Target Then
                ' In parallel, adding capacitors only raises the total, so a target below it
                ' cannot be reached.
                txtRemainder.Text = "Total > Target"
                txtPreferredRemainder.Text = "N/A"
            Else
                txtRemainder.Text = Format_Capacitance(Difference)
                txtPreferredRemainder.Text = Format_Capacitance(GetCapPrefVal(Difference))
            End If
        Else
            Difference = Math.Abs(Target - Total)
            If Difference = 0 Then
                txtRemainder.Text = "None"
                txtPreferredRemainder.Text = "N/A"
            ElseIf Total < Target Then
                ' In series, adding capacitors only lowers the total, so a target above it cannot
                ' be reached.
                txtRemainder.Text = "Total < Target"
                txtPreferredRemainder.Text = "N/A"
            Else
                ' Series capacitors add like parallel resistors: 1 / (1 / Target - 1 / Total)
                Dim Rem1 As Decimal = Target * Total / (Total - Target)
                ' With Total 10 uF and target 6 uF: 6 × 10 / (10 − 6) = 15 uF. Check: 1/10 + 1/15
                ' = 1/6.
                txtRemainder.Text = Format_Capacitance(Rem1)
                txtPreferredRemainder.Text = Format_Capacitance(GetCapPrefVal(Rem1))
            End If
        End If

        ' The error is the absolute difference in both modes.
        txtError.Text = Format_Capacitance(Difference)
        ' A target of "0" passes the numeric check, so this guard prevents dividing by zero.
        If Target <> 0 Then
            Dim Percent As Decimal = (Difference / Target) * 100
            txtPCError.Text = Math.Round(Percent, 1) & "%"
        Else
            txtPCError.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Recomputes on every keystroke, so partial or invalid text simply blanks the advanced fields.
    ''' </summary>
    Private Sub txtTarget_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTarget.TextChanged
        Call CalcAdvanced()
    End Sub
    Private Sub cboTarget_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTarget.SelectedIndexChanged
        Call CalcAdvanced()
    End Sub

#End Region

#Region "Print & Save Procedures"
    ''' <summary>
    ''' Prints only when a total is shown; a False from Print_Header aborts before anything is
    ''' written.
    ''' </summary>
    Public Overrides Sub Print_Report(Optional ByVal Preview As Boolean = False)
        'Check if we got a result
        If txtTotal.Text = "" Then
            Call Print_Message()
            Exit Sub
        End If

        If Print_Header(Me.Text, Preview) = False Then Exit Sub

        'Save main body text
        Call Save_Body()

        'Print footer and close text file
        Call Print_Finalise(Preview)
    End Sub

    ''' <summary>
    ''' The order is Save_Header, then Save_Body, then Save_Footer. The body writes to file number
    ''' 1, which it expects to be open already.
    ''' </summary>
    Public Overrides Sub Save_Report()
        'Check if we got a result
        If txtTotal.Text = "" Then
            Call Save_Message()
            Exit Sub
        End If

        'Save header text and get output text file
        If Save_Header(Me.Text, Me.Handle.ToInt32) = False Then Exit Sub

        'Save main body text
        Call Save_Body()

        'Save 'standard' text and footer
        Call Save_Footer()
    End Sub

    ''' <summary>
    ''' Shared by the print and save paths. It writes to file number 1, so it must run after a
    ''' header call and before the footer or finalise call.
    ''' </summary>
    Sub Save_Body()
        'This saves the main body of the report

        'Formula used
        PrintLine(1, "Formulae:", TAB(15), "1/C = 1/C1 + 1/C2 + 1/C3 + ... (Capacitors in Series)")
        PrintLine(1, TAB(15), "C = C1 + C2 + C3 + ... (Capacitors in Parallel)")
        PrintLine(1)

        'Symbols used
        PrintLine(1, "Symbols:", TAB(15), "C = Capacitance (Units: Farads)")
        PrintLine(1)

        'Values used
        If optSeries.Checked = True Then
            PrintLine(1, "Data:", TAB(15), "Calculate Capacitors in Series")
        Else
            PrintLine(1, "Data:", TAB(15), "Calculate Capacitors in Parallel")
        End If
        PrintLine(1, TAB(15), "Number of Capacitors = " & lstValues.Items.Count)
        PrintLine(1)
        ' Entries are numbered from 1, while the list box is read at I − 1.
        For I As Int16 = 1 To CShort(lstValues.Items.Count)
            PrintLine(1, TAB(15), Trim(Str(I) & ":"), TAB(20), lstValues.Items(I - 1))
        Next
        PrintLine(1)

        'Results
        PrintLine(1, "Results:", TAB(15), "C = " & txtTotal.Text)
        'Advanced
        PrintLine(1, TAB(15), "Nearest preferred value = " & txtPreferred.Text & GetCapSeries())
        ' Advanced data is included only while the panel is open (the hide button is visible) and
        ' CalcAdvanced has produced an error value.
        If btnHideAdvanced.Visible And txtError.Text.Length > 0 Then
            'Include the advanced data
            PrintLine(1)
            PrintLine(1, TAB(15), "Target Capacitance = " & txtTarget.Text & " " & cboTarget.Text)
            PrintLine(1, TAB(15), "Error from Target = " & txtError.Text & " (" & txtPCError.Text & ")")
            PrintLine(1, TAB(15), "Remainder to Make Target = " & txtRemainder.Text)
            PrintLine(1, TAB(15), "Preferred Remainder = " & txtPreferredRemainder.Text)
        End If
    End Sub

    Public Overrides Sub Load_Help()
        Const HELPINDEX As String = "Series Parallel Capacitors.htm"
        Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm", HelpNavigator.Topic, HELPINDEX)
    End Sub

    Public Overrides Sub Show_InfoPanel()
        'Show Information panel
        If WindowState = System.Windows.Forms.FormWindowState.Minimized Then
            WindowState = System.Windows.Forms.FormWindowState.Normal
        End If
        fraInfo.Visible = True
        ' Widens the form to reveal fraInfo; Hide_InfoPanel shrinks it back to 383.
        Me.Width = 520
    End Sub

    Public Overrides Sub Hide_InfoPanel()
        'Hide Information panel
        If WindowState = System.Windows.Forms.FormWindowState.Minimized Then
            WindowState = System.Windows.Forms.FormWindowState.Normal
        End If
        fraInfo.Visible = False
        Me.Width = 383
    End Sub
#End Region

    Private Sub txtValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValue.TextChanged
        If txtValue.Text = "" Then
            ' Add stays disabled while the box is empty.
            cmdAdd.Enabled = False
        Else
            cmdAdd.Enabled = True
        End If
    End Sub

    Private Sub btnRemoveSelected_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveSelected.Click
        If lstValues.SelectedItems.Count > 0 Then
            ' The Collection is 1-based, hence + 1. It must be removed before RemoveAt, because
            ' SelectedIndex changes once the list box item is gone.
            Me.ValuesList.Remove(lstValues.SelectedIndex + 1)
            lstValues.Items.RemoveAt(lstValues.SelectedIndex)
            Call UpdateTotal()
        End If
    End Sub

    ''' <summary>
    ''' In series mode, reciprocals are summed and inverted: 10 uF and 15 uF give 1/10 + 1/15 = 1/6,
    ''' so 6 uF. In parallel mode the values are simply added.
    ''' </summary>
    Private Sub UpdateTotal()
        'Calculate total
        Total = 0D
        If ValuesList.Count <> 0 Then
            If optSeries.Checked Then
                For Each Value As Decimal In ValuesList
                    Total += 1 / Value
                Next
                Total = 1 / Total
            Else
                For Each Value As Decimal In ValuesList
                    Total += Value
                Next
            End If

            'Display value and prefered value
            txtTotal.Text = Format_Capacitance(Total)
            ' Passes the new total to GetCapPrefVal and shows the result beside the exact total.
            txtPreferred.Text = Format_Capacitance(GetCapPrefVal(Total))

            'Update advanced information 
            Call CalcAdvanced()

            'Set focus on Value text box
            txtValue.Focus()
        Else
            ' An empty list resets the whole form rather than showing a zero total.
            Call ClearData()
        End If
    End Sub

    Private Sub lstValues_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstValues.SelectedIndexChanged
        ' Remove is enabled only while an item is selected.
        If lstValues.SelectedItems.Count <> 0 Then
            btnRemoveSelected.Enabled = True
        Else
            btnRemoveSelected.Enabled = False
        End If
    End Sub

End Class
