''' <summary>The Field Settings screen, opened from Cal_Ramp and from NRich_Strip.</summary>
Public Class FieldSettingsTests
    <Fact>
    Public Sub ReadsAlgorithmsSetsCoefficientsAndEnterHides()
        OnUiThread(
            Sub()
                Click(Start().mnuCalRamp)
                ' The menu's file dialog gets the shipped algorithm file, and its algorithm names
                ' fill ComboBox1.
                Click(Screens.Cal_Ramp.mnuFieldSettingsRamp, ShippedAlgorithms)
                Dim settings = Screens.FieldSettings
                Assert.Equal({"Corn Cum. GDD", "Wheat Days from Planting", "Wheat Days GDD>0", "Sorghum Fixed YP0"}, settings.ComboBox1.Items.Cast(Of String))
                Dim dayLabels As New List(Of String)
                For index = 0 To 3
                    settings.ComboBox1.SelectedIndex = index
                    ' Label12's caption follows the algorithm selected.
                    dayLabels.Add(settings.Label12.Text)
                Next
                Assert.Equal({"Cum. GDD", "Days from Planting", "Days GDD>0", "Lv. Blank"}, dayLabels)
                settings.ComboBox1.SelectedIndex = 2
                ' Selecting an algorithm copies that row's coefficients into the shared settings.
                Assert.Equal({590, 258.2, 0.0239, 1, 0, 2, 60}, {YPCoefA, YPCoefB, PercentN, RICoefA, RICoefB, MaxRI, TestWt})

                settings.txtMaxYld.Text = "80"
                settings.txtCumGDD.Text = "100"
                settings.txtGrPrice.Text = "5"
                settings.txtFertPrice.Text = "0.5"
                ' With every field filled and an algorithm chosen, Enter shows no message.
                Assert.Empty(Click(settings.mnuEnter))
                Assert.False(settings.Visible)
                ' Enter copies the box values into Master and hides the form.
                Assert.Equal({80, 100, 5, 0.5}, {FarmYPmax, GDD, GrPrice, FertPrice})
            End Sub)
    End Sub

    <Fact>
    Public Sub EnterNamesWhatIsMissing()
        OnUiThread(
            Sub()
                Click(Start().mnuNRich)
                ' The file has a header row and two algorithms of types C and D.
                Click(Screens.NRich_Strip.mnuFieldSettings, WriteFile("algorithms.csv", "Name,Type,A,B,N,RIA,RIB,MaxRI,TestWt",
                                                                      "Wheat,C,590,258.2,0.0239,1,0,2,60,", "Sorghum,D,4000,0,0.015,1,0,2,56"))
                Dim settings = Screens.FieldSettings
                settings.txtMaxYld.Text = "80"
                settings.txtCumGDD.Text = "60"
                settings.txtGrPrice.Text = "5"
                ' The missing fertilizer price is reported before the missing algorithm choice,
                ' and the form stays open after each message.
                Dim asked = Click(settings.mnuEnter)
                settings.txtFertPrice.Text = "0.5"
                asked.AddRange(Click(settings.mnuEnter))
                Assert.Equal({"Please enter all information", "Please select an algorithm"}, asked)
                Assert.True(settings.Visible)

                ' Type C warns of fewer than 80 days, then closes.
                settings.ComboBox1.SelectedIndex = 0
                ' The 60 days entered are below 80, so type C shows this caution before hiding.
                Assert.StartsWith("Caution active growing days <80", Click(settings.mnuEnter).Single())
                Assert.False(settings.Visible)

                ' Type D needs no fertilizer price.
                settings.Show()
                settings.ComboBox1.SelectedIndex = 1
                settings.txtFertPrice.Text = ""
                ' With type D, an empty fertilizer price passes without a message.
                Assert.Empty(Click(settings.mnuEnter))
                Assert.False(settings.Visible)
            End Sub)
    End Sub
End Class
