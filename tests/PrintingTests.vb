''' <summary>The report that printing builds from a calculator, with no printer chosen.</summary>
Public Class PrintingTests

    <Fact>
    Public Sub PrintBuildsTheReportThenAsksForAPrinterAndStopsOnCancel()
        ' The print path writes its report to this temp file before it asks for a printer. The
        ' test reads the file while the message box is open and afterwards expects it to be gone.
        Dim TempFile As String = Environment.GetEnvironmentVariable("TEMP") & "\EAPrint.tmp"
        Dim Report As String = Nothing
        Dim Message As Func(Of String) = Nothing
        Calculator(Of fclsPower)(Function() Main.mnuPower,
            Sub(f)
                ' With the confirmation turned off and the printer name empty, Print goes straight
                ' to the "No printer selected" message.
                CurrentUser.SaveSetting("Options", "ConfirmPrint", False)
                CurrentUser.SaveSetting("Options", "PrinterName", "")
                f.txtValue1.Text = "5"
                f.txtValue2.Text = "2"
                ' The report is read in the Seen callback, before Cancel is pressed, because the
                ' file is deleted after the answer.
                Message = UI.AnswerMessage("Cancel", Sub() Report = File.ReadAllText(TempFile))
                f.cmdPrint.PerformClick()
            End Sub)
        Dim Status As String = Nothing
        ' Polls for up to 50 × 100 ms, or 5 seconds. It stops once the message is answered, the
        ' temp file is gone and the status bar is back to its default text.
        For Wait As Integer = 1 To 50
            UI.Run(Sub() Status = Main.tslblSelectCalc.Text)
            If Message() IsNot Nothing AndAlso Not File.Exists(TempFile) AndAlso Status = "Use the menus to select the required calculator" Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.StartsWith("No printer selected", Message())
        Assert.StartsWith("Electronics Assistant V" & CurrentVersion & " Calculation Report", Report)
        Assert.Contains("Power Calculator", Report)
        ' The inputs 5 and 2 give 10 W in the report.
        Assert.Contains("10 W", Report)
        Assert.False(File.Exists(TempFile))
        Assert.Equal("Use the menus to select the required calculator", Status)
    End Sub

End Class
