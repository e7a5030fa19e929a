''' <summary>The RAMP Analyzer screen (FldName).</summary>
Public Class FldNameTests
    Private Const HighRate As String = "N rate is high because the ramp is not responsive to N. Discount the N rate."

    <Fact>
    Public Sub AnalyzeGivesEachRampsRateAndTheirAverage()
        OnUiThread(
            Sub()
                Click(Start().mnuFldName)
                Dim screen = Screens.FldName
                ' Each NUE box is filled as the label over it asks.
                For Each label In {screen.Label1, screen.Label2}
                    Dim box = {screen.txtNUE, screen.txtNUE_PP}.OrderBy(Function(b) Math.Abs(b.Left - label.Left)).First()
                    box.Text = If(label.Text.StartsWith("TopDress"), "0.5", "0.45")
                Next
                Dim path = SensorFile(Ramp(140, 10, 0.5, 0.6, 0.7, 0.7), Ramp(240, 10, 0.7, 0.7, 0.55, 0.4), Ramp(340, 10, 0.6, 0.6, 0.6, 0.5),
                                      Ramp(440, 10, 0.5, 0.6, 0.7, 0.7), Ramp(540, 10, 0.5, 0.6, 0.7, 0.7))
                Click(screen.mnuLoadFile, path)
                Assert.Equal(path, screen.Label4.Text)
                Click(screen.mnuLoadConfig, ConfigFile())
                Dim warnings = Click(screen.mnuCalculate)
                ' Rates of 80, 80, 40, 80 and 80 lb from the ramps, times PrePlant / TopDress NUE = 0.9;
                ' the labels show the first four ramps and the average takes all five.
                Assert.Equal({"1", "72", "2", "72", "3", "36", "4", "72", "65"}, Texts(screen.LR1, screen.LNR1, screen.LR2, screen.LNR2, screen.LR3, screen.LNR3, screen.LR4, screen.LNR4, screen.Lavg))
                ' 72 / 1.4 and 72 / 1.75 are above 40; 36 / 1.2 is not.
                Assert.Equal({"Ramp 1 " & HighRate, "Ramp 2 " & HighRate, "Ramp 4 " & HighRate, "Ramp 5 " & HighRate}, warnings)

                Click(screen.MenuItem3)
                Assert.True(Screens.How_To_Run.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub AnalyzeAsksForConfigThenData()
        OnUiThread(
            Sub()
                Click(Start().mnuFldName)
                Dim screen = Screens.FldName
                Dim asked = Click(screen.mnuCalculate)
                Click(screen.mnuLoadConfig, ConfigFile())
                asked.AddRange(Click(screen.mnuCalculate))
                Assert.Equal({"Please load ramp configuration file", "Please load the sensor data file"}, asked)
            End Sub)
    End Sub
End Class
