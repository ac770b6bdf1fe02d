Option Strict Off
Option Explicit On

Friend Class fclsResCalc
    Inherits Electronics_Assistant.fclsChildBase
    ''' <summary>
    ''' Stays True until the constructor has run InitializeComponent, so handlers raised by designer
    ''' settings such as opt4Band.Checked exit early.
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

    ' Declare global variables for band colours
    Private gBandColour(11) As System.Drawing.Color
    ''' <summary>
    ''' Indexed by cboTolerance.SelectedIndex, so this array and gToleranceNames must keep the item
    ''' order 1%, 2%, 5%, 10%.
    ''' </summary>
    Private gToleranceColour(3) As System.Drawing.Color

    Private gBandNames(11) As String
    Private gToleranceNames(3) As String

    ''' <summary>
    ''' Index into gBandColour and gBandNames. 0-9 give a power of ten, 10 (gold) gives 10^-1 and 11
    ''' (silver) gives 10^-2.
    ''' </summary>
    Private gBandMultiplierValue As Byte
    Private gBand1Value As Byte
    Private gBand2Value As Byte
    Private gBand3Value As Byte

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' From here on the change handlers act. The arrays they index are only filled in
        ' frmResCalc_Load.
        IsInitialising = False
    End Sub

    '----------------------------------------
    ' Calculator  1
    '----------------------------------------

    Private Sub cboTolerance_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboTolerance.TextChanged
        ' Reset the background colour of tolerance band

        If IsInitialising Then Exit Sub

        picBand5.BackColor = gToleranceColour(cboTolerance.SelectedIndex)

        ' Update tooltips 
        ToolTip1.SetToolTip(picBand5, "Tolerance Band: " & gToleranceNames(cboTolerance.SelectedIndex) & vbNewLine & "Click to select colour")

    End Sub

    Private Sub cboTolerance_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboTolerance.SelectedIndexChanged
        If IsInitialising Then Exit Sub
        cboTolerance_TextChanged(cboTolerance, New System.EventArgs())
    End Sub

    Private Sub cboValue_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboValue.TextChanged
        If IsInitialising Then Exit Sub
        ' Change the value component

        ValueToColours()
    End Sub

    Private Sub cboValue_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboValue.SelectedIndexChanged
        If IsInitialising Then Exit Sub
        cboValue_TextChanged(cboValue, New System.EventArgs())
    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        ' Close this form
        Me.Close()
    End Sub

    Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click
        ' Call common routine to load help file

        Me.Load_Help()

    End Sub

    Private Sub cmdPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Click
        ' Send report to default windows printer
        ' Call common routine to print

        Print_Report()

    End Sub

    Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click

        Save_Report()

    End Sub

    '============================================================================
    Private Sub frmResCalc_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        '           Purpose:   initialise the form
        '============================================================================

        ' Set values for band colour array
        gBandColour(0) = System.Drawing.Color.Black
        ' The arrays are filled before any control value is set below, because each of those
        ' assignments raises handlers that index them.
        gBandColour(1) = System.Drawing.Color.Brown
        gBandColour(2) = System.Drawing.Color.Red
        gBandColour(3) = System.Drawing.Color.DarkOrange
        gBandColour(4) = System.Drawing.Color.Yellow
        gBandColour(5) = System.Drawing.Color.Lime
        gBandColour(6) = System.Drawing.Color.Blue
        gBandColour(7) = System.Drawing.Color.Magenta
        gBandColour(8) = System.Drawing.Color.Gray
        gBandColour(9) = System.Drawing.Color.White
        gBandColour(10) = System.Drawing.Color.Olive
        gBandColour(11) = System.Drawing.Color.Silver

        gToleranceColour(0) = System.Drawing.Color.Brown
        gToleranceColour(1) = System.Drawing.Color.Red
        gToleranceColour(2) = System.Drawing.Color.Olive
        gToleranceColour(3) = System.Drawing.Color.Silver

        ' Set valuse for band names array
        gBandNames(0) = "BLACK (0)"
        gBandNames(1) = "BROWN (1)"
        gBandNames(2) = "RED (2)"
        gBandNames(3) = "ORANGE (3)"
        gBandNames(4) = "YELLOW (4)"
        gBandNames(5) = "GREEN (5)"
        gBandNames(6) = "BLUE (6)"
        gBandNames(7) = "VIOLET (7)"
        gBandNames(8) = "GREY (8)"
        gBandNames(9) = "WHITE (9)"
        gBandNames(10) = "GOLD (0.1)"
        gBandNames(11) = "SILVER (0.01)"

        gToleranceNames(0) = "BROWN (1%)"
        gToleranceNames(1) = "RED (2%)"
        gToleranceNames(2) = "GOLD (5%)"
        gToleranceNames(3) = "SILVER (10%)"

        ' Set initial value of combo boxes
        cboTolerance.SelectedIndex = 2 'Gold 5% value
        ' cboValue has no selection yet, so the ValueToColours pass raised here runs with unit
        ' index -1. The pass raised by the next line, with Kilohms, sets the bands shown.
        txtValue.Text = "1"
        cboValue.SelectedIndex = 1 '  Kilohms

        ' Initialise the resistor type
        opt4Band_CheckedChanged(opt4Band, New System.EventArgs())

        cboTolerance_TextChanged(cboTolerance, New System.EventArgs())

    End Sub

    ''' <summary>
    ''' Rebuilds the resistance from the stored band indices and writes it back as value and units.
    ''' That write-back raises the text and unit handlers, which rerun ValueToColours on the result.
    ''' </summary>
    Private Sub ColoursToValue()
        '-------------------------------------------------------------
        ' Translate from resistor colours to numeric value
        '-------------------------------------------------------------
        Dim resvalue As Decimal
        Dim BandMultiplierOffset As Short

        If gBandMultiplierValue = 10 Then
            BandMultiplierOffset = -1
        ElseIf gBandMultiplierValue = 11 Then
            BandMultiplierOffset = -2
        Else
            BandMultiplierOffset = gBandMultiplierValue
        End If

        ' Str puts a leading space before non-negative numbers and Val skips blanks. So bands 4
        ' and 7 with multiplier 2 give " 4 7e 2" = 4700, and with gold they give " 4 7e-1" = 4.7.
        If opt4Band.Checked = True Then
            ' Convert 4 colour code to 3 decimal digits
            resvalue = Val(Str(gBand1Value) & Str(gBand2Value) & "e" & Str(BandMultiplierOffset))
        Else
            ' Convert 5 colour code to 4 decimal digits
            resvalue = Val(Str(gBand1Value) & Str(gBand2Value) & Str(gBand3Value) & "e" & Str(BandMultiplierOffset))
        End If

        ' Break value into value and units if possible
        If resvalue >= New Decimal(1000000) Then
            ' txtValue is written before the unit changes, so the ValueToColours pass it raises
            ' still uses the old unit. The pass raised by cboValue, which fires only if the index
            ' actually changes, uses the new one. Example: 4700 becomes "4.7" with Kilohms.
            txtValue.Text = CStr(resvalue / New Decimal(1000000))
            cboValue.SelectedIndex = 0 ' Megohms
        ElseIf resvalue >= New Decimal(1000) Then
            txtValue.Text = CStr(resvalue / New Decimal(1000))
            cboValue.SelectedIndex = 1 ' Kilohms
        Else
            txtValue.Text = CStr(resvalue)
            cboValue.SelectedIndex = 2 '  Ohms
        End If
        ' Update preferred value
        txtPreferred.Text = Format_Resistance(GetResPrefVal(resvalue))

    End Sub

    ''' <summary>
    ''' Checks the entered value and units against the range, then splits the ohm value into digit
    ''' bands and a multiplier index. Invalid input ends in Value_Error and leaves the gBand values
    ''' from the last valid pass.
    ''' </summary>
    Private Sub ValueToColours()
        '-------------------------------------------------------------
        ' Translate from numeric value to resistor colours
        '-------------------------------------------------------------
        Dim resvalue As Decimal
        Dim rptscr As Decimal
        Dim NEDigits As SByte

        ' Set text
        lblWarning.Text = "CLICK ON A BAND TO SELECT COLOUR"
        ' Black marks a valid value. Save_Report and Print_Report treat a red lblWarning as "no
        ' valid value" and output nothing.
        lblWarning.ForeColor = System.Drawing.Color.Black

        ' Check entry in valid

        If txtValue.Text = "" Or Not CheckIfNumeric(txtValue.Text) Then
            ' Rejected before CDec sees the text, since CDec throws on a non-numeric string.
            Value_Error()
            Exit Sub
        End If

        ' Convert value and units to decimal number of ohms
        NEDigits = cboValue.SelectedIndex
        resvalue = Units_Resistance(CDec(txtValue.Text), NEDigits)

        ' Zero passes and gives all-black digit bands with the silver multiplier. The 10 MΩ cap
        ' also keeps the multiplier index at 6 or below (4-band: 10,000,000 becomes 10 after six
        ' divisions), clear of gold and silver.
        If resvalue > New Decimal(10000000) Or (resvalue < 0.01 And resvalue <> 0) Then
            Value_Error()
            Exit Sub
        End If

        ' txtPreferred.TextChanged is also handled by txtValue_TextChanged, so this assignment
        ' reruns ValueToColours from inside itself with the same inputs.
        txtPreferred.Text = Format_Resistance(GetResPrefVal(resvalue))

        ' Calculate the multiplier band number and scale the resistance value appropriately
        gBandMultiplierValue = 0

        If opt4Band.Checked = True Then
            ' Loop to normalise resistance values between 010 and 990
            Do While resvalue >= 100
                resvalue = resvalue / 10
                gBandMultiplierValue = gBandMultiplierValue + 1

                ' Rounding only happens once the value drops below 100. Math.Round on Decimal
                ' sends midpoints to the even digit, so 4650 Ω becomes 46 (4.6 kΩ). 995 rounds up
                ' to 100, which the loop then divides once more to 10 with multiplier 2.
                If resvalue < 100 Then
                    resvalue = System.Math.Round(resvalue)
                End If
            Loop

            ' Handle resistance less than 0.1 ohm Error
            If resvalue < 1 Then
                ' Values that never enter the loop are scaled up to two digits with gold (x0.1)
                ' or silver (x0.01) below 10, then rounded below. Examples: 4.7 becomes 47 with
                ' gold, 0.47 becomes 47 with silver.
                resvalue = resvalue * 100
                gBandMultiplierValue = 11
            ElseIf resvalue < 10 Then
                resvalue = resvalue * 10
                gBandMultiplierValue = 10
            End If

            ' Rounded as in the loop; 99.6 becomes 100, which carries to 10 with the next
            ' multiplier: silver to gold, gold to black, otherwise one step up.
            resvalue = System.Math.Round(resvalue)
            If resvalue = 100 Then
                resvalue = 10
                gBandMultiplierValue = NextMultiplierBand(gBandMultiplierValue)
            End If

            ' Calculate the first band colour
            gBand1Value = CByte(Int(resvalue / 10))

            ' Calculate the second band colour
            gBand2Value = CByte(((resvalue / 10) - gBand1Value) * 10)

            ' Set colour and toooltip for multiplier band colour
            picBand3.BackColor = gBandColour(gBandMultiplierValue)

            ' Update tooltips
            ToolTip1.SetToolTip(picBand1, "Band 1: " & gBandNames(gBand1Value) & vbNewLine & "Click to select colour")
            ToolTip1.SetToolTip(picBand2, "Band 2: " & gBandNames(gBand2Value) & vbNewLine & "Click to select colour")
            ToolTip1.SetToolTip(picBand3, "Multiplier Band: " & gBandNames(gBandMultiplierValue) & vbNewLine & "Click to select colour")
            ' In 4-band mode picBand4 is a plain body section, so it gets no band tooltip.
            ToolTip1.SetToolTip(picBand4, "")
        Else ' 5 Band code
            ' Loop to normalise resistance values between 010 and 990
            Do While resvalue >= 1000
                ' Same scheme as the 4-band loop but keeping three significant digits, so 4700
                ' becomes 470 with multiplier 1.
                resvalue = resvalue / 10
                gBandMultiplierValue = gBandMultiplierValue + 1

                If resvalue < 1000 Then resvalue = System.Math.Round(resvalue)

            Loop

            ' Handle resistance less than 1 ohm Error

            If resvalue < 10 Then
                ' Below 10 the value is multiplied by 100 (silver), below 100 by 10 (gold). For
                ' example 4.7 becomes 470 with silver, which reads 4.70 ohms.
                resvalue = resvalue * 100
                gBandMultiplierValue = 11
            ElseIf resvalue < 100 Then
                resvalue = resvalue * 10
                gBandMultiplierValue = 10
            End If

            ' Rounded and carried as in 4-band mode, so 999.6 becomes 100 with multiplier 1.
            resvalue = System.Math.Round(resvalue)
            If resvalue = 1000 Then
                resvalue = 100
                gBandMultiplierValue = NextMultiplierBand(gBandMultiplierValue)
            End If

            ' Calculate the first and second band colours
            gBand1Value = CByte(Int(resvalue / 100))
            ' Example for 470: band 1 = 4, rptscr = 47, band 2 = 47 - 40 = 7, band 3 = (47.0 - 47)
            ' x 10 = 0.
            rptscr = Int(resvalue / 10)
            gBand2Value = CByte(rptscr - (gBand1Value * 10))

            ' Calculate the third band colour
            gBand3Value = CByte(((resvalue / 10) - rptscr) * 10)

            ' Set colour and toooltip for multiplier band colour

            picBand3.BackColor = gBandColour(gBand3Value)
            ' In 5-band mode picBand3 is a digit and picBand4 is the multiplier. In 4-band mode
            ' picBand3 is the multiplier.
            picBand4.BackColor = gBandColour(gBandMultiplierValue)

            ' Update tooltips
            ToolTip1.SetToolTip(picBand1, "Band 1: " & gBandNames(gBand1Value) & vbNewLine & "Click to select colour")
            ToolTip1.SetToolTip(picBand2, "Band 2: " & gBandNames(gBand2Value) & vbNewLine & "Click to select colour")
            ToolTip1.SetToolTip(picBand3, "Band 3: " & gBandNames(gBand3Value) & vbNewLine & "Click to select colour")
            ToolTip1.SetToolTip(picBand4, "Multiplier Band: " & gBandNames(gBandMultiplierValue) & vbNewLine & "Click to select colour")
        End If

        ' Set colour for values 1 and 2
        picBand1.BackColor = gBandColour(gBand1Value)
        picBand2.BackColor = gBandColour(gBand2Value)

    End Sub

    ''' <summary>
    ''' Assumes the form is an MDI child of fclsAssistant, since the cast is used to reach its
    ''' mnuResCalc item.
    ''' </summary>
    Private Sub frmResCalc_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        ' Remove form reference from form collection
        RemoveForm(Me, CType(Me.MdiParent, fclsAssistant).mnuResCalc)
    End Sub

    Private Sub opt4Band_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt4Band.CheckedChanged
        '----------------------------------------
        ' Initialise for the resistor type selected
        ' Used when inital value 4 Band Resistor is selected
        ' Used to change back from 4 Band to 5 Band Resistor
        '----------------------------------------

        If IsInitialising Then Exit Sub

        '----------------------------------------
        ' Change display appearance depending on the resistor type selected
        '----------------------------------------

        ' Change to 4 band resistor code
        If eventSender.Checked Then
            ' Set the format of the fourth band colour
            picBand4.BackColor = System.Drawing.Color.Goldenrod

            ' Both option buttons raise CheckedChanged on a switch. Only the one now checked acts,
            ' resetting picBand4 to body colour before the bands are redrawn.
            ValueToColours()
        End If

    End Sub

    Private Sub opt5Band_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt5Band.CheckedChanged
        '----------------------------------------
        ' Used when 5 Band Resistor is selected
        '----------------------------------------

        If IsInitialising Then Exit Sub

        ' Change to 5 band resistor code
        If eventSender.Checked Then
            ' Set the format of the fourth band colour
            picBand4.BackColor = System.Drawing.Color.Goldenrod

            ' Convert values
            ValueToColours()

        End If
    End Sub

    Private Sub picBand1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles picBand1.Click
        Dim Selectfrm As fclsBandSelect

        ' Select band 1

        Selectfrm = New fclsBandSelect
        Selectfrm.SetFormat(BandEnum.FirstDigit)
        Selectfrm.Location = Cursor.Position
        Selectfrm.ShowDialog()

        ' An empty Tag means the picker closed without a choice. With Option Strict Off, a Nothing
        ' Tag also compares equal to "". Otherwise the Tag holds the colour index as text.
        If Not Selectfrm.Tag = "" Then
            picBand1.BackColor = gBandColour(CInt(Selectfrm.Tag))

            ToolTip1.SetToolTip(picBand1, "Band 1: " & gBandNames(CInt(Selectfrm.Tag)) & vbNewLine & "Click to select colour")
            gBand1Value = CInt(Selectfrm.Tag)
        End If

        Selectfrm.Dispose()

        ' Runs even when nothing was picked, and then only rewrites the value from unchanged
        ' bands.
        ColoursToValue()

    End Sub

    Private Sub picBand2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles picBand2.Click
        Dim Selectfrm As fclsBandSelect

        ' Select band 2

        Selectfrm = New fclsBandSelect
        Selectfrm.SetFormat(BandEnum.FirstDigit)
        Selectfrm.Location = Cursor.Position
        Selectfrm.ShowDialog()

        If Not Selectfrm.Tag = "" Then
            picBand2.BackColor = gBandColour(CInt(Selectfrm.Tag))
            ToolTip1.SetToolTip(picBand2, "Band 2: " & gBandNames(CInt(Selectfrm.Tag)) & vbNewLine & "Click to select colour")
            gBand2Value = CInt(Selectfrm.Tag)
        End If

        Selectfrm.Dispose()

        ColoursToValue()

    End Sub

    Private Sub picBand3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles picBand3.Click
        ' Select band 3 (multiplier band for 4 band resistor, 3rd digit for 5 band resistor
        Dim Selectfrm As fclsBandSelect

        Selectfrm = New fclsBandSelect

        ' Band 3 is the multiplier in 4-band mode, so the pick goes to gBandMultiplierValue. In
        ' 5-band mode it is the third digit.
        If opt4Band.Checked = True Then
            ' 4 Band Code
            Selectfrm.SetFormat(BandEnum.FourBand)
            Selectfrm.Location = Cursor.Position
            Selectfrm.ShowDialog()

            If Not Selectfrm.Tag = "" Then
                picBand3.BackColor = gBandColour(CInt(Selectfrm.Tag))
                ToolTip1.SetToolTip(picBand3, "Multiplier Band: " & gBandNames(CInt(Selectfrm.Tag)) & vbNewLine & "Click to select colour")
                gBandMultiplierValue = CInt(Selectfrm.Tag)
            End If
        Else
            ' 5 Band Code
            Selectfrm.SetFormat(BandEnum.FirstDigit)
            Selectfrm.Location = Cursor.Position
            Selectfrm.ShowDialog()

            If Not Selectfrm.Tag = "" Then
                picBand3.BackColor = gBandColour(CInt(Selectfrm.Tag))
                ToolTip1.SetToolTip(picBand3, "Band 3: " & gBandNames(CInt(Selectfrm.Tag)) & vbNewLine & "Click to select colour")
                gBand3Value = CInt(Selectfrm.Tag)
            End If
        End If

        Selectfrm.Dispose()

        ColoursToValue()

    End Sub

    Private Sub picBand4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles picBand4.Click
        ' Selection band 4 (multiplier band for 5 band resistor)
        Dim Selectfrm As fclsBandSelect

        ' In 4-band mode picBand4 is body colour, so clicks on it do nothing.
        If opt5Band.Checked = True Then
            '5 Band Code

            Selectfrm = New fclsBandSelect
            Selectfrm.SetFormat(BandEnum.FourBand)
            Selectfrm.Location = Cursor.Position
            Selectfrm.ShowDialog()

            If Not Selectfrm.Tag = "" Then
                picBand4.BackColor = gBandColour(CInt(Selectfrm.Tag))
                ToolTip1.SetToolTip(picBand4, "Multiplier Band: " & gBandNames(CInt(Selectfrm.Tag)) & vbNewLine & "Click to select colour")
                gBandMultiplierValue = CInt(Selectfrm.Tag)
            End If

            Selectfrm.Dispose()

            ColoursToValue()
        End If

    End Sub

    Private Sub picBand5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles picBand5.Click
        'Select the tolerance band
        Dim Selectfrm As fclsBandSelect
        Selectfrm = New fclsBandSelect
        Selectfrm.SetFormat(BandEnum.Tolerance)
        Selectfrm.Location = Cursor.Position
        Selectfrm.ShowDialog()

        If Not Selectfrm.Tag = "" Then
            picBand5.BackColor = gToleranceColour(CInt(Selectfrm.Tag))
            ToolTip1.SetToolTip(picBand5, "Tolerance Band: " & gToleranceNames(CInt(Selectfrm.Tag)) & vbNewLine & "Click to select colour")
            ' Setting the index raises the cboTolerance handlers, which repeat the colour and
            ' tooltip update. Tolerance does not affect the value, so ColoursToValue is not
            ' called.
            cboTolerance.SelectedIndex = CInt(Selectfrm.Tag)
        End If

        Selectfrm.Dispose()

    End Sub


    ''' <summary>
    ''' Also handles txtPreferred, so every write to the preferred value reruns the conversion.
    ''' </summary>
    Private Sub txtValue_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPreferred.TextChanged, txtValue.TextChanged
        If IsInitialising Then Exit Sub
        ' Change the value component

        ValueToColours()
    End Sub
    ''' <summary>
    ''' Turns lblWarning red, the flag the report routines check. picBand4 stays Goldenrod in 4-band
    ''' mode because there it is a body section.
    ''' </summary>
    Private Sub Value_Error()
        '-------------------------------------------------------------
        ' Process invalid values
        '-------------------------------------------------------------

        picBand1.BackColor = Color.FromArgb(228, 205, 143)
        picBand1.BackColor = Color.FromArgb(228, 205, 143)
        picBand2.BackColor = Color.FromArgb(228, 205, 143)
        picBand3.BackColor = Color.FromArgb(228, 205, 143)
        If opt4Band.Checked Then
            picBand4.BackColor = System.Drawing.Color.Goldenrod
        Else
            picBand4.BackColor = Color.FromArgb(228, 205, 143)
        End If


        ' Set warning
        lblWarning.Text = "VALUE INVALID OR OUT OF RANGE (>10MOhms)!"
        lblWarning.ForeColor = System.Drawing.Color.Red
        ' Clearing txtPreferred reruns ValueToColours, which fails the same way and ends here
        ' again.
        txtPreferred.Text = ""

    End Sub

    Public Overrides Sub Save_Report()
        'Call common routine to report Header

        ' Check for valid value
        If lblWarning.ForeColor = System.Drawing.Color.Red Then
            Save_Message()
            Exit Sub
        End If
        ' A False return means no report is written, and Save_Body must not run without file 1
        ' open.
        If Not Save_Header(Me.Text, Me.Handle.ToInt32) Then Exit Sub

        ' Call routine to save remaining report body 
        Save_Body()

        ' Call common routine to close file
        Save_Footer()

    End Sub

    ''' <summary>
    ''' Used for both save and print, and expects file number 1 to be open. Band names come from the
    ''' stored indices, so they match the last conversion or pick.
    ''' </summary>
    Sub Save_Body()
        ' Call routine to save remaining report body 

        If opt5Band.Checked Then

            PrintLine(1, "Type:", TAB(15), "5-Band Resistor")
        Else
            PrintLine(1, "Type:", TAB(15), "4-Band Resistor")
        End If

        PrintLine(1)
        PrintLine(1, "Colours:", TAB(15), "Band 1 (Value):", TAB(40), gBandNames(gBand1Value))
        PrintLine(1, TAB(15), "Band 2 (Value):", TAB(40), gBandNames(gBand2Value))
        If opt5Band.Checked Then
            PrintLine(1, TAB(15), "Band 3 (Value):", TAB(40), gBandNames(gBand3Value))
            PrintLine(1, TAB(15), "Band 4 (Multiplier):", TAB(40), gBandNames(gBandMultiplierValue))
            PrintLine(1, TAB(15), "Band 5 (Tolerance):", TAB(40), gToleranceNames(cboTolerance.SelectedIndex))
        Else
            PrintLine(1, TAB(15), "Band 3 (Multiplier):", TAB(40), gBandNames(gBandMultiplierValue))
            PrintLine(1, TAB(15), "Band 4 (Tolerance):", TAB(40), gToleranceNames(cboTolerance.SelectedIndex))
        End If

        PrintLine(1)
        PrintLine(1, "Value:", TAB(15), "Resistance:", TAB(40), txtValue.Text & " " & cboValue.Text)
        PrintLine(1, TAB(15), "Preferred Value:", TAB(40), txtPreferred.Text & GetResSeries())
        PrintLine(1, TAB(15), "Tolerance:", TAB(40), cboTolerance.Text)

    End Sub

    Public Overrides Sub Print_Report(Optional ByVal Preview As Boolean = False)
        ' Call common routine to print header

        ' Check for valid value
        If lblWarning.ForeColor = System.Drawing.Color.Red Then
            Print_Message()
            Exit Sub
        End If

        ' Call common routine to print header
        If Not Print_Header(Me.Text, Preview) Then Exit Sub

        ' Call routine to print body of report (code embedded here)

        Save_Body()

        ' Call common routine to close file
        Print_Finalise(Preview)
    End Sub

    Public Overrides Sub Load_Help()
        ' Call common function to load help file
        Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm", HelpNavigator.Topic, "Resistor Calculator.htm")
    End Sub

End Class
