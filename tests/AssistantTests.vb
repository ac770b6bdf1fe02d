''' <summary>The rules of the shared Assistant module that every calculator's results rest on.</summary>
Public Class AssistantTests

    <Fact>
    Public Sub UnitTablesPutTheLargestUnitFirstAndLeaveOtherIndexesAlone()
        ' Index 1 of the resistance table scales by 1000 and index 3 scales by 1/1000, so 4.7
        ' becomes 4700 at index 1 and 0.0047 at index 3.
        Assert.Equal(4700D, Units_Resistance(4.7D, 1))
        Assert.Equal(0.0047D, Units_Resistance(4.7D, 3))
        ' Index 1 of the current and voltage table scales by 1/1000, so 10 becomes 0.01.
        ' Capacitance indexes 3 and 4 scale by 1e-9 and 1e-12, and frequency index 0 scales by
        ' 1e9.
        Assert.Equal(0.01D, Units_CurrentVoltage(10D, 1))
        Assert.Equal(0.000000001D, Units_Capacitance(1D, 3))
        Assert.Equal(0.000000000001D, Units_Capacitance(1D, 4))
        Assert.Equal(2000000000D, Units_Frequency(2D, 0))
        ' An index outside a table returns the value unchanged, such as -1 for resistance or 3 for
        ' current and voltage.
        Assert.Equal(1D, Units_Resistance(1D, -1))
        Assert.Equal(1D, Units_CurrentVoltage(1D, 3))
    End Sub

    <Fact>
    Public Sub FormatsPickThePrefixRoundToThreeDecimalsAndStayInRange()
        ' The result is rounded to three decimals, so 159.1549 is shown as 159.155.
        Assert.Equal("159.155 Ohms", Format_Resistance(159.1549))
        ' The rounding carries into the prefix: 999.9996 becomes 1000, which is shown as 1 kOhms
        ' rather than 1000 Ohms.
        Assert.Equal("1 kOhms", Format_Resistance(999.9996))
        Assert.Equal("0 Ohms", Format_Resistance(0))
        Assert.Equal("470 mOhms", Format_Resistance(0.47))
        ' A value below the smallest prefix stays in it, so 1e-13 F is 0.1 pF. A value above the
        ' largest stays in it, so 2000 F is 2000 F. A negative value keeps its sign and takes the
        ' prefix that fits its size.
        Assert.Equal("0.1 pF", Format_Capacitance(0.0000000000001))
        Assert.Equal("2000 F", Format_Capacitance(2000))
        ' 299792458 m divided by 1000 is 299792.458 km, with all three decimals kept.
        Assert.Equal("299792.458 km", Format_Metres(299792458))
        Assert.Equal("-12.3 mV", Format_Volts(-0.0123))
        Assert.Equal("500 mHz", Format_Frequency(0.5))
    End Sub

    <Fact>
    Public Sub PreferredValuesAreTheNearestOfTheSelectedSeries()
        ' Every calculator reads the selected series as shared state. They are saved here and
        ' restored in Finally, even when an assertion fails.
        Dim Res = SelectedResSeries, Cap = SelectedCapSeries
        Try
            SelectedResSeries = PrefSeries.E24
            ' The same 1591.549 gives 1600 under E24 and 1500 under E12.
            Assert.Equal(1600D, GetResPrefVal(1591.549D))
            Assert.Equal(" (E24 series)", GetResSeries())
            SelectedResSeries = PrefSeries.E12
            Assert.Equal(1500D, GetResPrefVal(1591.549D))
            ' Nearness is plain difference: 90900 is 8900 from 82000 and 9100 from 100000.
            Assert.Equal(82000D, GetResPrefVal(90900D))
            SelectedResSeries = PrefSeries.E96
            Assert.Equal(4.64D, GetResPrefVal(4.65D))
            SelectedResSeries = PrefSeries.E48
            ' The nearest value may lie in the next decade, as 985 gives 1000 under E48.
            Assert.Equal(1000D, GetResPrefVal(985D))
            SelectedResSeries = PrefSeries.E6
            Assert.Equal(1.01D, GetResPrefVal(1.006D))
            Assert.Equal(" (E192 series)", GetResSeries())
            ' Zero and negative input come back as given.
            Assert.Equal(0D, GetResPrefVal(0D))
            Assert.Equal(-3D, GetResPrefVal(-3D))
            SelectedCapSeries = PrefSeries.E6
            ' 5.3 uF picks 4.7 uF from E6 and 5.1 uF under E192.
            Assert.Equal(0.0000047D, GetCapPrefVal(0.0000053D))
            SelectedCapSeries = PrefSeries.E192
            Assert.Equal(0.0000051D, GetCapPrefVal(0.0000053D))
            Assert.Equal(" (E24 series)", GetCapSeries())
        Finally
            SelectedResSeries = Res
            SelectedCapSeries = Cap
        End Try
    End Sub

    <Fact>
    Public Sub OnlyTextThatConvertsToDecimalIsNumeric()
        Assert.True(CheckIfNumeric("-4.7"))
        Assert.True(CheckIfNumeric("0"))
        Assert.False(CheckIfNumeric(""))
        Assert.False(CheckIfNumeric("abc"))
        ' 1e30 is beyond the range of Decimal, so it does not count as numeric.
        Assert.False(CheckIfNumeric("1e30"))
    End Sub

    <Fact>
    Public Sub WordWrapBreaksAtTheLastSpaceThatFits()
        Dim Warning As String = "Warning: Frequency is too high or duty cycle too low. The calculated values may give unpredictable results!"
        ' The last space that fits within 70 characters is replaced by a CR LF pair.
        Assert.Equal("Warning: Frequency is too high or duty cycle too low. The calculated" & vbCrLf & "values may give unpredictable results!", WordWrap(Warning, 70))
        ' When the first four characters hold no space, the text is cut at exactly four
        ' characters.
        Assert.Equal("abcd" & vbCrLf & "ef", WordWrap("abcdef", 4))
        ' Nothing gives an empty string rather than an error.
        Assert.Equal("", WordWrap(Nothing, 70))
    End Sub

End Class
