Friend Class fclsResSeriesParallel

    Inherits fclsChildBase

    ''' <summary>
    ''' Starts True so that IsInitialising reads True while InitializeComponent runs. The option
    ''' handlers then exit when the designer sets optSeries.Checked.
    ''' </summary>
    Private IsInitialised As Boolean = True '//Used to prevent procedures being called prior to completly initialising

    Private Property IsInitialising As Boolean
        Get
            Return IsInitialised
        End Get
        Set(ByVal value As Boolean)
            IsInitialised = value
        End Set
    End Property

    ''' <summary>
    ''' Resistor values in ohms, in the order entered. It must stay the same length and order as
    ''' lstValues, because removal matches them by index.
    ''' </summary>
    Dim ValuesList As New Collection

    ''' <summary>
    ''' Combined resistance in ohms. It is set to 0 before each sum and stays 0 when no values are
    ''' entered.
    ''' </summary>
    Dim Total As Decimal

    Public Sub New()

        InitializeComponent()

        ' Cleared only after InitializeComponent. From here on, option changes clear the data.
        IsInitialising = False

    End Sub

    Private Sub cmdAdd_Click(ByVal eventSender As System.Object,
                                ByVal eventArgs As System.EventArgs) Handles cmdAdd.Click
        '//Add value to total if there is no value entry error, and not zero

        If txtValue.Text = "" Then
            txtValue.Focus()

            Exit Sub
        End If

        '//Check for number
        If Not CheckIfNumeric(txtValue.Text) Then

            MsgBox("Invalid value! Total remains unchanged.", MsgBoxStyle.Critical, "Series / Parallel Resistors")

            txtValue.Focus()

            Exit Sub
        End If

        '//Perform range check, must be > 0
        If CDec(txtValue.Text) <= 0 Then

            MsgBox("Invalid value! Total remains unchanged.", MsgBoxStyle.Critical, "Series / Parallel Resistors")

            txtValue.Focus()

            Exit Sub
        End If

        Dim ResValue As Decimal = CDec(txtValue.Text)

        ' The index follows the item order of cboValue: Megohms, Kilohms, Ohms, Milliohms. The
        ' Select Case below relies on the same order.
        Dim SIPrefix As SByte = cboValue.SelectedIndex

        '// now convert value into base (Ohms) units 

        Dim NewValue As Decimal = Units_Resistance(ResValue,
                                                    SIPrefix)

        '//Add new value to list

        ValuesList.Add(NewValue)

        '//Add new value to listbox

        Dim Units As String = ""

        Select Case cboValue.SelectedIndex

            Case 0

                Units = "MOhm"

            Case 1

                Units = "kOhm"

            Case 2

                Units = "Ohm"

            Case 3

                Units = "mOhm"

        End Select

        ' The list box shows the value as typed, with its unit, not the converted ohms. The report
        ' prints these strings.
        lstValues.Items.Add(Trim(txtValue.Text) & " " & Units)

        '//Recalculate total

        UpdateTotal()

        '//clear value control

        txtValue.Text = ""


        ' Clear is enabled once at least one value has been added. ClearData disables it again.
        cmdClear.Enabled = True
    End Sub


    Private Sub cmdClear_Click(ByVal eventSender As System.Object,
                               ByVal eventArgs As System.EventArgs) Handles cmdClear.Click
        '//Reset total


        ClearData()

    End Sub

    Private Sub ClearData()

        txtValue.Text = ""

        txtTotal.Text = ""

        Total = 0

        ValuesList.Clear() 'Empty list of resistor values

        lstValues.Items.Clear()

        txtPreferred.Text = ""

        txtError.Text = ""

        txtPCError.Text = ""

        txtRemainder.Text = ""

        txtPreferredRemainder.Text = ""

        cmdClear.Enabled = False

        txtValue.Focus()

    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object,
                                ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        '//Close Form
        Close()

    End Sub

    Private Sub cmdHelp_Click(ByVal eventSender As System.Object,
                                ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click
        '//Show help
        Load_Help()


    End Sub

    Private Sub cmdPrint_Click(ByVal eventSender As System.Object,
                                ByVal eventArgs As System.EventArgs) Handles cmdPrint.Click
        '//Print output
        Print_Report()

    End Sub

    Private Sub cmdSave_Click(ByVal eventSender As System.Object,
                                ByVal eventArgs As System.EventArgs) Handles cmdSave.Click
        '//Save output
        Save_Report()

    End Sub

    Private Sub frmResSeriesParallel_Load(ByVal eventSender As System.Object,
                                          ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        '//Set size of ohms combo to Ohms
        cboValue.SelectedIndex = 2

        '//Set target to Ohms
        cboTarget.SelectedIndex = 2

        '//Set formula
        lblFormula.Text = "Formula: R = R1 + R2 + R3 + ..."

    End Sub

    Private Sub frmResSeriesParallel_Closed(ByVal eventSender As System.Object,
                                            ByVal eventArgs As System.EventArgs) Handles Me.Closed

        '//Remove form from collection
        RemoveForm(Me, CType(MdiParent, fclsAssistant).mnuResSeriesParallel)

    End Sub

    Private Sub optParallel_CheckedChanged(ByVal eventSender As System.Object,
                                           ByVal eventArgs As System.EventArgs) Handles optParallel.CheckedChanged
        '//Calculating resistors in parallel
        If IsInitialising Then Exit Sub

        ' Switching options fires this on both buttons. Only the newly checked one updates the
        ' formula and clears.
        If eventSender.Checked Then
            lblFormula.Text = "Formula: (1/R) = (1/R1) + (1/R2) + (1/R3) + ..."

            ' Changing configuration discards all entered resistors and results.
            cmdClear_Click(cmdClear, New System.EventArgs)
        End If

    End Sub

    Private Sub optSeries_CheckedChanged(ByVal eventSender As System.Object,
                                         ByVal eventArgs As System.EventArgs) Handles optSeries.CheckedChanged
        '//Calculating resistors in series
        If IsInitialising Then Exit Sub

        If eventSender.Checked Then
            lblFormula.Text = "Formula: R = R1 + R2 + R3 + ..."

            cmdClear_Click(cmdClear, New System.EventArgs)
        End If

    End Sub
    Public Overrides Sub Save_Report()
        '//Save report to a file
        If txtTotal.Text = "" Then

            ' An empty total means no resistors have been entered.
            Save_Message() 'No data, show message and quit

            Exit Sub

        End If

        '// produce the header

        If Not Save_Header(Text, Handle.ToInt32) Then Exit Sub 'Quit saving if user selects cancel

        '//Save the body

        Save_Body()

        '//Finish off the save with a footer

        Save_Footer()

    End Sub
    Sub Save_Body()
        '//Called from sub routines

        '//Save main body

        PrintLine(1, "Formulae:", TAB(15), "R = R1 + R2 +R3 + ... (Resistors in Series)")

        PrintLine(1, TAB(15), "1/R = 1/R1 + 1/R2 + 1/R3 + ... (Resistors in Parallel)")

        PrintLine(1)

        PrintLine(1, "Symbols:", TAB(15), "R = Resistance (Units: Ohms)")

        PrintLine(1)

        If optSeries.Checked Then

            PrintLine(1, "Data:", TAB(15), "Calculate Resistors in Series")

        Else

            PrintLine(1, "Data:", TAB(15), "Calculate Resistors in Parallel")

        End If

        PrintLine(1, TAB(15), "Number of Resistors = " & lstValues.Items.Count)

        PrintLine(1)

        ' Report numbering starts at 1, while Items is 0-based.
        For Val As Short = 1 To lstValues.Items.Count

            PrintLine(1, TAB(15), Trim(Str(Val) & ":"), TAB(20), lstValues.Items(Val - 1))

        Next

        PrintLine(1)

        '//Results section

        PrintLine(1, "Results:", TAB(15), "R = " & txtTotal.Text)

        PrintLine(1, TAB(15), "R Preferred = " & txtPreferred.Text & GetResSeries())

        ' Target results are written only when the advanced panel is open and a target result
        ' exists.
        If btnHideAdvanced.Visible And txtError.Text.Length > 0 Then 'if advanced options are shown and target resistance is entered

            PrintLine(1)

            PrintLine(1, TAB(15), "Target Resistance = " & txtTarget.Text & " " & cboTarget.Text)

            PrintLine(1, TAB(15), "Error from Target = " & txtError.Text & " (" & txtPCError.Text & ")")

            PrintLine(1, TAB(15), "Remainder to Make Target = " & txtRemainder.Text)

            PrintLine(1, TAB(15), "Preferred Remainder = " & txtPreferredRemainder.Text)

        End If

    End Sub


    Public Overrides Sub Print_Report(Optional ByVal Preview As Boolean = False)
        '//Print the report
        If txtTotal.Text = "" Then

            Print_Message() 'No data, show message and quit

            Exit Sub

        End If

        '// produce the header (i.e. form name, underline, etc.)

        If Not Print_Header(Text, Preview) Then Exit Sub

        ' The same body is used for printing and saving.
        Call Save_Body() 'Print body data

        Print_Finalise(Preview)

    End Sub

    Public Overrides Sub Load_Help()
        '//Shows help

        '// Display the general help file

        Help.ShowHelp(Me,
                      Application.StartupPath &
                      "\Help\Assistant.chm",
                      HelpNavigator.Topic,
                      "Series Parallel Resistors.htm")

    End Sub


    Public Overrides Sub Show_InfoPanel()
        '//Shows advanced info pane, with formulae and notes about sizing
        If WindowState = System.Windows.Forms.FormWindowState.Minimized Then WindowState = FormWindowState.Normal

        fraInfo.Visible = True

        ' fraInfo spans x = 367 to 507. A width of 530 shows it and 384 cuts it off.
        Width = 530

    End Sub

    Public Overrides Sub Hide_InfoPanel()
        '//Hides the advanced info pane
        If WindowState = System.Windows.Forms.FormWindowState.Minimized Then WindowState = FormWindowState.Normal

        Width = 384

        fraInfo.Visible = False

    End Sub

    Private Sub txtValue_TextChanged(ByVal sender As Object,
                                     ByVal e As System.EventArgs) Handles txtValue.TextChanged
        '//Enable add button only if there is data entered in value box

        If txtValue.Text = "" Then

            ' Add is disabled for empty input. cmdAdd_Click still checks for empty text.
            cmdAdd.Enabled = False

        Else

            cmdAdd.Enabled = True

        End If

    End Sub

    Private Sub btnShowAdvanced_Click(ByVal sender As Object,
                                      ByVal e As System.EventArgs) Handles btnShowAdvanced.Click
        '//Show the advanced options

        btnShowAdvanced.Visible = False

        btnHideAdvanced.Visible = True

        pnlAdvanced.Visible = True

        ' Tall enough to show pnlAdvanced, which starts at y = 259.
        Height = 450

    End Sub

    Private Sub btnHideAdvanced_Click(ByVal sender As Object,
                                      ByVal e As System.EventArgs) Handles btnHideAdvanced.Click
        '//Hide advanced options

        Height = 306

        pnlAdvanced.Visible = False

        btnShowAdvanced.Visible = True

        btnHideAdvanced.Visible = False

    End Sub
    Private Sub CalcAdvanced()
        '//This sub calculates all the extra info displayed in advanced mode

        '//Do nothing if the current total or target resistance are zero or blank

        If Total = 0 Or txtTarget.Text = "" Or Not CheckIfNumeric(txtTarget.Text) Then

            txtError.Text = ""

            txtPCError.Text = ""

            txtRemainder.Text = ""

            txtPreferredRemainder.Text = ""

            Exit Sub

        End If

        '//Get target resistance

        Dim TargetResistance As Decimal = CDec(txtTarget.Text)

        Dim SIPrefix As SByte = cboTarget.SelectedIndex

        '// now convert value into base units (Ohms)

        TargetResistance = Units_Resistance(TargetResistance,
                                             SIPrefix)

        ' A zero target would divide by zero in the parallel remainder and in the % error.
        If TargetResistance = 0 Then

            txtError.Text = ""

            txtPCError.Text = ""

            txtRemainder.Text = ""

            txtPreferredRemainder.Text = ""

            Exit Sub

        End If

        '//Calculate error from target and % error depending on whether the resistors are in series or parallel

        Dim Diff As Decimal

        If optSeries.Checked Then

            Diff = System.Math.Abs(TargetResistance - Total)

            If Diff = 0 Then
                txtRemainder.Text = "None"
                txtPreferredRemainder.Text = "N/A"
            ElseIf Total > TargetResistance Then
                txtRemainder.Text = "Total > Target"
                txtPreferredRemainder.Text = "N/A"
            Else
                ' Series: the extra resistor is Target - Total. With Total 330 and Target 470 it
                ' is 140 ohms. This branch runs only when Total < Target.
                txtRemainder.Text = Format_Resistance(Diff)
                txtPreferredRemainder.Text = Format_Resistance(GetResPrefVal(Diff))
            End If

        Else

            Diff = System.Math.Abs(TargetResistance - Total)

            If Diff = 0 Then
                txtRemainder.Text = "None"
                txtPreferredRemainder.Text = "N/A"
            ElseIf Total < TargetResistance Then
                txtRemainder.Text = "Total < Target"
                txtPreferredRemainder.Text = "N/A"
            Else
                ' Parallel: 1/Rx = 1/Target - 1/Total. With Total 100 and Target 50, 0.02 - 0.01 =
                ' 0.01, so Rx = 100 ohms. This branch runs only when Total > Target, so the
                ' difference is positive.
                Dim RemainderValue As Decimal = 1 / TargetResistance - 1 / Total
                RemainderValue = 1 / RemainderValue
                txtRemainder.Text = Format_Resistance(RemainderValue)
                txtPreferredRemainder.Text = Format_Resistance(GetResPrefVal(RemainderValue))
            End If

        End If

        '//Set error and % error

        txtError.Text = Format_Resistance(Diff)

        ' Error is measured against the target, not the total. A Diff of 10 with a target of 200
        ' gives 5.0%.
        Dim PCError As Decimal = (Diff / TargetResistance) * 100

        ' Shown rounded to one decimal place.
        txtPCError.Text = CStr(System.Math.Round(PCError, 1)) & "%"

    End Sub

    Private Sub txtTarget_TextChanged(ByVal sender As Object,
                                      ByVal e As System.EventArgs) Handles txtTarget.TextChanged
        '//Calc target info
        CalcAdvanced()

    End Sub

    Private Sub cboTarget_SelectedIndexChanged(ByVal sender As Object,
                                               ByVal e As System.EventArgs) Handles cboTarget.SelectedIndexChanged
        '//Recalc target info

        CalcAdvanced()

    End Sub

    Private Sub btnRemoveSelected_Click(ByVal sender As Object,
                                        ByVal e As System.EventArgs) Handles btnRemoveSelected.Click
        '//Remove selected resistor from list and recacl total
        If lstValues.SelectedItems.Count > 0 Then 'check there is selection

            ' Collection is 1-based and the list box is 0-based, so the same entry is
            ' SelectedIndex + 1. It must be removed before RemoveAt, which changes SelectedIndex.
            ValuesList.Remove(lstValues.SelectedIndex + 1) 'Remove from list of resistors

            lstValues.Items.RemoveAt(lstValues.SelectedIndex) 'delete from list

            UpdateTotal() 'recalc

        End If

    End Sub
    Private Sub UpdateTotal()
        '//Updates total and related info

        Total = 0

        '// now sum resistors from list.

        If ValuesList.Count <> 0 Then

            If optParallel.Checked Then

                For Each SingleResistor As Decimal In ValuesList

                    ' Every stored value is > 0 because cmdAdd rejects anything else. The
                    ' reciprocal sum is therefore never zero before it is inverted.
                    Total += 1 / SingleResistor

                Next

                Total = 1 / Total

            Else

                For Each SingleResistor As Decimal In ValuesList

                    Total += SingleResistor

                Next

            End If

            '// do final rounding (up to 6 dps)

            Total = System.Math.Round(Total, 6)

            ' Total has been rounded to 6 decimal places by this point.
            txtTotal.Text = Format_Resistance(Total)

            txtPreferred.Text = Format_Resistance(GetResPrefVal(Total))

            ' CalcAdvanced reads Total, so it must run after Total is recomputed.
            CalcAdvanced()

            txtValue.Focus()

        Else

            ' An empty list, for example after the last value is removed, resets all fields and
            ' disables Clear.
            ClearData()

        End If

    End Sub

    Private Sub lstValues_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstValues.SelectedIndexChanged
        'Enable remove selected button if an item is selected

        If lstValues.SelectedItems.Count = 0 Then

            btnRemoveSelected.Enabled = False

        Else

            btnRemoveSelected.Enabled = True

        End If

    End Sub

End Class
