Imports System.IO

''' <summary>
''' Settings, unit conversion, display formatting, preferred values, report files and shell
''' helpers shared by the main window and every calculator.
''' </summary>
Module Assistant

    Public ReadOnly CurrentUser As New XMLSettings(XMLSettings.SettingHive.CurrentUser, "Jalrodex", "Electronics Assistant")
    Public ReadOnly AllUsers As New XMLSettings(XMLSettings.SettingHive.AllUsers, "Jalrodex", "Electronics Assistant")

    ''' <summary>Major.minor version, set by the main window's Load.</summary>
    Public CurrentVersion As String = ""

    ''' <summary>Download folder of the updater; ends in a separator and is the same in every run.</summary>
    Public ReadOnly UpdatePath As String = Environment.GetEnvironmentVariable("TEMP") & "\EAUpdate\"
    Public RunCommand As String = ""
    Public Arguments As String = ""
    Public UpdateReady As Boolean = False

    ''' <summary>Full path of the last report saved this session, "" until one is saved.</summary>
    Public LastFileName As String = ""

    ''' <summary>E12 to E96 are saved as these literals by the Preferred Series menu handlers.</summary>
    Public Enum PrefSeries
        E12 = 0
        E24 = 1
        E48 = 2
        E96 = 3
        E6 = 4
        E192 = 5
    End Enum

    Public SelectedResSeries As PrefSeries = PrefSeries.E24
    Public SelectedCapSeries As PrefSeries = PrefSeries.E24

    ''' <summary>The colour lists fclsBandSelect offers.</summary>
    Public Enum BandEnum
        FirstDigit = 3
        FourBand = 4
        Tolerance = 6
    End Enum

    ''' <summary>
    ''' The multiplier band one step (x10) up in the resistor and inductor codes: silver (11) to
    ''' gold (10), gold to black (0), any other colour to the next.
    ''' </summary>
    Public Function NextMultiplierBand(ByVal Band As Integer) As Integer
        Return If(Band = 11, 10, If(Band = 10, 0, Band + 1))
    End Function

    ' Powers of a thousand from pico to giga; index 4 is the base unit.
    Private ReadOnly Prefixes() As String = {"p", "n", "u", "m", "", "k", "M", "G"}
    Private ReadOnly Multipliers() As Decimal = {0.000000000001D, 0.000000001D, 0.000001D, 0.001D, 1D, 1000D, 1000000D, 1000000000D}

    ' IEC 60063 values of one decade: E12 and E6 are every 2nd and 4th E24 value, E96 and E48
    ' every 2nd and 4th E192 value.
    Private Const E24Values As String = "10 11 12 13 15 16 18 20 22 24 27 30 33 36 39 43 47 51 56 62 68 75 82 91"
    Private Const E192Values As String = "100 101 102 104 105 106 107 109 110 111 113 114 115 117 118 120 121 123 124 126 127 129 130 132 " &
        "133 135 137 138 140 142 143 145 147 149 150 152 154 156 158 160 162 164 165 167 169 172 174 176 " &
        "178 180 182 184 187 189 191 193 196 198 200 203 205 208 210 213 215 218 221 223 226 229 232 234 " &
        "237 240 243 246 249 252 255 258 261 264 267 271 274 277 280 284 287 291 294 298 301 305 309 312 " &
        "316 320 324 328 332 336 340 344 348 352 357 361 365 370 374 379 383 388 392 397 402 407 412 417 " &
        "422 427 432 437 442 448 453 459 464 470 475 481 487 493 499 505 511 517 523 530 536 542 549 556 " &
        "562 569 576 583 590 597 604 612 619 626 634 642 649 657 665 673 681 690 698 706 715 723 732 741 " &
        "750 759 768 777 787 796 806 816 825 835 845 856 866 876 887 898 909 920 931 942 953 965 976 988"

#Region "Input and Units"

    ''' <summary>True when the text converts with CDec; "" and out-of-range numbers are False.</summary>
    Public Function CheckIfNumeric(ByVal Value As String) As Boolean
        Dim Number As Decimal

        Try
            Number = CDec(Value)
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>0 Megohms, 1 Kilohms, 2 Ohms, 3 Milliohms.</summary>
    Public Function Units_Resistance(ByVal Value As Decimal, ByVal Units As Integer) As Decimal
        Return ToBaseUnits(Value, Units, 6, 4)
    End Function

    ''' <summary>0 the base unit, 1 milli, 2 micro.</summary>
    Public Function Units_CurrentVoltage(ByVal Value As Decimal, ByVal Units As Integer) As Decimal
        Return ToBaseUnits(Value, Units, 4, 3)
    End Function

    ''' <summary>0 Farads, 1 Millifarads, 2 Microfarads, 3 Nanofarads, 4 Picofarads.</summary>
    Public Function Units_Capacitance(ByVal Value As Decimal, ByVal Units As Integer) As Decimal
        Return ToBaseUnits(Value, Units, 4, 5)
    End Function

    ''' <summary>0 Gigahertz, 1 Megahertz, 2 Kilohertz, 3 Hertz.</summary>
    Public Function Units_Frequency(ByVal Value As Decimal, ByVal Units As Integer) As Decimal
        Return ToBaseUnits(Value, Units, 7, 4)
    End Function

    ''' <summary>
    ''' Multiplies by the unit at the combo index: the list holds Count units from the prefix at
    ''' Largest down, and an index outside it (such as -1) leaves the value unchanged.
    ''' </summary>
    Private Function ToBaseUnits(ByVal Value As Decimal, ByVal Units As Integer, ByVal Largest As Integer, ByVal Count As Integer) As Decimal
        If Units < 0 OrElse Units >= Count Then Return Value
        Return Value * Multipliers(Largest - Units)
    End Function

#End Region

#Region "Display"

    Public Function Format_Resistance(ByVal Value As Double) As String
        Return FormatUnits(Value, "Ohms", 3, 7)
    End Function

    Public Function Format_Capacitance(ByVal Value As Double) As String
        Return FormatUnits(Value, "F", 0, 4)
    End Function

    Public Function Format_Volts(ByVal Value As Double) As String
        Return FormatUnits(Value, "V", 1, 5)
    End Function

    Public Function Format_Current(ByVal Value As Double) As String
        Return FormatUnits(Value, "A", 1, 5)
    End Function

    Public Function Format_Wattage(ByVal Value As Double) As String
        Return FormatUnits(Value, "W", 1, 6)
    End Function

    Public Function Format_Charge(ByVal Value As Double) As String
        Return FormatUnits(Value, "C", 0, 4)
    End Function

    Public Function Format_Joules(ByVal Value As Double) As String
        Return FormatUnits(Value, "J", 0, 5)
    End Function

    Public Function Format_Time(ByVal Value As Double) As String
        Return FormatUnits(Value, "s", 0, 4)
    End Function

    Public Function Format_Frequency(ByVal Value As Double) As String
        Return FormatUnits(Value, "Hz", 3, 7)
    End Function

    Public Function Format_Metres(ByVal Value As Double) As String
        Return FormatUnits(Value, "m", 1, 5)
    End Function

    ''' <summary>
    ''' Text such as "4.7 kOhms": the largest prefix between Lowest and Highest that keeps the
    ''' number at 1 or more, at most three decimals, trailing zeros dropped, ASCII only.
    ''' </summary>
    Private Function FormatUnits(ByVal Value As Double, ByVal Unit As String, ByVal Lowest As Integer, ByVal Highest As Integer) As String
        Dim Size As Decimal = Math.Abs(CDec(Value))
        Dim Index As Integer = Lowest
        Dim Number As Decimal

        ' Zero is shown in the base unit
        If Size = 0 Then Index = Math.Max(Lowest, Math.Min(4, Highest))
        Do While Index < Highest AndAlso Size >= Multipliers(Index + 1)
            Index += 1
        Loop
        Number = Math.Round(Size / Multipliers(Index), 3, MidpointRounding.AwayFromZero)
        If Number >= 1000 AndAlso Index < Highest Then
            Index += 1
            Number = Math.Round(Size / Multipliers(Index), 3, MidpointRounding.AwayFromZero)
        End If

        Return If(Value < 0 AndAlso Number <> 0, "-", "") & Number.ToString("0.###") & " " & Prefixes(Index) & Unit
    End Function

#End Region

#Region "Preferred Values"

    ''' <summary>Nearest value of the selected resistor series; anything but E12 to E96 is E192.</summary>
    Public Function GetResPrefVal(ByVal Value As Decimal) As Decimal
        Select Case ResSeries()
            Case PrefSeries.E12 : Return NearestPreferred(Value, E24Values, 10, 2)
            Case PrefSeries.E24 : Return NearestPreferred(Value, E24Values, 10, 1)
            Case PrefSeries.E48 : Return NearestPreferred(Value, E192Values, 100, 4)
            Case PrefSeries.E96 : Return NearestPreferred(Value, E192Values, 100, 2)
            Case Else : Return NearestPreferred(Value, E192Values, 100, 1)
        End Select
    End Function

    ''' <summary>Nearest value of the selected capacitor series; anything but E6 and E12 is E24.</summary>
    Public Function GetCapPrefVal(ByVal Value As Decimal) As Decimal
        Select Case CapSeries()
            Case PrefSeries.E6 : Return NearestPreferred(Value, E24Values, 10, 4)
            Case PrefSeries.E12 : Return NearestPreferred(Value, E24Values, 10, 2)
            Case Else : Return NearestPreferred(Value, E24Values, 10, 1)
        End Select
    End Function

    ''' <summary>Appended straight after a preferred value in reports, so it starts with a space.</summary>
    Public Function GetResSeries() As String
        Return " (" & ResSeries().ToString & " series)"
    End Function

    Public Function GetCapSeries() As String
        Return " (" & CapSeries().ToString & " series)"
    End Function

    Private Function ResSeries() As PrefSeries
        Select Case SelectedResSeries
            Case PrefSeries.E12, PrefSeries.E24, PrefSeries.E48, PrefSeries.E96 : Return SelectedResSeries
            Case Else : Return PrefSeries.E192
        End Select
    End Function

    Private Function CapSeries() As PrefSeries
        Select Case SelectedCapSeries
            Case PrefSeries.E6, PrefSeries.E12 : Return SelectedCapSeries
            Case Else : Return PrefSeries.E24
        End Select
    End Function

    ''' <summary>
    ''' Brings the value into 1 to 10, takes every Stride-th table value (and 10, the next decade)
    ''' nearest to it, the lower one on a tie, and scales back. Zero and below are returned as they are.
    ''' </summary>
    Private Function NearestPreferred(ByVal Value As Decimal, ByVal Table As String, ByVal Divisor As Decimal, ByVal Stride As Integer) As Decimal
        Dim Items() As String = Table.Split(" "c)
        Dim Mantissa As Decimal = Value
        Dim Decade As Decimal = 1
        Dim Best As Decimal = -1
        Dim Candidate As Decimal

        If Value <= 0 Then Return Value
        Do While Mantissa >= 10
            Mantissa /= 10
            Decade *= 10
        Loop
        Do While Mantissa < 1
            Mantissa *= 10
            Decade /= 10
        Loop

        For Item As Integer = 0 To Items.Length Step Stride
            Candidate = If(Item < Items.Length, CDec(Items(Item)) / Divisor, 10D)
            If Best < 0 OrElse Math.Abs(Mantissa - Candidate) < Math.Abs(Mantissa - Best) Then Best = Candidate
        Next

        Return Best * Decade
    End Function

