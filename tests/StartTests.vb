''' <summary>
''' Shows the main window from a fresh reset state, checks that each of its three screen items opens
''' its screen, and checks that the unit items write their captions into Units.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainWindowShowsEachScreenAndSetsUnits()
        OnUiThread(
            Sub()
                Dim main = Screens.MainForm
                main.Show()
                Click(main.mnuCalRamp)
                Assert.True(Screens.Cal_Ramp.Visible)
                Click(main.mnuFldName)
                Assert.True(Screens.FldName.Visible)
                Click(main.mnuNRich)
                Assert.True(Screens.NRich_Strip.Visible)
                ' Metric comes before English, so the second check cannot pass on the reset value
                ' alone.
                Click(main.mnuMetric)
                Assert.Equal("Metric", Units)
                Click(main.mnuEnglish)
                Assert.Equal("English", Units)
            End Sub)
    End Sub
End Class
