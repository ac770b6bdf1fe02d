''' <summary>Results that were wrong in the first commit, tried through the calculators as the program opens them.</summary>
Public Class SlipTests

    <Fact>
    Public Sub PrintWithNoResultSaysThereIsNothingToPrint()
        ' Each of the four calculators is opened as the shared base type, and Print_Report is
        ' called directly on a form that has no input.
        Dim Items As New List(Of Func(Of ToolStripMenuItem)) From {
            Function() Main.mnuCapSeriesParallel, Function() Main.mnuPDivider, Function() Main.mnuPower, Function() Main.mnuRMSConvert}
        For Each Item In Items
            Calculator(Of fclsChildBase)(Item,
                Sub(f)
                    Dim Message = UI.AnswerMessage("OK")
                    f.Print_Report()
                    Assert.Contains("no results to print", Message())
                End Sub)
        Next
        Calculator(Of fclsIndCalc)(Function() Main.mnuIndCalc,
            Sub(f)
                ' Non-numeric input must leave nothing to print, just as an empty form does.
                f.txtValue.Text = "abc"
                Dim Message = UI.AnswerMessage("OK")
                f.Print_Report()
                Assert.Contains("no results to print", Message())
            End Sub)
    End Sub

    <Fact>
    Public Sub SeriesCapacitorRemainderAndClearedTotal()
        Calculator(Of fclsCapSeriesParallel)(Function() Main.mnuCapSeriesParallel,
            Sub(f)
                ' Adds two 10 uF capacitors in series, which gives 5 uF.
                For Each Value In {"10", "10"}
                    f.txtValue.Text = Value
                    f.cmdAdd.PerformClick()
                Next
                ' Target 4.7 uF: the error is 5 − 4.7 = 0.3 uF, shown as 300 nF. The series
                ' capacitor still needed solves 1/C = 1/4.7 − 1/5, so C = 78.333 uF, and the
                ' nearest preferred value shown is 75 uF.
                f.txtTarget.Text = "4.7"
                Assert.Equal("300 nF", f.txtError.Text)
                Assert.Equal("78.333 uF", f.txtRemainder.Text)
                Assert.Equal("75 uF", f.txtPreferredRemainder.Text)
                ' After Clear no capacitors remain, so a new target must leave the error and
                ' remainder boxes empty rather than stale.
                f.cmdClear.PerformClick()
                f.txtTarget.Text = "10"
                Assert.Equal("", f.txtError.Text)
                Assert.Equal("", f.txtRemainder.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RCFilterReportIsItsOwnInBothModes()
        Dim FileName As String = Path.Combine(Path.GetTempPath, "RC Filter Report.txt")
        Calculator(Of fclsRCFilterCalc)(Function() Main.mnuRCFilterCalc,
            Sub(f)
                ' 1 uF with 1000 Ohms gives Fo = 1 / (2π × 1000 × 1e-6) = 159.155 Hz.
                f.txtCalc1C.Text = "1"
                f.txtCalc1R.Text = "1000"
                Dim Report As String = SaveReport(f, FileName)
                Assert.Contains("Fo = 1 / (2 * pi * R * C)", Report)
                Assert.Contains("C = 1 Microfarads", Report)
                Assert.Contains("R = 1000 Ohms", Report)
                Assert.Contains("Fo = 159.155 Hz", Report)
                ' The report must hold only RC filter lines, with none of the reactance terms.
                Assert.DoesNotContain("XC", Report)
                f.optCalcCompVals.Checked = True
                f.txtCalc2CutoffFreq.Text = "1000"
                ' The same file is overwritten; SaveReport deletes it first.
                Report = SaveReport(f, FileName)
                Assert.Contains("Fo = 1000 Hertz", Report)
                Assert.Contains("C = 100 nF", Report)
                ' 1000 Hz with 100 nF needs R = 1 / (2π × 1000 × 1e-7) ≈ 1591.5 Ohms, and the
                ' nearest E24 value is 1.6 kOhms.
                Assert.Contains("R Preferred = 1.6 kOhms (E24 series)", Report)
            End Sub)
    End Sub

    <Fact>
    Public Sub Timer555ComponentValuesKeepsTheCheckedInputStyle()
        Calculator(Of fcls555Calc)(Function() Main.mnu555Calc,
            Sub(f)
                ' Switches through the other input modes and back, then checks that the units box
                ' still reads Milliseconds.
                f.optCalcComponents.Checked = True
                f.optCalcFromPeriod.Checked = True
                f.optCalcFreq.Checked = True
                f.optCalcComponents.Checked = True
                Assert.Equal("Milliseconds", f.cboCalc1FreqOrTorTM.Text)
                f.txtCalc1FreqOrTorTM.Text = "1"
                f.txtCalc1DCOrTS.Text = "30"
                ' A 1 ms period gives 1 kHz.
                Assert.Equal("1 kHz", f.txtCalc1PeriodOrFreq.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub PreferredValuesClearBesideAnErrorOrBlankResult()
        Calculator(Of fclsPDivider)(Function() Main.mnuPDivider,
            Sub(f)
                f.optCalculateR.Checked = True
                f.txtValue1.Text = "12"
                f.txtValue2.Text = "6"
                f.txtValue3.Text = "20000"
                Assert.Equal("10 kOhms", f.txtPreferred2.Text)
                ' Once V2 exceeds V1 the result becomes an error, and both preferred boxes must
                ' clear instead of keeping the earlier 10 kOhms.
                f.txtValue2.Text = "24"
                Assert.Equal("V1 must be greater than V2", f.txtResult1.Text)
                Assert.Equal("", f.txtPreferred1.Text & f.txtPreferred2.Text)
            End Sub)
        Calculator(Of fclsWheatstone)(Function() Main.mnuWheatstone,
            Sub(f)
                f.txtValue1.Text = "1000"
                f.txtValue2.Text = "2000"
                f.txtValue3.Text = "5000"
                ' A zero input must blank the preferred value that the three non-zero inputs
                ' produced.
                f.txtValue1.Text = "0"
                Assert.Equal("", f.txtPreferred.Text)
            End Sub)
        Calculator(Of fclsVRegCalc)(Function() Main.mnuVRegCalc,
            Sub(f)
                f.optCalcCompVals.Checked = True
                f.optCalc2Fixed.Checked = True
                ' The minimum input is 9 V for 7 V out and 11 V for 9 V out. At 20 V out it must
                ' be blank, and at 9 V no preferred R1 is shown.
                f.txtCalc2VOut.Text = "7"
                Assert.Equal("9 V", f.txtCalc2MinVIn.Text)
                f.txtCalc2VOut.Text = "9"
                Assert.Equal("", f.txtCalc2R1Pref.Text)
                Assert.Equal("11 V", f.txtCalc2MinVIn.Text)
                f.txtCalc2VOut.Text = "20"
                Assert.Equal("", f.txtCalc2MinVIn.Text)
            End Sub)
        Calculator(Of fclsRCFilterCalc)(Function() Main.mnuRCFilterCalc,
            Sub(f)
                f.optCalcCompVals.Checked = True
                f.txtCalc2CutoffFreq.Text = "1000"
                ' Leaving the mode and coming back must not bring back preferred values from the
                ' earlier cutoff entry.
                f.optCalcFreq.Checked = True
                f.optCalcCompVals.Checked = True
                Assert.Equal("", f.txtCalc2CPreferred.Text & f.txtCalc2RPreferred.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub UpdateReminderFollowsTheOptionsSetting()
        Program.Start()
        UI.Run(Sub()
                   ' The current user has automatic updates off while the all-users setting is on
                   ' with an old date. A newly shown main window must then show no reminder and
                   ' must leave the date unchanged.
                   CurrentUser.SaveSetting("Options", "AutoUpdate", False)
                   AllUsers.SaveSetting("Options", "AutoUpdate", True)
                   AllUsers.SaveSetting("Options", "LastUpdate", "01-01-2012")
                   Dim Message = UI.AnswerMessage("No")
                   Dim Second As New fclsAssistant
                   Second.Show()
                   Second.Close()
                   ' Drops the unanswered message watcher, so a later test's message box is not
                   ' answered with "No".
                   UI.Forget()
                   Assert.Null(Message())
                   Assert.Equal("01-01-2012", AllUsers.GetSetting("Options", "LastUpdate", ""))
                   ' Restores today's date, so later main windows see a recent check.
                   AllUsers.SaveSetting("Options", "LastUpdate", DateString)
               End Sub)
    End Sub

End Class
