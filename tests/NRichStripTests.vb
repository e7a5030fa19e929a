''' <summary>The NRich Strip screen.</summary>
Public Class NRichStripTests
    <Fact>
    Public Sub CalculateGivesYieldsRateAndReturnsInEnglishAndMetric()
        OnUiThread(
            Sub()
                Dim main = Start()
                Click(main.mnuNRich)
                Dim strip = Screens.NRich_Strip
                EnterFieldSettings(strip.mnuFieldSettings, "3000")
                Click(strip.mnuCalculate)
                ' YP0, YPN, N rate, farmer practice return and return with the recommended N.
                Dim english = Texts(strip.Label6, strip.Label8, strip.Label10, strip.Label13, strip.Label14)
                Click(main.mnuMetric)
                Click(strip.mnuCalculate)
                Dim metric = Texts(strip.Label6, strip.Label8, strip.Label10, strip.Label13, strip.Label14)
                ' RI = 0.650 / 0.450; YP0 = 590 exp(258.2 * 0.450 / 100) kg/ha, or that / (1.123 * 60) bu/ac.
                Assert.Equal({"28", "40.4", "36", "139.93", "184.28"}, english)
                Assert.Equal({"1885.6", "2723.7", "40", "9428.2", "13598.48"}, metric)
            End Sub)
    End Sub
End Class
