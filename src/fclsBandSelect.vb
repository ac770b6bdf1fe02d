''' <summary>
''' Colour band picker for the resistor and inductor code calculators. Tag holds the index of
''' the chosen colour in the caller's list as text, or "" when the picker closes without a choice.
''' </summary>
Friend Class fclsBandSelect

    ''' <summary>
    ''' Offers the colours of one band: digits (FirstDigit, 3), multiplier with gold and silver
    ''' (FourBand, 4), inductor tolerance (5) or resistor tolerance (Tolerance).
    ''' </summary>
    Public Sub SetFormat(ByVal Format As BandEnum)
        Dim Digits() As Color = {Color.Black, Color.Brown, Color.Red, Color.DarkOrange, Color.Yellow, Color.Lime, Color.Blue, Color.Magenta, Color.Gray, Color.White, Color.Olive, Color.Silver}
        Dim Colours() As Color
        Dim Swatch As Button

        Select Case Format
            Case BandEnum.FirstDigit
                Colours = Digits.Take(10).ToArray
            Case BandEnum.FourBand
                Colours = Digits
            Case 5
                Colours = {Color.Olive, Color.Silver, Color.Black}
            Case Else
                Colours = {Color.Brown, Color.Red, Color.Olive, Color.Silver}
        End Select

        For Index As Integer = 0 To Colours.Length - 1
            Swatch = New Button
            Swatch.BackColor = Colours(Index)
            Swatch.FlatStyle = FlatStyle.Flat
            Swatch.SetBounds(3 + Index * 26, 3, 24, 24)
            Swatch.Tag = CStr(Index)
            AddHandler Swatch.Click, AddressOf Swatch_Click
            Me.Controls.Add(Swatch)
        Next
        Me.ClientSize = New Size(6 + Colours.Length * 26, 30)
    End Sub

    Private Sub Swatch_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Tag = CType(sender, Button).Tag
        Me.Close()
    End Sub

End Class
