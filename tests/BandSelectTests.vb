''' <summary>The colour-band picker, opened by clicking a band in the resistor and inductor code calculators.</summary>
Public Class BandSelectTests

    ''' <summary>Clicks the colour swatch with this index on the next picker that opens.</summary>
    Private Sub PickColour(ByVal Index As Integer)
        ' The handler is registered before the band is clicked, so it is ready when the picker
        ' appears. The swatch is found by its Tag, which the picker sets to the swatch's index as
        ' text.
        UI.WhenShown(Function(f) TypeOf f Is fclsBandSelect,
                     Sub(f) f.Controls.OfType(Of Button).First(Function(b) CStr(b.Tag) = CStr(Index)).PerformClick())
    End Sub

    <Fact>
    Public Sub ResistorBandPickChangesValueAndToleranceListMatchesCombo()
        Calculator(Of fclsResCalc)(Function() Main.mnuResCalc,
            Sub(f)
                f.txtValue.Text = "4.7"
                ' Index 2 of the digit list is red. The first band of 4.7 k (yellow, violet, red)
                ' turns red, and the value reads 2.7 in the same unit.
                PickColour(2)
                UI.ClickOn(f.picBand1)
                Assert.Equal(Color.Red, f.picBand1.BackColor)
                Assert.Equal("2.7", f.txtValue.Text)
                Assert.Equal("2.7 kOhms", f.txtPreferred.Text)
                ' Index 3 of the resistor tolerance list is silver, which the calculator shows as
                ' 10%.
                PickColour(3)
                UI.ClickOn(f.picBand5)
                Assert.Equal("10%", f.cboTolerance.Text)
                Assert.Equal(Color.Silver, f.picBand5.BackColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub InductorMultiplierAndTolerancePicks()
        Calculator(Of fclsIndCalc)(Function() Main.mnuIndCalc,
            Sub(f)
                f.txtValue.Text = "10"
                f.cboValue.SelectedIndex = 1
                ' A red x100 multiplier on digits 1 and 0 gives 1000 uH. The calculator shows this
                ' as 1 and switches the unit to Millihenrys.
                PickColour(2)
                UI.ClickOn(f.picBandMult)
                Assert.Equal(Color.Red, f.picBandMult.BackColor)
                Assert.Equal("1", f.txtValue.Text)
                Assert.Equal("Millihenrys", f.cboValue.Text)
                ' Index 1 of the inductor tolerance list is silver, 10%.
                PickColour(1)
                UI.ClickOn(f.picBandTol)
                Assert.Equal("10%", f.cboTolerance.Text)
                Assert.Equal(Color.Silver, f.picBandTol.BackColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClosingThePickerChangesNothing()
        Calculator(Of fclsResCalc)(Function() Main.mnuResCalc,
            Sub(f)
                f.txtValue.Text = "4.7"
                ' Closing without a choice leaves the picker's Tag empty, so the band and the
                ' value stay as they were.
                UI.WhenShown(Function(p) TypeOf p Is fclsBandSelect, Sub(p) p.Close())
                UI.ClickOn(f.picBand1)
                Assert.Equal(Color.Yellow, f.picBand1.BackColor)
                Assert.Equal("4.7", f.txtValue.Text)
            End Sub)
    End Sub

End Class
