' Converts between a capacitor's three-digit value code and its capacitance, and between a
' tolerance letter and its tolerance range. Two option buttons pick the direction: their handlers
' relabel and move the controls, refill the tolerance list and clear the form. Edits to the input
' text or the unit list call Calculate, which writes txtResult, while the tolerance list looks up
' the two parallel arrays by index to fill txtTolerance. Saving and printing share Save_Body
' between the base class's header and footer calls. Event handlers do nothing until the
' constructor clears the initialising flag.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class fclsCapCalc
    Inherits fclsChildBase

    ''' <summary>
    ''' Starts True so that events raised inside InitializeComponent return early; the
    ''' IsInitialising property reads and writes this field.
    ''' </summary>
    Private IsInitialised As Boolean = True
    ''' <summary>
    ''' Indices 0 to 7 line up with the eight cboTolerance items in either mode, so one
    ''' SelectedIndex serves both arrays.
    ''' </summary>
    Private ToleranceCode(7) As String
    Private ToleranceValue(7) As String

    Private Property IsInitialising() As Boolean
        Get
            Return IsInitialised
        End Get
        Set(ByVal Value As Boolean)
            IsInitialised = Value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Cleared only after InitializeComponent, so designer-time property changes never reach
        ' Calculate or the layout handlers.
        IsInitialising = False
    End Sub

    Private Sub cboTolerance_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboTolerance.SelectedIndexChanged
        If IsInitialising Then Exit Sub

        If optValue.Checked Then
            ' In value mode the output is the letter, and in code mode it is the range. For
            ' example, index 4 gives "J" or "+/- 5%".
            txtTolerance.Text = ToleranceCode(cboTolerance.SelectedIndex)
        Else
            txtTolerance.Text = ToleranceValue(cboTolerance.SelectedIndex)
        End If

    End Sub

    Private Sub cboValue_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboValue.SelectedIndexChanged
        If IsInitialising Then Exit Sub

        Calculate()
    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click
        Load_Help()
    End Sub

    Private Sub cmdPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Click
        Print_Report(False)
    End Sub

    Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click
        Save_Report()
    End Sub

    Private Sub frmCapCalc_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ToleranceCode(0) = "C"
        ToleranceCode(1) = "D"
        ToleranceCode(2) = "F"
        ToleranceCode(3) = "G"
        ToleranceCode(4) = "J"
        ToleranceCode(5) = "K"
        ToleranceCode(6) = "M"
        ToleranceCode(7) = "Z"

        ToleranceValue(0) = "+/- 0.25pF"
        ToleranceValue(1) = "+/- 0.5pF"
        ToleranceValue(2) = "+/- 1%"
        ToleranceValue(3) = "+/- 2%"
        ToleranceValue(4) = "+/- 5%"
        ToleranceValue(5) = "+/- 10%"
        ToleranceValue(6) = "+/- 20%"
        ToleranceValue(7) = "-20% +80%"

        ' Called directly because Load raises no CheckedChanged. It acts only if optCode is
        ' checked, and its Clear_Form call selects index 4. The next call then fills txtTolerance,
        ' and setting cboValue raises Calculate.
        optCode_CheckedChanged(optCode, New System.EventArgs())
        cboTolerance_SelectedIndexChanged(cboTolerance, New System.EventArgs())
        cboValue.SelectedIndex = 2
    End Sub


    Private Sub frmCapCalc_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        ' The CType requires the MDI parent to be an fclsAssistant, whose menu entry is passed
        ' along with this form.
        FormCollection.RemoveForm(Me, CType(Me.MdiParent, fclsAssistant).mnuCapCalc)
    End Sub

    Public Overrides Sub Load_Help()
        Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm", HelpNavigator.Topic, "Capacitor Code Calculator.htm")
    End Sub

    Private Sub optCode_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCode.CheckedChanged
        If IsInitialising Then Exit Sub


        ' eventSender is an Object, so Checked is resolved late-bound under Option Strict Off.
        ' Both option buttons raise CheckedChanged when the choice flips, and only the newly
        ' checked one applies its layout.
        If eventSender.Checked Then

            lblCodeOrValue.Text = "Enter Value Code (E.G. 103):"
            lblToleranceCodeOrTolerance.Text = "Select Tolerance Code:"

            lblValueOrCode.Text = "Value ="
            lblToleranceOrToleranceCode.Text = "Tolerance ="

            cboValue.Visible = False

            txtValueCode.Width = 25
            txtValueCode.Left = 264
            txtValueCode.MaxLength = 3
            ToolTip1.SetToolTip(txtValueCode, "Enter 3-digit code (e.g. 103)")

            txtResult.Left = 192
            txtResult.Width = 97

            ToolTip1.SetToolTip(cboTolerance, "Select tolerance code letter")

            ' Order must match ToleranceCode, since txtTolerance is looked up by position.
            cboTolerance.Items.Clear()
            cboTolerance.Items.Add("C")
            cboTolerance.Items.Add("D")
            cboTolerance.Items.Add("F")
            cboTolerance.Items.Add("G")
            cboTolerance.Items.Add("J")
            cboTolerance.Items.Add("K")
            cboTolerance.Items.Add("M")
            cboTolerance.Items.Add("Z")

            Clear_Form()
        End If
    End Sub

    Private Sub optValue_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optValue.CheckedChanged
        If IsInitialising Then Exit Sub

        If eventSender.Checked Then

            lblCodeOrValue.Text = "Enter Value:"
            lblToleranceCodeOrTolerance.Text = "Select Tolerance:"

            lblValueOrCode.Text = "3-Digit Value Code ="
            lblToleranceOrToleranceCode.Text = "Tolerance Code ="

            cboValue.Visible = True

            txtValueCode.Left = 88
            txtValueCode.Width = 97
            txtValueCode.MaxLength = 10
            ToolTip1.SetToolTip(txtValueCode, "Enter capacitor value and select units")

            txtResult.Width = 25
            txtResult.Left = 264

            ToolTip1.SetToolTip(cboTolerance, "Select tolerance")
            ' Same order as ToleranceValue, so each index maps to the matching tolerance letter.
            cboTolerance.Items.Clear()
            cboTolerance.Items.Add("± 0.25pF")
            cboTolerance.Items.Add("± 0.5pF")
            cboTolerance.Items.Add("± 1%")
            cboTolerance.Items.Add("± 2%")
            cboTolerance.Items.Add("± 5%")
            cboTolerance.Items.Add("± 10%")
            cboTolerance.Items.Add("± 20%")
            cboTolerance.Items.Add("-20% +80%")

            Clear_Form()
        End If
    End Sub

    Private Sub txtValueCode_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValueCode.TextChanged
        If IsInitialising Then Exit Sub

        Calculate()
    End Sub

    Public Sub Calculate()
        Dim result As Decimal
        If optValue.Checked Then
            If txtValueCode.Text = vbNullString Or Not CheckIfNumeric(txtValueCode.Text) Then
                txtResult.Text = vbNullString
            Else
                ' The unit list index is offset by 2 before being passed, so the list's first
                ' entry maps to argument 2.
                result = Units_Capacitance(CDec(txtValueCode.Text), cboValue.SelectedIndex + 2)
                ' Scales the converted value to whole picofarads before the digits are counted.
                result = Int(CDec(result * 10 ^ 12))
                ' Str adds a leading space for positive numbers, so the length is the digit count
                ' plus one. Below 10 pF the length is under 3 (4.7 pF gives " 4", length 2), and
                ' above 11 digits the code cannot be formed, so both cases show "---".
                If Len(Str(result)) < 3 Or Len(Str(result)) > 12 Then
                    txtResult.Text = "---"
                Else
                    ' Keeps the first two digits and uses the digit count minus two as the
                    ' multiplier digit. For example, 10000 pF gives Str " 10000", length 6, so the
                    ' code is "10" & 3 = "103". 4750 pF gives "472", because the digits are
                    ' truncated, not rounded.
                    txtResult.Text = VB.Left(result, 2) & Len(Str(result)) - 3
                End If
            End If
        Else
            ' Code mode waits for exactly three characters, so a partly typed code leaves the
            ' result blank rather than flagging it.
            If txtValueCode.Text = vbNullString Or Not Len(txtValueCode.Text) = 3 Then
                txtResult.Text = vbNullString
            Else
                If Not CheckIfNumeric(txtValueCode.Text) Then
                    txtResult.Text = "Invalid Code!"
                Else
                    ' Rebuilds the code as a number in exponent form. For example, "103" becomes
                    ' "10e3", which Val reads as 10000 pF. Dividing by 10^12 then turns it into
                    ' farads for Format_Capacitance.
                    result = Val(VB.Left(txtValueCode.Text, 2) & "e" & VB.Right(txtValueCode.Text, 1))
                    txtResult.Text = Format_Capacitance(CDec(result / 10 ^ 12))
                End If
            End If
        End If
    End Sub


    Public Overrides Sub Save_Report()
        ' A blank result or the "---" marker means there is nothing to save, so only the
        ' base-class message is shown.
        If (txtResult.Text = vbNullString Or txtResult.Text = "---") Then
            Save_Message()
            Exit Sub
        End If

        ' A False return from the header aborts before any body lines are written.
        If Not Save_Header(Text, Me.Handle.ToInt32) Then Exit Sub

        Save_Body()

        Save_Footer()
    End Sub

    ''' <summary>
    ''' Writes to file number 1, so it must run between a header call and the matching footer or
    ''' finalise call, as both report paths do. The labels swap with the mode, just as the on-screen
    ''' labels do.
    ''' </summary>
    Public Sub Save_Body()

        If optValue.Checked Then
            PrintLine(1, "Data:", TAB(15), "Calculate Code from Value")
            PrintLine(1, TAB(15), "Capacitance = " & txtValueCode.Text & " " & cboValue.Text)
            PrintLine(1, TAB(15), "Tolerance = " & cboTolerance.Text)
            PrintLine(1)
            PrintLine(1, "Results:", TAB(15), "Capacitance Code = " & txtResult.Text)
            PrintLine(1, TAB(15), "Tolerance Code / Colour = " & txtTolerance.Text)
        Else
            PrintLine(1, "Data:", TAB(15), "Calculate Value from Code")
            PrintLine(1, TAB(15), "Capacitance Code = " & txtValueCode.Text)
            PrintLine(1, TAB(15), "Tolerance Code / Colour = " & cboTolerance.Text)
            PrintLine(1)
            PrintLine(1, "Results:", TAB(15), "Capacitance = " & txtResult.Text)
            PrintLine(1, TAB(15), "Tolerance = " & txtTolerance.Text)
        End If
    End Sub

    Public Overrides Sub Print_Report(Optional ByVal Preview As Boolean = False)

        If (txtResult.Text = vbNullString Or txtResult.Text = "---") Then
            Print_Message()
            Exit Sub
        End If

        ' Printing reuses Save_Body, so the printed and saved reports have the same body text.
        If Not Print_Header(Text, Preview) Then Exit Sub

        Save_Body()

        Print_Finalise(Preview)

    End Sub

    ''' <summary>
    ''' Clearing txtValueCode raises Calculate. Selecting index 4 (the 5% entry) raises the
    ''' tolerance handler, which refreshes txtTolerance.
    ''' </summary>
    Public Sub Clear_Form()
        txtValueCode.Text = vbNullString
        txtResult.Text = vbNullString
        cboTolerance.SelectedIndex = 4
    End Sub

    Public Overrides Sub Show_InfoPanel()
        ' Restores a minimised window first, so the width change that follows applies to a normal
        ' window.
        If WindowState = System.Windows.Forms.FormWindowState.Minimized Then
            WindowState = System.Windows.Forms.FormWindowState.Normal
        End If
        fraInfo.Visible = True
        ' The widened form shows fraInfo; Hide_InfoPanel narrows it back to 327.
        Width = 479
    End Sub

    Public Overrides Sub Hide_InfoPanel()
        If WindowState = System.Windows.Forms.FormWindowState.Minimized Then
            WindowState = System.Windows.Forms.FormWindowState.Normal
        End If
        fraInfo.Visible = False
        Width = 327
    End Sub
End Class
