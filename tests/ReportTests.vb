''' <summary>Reports saved from a calculator.</summary>
Public Class ReportTests

    <Fact>
    Public Sub SaveWritesTheReportThatViewLastReportOpens()
        ' SaveReport deletes this file before saving, so text left by an earlier run cannot
        ' satisfy the assertions.
        Dim FileName As String = Path.Combine(Path.GetTempPath, "Ohms Law Report.txt")
        Dim Report As String = Nothing
        Calculator(Of fclsOhmsLaw)(Function() Main.mnuOhmsLaw,
            Sub(f)
                f.txtValue1.Text = "0.01"
                ' 0.01 × 4700 gives the 47 V the report must contain.
                f.txtValue2.Text = "4700"
                Report = SaveReport(f, FileName)
            End Sub)
        Assert.StartsWith("Electronics Assistant V" & CurrentVersion & " Calculation Report", Report)
        Assert.Contains("Ohms Law Calculator", Report)
        Assert.Contains("47 V", Report)
        ' LastFileName must hold the path just saved.
        Assert.Equal(FileName, LastFileName)
    End Sub

    <Fact>
    Public Sub NothingToSaveSaysSo()
        Calculator(Of fclsOhmsLaw)(Function() Main.mnuOhmsLaw,
            Sub(f)
                ' Armed before the click, because the message box blocks until a button is
                ' pressed.
                Dim Message = UI.AnswerMessage("OK")
                f.cmdSave.PerformClick()
                Assert.Contains("no results to save", Message())
            End Sub)
    End Sub

End Class
