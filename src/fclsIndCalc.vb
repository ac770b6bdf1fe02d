' Converts in both directions between an inductance, typed as a number plus a unit, and the four
' colour bands of a colour-coded inductor. Typing a value or changing the unit runs
' ValueToColours. It turns the value into microhenrys, splits it into two digit bands and a
' multiplier band held in the gBand fields, and paints the band pictures. Clicking a band opens
' fclsBandSelect, and then ColoursToValue rebuilds the number and writes it back to the text box
' and unit combo, which can fire ValueToColours again through the change handlers. The tolerance
' band is kept in step with cboTolerance separately, and a non-empty lblWarning marks an invalid
' entry and blocks printing and saving, which both write their body through Save_Body.
#Region "Imports"

Imports System.Math

#End Region

Friend Class fclsIndCalc
	Inherits fclsChildBase

#Region "Private, Readonly & Constant Variables"

	' Loaded flag to prevent redundant change events
	Private IsInitialised As Boolean = True
    ''' <summary>
    ''' Wraps IsInitialised, which the field initialiser sets to True, so the change handlers that
    ''' test it do nothing while InitializeComponent builds the controls.
    ''' </summary>
    Private Property IsInitialising As Boolean
        Get
            Return Me.IsInitialised
        End Get
        Set(value As Boolean)
            Me.IsInitialised = value
        End Set
    End Property

	''' <summary>
	''' Indexed by band value: 0 to 9 are the digit colours, and 10 and 11 are the gold and silver
	''' used only by the multiplier band. gBandNames holds the matching names at the same indices.
	''' </summary>
	Private gBandColour(11) As system.Drawing.Color
    ''' <summary>
    ''' Indexed the same way as cboTolerance.SelectedIndex and gToleranceNames, so the combo index
    ''' picks the tolerance colour directly.
    ''' </summary>
    Private gToleranceColour(2) As system.Drawing.Color
    Private gBandNames(11) As String
    Private gToleranceNames(2) As String

    ''' <summary>
    ''' Values 0 to 9 are that power of ten in microhenrys, 10 is gold (times 0.1) and 11 is silver
    ''' (times 0.01), as decoded in ColoursToValue. The value is also used directly as an index into
    ''' gBandColour and gBandNames.
    ''' </summary>
    Private gBandMultiplierValue As Decimal
    ''' <summary>
    ''' gBand1Value and gBand2Value hold the first and second digits, 0 to 9, which index the band
    ''' arrays and are joined into a number by ColoursToValue.
    ''' </summary>
    Private gBand1Value, gBand2Value, gBand3Value As Decimal

#End Region

#Region "Control Events & Methods"

#Region "Form Events & Methods"

    ' Initialise variables
    Public Sub New()
        MyBase.New()

        Me.InitializeComponent()

        ' Cleared only after InitializeComponent, so from here on the handlers react to changes,
        ' including the defaults set in the Load handler.
        Me.IsInitialising = False

    End Sub

#Region "Constant Value Initialisations"

	''' <summary>
	''' Repaints the tolerance band and its tooltip from the combo index, which must be 0 to 2 to
	''' fit gToleranceColour and gToleranceNames.
	''' </summary>
	Private Sub cboTolerance_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboTolerance.TextChanged
        If Me.IsInitialising Then Exit Sub
		Me.picBandTol.BackColor = Me.gToleranceColour(cboTolerance.SelectedIndex)
        Me.ToolTip1.SetToolTip(Me.picBandTol, "Tolerance Band: " & Me.gToleranceNames(Me.cboTolerance.SelectedIndex) & ControlChars.NewLine & "Click to select colour")
	End Sub
    ''' <summary>
    ''' Selection changes are routed through the text-changed handler so both events update the band
    ''' the same way.
    ''' </summary>
    Private Sub cboTolerance_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboTolerance.SelectedIndexChanged
        If Me.IsInitialising Then Exit Sub
        Me.cboTolerance_TextChanged(Me.cboTolerance, New EventArgs)
	End Sub

    Private Sub cboValue_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboValue.TextChanged
        If Me.IsInitialising Then Exit Sub
		ValueToColours()
	End Sub
    ''' <summary>
    ''' A new unit choice recomputes the bands through the same path as editing the value.
    ''' </summary>
    Private Sub cboValue_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboValue.SelectedIndexChanged
        If Me.IsInitialising Then Exit Sub
        Me.cboValue_TextChanged(Me.cboValue, New EventArgs)
	End Sub

    Private Sub cmdClose_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdClose.Click
        Me.Close()
	End Sub

    Private Sub cmdHelp_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdHelp.Click
        Me.Load_Help()
	End Sub

    Private Sub cmdPrint_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdPrint.Click
        Me.Print_Report(False)
	End Sub

    Private Sub cmdSave_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdSave.Click
        Me.Save_Report()
	End Sub

	' Initialise form elements
    Private Sub frmIndCalc_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load

		'***************************************************************
		' Create arrays of colours and names for the colour bands
		'***************************************************************
		'   Colours
        Me.gBandColour(0) = System.Drawing.Color.Black
        ' These arrays are filled before the default selections at the end of this handler,
        ' because those assignments fire change handlers that index into the arrays.
        Me.gBandColour(1) = System.Drawing.Color.Brown
        Me.gBandColour(2) = System.Drawing.Color.Red
		Me.gBandColour(3) = System.Drawing.Color.DarkOrange
		Me.gBandColour(4) = System.Drawing.Color.Yellow
        Me.gBandColour(5) = System.Drawing.Color.Lime
        Me.gBandColour(6) = System.Drawing.Color.Blue
        Me.gBandColour(7) = System.Drawing.Color.Magenta
        Me.gBandColour(8) = System.Drawing.Color.Gray
        Me.gBandColour(9) = System.Drawing.Color.White
        ' Indices 10 and 11 are reached only through the multiplier band, as gold and silver.
        Me.gBandColour(10) = System.Drawing.Color.Olive
        Me.gBandColour(11) = System.Drawing.Color.Silver

		' Tolerance colours use their own 0 to 2 indexing, matching gToleranceNames and the
		' cboTolerance items.
		Me.gToleranceColour(0) = System.Drawing.Color.Olive
		Me.gToleranceColour(1) = System.Drawing.Color.Silver
		Me.gToleranceColour(2) = System.Drawing.Color.Black

		'   Colour names
        Me.gBandNames(0) = "BLACK"
        Me.gBandNames(1) = "BROWN"
        Me.gBandNames(2) = "RED"
        Me.gBandNames(3) = "ORANGE"
        Me.gBandNames(4) = "YELLOW"
        Me.gBandNames(5) = "GREEN"
        Me.gBandNames(6) = "BLUE"
        Me.gBandNames(7) = "VIOLET"
        Me.gBandNames(8) = "GREY"
        Me.gBandNames(9) = "WHITE"
        Me.gBandNames(10) = "GOLD"
        Me.gBandNames(11) = "SILVER"
        Me.gToleranceNames(0) = "GOLD"
        Me.gToleranceNames(1) = "SILVER"
        Me.gToleranceNames(2) = "BLACK"

		'***************************************************************
        ' Set combo values to starting defaults and update pics accordingly:
        '***************************************************************
        ' Tolerance combo
        Me.cboTolerance.SelectedIndex = 2 ' Black
        ' Value Text Box
        Me.txtValue.Text = "1"
        ' Units Combo
        Me.cboValue.SelectedIndex = 1  ' Microhenrys
        ' Paints the tolerance band directly, so the picture and tooltip show the default even if
        ' the index assignment above raised no change event.
        cboTolerance_TextChanged(cboTolerance, New EventArgs())

	End Sub

