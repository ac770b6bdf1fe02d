''' <summary>Each calculator opened from its menu, with a worked example entered as a user would.</summary>
Public Class CalculatorTests

    <Fact>
    Public Sub Timer555AstableGivesMarkSpaceAndFrequency()
        Calculator(Of fcls555Calc)(Function() Main.mnu555Calc,
            Sub(f)
                ' The figures fit C1 in uF and R1, R2 in kOhms. Mark is 0.693 x 11000 x 0.00000001
                ' s = 76.23 us, and space is 0.693 x 10000 x 0.00000001 s = 69.3 us.
                f.txtCalc2C1.Text = "0.01"
                f.txtCalc2R1.Text = "1"
                f.txtCalc2R2.Text = "10"
                Assert.Equal("76.23 us", f.txtCalc2Mark.Text)
                Assert.Equal("69.3 us", f.txtCalc2Space.Text)
                ' The period of 145.53 us gives 6.871 kHz. The mark is 52.4% of that period, shown
                ' as a whole 52 %.
                Assert.Equal("6.871 kHz", f.txtCalc2Frequency.Text)
                Assert.Equal("52 %", f.txtCalc2DutyCycle.Text)
                ' A zero capacitor marks the mark box as invalid and clears the frequency box.
                f.txtCalc2C1.Text = "0"
                Assert.Equal("Invalid Entry!", f.txtCalc2Mark.Text)
                Assert.Equal("", f.txtCalc2Frequency.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CapacitorCodeGivesValueAndTolerance()
        Calculator(Of fclsCapCalc)(Function() Main.mnuCapCalc,
            Sub(f)
                ' Code 103 means 10 followed by three zeros in picofarads, 10000 pF, shown as 10
                ' nF. With no tolerance letter, the tolerance shows +/- 5%.
                f.txtValueCode.Text = "103"
                Assert.Equal("10 nF", f.txtResult.Text)
                Assert.Equal("+/- 5%", f.txtTolerance.Text)
                ' Reversing the direction turns a value into a code and switches the unit box to
                ' Picofarads.
                f.optValue.Checked = True
                Assert.Equal("Picofarads", f.cboValue.Text)
                ' 12.5 pF keeps two digits, 12, plus multiplier digit 0, giving code 120. 4.7 pF
                ' gets no code of this form and shows ---.
                f.txtValueCode.Text = "12.5"
                Assert.Equal("120", f.txtResult.Text)
                f.txtValueCode.Text = "4.7"
                Assert.Equal("---", f.txtResult.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CapacitorChargeAndEnergy()
        Calculator(Of fclsCapChargePower)(Function() Main.mnuCapChargePower,
            Sub(f)
                ' Q = CV: 100 uF x 10 V = 1 mC. W = CV²/2: 0.0001 x 100 / 2 = 5 mJ.
                f.txtValueV.Text = "10"
                f.txtValueC.Text = "100"
                Assert.Equal("1 mC", f.txtResultQ.Text)
                Assert.Equal("5 mJ", f.txtResultW.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CapacitanceConverterGivesValueAndPreferred()
        Calculator(Of fclsCapConvert)(Function() Main.mnuCapConvert,
            Sub(f)
                ' In the default units, 4.7 converts by a factor of 1000 to 4700, and the
                ' preferred value is given as 4.7 uF.
                f.txtConvertFrom.Text = "4.7"
                Assert.Equal("4700", f.txtConvertTo.Text)
                Assert.Equal("4.7 uF", f.txtConvertToPref.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CapacitorsInSeries()
        Calculator(Of fclsCapSeriesParallel)(Function() Main.mnuCapSeriesParallel,
            Sub(f)
                ' Each value is typed and added as a user would, so the list holds two 10 uF
                ' capacitors.
                For Each Value In {"10", "10"}
                    f.txtValue.Text = Value
                    f.cmdAdd.PerformClick()
                Next
                ' In series, 1 / (1/10 + 1/10) = 5 uF. The nearest E24 value is 5.1 uF.
                Assert.Equal("5 uF", f.txtTotal.Text)
                Assert.Equal("5.1 uF", f.txtPreferred.Text)
                Dim Title As String = Nothing
                ' The handler is set before the click that raises the message. The box is found by
                ' its type name, and its title is recorded before OK is pressed.
                UI.WhenShown(Function(m) m.GetType.Name = "MessageBoxForm",
                             Sub(m)
                                 Title = m.Text
                                 UI.Click(m, "OK")
                             End Sub)
                f.txtValue.Text = "abc"
                f.cmdAdd.PerformClick()
                Assert.Equal("Series / Parallel Capacitors", Title)
            End Sub)
    End Sub

    <Fact>
    Public Sub FrequencyToWavelength()
        Calculator(Of fclsFreqConvert)(Function() Main.mnuFreqConvert,
            Sub(f)
                ' The figure fits 1000 read as kHz: 299792458 / 1000000 = 299.792 m.
                f.txtInput.Text = "1000"
                Assert.Equal("299.792 m", f.txtResult.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub InductorValueGivesColourBands()
        Calculator(Of fclsIndCalc)(Function() Main.mnuIndCalc,
            Sub(f)
                ' Unit index 0 is millihenrys here. 4.7 mH is 4700 uH: digits 4 and 7 (yellow,
                ' violet) with a red x100 multiplier.
                f.cboValue.SelectedIndex = 0
                f.txtValue.Text = "4.7"
                Assert.Equal({Color.Yellow, Color.Magenta, Color.Red}, {f.picBand1.BackColor, f.picBand2.BackColor, f.picBandMult.BackColor})
                ' Rounded up to 100 after the gold or silver step: 10 uH, then 1 uH.
                f.cboValue.SelectedIndex = 1
                f.txtValue.Text = "9.96"
                Assert.Equal({Color.Brown, Color.Black, Color.Black}, {f.picBand1.BackColor, f.picBand2.BackColor, f.picBandMult.BackColor})
                f.txtValue.Text = "0.996"
                Assert.Equal({Color.Brown, Color.Black, Color.Olive}, {f.picBand1.BackColor, f.picBand2.BackColor, f.picBandMult.BackColor})
            End Sub)
    End Sub

    <Fact>
    Public Sub LEDSeriesResistor()
        Calculator(Of fclsLEDCalc)(Function() Main.mnuLEDCalc,
            Sub(f)
                ' The other fields keep their defaults. The results fit 2 V across the LED at 10
                ' mA: (9 - 2) / 0.01 = 700 Ohms and 0.01² x 700 = 70 mW. 680 is the nearer E24
                ' value, 20 below against 50 above.
                f.txtVs.Text = "9"
                Assert.Equal("700 Ohms", f.txtResult.Text)
                Assert.Equal("680 Ohms", f.txtPreferred.Text)
                Assert.Equal("70 mW", f.txtResistorPower.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub OhmsLawVoltageAndResistance()
        Calculator(Of fclsOhmsLaw)(Function() Main.mnuOhmsLaw,
            Sub(f)
                ' 10 at unit index 1 times 4.7 at unit index 1 gives 47 V, which fits 10 mA
                ' through 4.7 kOhms.
                f.cboValue1.SelectedIndex = 1
                f.txtValue1.Text = "10"
                f.cboValue2.SelectedIndex = 1
                f.txtValue2.Text = "4.7"
                Assert.Equal("47 V", f.txtResult.Text)
                ' In resistance mode, the figures fit 12 V over 3.5 mA, which is 3428.6 Ohms. The
                ' nearest E24 value is 3.3 kOhms, 128 below against 172 above. A negative entry
                ' leaves the preferred box empty.
                f.optR.Checked = True
                f.txtValue1.Text = "12"
                f.cboValue2.SelectedIndex = 1
                f.txtValue2.Text = "3.5"
                Assert.Equal("3.3 kOhms", f.txtPreferred.Text)
                f.txtValue2.Text = "-3.5"
                Assert.Equal("", f.txtPreferred.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub PotentialDividerOutputVoltage()
        Calculator(Of fclsPDivider)(Function() Main.mnuPDivider,
            Sub(f)
                ' 12 x 1000 / (3000 + 1000) = 3 V.
                f.txtValue1.Text = "12"
                f.txtValue2.Text = "3000"
                f.txtValue3.Text = "1000"
                Assert.Equal("3 V", f.txtResult1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub PowerFromVoltageAndCurrent()
        Calculator(Of fclsPower)(Function() Main.mnuPower,
            Sub(f)
                f.txtValue1.Text = "5"
                f.txtValue2.Text = "2"
                Assert.Equal("10 W", f.txtResult.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RCFilterCutOffFrequency()
        Calculator(Of fclsRCFilterCalc)(Function() Main.mnuRCFilterCalc,
            Sub(f)
                ' With C in uF and R in Ohms, 1 / (2 x pi x 1000 x 0.000001) = 159.155 Hz.
                f.txtCalc1C.Text = "1"
                f.txtCalc1R.Text = "1000"
                Assert.Equal("159.155 Hz", f.txtCalc1CutoffFreq.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub PeakToRMS()
        Calculator(Of fclsRMSConvert)(Function() Main.mnuRMSConvert,
            Sub(f)
                ' A peak of 10 gives 7.072, a factor of 0.7072.
                f.txtConvertFrom.Text = "10"
                Assert.Equal("7.072", f.txtConvertTo.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CapacitiveReactance()
        Calculator(Of fclsReactance)(Function() Main.mnuReacCalc,
            Sub(f)
                ' 1 / (2 x pi x 1000 Hz x 1 uF) = 159.155 Ohms, the same figure as the RC filter.
                f.txtFreq.Text = "1000"
                f.txtCorL.Text = "1"
                Assert.Equal("159.155 Ohms", f.txtResult.Text)
                ' The info panel item toggles, and its state is kept for the next start. It is
                ' clicked again in Finally so the panels are left on.
                Main.mnuShowInfoPanels.PerformClick()
                Try
                    Assert.False(f.fraInfo.Visible)
                Finally
                    Main.mnuShowInfoPanels.PerformClick()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub ResistorValueGivesColourBands()
        Calculator(Of fclsResCalc)(Function() Main.mnuResCalc,
            Sub(f)
                ' 4.7 kOhms is 47 x 100: yellow, violet, red.
                f.txtValue.Text = "4.7"
                Assert.Equal({Color.Yellow, Color.Magenta, Color.Red}, {f.picBand1.BackColor, f.picBand2.BackColor, f.picBand3.BackColor})
                Assert.Equal("4.7 kOhms", f.txtPreferred.Text)
                ' At unit index 2, 99.6 rounds to two digits as 100. The bands become 1, 0 and a
                ' brown x10 multiplier, not 9, 9 and black.
                f.cboValue.SelectedIndex = 2
                f.txtValue.Text = "99.6"
                Assert.Equal({Color.Brown, Color.Black, Color.Brown}, {f.picBand1.BackColor, f.picBand2.BackColor, f.picBand3.BackColor})
                ' Five bands keep three digits, so 999.6 becomes 1000: 1, 0, 0 and a brown x10
                ' multiplier.
                f.opt5Band.Checked = True
                f.txtValue.Text = "999.6"
                Assert.Equal({Color.Brown, Color.Black, Color.Black, Color.Brown}, {f.picBand1.BackColor, f.picBand2.BackColor, f.picBand3.BackColor, f.picBand4.BackColor})
            End Sub)
    End Sub

    <Fact>
    Public Sub ResistorsInSeries()
        Calculator(Of fclsResSeriesParallel)(Function() Main.mnuResSeriesParallel,
            Sub(f)
                For Each Value In {"100", "220"}
                    f.txtValue.Text = Value
                    f.cmdAdd.PerformClick()
                Next
                ' 100 + 220 = 320 Ohms, and the nearest E24 value is 330.
                Assert.Equal("320 Ohms", f.txtTotal.Text)
                Assert.Equal("330 Ohms", f.txtPreferred.Text)
                ' With the list cleared, entering a target leaves the error and remainder boxes
                ' empty.
                f.cmdClear.PerformClick()
                f.txtTarget.Text = "4.7"
                Assert.Equal("", f.txtError.Text & f.txtRemainder.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub VoltageRegulatorOutput()
        Calculator(Of fclsVRegCalc)(Function() Main.mnuVRegCalc,
            Sub(f)
                ' The figures fit 1.25 x (1 + 720 / 240) = 5 V. The input shown is 2 V above the
                ' output.
                f.txtCalc1R1.Text = "240"
                f.txtCalc1R2.Text = "720"
                Assert.Equal("5 V", f.txtCalc1VOut.Text)
                Assert.Equal("7 V", f.txtCalc1VIn.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub WheatstoneBridgeBalance()
        Calculator(Of fclsWheatstone)(Function() Main.mnuWheatstone,
            Sub(f)
                ' The unknown arm is value 2 x value 3 / value 1 = 2000 x 5000 / 1000 = 10000
                ' Ohms. 10 k is already an E24 value.
                f.txtValue1.Text = "1000"
                f.txtValue2.Text = "2000"
                f.txtValue3.Text = "5000"
                Assert.Equal("10 kOhms", f.txtResult.Text)
                Assert.Equal("10 kOhms", f.txtPreferred.Text)
                ' The result row stands in row 4 for R4, and below the V row, inside the window, for the bridge voltage.
                Assert.Equal(f.txtValue4.Top, f.txtResult.Top)
                ' Switching to the bridge voltage moves the result row below the fifth input row,
                ' still within the client area.
                f.optVbridge.Checked = True
                Assert.InRange(f.lblResult.Top, f.lblEnterVal5.Bottom, f.ClientSize.Height - f.lblResult.Height)
                Assert.InRange(f.txtResult.Top, f.txtValue5.Bottom, f.ClientSize.Height - f.txtResult.Height \ 2)
            End Sub)
    End Sub

End Class
