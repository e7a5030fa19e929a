''' <summary>The rules that the ramp and strip analyses rest on.</summary>
Public Class RuleTests
    <Fact>
    Public Sub RampsSplitWhereColumnTwoRisesAsANumber()
        OnUiThread(
            Sub()
                Click(Start().mnuCalRamp)
                ' As text "10" sorts below "8"; as numbers a new ramp starts at row 3.
                Click(Screens.Cal_Ramp.mnuOpenData, WriteFile("sensor.txt", "header", "0,9,0,0.5,0,0", "0,8,0,0.5,0,0", "0,10,0,0.5,0,0", "0,9,0,0.5,0,0"))
                ' FindRamps is called directly after the load to split the rows.
                Screens.Cal_Ramp.FindRamps()
                Assert.Equal(2, NumRamps)
                ' RampStart(r, 1) is a ramp's first row and RampStart(r, 2) its last, so ramp 1
                ' covers rows 1–2 and ramp 2 covers rows 3–4.
                Assert.Equal({1, 2, 3, 4}, {RampStart(1, 1), RampStart(1, 2), RampStart(2, 1), RampStart(2, 2)})
            End Sub)
    End Sub

    <Fact>
    Public Sub RampOf25RowsIsSkipped()
        OnUiThread(
            Sub()
                ' The first ramp has 5 levels × 5 rows = 25 rows; the second has 40.
                Dim screen = Analyze(SensorFile(Ramp(125, 5, 0.5, 0.5, 0.6, 0.7, 0.7), Ramp(240, 10, 0.5, 0.6, 0.7, 0.7)), "80", Nothing)
                ' The short ramp is dropped, so only the 40-row ramp is analysed, as ramp 1, and
                ' row 2's labels stay "0".
                Assert.Equal(1, RampNumber)
                Assert.Equal({"0.5", "0.7", "80", "0"}, Texts(screen.L11, screen.L12, screen.L16, screen.L21))
                ' CalcData row 2 therefore holds the averages, which equal the single ramp's NDVI
                ' 0 of 0.5.
                Assert.Equal({"Average", 0.5}, {CalcData(2, 1), CalcData(2, 2)})
            End Sub)
    End Sub

    <Fact>
    Public Sub RiIsAtLeastOneAndAtMostMaxRI()
        OnUiThread(
            Sub()
                ' NDVI from 0.3 to 0.7 gives RI 2.33, above the algorithm's MaxRI of 2.
                Assert.Equal("2", Analyze(SensorFile(Ramp(140, 10, 0.3, 0.5, 0.7, 0.7)), "80", Nothing).L13.Text)

                Click(Start().mnuNRich)
                Dim strip = Screens.NRich_Strip
                strip.txtNDVI_YP0.Text = "0.5"
                ' NRich NDVI below YP0 NDVI raises RI to 1, so YPN equals YP0 and the rate is 0.
                strip.txtNDVI_NRich.Text = "0.4"
                Click(strip.mnuCalculate)
                Assert.Equal({strip.Label6.Text, "0"}, Texts(strip.Label8, strip.Label10))
                strip.txtNDVI_YP0.Text = "0.3"
                strip.txtNDVI_NRich.Text = "0.9"
                ' 0.9 / 0.3 gives RI 3, which is capped at MaxRI 2 from the settings entered
                ' earlier, so YPN is about twice YP0.
                Click(strip.mnuCalculate)
                Assert.Equal(2 * CDbl(strip.Label6.Text), CDbl(strip.Label8.Text), 0.1)
            End Sub)
    End Sub

    <Fact>
    Public Sub MaxYieldBelowYP0GivesARateOfZero()
        OnUiThread(
            Sub()
                Dim screen = Analyze(SensorFile(Ramp(140, 10, 0.5, 0.6, 0.7, 0.7)), "20", Nothing)
                ' Maximum yield 20 is below YP0 32, so YPN is capped at 20 and the rate is 0.
                Assert.Equal({"32", "20", "0"}, Texts(screen.L14, screen.L15, screen.L17))

                Click(Start().mnuNRich)
                ' NRich_Strip reuses the same settings and gives YP0 28, with YPN capped at 20 and
                ' a rate of 0.
                Click(Screens.NRich_Strip.mnuCalculate)
                Assert.Equal({"28", "20", "0"}, Texts(Screens.NRich_Strip.Label6, Screens.NRich_Strip.Label8, Screens.NRich_Strip.Label10))
            End Sub)
    End Sub
End Class