#End Region

    ''' <summary>
    ''' Rebuilds the inductance from the two digit bands and the multiplier band, then writes it to
    ''' the text box and unit combo, whose change handlers recompute the bands from it.
    ''' </summary>
    Private Sub ColoursToValue()

        '***************************************************************
        ' Purpose:   change colour code selection into inductance
        '***************************************************************

        ' Set default inductance value to zero
		Dim tempCapacitance As Decimal = 0

        Dim Powers As Decimal = 0
        ' Gold and silver are stored as 10 and 11 but mean powers -1 and -2; every other
        ' multiplier index is its own power of ten.
        Select Case Me.gBandMultiplierValue
            Case 10
                Powers = -1
            Case 11
                Powers = -2
            Case Else
                Powers = Me.gBandMultiplierValue
        End Select

        ' Str gives non-negative numbers a leading space and Val skips spaces. So digits 4 and 7
        ' with power 2 give " 4 7e 2", which is 4700, while gold gives " 4 7e-1", which is 4.7.
        tempCapacitance = Val(Str(Me.gBand1Value) & Str(Me.gBand2Value) & "e" & Str(Powers))

        ' Display value in appropriate units
        If tempCapacitance < 1000 Then
            ' Results under 1000 are shown as microhenrys (combo index 1). Larger ones are divided
            ' by 1000 and shown in the unit at index 0, so 4700 becomes 4.7.
            Me.txtValue.Text = tempCapacitance
            Me.cboValue.SelectedIndex = 1
        Else
            Me.txtValue.Text = tempCapacitance / 1000
            Me.cboValue.SelectedIndex = 0
        End If

	End Sub

    ''' <summary>
    ''' Reads the text box and unit combo, scales the value to microhenrys and splits it into two
    ''' significant digits and a multiplier, storing them in the gBand fields and painting the band
    ''' pictures. Bad input goes to Value_Error instead.
    ''' </summary>
    Private Sub ValueToColours()

        '*****************************************************************
        ' Purpose:   change inductance from value and units into
        '            the first three colour codes
        '*****************************************************************

        ' Throw out invalid numbers
		Me.lblWarning.Text = ""
        ' An empty or non-numeric entry shows the warning and greys the bands. The warning was
        ' cleared just above, so a valid entry removes an earlier one.
        If Me.txtValue.Text = "" Or (Not Assistant.CheckIfNumeric(CStr(Me.txtValue.Text))) Then
			Value_Error()
			Exit Sub
        End If

		' Convert nominal inductance using the selected units
        Dim Value As Decimal = Assistant.Units_CurrentVoltage(Me.txtValue.Text, Me.cboValue.SelectedIndex + 1)

		' Convert to microhenrys
		Value = Value * 1000000

		' Throw out silly values
		If Value > 990000 Or (Value < 0.01 And Not Value = 0) Then
			' The accepted range is zero or 0.01 to 990000 microhenrys, which is up to the 0.99 H
			' named in the warning.
			Value_Error()
			Exit Sub
		End If

        ' Convert to 3-band colour code
        Me.gBandMultiplierValue = 0
        ' A fractional value under 10 takes the gold multiplier and is scaled by 10, so 4.7
        ' becomes 47 with gold.
        If Value - Int(Value) <> 0 And Value < 10 Then
            Me.gBandMultiplierValue = 10        ' gBandMultiplier=10 to indicate "Gold" in ColoursToValue
            Value = Value * 10
        End If
        ' A value that is still fractional and under 10 takes silver instead, so 0.47 becomes 4.7
        ' and then 47 with silver.
        If Value - Int(Value) <> 0 And Value < 10 Then
            Me.gBandMultiplierValue = 11    ' gBandMultiplier=11 to indicate "Silver" in ColoursToValue
            Value = Value * 10
        End If
        ' CInt rounds to the nearest whole number, so any fraction left on values of 10 or more is
        ' dropped here; for example, 47.4 becomes 47.
        Value = CInt(Value)
        ' Each division by 10 passes the multiplier through NextMultiplierBand until fewer than
        ' three digits remain, so 4700 divides twice to 47. Values under 100 skip the loop, and
        ' zero gives black for all three bands.
        Do Until Value < 100
            Value = Value / 10
            Me.gBandMultiplierValue = NextMultiplierBand(Me.gBandMultiplierValue)
        Loop

        ' For 47, band 1 is Int(4.7) = 4 and band 2 is (4.7 - 4) * 10 = 7, giving yellow and
        ' violet.
        Me.gBand1Value = Int(Value / 10)
        Me.gBand2Value = (Value / 10 - Me.gBand1Value) * 10

        ' Update band colour pictures
        Me.picBandMult.BackColor = Me.gBandColour(Me.gBandMultiplierValue)
		Me.picBand1.BackColor = Me.gBandColour(Me.gBand1Value)
		Me.picBand2.BackColor = Me.gBandColour(Me.gBand2Value)
        Me.ToolTip1.SetToolTip(Me.picBand1, "Band 1: " & Me.gBandNames(Me.gBand1Value) & ControlChars.NewLine & "Click to select colour")
        Me.ToolTip1.SetToolTip(Me.picBand2, "Band 2: " & Me.gBandNames(Me.gBand2Value) & ControlChars.NewLine & "Click to select colour")
        Me.ToolTip1.SetToolTip(Me.picBandMult, "Multiplier Band: " & Me.gBandNames(Me.gBandMultiplierValue) & ControlChars.NewLine & "Click to select colour")

	End Sub

    Private Sub frmIndCalc_Closed(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Closed
        ' Removes this form from FormCollection together with the parent's mnuIndCalc item; the
        ' cast requires the MDI parent to be an fclsAssistant.
        FormCollection.RemoveForm(Me, CType(Me.MdiParent, fclsAssistant).mnuIndCalc)
	End Sub

#End Region

#Region "Colour Band Selection Events"

    Private Sub picBand1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles picBand1.Click
        ' Opens the band picker modally at the cursor. An empty Tag means no colour was chosen;
        ' otherwise Tag holds the chosen band index as text.
        Dim ThisForm As New fclsBandSelect
        ThisForm.SetFormat(3)
        ThisForm.Location = Cursor.Position
        ThisForm.ShowDialog()
        If Not ThisForm.Tag = "" Then
            Me.picBand1.BackColor = Me.gBandColour(CInt(ThisForm.Tag))
            Me.ToolTip1.SetToolTip(Me.picBand1, "Band 1: " & Me.gBandNames(CInt(ThisForm.Tag)) & ControlChars.NewLine & "Click to select colour")
            Me.gBand1Value = CSng(ThisForm.Tag)
        End If
        ThisForm.Dispose()
        ' Runs even when nothing was chosen, rewriting the value from the current bands.
        ColoursToValue()
	End Sub

    Private Sub picBand2_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles picBand2.Click
        Dim ThisForm As New fclsBandSelect
        ' Same flow as band 1, with the chosen digit stored in gBand2Value.
        ThisForm.SetFormat(3)
        ThisForm.Location = Cursor.Position
        ThisForm.ShowDialog()
        If Not ThisForm.Tag = "" Then
            Me.picBand2.BackColor = Me.gBandColour(CInt(ThisForm.Tag))
            Me.ToolTip1.SetToolTip(Me.picBand2, "Band 2: " & Me.gBandNames(CInt(ThisForm.Tag)) & ControlChars.NewLine & "Click to select colour")
            Me.gBand2Value = CSng(ThisForm.Tag)
        End If
        ThisForm.Dispose()
        ColoursToValue()
	End Sub

    Private Sub picBandMult_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles picBandMult.Click
        Dim ThisForm As New fclsBandSelect
        ' The returned index becomes gBandMultiplierValue directly, so 10 and 11 are read by
        ' ColoursToValue as gold and silver.
        ThisForm.SetFormat(4)
        ThisForm.Location = Cursor.Position
        ThisForm.ShowDialog()
        If Not ThisForm.Tag = "" Then
            Me.picBandMult.BackColor = Me.gBandColour(CInt(ThisForm.Tag))
            Me.ToolTip1.SetToolTip(Me.picBandMult, "Multiplier Band: " & Me.gBandNames(CInt(ThisForm.Tag)) & ControlChars.NewLine & "Click to select colour")
            Me.gBandMultiplierValue = CSng(ThisForm.Tag)
        End If
        ThisForm.Dispose()
        ColoursToValue()
	End Sub

    Private Sub picBandTol_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles picBandTol.Click
        Dim ThisForm As New fclsBandSelect
        ThisForm.SetFormat(5)
        ThisForm.Location = Cursor.Position
        ThisForm.ShowDialog()
        If Not ThisForm.Tag = "" Then
            Me.picBandTol.BackColor = Me.gToleranceColour(CInt(ThisForm.Tag))
            Me.ToolTip1.SetToolTip(Me.picBandTol, "Tolerance Band: " & Me.gToleranceNames(CInt(ThisForm.Tag)) & ControlChars.NewLine & "Click to select colour")
            ' Setting the combo index fires its change handler, which repaints the band again.
            ' Tolerance plays no part in the value, so ColoursToValue is not called.
            Me.cboTolerance.SelectedIndex = CInt(ThisForm.Tag)
        End If
        ThisForm.Dispose()
	End Sub

#End Region

#Region "Edit Control (Text Box) Events"

    Private Sub txtValue_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles txtValue.TextChanged
        ' Each edit recomputes the bands, and ColoursToValue's own writes to the text box also
        ' arrive here.
        If Me.IsInitialising Then Exit Sub
		ValueToColours()
	End Sub

#End Region

#End Region

#Region "General COM and API Methods"

    ''' <summary>
    ''' Greys the value and multiplier bands and sets the warning, whose non-empty text makes
    ''' Print_Report and Save_Report refuse output. The gBand fields and the tolerance band keep
    ''' their previous values.
    ''' </summary>
    Private Sub Value_Error()

        '*****************************************************************
        ' Purpose:   display an error message and blank out bands
        ' called by: ValueToColours
        '*****************************************************************

        ' Display message
        Me.picBand1.BackColor = System.Drawing.Color.FromArgb(CType(&HE0, Byte), CType(&HE0, Byte), CType(&HE0, Byte)) 'Light Grey
        Me.picBand2.BackColor = System.Drawing.Color.FromArgb(CType(&HE0, Byte), CType(&HE0, Byte), CType(&HE0, Byte)) 'Light Grey
        Me.picBandMult.BackColor = System.Drawing.Color.FromArgb(CType(&HE0, Byte), CType(&HE0, Byte), CType(&HE0, Byte)) 'Light Grey
        Me.lblWarning.Text = "INVALID OR OUT-OF-RANGE (>0.99H) ENTRY!"

    End Sub

