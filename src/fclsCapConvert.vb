' Converts a capacitance typed in one unit into another unit chosen from two combos, and shows the
' nearest preferred value beside the result. Any edit to the input text or change to either combo
' reruns the conversion. The input is first turned into farads by Assistant.Units_Capacitance and
' then scaled up by a power of ten for the target unit. Print_Report and Save_Report each check
' that a numeric result exists, write a header, call the shared Save_Body, then finish.
' Show_InfoPanel and Hide_InfoPanel switch between two fixed window layouts.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Friend Class fclsCapConvert
    Inherits fclsChildBase

    ''' <summary>
    ''' Starts True so that events raised while InitializeComponent builds the controls are ignored
    ''' by the conversion handler.
    ''' </summary>
    Dim IsInitialised As Boolean = True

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

        'This call is required by the designer.
        InitializeComponent()

        ' Cleared only after the designer code has run, so from here on control events trigger
        ' real conversions.
        IsInitialising = False

    End Sub

    ''' <summary>
    ''' Handles three events, so the output is kept current whether the user edits the number or
    ''' changes either unit.
    ''' </summary>
    Private Sub cboConvertTo_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboConvertTo.SelectedIndexChanged, cboConvertFrom.SelectedIndexChanged, txtConvertFrom.TextChanged

        Dim Value, PrefVal As Decimal

        If IsInitialising Then Exit Sub

        If txtConvertFrom.Text = "" Then
            'Blank the result text
            txtConvertTo.Text = ""
            txtConvertToPref.Text = ""
        ElseIf Not Assistant.CheckIfNumeric(txtConvertFrom.Text) Then
            'Input not numeric, quit from here
            txtConvertTo.Text = "Invalid Entry!"
            txtConvertToPref.Text = ""
        Else
            'The combo represents powers of ten
            Value = Assistant.Units_Capacitance(CType(txtConvertFrom.Text, Decimal), CSByte(cboConvertFrom.SelectedIndex)) 'Convert to Farads before we go on

            'Show Preferred Value
            PrefVal = Assistant.GetCapPrefVal(Value)
            txtConvertToPref.Text = Assistant.Format_Capacitance(PrefVal)

            'Convert from Farads to get answer
            Select Case cboConvertTo.SelectedIndex
                'Resolve the other units
                Case 1
                    ' Index 0 leaves the value in farads, and so does -1 when nothing is selected.
                    ' Each higher index multiplies by another 1000; index 2 is microfarads and
                    ' index 3 is nanofarads. For example, 0.000001 F at index 3 becomes 0.000001 ×
                    ' 1000000000 = 1000.
                    Value = Value * 1000
                Case 2
                    Value = Value * 1000000
                Case 3
                    Value = Value * 1000000000
                Case 4
                    Value = Value * 1000000000000.0#
            End Select 'Value is now in desired units
            ' Shown without the trailing zeros that the farad value's decimal places leave.
            txtConvertTo.Text = Value.ToString("0.############################")
        End If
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

    Private Sub frmCapConvert_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Setting these indexes fires the shared handler; with the input box still empty, it just
        ' blanks both outputs.
        cboConvertFrom.SelectedIndex = 2 'Microfarads
        cboConvertTo.SelectedIndex = 3 'Nanofarads
    End Sub
    Private Sub frmCapConvert_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        ' Passes the parent window's mnuCapConvert menu item along with the closing form.
        FormCollection.RemoveForm(Me, CType(MdiParent, fclsAssistant).mnuCapConvert)
    End Sub

    Public Overrides Sub Print_Report(Optional Preview As Boolean = False)
        ' Or evaluates both tests. A result of "Invalid Entry!" or an empty result shows a message
        ' instead of printing.
        If Not Assistant.CheckIfNumeric(txtConvertTo.Text) Or txtConvertTo.Text = "" Then
            Assistant.Print_Message()
        Else
            ' If the header step returns False, nothing is printed.
            If Printing.Print_Header(Text, Preview) = False Then Exit Sub

            Save_Body()

            Printing.Print_Finalise(Preview)
        End If
    End Sub

    Public Overrides Sub Save_Report()
        If Not Assistant.CheckIfNumeric(txtConvertTo.Text) Or txtConvertTo.Text = "" Then
            Assistant.Save_Message()
        Else
            ' The window handle is passed with the title, and a False result ends the save before
            ' any body is written.
            If Assistant.Save_Header(Text, Handle.ToInt32) = False Then Exit Sub

            Save_Body()

            Assistant.Save_Footer()
        End If
    End Sub

    ''' <summary>
    ''' Writes to file number 1 and expects it to be open already, so both report paths call this
    ''' only after their header step succeeds.
    ''' </summary>
    Public Sub Save_Body()
        'Line 1
        PrintLine(1, "Data:", TAB(15), "Convert " & txtConvertFrom.Text & " " & cboConvertFrom.Text & " to " & cboConvertTo.Text)
        'Line 2
        PrintLine(1)


        'Line 3 and 4
        PrintLine(1, "Results:", TAB(15), txtConvertFrom.Text & " " & cboConvertFrom.Text & " = " & txtConvertTo.Text & " " & cboConvertTo.Text)
        ' The series text from GetCapSeries is joined straight onto the preferred value, with no
        ' separator.
        PrintLine(1, TAB(15), "Nearest preferred value =  " & txtConvertToPref.Text & Assistant.GetCapSeries)

    End Sub

    Public Overrides Sub Load_Help()
        ' Opens the converter's topic in the Assistant.chm help file found under the application's
        ' startup folder.
        Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm", HelpNavigator.Topic, "Capacitance Converter.htm")
    End Sub

    Public Overrides Sub Show_InfoPanel()
        ' A minimized window is first restored, so the size and positions set below apply to the
        ' normal window.
        If WindowState = FormWindowState.Minimized Then WindowState = FormWindowState.Normal
        ' Info layout: a wider, shorter window with the converter frame moved to the right and all
        ' buttons on one row at 279.
        Me.Width = 657
        Me.Height = 350
        fraConvert.Left = 328
        fraConvert.Top = 9
        cmdSave.Top = 279
        cmdPrint.Top = 279
        cmdHelp.Top = 279
        cmdClose.Top = 279
        fraInfo.Visible = True
    End Sub

    Public Overrides Sub Hide_InfoPanel()
        If WindowState = FormWindowState.Minimized Then WindowState = FormWindowState.Normal
        ' Plain layout: a narrow, taller window with the converter frame moved lower and the
        ' buttons at 363.
        Me.Width = 337
        Me.Height = 435
        fraConvert.Left = 8
        fraConvert.Top = 252
        cmdSave.Top = 363
        cmdPrint.Top = 363
        cmdHelp.Top = 363
        cmdClose.Top = 363
        fraInfo.Visible = False

    End Sub
End Class
