'
'   Description: A form used to convert between frequency, period and wavelength.
'

Friend Class fclsFreqConvert
    Inherits fclsChildBase
    ''' <summary>
    ''' Backing field for IsInitialising. It starts True so that change events raised while the
    ''' designer sets up the controls are ignored by every handler below until the constructor
    ''' clears it.
    ''' </summary>
    Private IsInitialised As Boolean = True

    Private Property IsInitialising As Boolean
        Get
            Return IsInitialised
        End Get
        Set(ByVal value As Boolean)
            IsInitialised = value
        End Set
    End Property

    ''' <summary>
    ''' The flag is cleared only after InitializeComponent, so the Load handler's later index
    ''' changes are the first events that rebuild the unit list and recompute.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        IsInitialising = False
    End Sub

    ''' <summary>
    ''' Rebuilds the unit list for the chosen source quantity. Clearing txtInput fires
    ''' txtInput_TextChanged, which sees empty input and blanks the result. Setting the default unit
    ''' index then recomputes, still with empty input.
    ''' </summary>
    Private Sub cboConvertFrom_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboConvertFrom.TextChanged
        If (IsInitialising) Then
            Return
        End If
        txtResult.Text = ""
        txtInput.Text = ""
        With cboUnits
            Select Case cboConvertFrom.SelectedIndex
                Case 0
                    lblInput.Text = "Enter Frequency:"
                    .Items.Clear()
                    .Items.Add("Gigahertz")
                    .Items.Add("Megahertz")
                    .Items.Add("Kilohertz")
                    .Items.Add("Hertz")
                    ' Default unit is Kilohertz, the third entry.
                    .SelectedIndex = 2
                Case 1
                    lblInput.Text = "Enter Period:"
                    .Items.Clear()
                    .Items.Add("Seconds")
                    .Items.Add("Milliseconds")
                    .Items.Add("Microseconds")
                    ' Default unit is Milliseconds.
                    .SelectedIndex = 1
                Case 2
                    lblInput.Text = "Enter Wavelength:"
                    .Items.Clear()
                    .Items.Add("Kilometres")
                    .Items.Add("Metres")
                    ' Default unit is Metres; this list has two entries, unlike the four frequency
                    ' units.
                    .SelectedIndex = 1
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Both the text and the index events of the source box route to the same rebuild, so either
    ''' change resets input, result and units together.
    ''' </summary>
    Private Sub cboConvertFrom_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboConvertFrom.SelectedIndexChanged
        If (IsInitialising) Then
            Return
        End If
        cboConvertFrom_TextChanged(cboConvertFrom, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' A new target only needs the result recomputed; the source unit list and input are left
    ''' unchanged.
    ''' </summary>
    Private Sub cboConvertTo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboConvertTo.TextChanged
        If (IsInitialising) Then
            Return
        End If
        cboUnits_SelectedIndexChanged(cboUnits, New System.EventArgs())
    End Sub

    Private Sub cboConvertTo_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboConvertTo.SelectedIndexChanged
        If (IsInitialising) Then
            Return
        End If
        cboUnits_SelectedIndexChanged(cboUnits, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Central conversion used by every input, unit and target change. It turns the input into a
    ''' single frequency, then turns that frequency into the target quantity and formats it. Empty
    ''' input gives an empty result, and non-numeric input gives a message, before any CDec runs.
    ''' </summary>
    Private Sub cboUnits_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboUnits.SelectedIndexChanged
        If (IsInitialising) Then
            Return
        End If
        If (txtInput.Text = "") Then
            txtResult.Text = ""
            Return
        End If

        If Not (Assistant.CheckIfNumeric(txtInput.Text)) Then
            txtResult.Text = "Invalid Entry!"
            Return
        End If

        ' Convert input to Frequency
        Dim Freq As Decimal ' Holds the frequency value in Hz
        ' The unit index is narrowed to SByte for the helper calls, so it must stay within that
        ' range.
        Select Case cboConvertFrom.SelectedIndex
            Case 0      ' Frequency
                Freq = Assistant.Units_Frequency(CDec(txtInput.Text), CSByte(cboUnits.SelectedIndex))
            Case 1      ' Period
                ' A period of zero would make the reciprocal below divide by zero, so the result
                ' is blanked instead. For example, 0.001 becomes 1000 after the reciprocal.
                Freq = Assistant.Units_CurrentVoltage(CDec(txtInput.Text), CSByte(cboUnits.SelectedIndex))
                If (Freq = 0) Then
                    txtResult.Text = ""
                    Return
                End If
                Freq = 1 / Freq
            Case 2      ' Wavelength
                ' The index is passed one higher than the list position, so Kilometres goes in as
                ' 1 and Metres as 2.
                Freq = Assistant.Units_Resistance(CDec(txtInput.Text), CSByte(cboUnits.SelectedIndex + 1))
                If (Freq = 0) Then
                    txtResult.Text = ""
                    Return
                End If
                ' 299792458 is the speed of light in metres per second. A value of 300 here gives
                ' a frequency of about 999308.19.
                Freq = 299792458 / Freq
        End Select

        ' Change to output units
        Select Case cboConvertTo.SelectedIndex
            ' The frequency is already in the right form, so it is only formatted.
            Case 0  ' Frequency
                txtResult.Text = Assistant.Format_Frequency(Freq)
            Case 1  ' Period
                ' A zero frequency, from an input of 0, has no finite period or wavelength, so the
                ' result is blanked rather than dividing by zero.
                If (Freq = 0) Then
                    txtResult.Text = ""
                    Return
                End If
                Freq = 1 / Freq
                txtResult.Text = Assistant.Format_Time(Freq)
            Case 2  ' Wavelength
                If (Freq = 0) Then
                    txtResult.Text = ""
                    Return
                End If
                Freq = 299792458 / Freq
                txtResult.Text = Assistant.Format_Metres(Freq)
        End Select
    End Sub

    Private Sub cboUnits_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboUnits.TextChanged
        If (IsInitialising) Then
            Return
        End If
        cboUnits_SelectedIndexChanged(cboUnits, New System.EventArgs())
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

    Private Sub frmFreqConvert_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' IsInitialising is already False, so these assignments fire the handlers that fill
        ' cboUnits. The form opens on frequency-to-wavelength.
        cboConvertFrom.SelectedIndex = 0
        cboConvertTo.SelectedIndex = 2
    End Sub

    Private Sub frmFreqConvert_Closed(
        ByVal eventSender As System.Object,
        ByVal eventArgs As System.EventArgs) _
        Handles MyBase.Closed
        ' Removes this form from the shared collection along with its menu entry. DirectCast needs
        ' the MDI parent to be an fclsAssistant, or it throws.
        FormCollection.RemoveForm(Me, DirectCast(Me.MdiParent, fclsAssistant).mnuFreqConvert)
    End Sub

    Public Overrides Sub Print_Report(Optional ByVal Preview As Boolean = False)
        ' Or evaluates both checks. Either an invalid or an empty input shows a message instead of
        ' printing.
        If (Not Assistant.CheckIfNumeric(txtInput.Text)) Or (txtInput.Text = "") Then
            Assistant.Print_Message()
            Return
        End If
        ' If the header step fails, nothing is printed and Print_Finalise is skipped.
        If Not (Printing.Print_Header(Me.Text, Preview)) Then
            Return
        End If
        Save_Body()
        Printing.Print_Finalise(Preview)
    End Sub

    Public Overrides Sub Save_Report()
        If (Not Assistant.CheckIfNumeric(txtInput.Text)) Or (txtInput.Text = "") Then
            Assistant.Save_Message()
            Return
        End If
        ' The window handle is passed as a 32-bit integer; a failed header stops the save before
        ' any body lines are written.
        If Not (Assistant.Save_Header(Me.Text, Me.Handle.ToInt32)) Then
            Return
        End If
        Save_Body()
        Assistant.Save_Footer()
    End Sub

    ''' <summary>
    ''' Print_Report and Save_Report both call this between their header and footer steps. Every
    ''' line goes to file number 1, laid out as a "Data:" block and a "Result:" block, with text
    ''' starting at column 15.
    ''' </summary>
    Public Sub Save_Body()
        PrintLine(1, "Data:", TAB(15), "Convert " & cboConvertFrom.Text & " to " & cboConvertTo.Text)
        Select Case cboConvertFrom.SelectedIndex
            Case 0
                ' The input is written exactly as typed, with the unit shown in the list, not with
                ' a converted value.
                PrintLine(1, TAB(15), "Frequency = " & txtInput.Text & " " & cboUnits.Text)
            Case 1
                PrintLine(1, TAB(15), "Period = " & txtInput.Text & " " & cboUnits.Text)
            Case 2
                PrintLine(1, TAB(15), "Wavelength = " & txtInput.Text & " " & cboUnits.Text)
        End Select
        ' Blank line between the data and result blocks.
        PrintLine(1)
        Select Case cboConvertTo.SelectedIndex
            Case 0
                PrintLine(1, "Result:", TAB(15), "Frequency = " & txtResult.Text)
            Case 1
                PrintLine(1, "Result:", TAB(15), "Period = " & txtResult.Text)
            Case 2
                PrintLine(1, "Result:", TAB(15), "Wavelength = " & txtResult.Text)
        End Select
    End Sub

    Public Overrides Sub Load_Help()
        ' The help file is looked up in a Help folder beside the executable and opens at this
        ' form's topic.
        Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm", HelpNavigator.Topic, "Frequency Converter.htm")
    End Sub

    Private Sub txtInput_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInput.TextChanged
        If (IsInitialising) Then
            Return
        End If
        cboUnits_SelectedIndexChanged(cboUnits, New System.EventArgs())
    End Sub

    Public Overrides Sub Show_InfoPanel()
        ' A minimized form is restored first so that the height and button positions set below
        ' apply to a normal window.
        If Me.WindowState = System.Windows.Forms.FormWindowState.Minimized Then Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        ' A height of 347 with the buttons at 279 makes room for fraInfo above the buttons;
        ' Hide_InfoPanel reverses this with 202 and 135.
        Me.Height = 347

        cmdSave.Top = 279
        cmdPrint.Top = 279
        cmdClose.Top = 279
        cmdHelp.Top = 279

        fraInfo.Visible = True
    End Sub

    Public Overrides Sub Hide_InfoPanel()
        If Me.WindowState = System.Windows.Forms.FormWindowState.Minimized Then Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        ' The panel is hidden before the buttons move up and the form shrinks, so it is never
        ' shown at the smaller height.
        fraInfo.Visible = False

        cmdSave.Top = 135
        cmdPrint.Top = 135
        cmdClose.Top = 135
        cmdHelp.Top = 135

        Me.Height = 202
    End Sub

End Class