#End Region

#Region "Printing and Save Methods"

    Public Overrides Sub Print_Report(Optional ByVal Preview As Boolean = False)

        '******************************************************************************
        ' Purpose:   Print all the analysis data in a report to the specified printer
        ' Accepts:   Preview-Flag showing whether to print directly or use print preview
        '******************************************************************************

        ' If something's changed...
        If Not Me.lblWarning.Text = "" Then

            ' Advise user
            Assistant.Print_Message()
            ' An invalid entry stops here, before the header, so no report is started.
            Exit Sub
        End If

        ' Print header and exit gracefully if that fails
        If Not Printing.Print_Header(Me.Text, Preview) Then Exit Sub

        ' Print values
        Me.Save_Body()

        ' Print Notes
        Printing.Print_Finalise(Preview)

    End Sub

    Public Overrides Sub Save_Report()

        '***************************************************************
        ' Purpose:   Save all the analysis data in a report into a text
        '            file for mailing or later printing.
        '***************************************************************

        ' If something's changed...
        If Not Me.lblWarning.Text = "" Then

            ' Advise user
            Assistant.Save_Message()
            ' As with printing, an invalid entry ends the save before any header is written.
            Exit Sub
        End If

        ' Save header and exit gracefully if that fails
        If Not Assistant.Save_Header(Me.Text, Me.Handle.ToInt32) Then Exit Sub

        ' Save values
        Me.Save_Body()

        ' Save notes
        Assistant.Save_Footer()

    End Sub

    ''' <summary>
    ''' Writes the band names and the value as tab-aligned lines to file number 1, so that file must
    ''' be open for output. Both report methods call this only after their header call returns True.
    ''' </summary>
    Public Sub Save_Body()

        '***************************************************************
        ' Purpose:  To produce the body of an analysis report for
        '           printing or saving to file.
        ' Used by:  Print_Report, Save_Report
        '***************************************************************

		' Color Code
		PrintLine(1, "Colours:", TAB(15), "Band 1 (Value):", TAB(40), Me.gBandNames(Me.gBand1Value))
        PrintLine(1, TAB(15), "Band 2 (Value):", TAB(40), Me.gBandNames(Me.gBand2Value))
        PrintLine(1, TAB(15), "Band 3 (Multiplier):", TAB(40), Me.gBandNames(Me.gBandMultiplierValue))
        ' The tolerance name comes from the combo index, so the report matches the tolerance band
        ' shown.
        PrintLine(1, TAB(15), "Band 4 (Tolerance):", TAB(40), Me.gToleranceNames(Me.cboTolerance.SelectedIndex))
        PrintLine(1)

		' Value
        PrintLine(1, "Value:", TAB(15), "Inductance:", TAB(40), Me.txtValue.Text & " " & Me.cboValue.Text)
		PrintLine(1, TAB(15), "Tolerance:", TAB(40), Me.cboTolerance.Text)

    End Sub

#End Region

#Region "Load Help Method"

    ''' <summary>
    ''' Opens the Inductor Calculator topic of the compiled help file in the Help folder under the
    ''' application's startup path.
    ''' </summary>
    Public Overrides Sub Load_Help()

        '***************************************************************
        ' Purpose:   uses the embedded HTML Help system to show/print
        '            the relevant sub-section of the on-line help
        ' Notes: Status of this function:  working
        '        Failure at any point generates an error
        '***************************************************************

        ' Display the help using the default viewer
        Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm", HelpNavigator.Topic, "Inductor Calculator.htm")

    End Sub

#End Region

End Class
