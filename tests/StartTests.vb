''' <summary>
''' Opens the main window, clicks the Ohms Law menu item, and expects that child open and the item
''' checked.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensACalculatorFromItsMenu()
        Program.Start()
        UI.Run(Sub()
                   Main.mnuOhmsLaw.PerformClick()
                   Assert.Contains(Main.MdiChildren, Function(f) TypeOf f Is fclsOhmsLaw)
                   Assert.True(Main.mnuOhmsLaw.Checked)
               End Sub)
    End Sub

End Class