#End Region

#Region "Reports"

    ''' <summary>
    ''' Asks where to save the report, opens it on file number 1 (which every Save_Body writes to)
    ''' and writes the same heading as Printing.Print_Header. False, with no file open, on cancel
    ''' or failure.
    ''' </summary>
    Public Function Save_Header(ByVal FormName As String, ByVal hWnd As Integer) As Boolean
        Dim DefaultFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim Folder As String
        Dim Dialog As New SaveFileDialog

        If Not DefaultFolder.EndsWith("\") Then DefaultFolder &= "\"
        DefaultFolder &= "Electronics Assistant Reports"
        Folder = CStr(CurrentUser.GetSetting("Options", "DefaultPath", DefaultFolder))
        If Folder = "" Then Folder = DefaultFolder
        Try
            If Not Directory.Exists(Folder) Then Directory.CreateDirectory(Folder)
        Catch
            Folder = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        End Try

        Dialog.Title = "Save Report"
        Dialog.Filter = "Text Files|*.txt"
        Dialog.DefaultExt = "txt"
        Dialog.OverwritePrompt = True
        Dialog.InitialDirectory = Folder
        Dialog.FileName = FormName
        If Dialog.ShowDialog(Control.FromHandle(New IntPtr(hWnd))) <> DialogResult.OK Then
            Dialog.Dispose()
            Return False
        End If
        Dialog.Dispose()

        FileSystem.FileClose(1)
        Try
            FileSystem.FileOpen(1, Dialog.FileName, OpenMode.Output)
        Catch ex As Exception
            MsgBox("Unable to create report file " & Dialog.FileName, MsgBoxStyle.Critical, "Save Report")
            Return False
        End Try
        LastFileName = Dialog.FileName

        FileSystem.PrintLine(1, "Electronics Assistant V" & CurrentVersion & " Calculation Report")
        FileSystem.PrintLine(1)
        FileSystem.PrintLine(1)
        FileSystem.PrintLine(1, "Calculator:", FileSystem.TAB(15), FormName)
        FileSystem.PrintLine(1, "Save Time:", FileSystem.TAB(15), Format(Now, "Long Time"))
        FileSystem.PrintLine(1, "Save Date:", FileSystem.TAB(15), Format(Now, "Short Date"))
        FileSystem.PrintLine(1)

        Return True
    End Function

    ''' <summary>Ends and closes the report, then opens it as View Last Report does when the options ask for it.</summary>
    Public Sub Save_Footer()
        FileSystem.PrintLine(1)
        FileSystem.PrintLine(1, "End of report")
        FileSystem.FileClose(1)

        If CurrentUser.GetSetting("Options", "OpenReportAfterSave", True) Then
            If CurrentUser.GetSetting("Options", "UseDefaultTextEditor", True) Then
                OpenFile(LastFileName, Nothing)
            Else
                OpenFile(LastFileName, CStr(CurrentUser.GetSetting("Options", "TextEditorPath", "")))
            End If
        End If
    End Sub

    Public Sub Save_Message()
        MsgBox("There are no results to save. Enter valid values to get a result first.", MsgBoxStyle.Exclamation, "Save Report")
    End Sub

    Public Sub Print_Message()
        MsgBox("There are no results to print. Enter valid values to get a result first.", MsgBoxStyle.Exclamation, "Print Report")
    End Sub

    ''' <summary>
    ''' Breaks the text into lines of at most Width characters at the last space that fits (a longer
    ''' word is cut), keeping existing line breaks; lines are joined with CRLF.
    ''' </summary>
    Public Function WordWrap(ByVal Text As String, ByVal Width As Integer) As String
        Dim Lines As New List(Of String)
        Dim Rest As String
        Dim Break As Integer

        If String.IsNullOrEmpty(Text) Then Return ""
        For Each Paragraph As String In Text.Replace(vbCrLf, vbLf).Split(CChar(vbLf))
            Rest = Paragraph.Trim
            Do While Rest.Length > Width
                Break = Rest.LastIndexOf(" "c, Width)
                If Break <= 0 Then Break = Width
                Lines.Add(Rest.Substring(0, Break).TrimEnd)
                Rest = Rest.Substring(Break).TrimStart
            Loop
            Lines.Add(Rest)
        Next

        Return String.Join(vbCrLf, Lines)
    End Function

#End Region

#Region "Shell"

    ''' <summary>Opens the page in the default web browser.</summary>
    Public Sub OpenURL(ByVal URL As String)
        Try
            ShellOpen(URL)
        Catch ex As Exception
            MsgBox("Unable to open " & URL & ". Check that a web browser is installed.", MsgBoxStyle.Exclamation, "Open Web Page")
        End Try
    End Sub

    ''' <summary>Opens the file in the given editor, or with its associated program when EditorPath is Nothing or "".</summary>
    Public Sub OpenFile(ByVal FileName As String, ByVal EditorPath As String)
        Try
            If String.IsNullOrEmpty(EditorPath) Then
                ShellOpen(FileName)
            Else
                Process.Start(EditorPath, """" & FileName & """")
            End If
        Catch ex As Exception
            MsgBox("Unable to open " & FileName & ". Check the text editor path in the options dialog.", MsgBoxStyle.Exclamation, "Open Report")
        End Try
    End Sub

    ''' <summary>Opens a page or document with the program the desktop associates with it.</summary>
    Private Sub ShellOpen(ByVal Target As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            ' Mono hands no page or document on to that program itself; xdg-open does.
            Process.Start("xdg-open", """" & Target & """")
        Else
            Process.Start(Target)
        End If
    End Sub

    ''' <summary>Opens the author's feedback page in fclsBrowser, naming the version and the active calculator.</summary>
    Public Sub SendFeedback(ByVal WindowTitle As String)
        Dim Feedback As New fclsBrowser

        Feedback.Title = "Contact the Author"
        Feedback.URL = "http://www.registration-site.example/assist/ea_feedback.php?version=" & Uri.EscapeDataString(CurrentVersion) &
            "&window=" & Uri.EscapeDataString(If(WindowTitle, ""))
        Feedback.ShowDialog()
        Feedback.Dispose()
    End Sub

    ''' <summary>The program's icon at 16 x 16, or Nothing when there is no such file or no icon.</summary>
    Public Function SetIcon(ByVal Path As String) As Bitmap
        Try
            If String.IsNullOrEmpty(Path) OrElse Not File.Exists(Path) Then Return Nothing
            Return New Bitmap(Icon.ExtractAssociatedIcon(Path).ToBitmap(), 16, 16)
        Catch
            Return Nothing
        End Try
    End Function

#End Region

End Module
