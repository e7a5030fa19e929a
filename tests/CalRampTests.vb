''' <summary>The jobs of the Cal_Ramp screen and of ConfigRamp, which it opens.</summary>
Public Class CalRampTests
    ''' <summary>
    ''' Cal_Ramp shows this text after "Ramp n " for each ramp whose rate is judged high.
    ''' </summary>
    Private Const HighRate As String = "N rate is high because the ramp is not responsive to N. Discount the N rate."

    ''' <summary>Ramp 1 is sensed from the low rate up, ramp 2 from the high rate down.</summary>
    Private Shared Function TwoRamps() As String
        ' Each ramp has 40 rows with column 2 counting down from its top. Ramp 2 starts at 240, so
        ' column 2 rises at row 41 and a new ramp begins there.
        Return SensorFile(Ramp(140, 10, 0.5, 0.6, 0.7, 0.7), Ramp(240, 10, 0.7, 0.7, 0.55, 0.4))
    End Function

    <Fact>
    Public Sub LoadDataReadsRowsShowsNameAndResetsResults()
        OnUiThread(
            Sub()
                Click(Start().mnuCalRamp)
                Dim screen = Screens.Cal_Ramp
                ' The result labels are set to non-zero values so the test can see that loading
                ' data resets them to "0".
                screen.L11.Text = "0.5" : screen.L57.Text = "40"
                Dim path = SensorFile(Ramp(140, 10, 0.5, 0.6, 0.7, 0.7))
                Click(screen.mnuOpenData, path)
                Assert.Equal(40, DataLineCount)
                ' The header line is not stored, so 41 file lines give 40 rows. Row 1 is the first
                ' reading (140, 0.5) and row 40 the last (101, 0.7).
                Assert.Equal({140.0, 0.5, 101.0, 0.7}, {Master.Data(1, 2), Master.Data(1, 4), Master.Data(40, 2), Master.Data(40, 4)})
                Assert.Equal(path, screen.File_Name.Text)
                Assert.Equal({"0", "0"}, Texts(screen.L11, screen.L57))
            End Sub)
    End Sub

    <Fact>
    Public Sub LoadConfigFileReadsStepCountAndRates()
        OnUiThread(
            Sub()
                Click(Start().mnuCalRamp)
                ' A config file gives the step count on its first line and then one rate per line.
                Click(Screens.Cal_Ramp.mnuLoadConfig, WriteFile("config.txt", "5", "0", "30", "60", "90", "120"))
                Assert.Equal(5, NumStep)
                ' Rates are stored from index 1; index 6 stays 0 because only five rates are read.
                Assert.Equal({0.0, 30, 60, 90, 120, 0}, StepRates.Skip(1).Take(6))
            End Sub)
    End Sub

    <Fact>
    Public Sub CreateConfigFileSavesWhatLoadConfigFileReadsBack()
        OnUiThread(
            Sub()
                Click(Start().mnuCalRamp)
                Dim screen = Screens.Cal_Ramp
                Click(screen.mnuCreateConfig)
                Dim config = Screens.ConfigRamp
                config.txtNumStep.Text = "3"
                For Each entry In {({"1", "0"}), ({"2", "50"}), ({"3", "100"})}
                    config.txtRampStep.Text = entry(0)
                    config.txtRampRate.Text = entry(1)
                    Click(config.cmdEnterData)
                Next
                ' Each entry is listed as the step and its rate, separated by three spaces.
                Assert.Equal({"1   0", "2   50", "3   100"}, config.ListBox1.Items.Cast(Of String))
                Dim path = NewPath("ramp.txt")
                Click(config.cmdSave, path)
                ' The saved file keeps only the count and the rates, the layout that Load Config
                ' File reads.
                Assert.Equal({"3", "0", "50", "100"}, IO.File.ReadAllLines(path))

                ' The shared values are cleared, so the assertions below can pass only if the
                ' values come back from the file.
                NumStep = 0
                Array.Clear(StepRates, 0, StepRates.Length)
                Click(screen.mnuLoadConfig, path)
                Assert.Equal(3, NumStep)
                Assert.Equal({0.0, 50, 100}, StepRates.Skip(1).Take(3))
            End Sub)
    End Sub

    <Fact>
    Public Sub AnalyzeAsksForEachMissingInputInOrder()
        OnUiThread(
            Sub()
                Click(Start().mnuCalRamp)
                Dim screen = Screens.Cal_Ramp
                ' Each later Analyze click comes after one more input is supplied. The three
                ' messages show the checks are made in this order: field settings, then config,
                ' then data.
                Dim asked = Click(screen.mnuAnalyze)
                EnterFieldSettings(screen.mnuFieldSettingsRamp, "80")
                asked.AddRange(Click(screen.mnuAnalyze))
                Click(screen.mnuLoadConfig, ConfigFile())
                asked.AddRange(Click(screen.mnuAnalyze))
                Assert.Equal({"Load Field Parameters", "Load Ramp Configuration File", "Load Ramp Sensor Data File"}, asked)
            End Sub)
    End Sub

    <Fact>
    Public Sub AnalyzeGivesEachRampAndTheAverages()
        OnUiThread(
            Sub()
                Dim warnings As List(Of String) = Nothing
                ' Uses a maximum yield of 80 with the four steps 0, 40, 80 and 120.
                Dim screen = Analyze(TwoRamps(), "80", warnings)
                ' NDVI 0, NDVI N, RI, YP0, YPN, ramp N rate and SBNRC N rate.
                Assert.Equal({"0.5", "0.7", "1.4", "32", "45", "80", "37"}, Texts(screen.L11, screen.L12, screen.L13, screen.L14, screen.L15, screen.L16, screen.L17))
                ' RI is NDVI N over NDVI 0: 0.7 / 0.5 = 1.4 for ramp 1 and 0.7 / 0.4 = 1.75 for
                ' ramp 2.
                Assert.Equal({"0.4", "0.7", "1.75", "25", "43", "80", "53"}, Texts(screen.L21, screen.L22, screen.L23, screen.L24, screen.L25, screen.L26, screen.L27))
                ' The averages are rounded for display: RI 1.575 shows as 1.58 and YP0 28.5 shows
                ' as 28, while the saved file keeps the unrounded values.
                Assert.Equal({"0.45", "0.7", "1.58", "28", "44", "80", "45"}, Texts(screen.L31, screen.L32, screen.L33, screen.L34, screen.L35, screen.L36, screen.L37))
                ' Ramp 2 now runs from the low rate up, each row with its step's rate.
                Assert.Equal({0.4, 0.0, 0.7, 120.0}, {Master.Data(41, 4), Master.Data(41, 6), Master.Data(80, 4), Master.Data(80, 6)})
                ' 80 / RI 1.4 is above 50; 80 / 1.75 is not.
                Assert.Equal({"Ramp 1 " & HighRate}, warnings)

                ' Ramp 1: the flattest tail window, row 30 at 0.7 beside the last step, gives NDVI N
                ' even when the next window, with the dip of row 29, is steeper. Ramp 2: its own two
                ' high first rows, not ramp 1's rows, move its steps to start at row 43.
                Click(screen.mnuOpenData, SensorFile(Ramp(140, 10, 0.5, 0.6).Concat(Ramp(120, 8, 0.7)).Concat(Ramp(112, 1, 0.3, 0.7)).Concat(Ramp(110, 10, 0.7)).ToArray(),
                                                     Ramp(240, 2, 0.9).Concat(Ramp(238, 10, 0.5, 0.6, 0.7, 0.7)).ToArray()))
                ' Ramp 1's rows 29 and 30 read 0.3 and 0.7. Ramp 2 has 42 rows, the first two at
                ' 0.9 before its 40 rising rows.
                Click(screen.mnuAnalyze)
                Assert.Equal("0.7", screen.L12.Text)
                ' Ramp 2's first step spans rows 43 to 52 at rate 0, and row 53 starts the 40
                ' step, ten rows after the two skipped high rows.
                Assert.Equal({0.0, 40.0}, {Master.Data(52, 6), Master.Data(53, 6)})
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveAnalysisWritesSettingsRampsAndAverages()
        OnUiThread(
            Sub()
                Dim screen = Analyze(TwoRamps(), "80", Nothing)
                Dim path = NewPath("analysis.txt")
                ' The save dialog gets the path, and the analysis of the two ramps is written
                ' there.
                Click(screen.mnuSaveAnalysis, path)
                ' The file holds the field file, NUE and GDD lines, a header, one row per ramp and
                ' an unrounded averages row.
                Assert.Equal({FieldFile, "Post Emerge NUE 0.5", "PrePlant NUE 0.5", "GDD 100",
                              "RampNum,YP0NDVI,YPN NDVI,RI,YPFP Yld,YPN Yld,FarmerMaxYld,RampRate,SBNRC Rate",
                              "1,0.5,0.7,1.4,32,45,80,80,37", "2,0.4,0.7,1.75,25,43,80,80,53",
                              "Average,0.45,0.7,1.575,28.5,44,80,80,45"}, IO.File.ReadAllLines(path))
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpShowsHowToRunAndAbout()
        OnUiThread(
            Sub()
                Click(Start().mnuCalRamp)
                ' MenuItem3 is the help item that shows How_To_Run.
                Click(Screens.Cal_Ramp.MenuItem3)
                Assert.True(Screens.How_To_Run.Visible)
                Click(Screens.Cal_Ramp.mnuAbout)
                Assert.True(Screens.About_FENVIVIK.Visible)
                ' The title and version come from the assembly information, which gives this text
                ' here.
                Assert.Equal("RampMobileAnalysis" & vbCrLf & "Version 1.0.0.0", Screens.About_FENVIVIK.Label1.Text)
            End Sub)
    End Sub
End Class
