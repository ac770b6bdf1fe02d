''' <summary>
''' Form that takes a voltage and a capacitance, each with a unit picked from a combo box, and shows
''' the charge Q = C*V and energy W = C*V^2/2 they give. Each input change funnels into Calculate,
''' which validates the text, converts both values to volts and farads, and writes formatted results
''' into two result boxes. Print_Report and Save_Report both call Save_Body to write formulae,
''' inputs and results between their own header and footer calls. Both refuse to run while the
''' energy box is empty.
''' </summary>
Friend Class fclsCapChargePower
    Inherits fclsChildBase

    ''' <summary>
    ''' Starts True so that change events raised while InitializeComponent fills the controls are
    ''' ignored by the handlers below.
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

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Cleared only after the designer setup finishes, so the Load handler's SelectedIndex
        ' changes do trigger Calculate.
        IsInitialising = False
    End Sub

    Private Sub cboValueC_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles cboValueC.SelectedIndexChanged
        If IsInitialising Then Exit Sub

        Calculate()
    End Sub

    Private Sub cboValueV_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles cboValueV.SelectedIndexChanged
        If IsInitialising Then Exit Sub

        Calculate()
    End Sub

    Private Sub cmdClose_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    Private Sub cmdHelp_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdHelp.Click
        Call Load_Help()
    End Sub

    Private Sub cmdPrint_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdPrint.Click
        Call Print_Report()
    End Sub

    Private Sub cmdSave_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdSave.Click
        Call Save_Report()
    End Sub

    Private Sub frmCapChargePower_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        cboValueV.SelectedIndex = 0
        ' These default unit indices fire the combo handlers; with empty text boxes Calculate just
        ' blanks both results.
        cboValueC.SelectedIndex = 2
    End Sub

    Private Sub frmCapChargePower_Closed(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Closed
        'Remove form from collection and child menu
        Call RemoveForm(Me, CType(MdiParent, fclsAssistant).mnuCapChargePower)
    End Sub

    Private Sub lblEnterV_Click(eventSender As Object, eventArgs As EventArgs) Handles lblEnterV.Click
        ' Recalculates without checking the initialising flag, since a click can only come after
        ' construction.
        Call Calculate()
    End Sub

    Private Sub txtValueC_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles txtValueC.TextChanged
        If IsInitialising Then Exit Sub

        Calculate()
    End Sub

    Private Sub txtValueV_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles txtValueV.TextChanged
        If IsInitialising Then Exit Sub

        Calculate()
    End Sub

    'Calculates main results
    Private Sub Calculate()
        Dim Capacitance_AsFarad As Decimal
        Dim Voltage_AsVolt As Decimal

        ' The checks run in order, so CDec is reached only for non-empty text that passed
        ' CheckIfNumeric, and the <= 0 test keeps zero and negative values out of the formulas.
        If txtValueV.Text = "" Or txtValueC.Text = "" Then
            txtResultQ.Text = ""
            txtResultW.Text = ""
        ElseIf Not CheckIfNumeric(txtValueV.Text) Or Not CheckIfNumeric(txtValueC.Text) Then
            txtResultQ.Text = "Invalid Entry"
            txtResultW.Text = "Check V and C are Numeric"
        ElseIf CDec(txtValueV.Text) <= 0 Or CDec(txtValueC.Text) <= 0 Then
            txtResultQ.Text = "Invalid Entry"
            txtResultW.Text = "Check V and C are > 0"
        Else
            'Calculate amount of charge stored
            'First convert to Volts and Farads from user selected units
            Voltage_AsVolt = Units_CurrentVoltage(CDec(txtValueV.Text), cboValueV.SelectedIndex)
            Capacitance_AsFarad = Units_Capacitance(CDec(txtValueC.Text), CSByte(cboValueC.SelectedIndex))

            'Q=CV
            'Use to calculate total amount of charge the capacitor can hold
            'NOTE: Units of coulombs
            txtResultQ.Text = Format_Charge(Capacitance_AsFarad * Voltage_AsVolt)

            'Calculate amount of energy stored and display as Joules
            'E = (C * (V^2)) / 2
            txtResultW.Text = Format_Joules(((Capacitance_AsFarad * (Voltage_AsVolt ^ 2)) / 2))

        End If
    End Sub

    'Sends report to the currently selected printer
    Public Overrides Sub Print_Report(Optional Preview As Boolean = False)
        ' An empty energy box means an input is empty; the error texts are non-empty, so invalid
        ' entries can still be printed.
        If txtResultW.Text = "" Then
            Print_Message()
            Exit Sub
        End If

        'Initialise printing
        If Print_Header(Me.Text, Preview) = False Then Exit Sub

        'Print
        Call Save_Body()

        'Print footer and end job
        Call Print_Finalise(Preview)
    End Sub

    'Saves report as text file
    Public Overrides Sub Save_Report()
        If txtResultW.Text = "" Then
            Save_Message()
            Exit Sub
        End If

        'Initialise save
        If Save_Header(Me.Text, Me.Handle.ToInt32) = False Then Exit Sub

        'Save
        Call Save_Body()

        'Save footer and end job
        Call Save_Footer()
    End Sub
    Public Sub Save_Body()
        ' Writes to file number 1; both report methods call this only after their header call has
        ' succeeded and before their footer.
        PrintLine(1, "Formulae:", Tab(15), "Q = C * V")
        PrintLine(1, Tab(15), "W = (C * V^2) / 2")
        PrintLine(1)
        PrintLine(1, "Symbols:", Tab(15), "Q = Charge Stored (Units: Coulombs)")
        PrintLine(1, Tab(15), "W = Energy Stored (Units: Joules)")
        PrintLine(1, Tab(15), "V = Voltage Across Capacitor (Units: Volts)")
        PrintLine(1, Tab(15), "C = Capacitance (Units: Farads)")
        PrintLine(1)
        PrintLine(1, "Data:", Tab(15), "V = " & txtValueV.Text & " " & cboValueV.Text)
        PrintLine(1, Tab(15), "C = " & txtValueC.Text & " " & cboValueC.Text)
        PrintLine(1)
        PrintLine(1, "Results:", Tab(15), "Q = " & txtResultQ.Text)
        PrintLine(1, Tab(15), "E = " & txtResultW.Text)
    End Sub

    Public Overrides Sub Load_Help()
        Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm", HelpNavigator.Topic, "Charge and Energy in a Capacitor.htm")
    End Sub

    Public Overrides Sub Show_InfoPanel()
        ' The window is restored before its width is set, so the wider form that reveals fraInfo
        ' is what the user sees.
        If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal  'Restore window if iconised
        fraInfo.Visible = True
        Me.Width = 471
    End Sub

    Public Overrides Sub Hide_InfoPanel()
        If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal  'Restore window if iconised
        fraInfo.Visible = False
        ' Shrinking back to 310 hides the area that fraInfo occupies at width 471.
        Me.Width = 310
    End Sub
End Class
