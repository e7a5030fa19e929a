Public Class Cal_Ramp
    Inherits System.Windows.Forms.Form

    Public Increment As Integer
    Public ConfigLoaded As Boolean

    Private Sub Cal_Ramp_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub mnuOpenSensorData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpenData.Click
        Dim Data_Read As New OpenFileDialog
        Dim file As IO.StreamReader
        Dim FileName As String
        Dim LineCount As Integer
        Dim counter As Integer
        Dim IndexCount As Integer
        Dim Sample As String
        Dim CharLine As Integer

        FileName = ""
        LineCount = 0 : counter = 0 : IndexCount = 0 : CharLine = 0
        Data_Read.Filter = "Sensor data files (*.txt)|*.txt"
        Data_Read.ShowDialog()
        FileName = Data_Read.FileName

        ' A cancelled dialog leaves an empty name, which equals Nothing, so nothing is loaded.
        If FileName = Nothing Then Exit Sub
        FieldFile = FileName
        File_Name.Text = FieldFile
        Reset_Labels()

        file = New IO.StreamReader(FileName)
        ' Set again once every row is read, so a file that fails part way is not analysed.
        DataFlag = False
        Cursor.Current = Cursors.WaitCursor

        Try
            ' The first line is a header and is discarded; data rows are numbered from 1.
            Sample = file.ReadLine
            Do
                Sample = file.ReadLine
                ' In VB an empty string equals Nothing, so a blank line ends reading and any later
                ' rows are ignored.
                If Sample = Nothing Then
                    file.Close()
                    Exit Do
                End If

                ' Column 2 marks ramps, column 4 holds the NDVI counts, and column 6 is later
                ' overwritten with the assigned rate.
                CharLine = Len(Sample)
                LineCount = LineCount + 1
                DataLineCount = LineCount
                counter = 0 : IndexCount = 0

                Do
                    Dim tempData As String = ""
                    counter = counter + 1
                    Do
                        IndexCount = IndexCount + 1
                        If IndexCount > CharLine Then Exit Do
                        If Mid(Sample, IndexCount, 1) = "," Then Exit Do
                        tempData = tempData & Mid(Sample, IndexCount, 1)
                    Loop
                    ' The last field, with no trailing comma, is stored once the scan passes the line
                    ' end. An empty field makes CDbl throw.
                    Data(LineCount, counter) = CDbl(tempData)

                    If IndexCount > CharLine Then Exit Do
                Loop
            Loop
        Finally
            file.Close()
        End Try

        Cursor.Current = Cursors.Default
        DataFlag = True
    End Sub
    Private Sub mnuSaveAnalysis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveAnalysis.Click
        Dim Save_Data As New SaveFileDialog
        Dim file As IO.StreamWriter
        Dim FileName As String
        Dim LineCount As Integer
        Dim counter As Integer

        FileName = ""
        Save_Data.Filter = "Analyzed data files (*.txt)|*.txt"
        Save_Data.ShowDialog()
        FileName = Save_Data.FileName

        If FileName = Nothing Then Exit Sub

        file = New IO.StreamWriter(FileName)

        file.WriteLine(FieldFile)
        file.WriteLine("Post Emerge NUE " & CStr(NUE))
        file.WriteLine("PrePlant NUE " & CStr(PrePlntNUE))
        file.WriteLine("GDD " & CStr(GDD))

        file.WriteLine("RampNum,YP0NDVI,YPN NDVI,RI,YPFP Yld,YPN Yld,FarmerMaxYld,RampRate,SBNRC Rate")

        ' Rows 1 to RampNumber hold ramps and row RampNumber + 1 the averages; the nine columns
        ' follow the header.
        For LineCount = 1 To RampNumber + 1
            For counter = 1 To 8
                file.Write(CalcData(LineCount, counter))
                file.Write(",")
            Next
            file.WriteLine(CalcData(LineCount, 9))
        Next

        file.Close()

    End Sub


    Private Sub mnuReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReturn.Click
        ' Hide keeps loaded data and results for the next Show.
        Hide()
    End Sub
    Private Sub mnuLoadConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLoadConfig.Click
        Dim Config_Read As New OpenFileDialog
        Dim file As IO.StreamReader
        Dim FileName As String
        Dim xrow As Integer

        FileName = ""
        Config_Read.Filter = "Config data files (*.txt)|*.txt"
        Config_Read.ShowDialog()
        FileName = Config_Read.FileName

        If FileName = Nothing Then Exit Sub
        file = New IO.StreamReader(FileName)
        Try
            ' Format: step count on the first line, then one rate per line, with the low-rate end
            ' first.
            NumStep = CType(file.ReadLine(), Integer)
            For xrow = 1 To NumStep
                StepRates(xrow) = CType(file.ReadLine(), Double)
            Next
        Finally
            file.Close()
        End Try
        ConfigLoaded = True
    End Sub
    Public Sub Master()
        Dim ramp As Integer

        If AgronFlag = False Then
            MsgBox("Load Field Parameters")
            Exit Sub
        End If

        If ConfigLoaded = False Then
            MsgBox("Load Ramp Configuration File")
            Exit Sub
        End If

        If DataFlag = False Then
            MsgBox("Load Ramp Sensor Data File")
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        FindRamps()

        ' Counters restart on every run, so results overwrite CalcData from row 1.
        RampNumber = 0
        OutLines = 0

        'Begin ramp analysis, stepping through ramp by ramp
        For ramp = 1 To NumRamps
            'Calculate ramp start and end locations
            StartLine = RampStart(ramp, 1)
            EndLine = RampStart(ramp, 2)
            ' Inclusive count: rows 10 to 40 give 31.
            DeltaLine = EndLine - StartLine + 1

            'Reject ramp data if sensing transects are too short
            If (DeltaLine > 25) Then
                RampNumber = RampNumber + 1

                'Check data order, to determine if data is ordered from low->high rates, and if not, reorder the data.
                DataOrder()

                'Determine step transitions in sensing data, and assign a rate to each transition.
                'Steps through the data step by step against the pre-input step rates.
                AssignRate()

                ' Both fits read the rates AssignRate wrote to column 6 and the StartLine it
                ' moved. ComputeStatistics uses their results, so this order must hold.
                FitZeroSlope()

                FitTransCurve()

                ComputeStatistics()
            End If

        Next

        AverageData()

        Cursor.Current = Cursors.Default

    End Sub

    Public Sub DataOrder()
        Dim xrow As Integer
        Dim totalNDVI, startNDVI, endNDVI As Double
        Dim incRows As Integer

        xrow = 0
        totalNDVI = 0 : endNDVI = 0 : startNDVI = 0

        If DeltaLine < 25 Then
            incRows = DeltaLine
        Else
            incRows = 25
        End If

        'Compute the average NDVI digital counts for first 25 rows (or last 25 rows of data if data is ordered from high->low)
        For xrow = StartLine To incRows + StartLine
            totalNDVI = totalNDVI + Data(xrow, 4)
        Next
        startNDVI = totalNDVI / incRows

        totalNDVI = 0
        'Compute the average NDVI digital counts for the last 25 rows (or first 25 rows of data if data is ordered from high->low)
        For xrow = EndLine To EndLine - incRows Step -1
            totalNDVI = totalNDVI + Data(xrow, 4)
        Next
        endNDVI = totalNDVI / incRows

        'If first average dc is lower, than ramp starts at low rate
        If startNDVI - endNDVI < 0 Then
            SensingOrder = True
        Else 'Else, ramp starts at high rate
            SensingOrder = False
        End If

        Return
    End Sub

    ''' <summary>
    ''' Puts the ramp in low-to-high order, finds where the step transitions begin and writes each
    ''' row's step rate into column 6.
    ''' </summary>
    Public Sub AssignRate()
        Dim startRate As Double
        Dim IndexRates(2000, 6) As Double 'Temporary array to store sensing data when sensing from high rates to low rates
        startRate = 0

        Dim ndvi_ave As Double
        Dim ndvi_temp As Double
        Dim ndvi_sd As Double
        Dim xrow As Integer
        Dim xcol As Integer
        Dim i As Integer
        Dim j As Integer

        ndvi_ave = 0
        ndvi_temp = 0

        ' Rows per step, truncated. For example, 103 rows over 4 steps gives 25.75, so 25; the
        ' leftover rows get the last rate below.
        Increment = Fix(DeltaLine / NumStep)

        ' Reversal makes the low-rate end come first, so StepRates(1) goes to the first step. The
        ' copy is needed because writing rows in place would overwrite rows not yet moved. Row
        ' indices above 2000 fall outside IndexRates.
        If SensingOrder = False Then 'Reorder data to ensure correct assignment of N rates (Eg. high rates to low rates)

            For xrow = StartLine To EndLine
                For xcol = 1 To 6
                    IndexRates(xrow, xcol) = Data(xrow, xcol) 'Temporarily store data into new array
                    Data(xrow, xcol) = 0 'Initialize old array to clear old values
                Next
            Next

            For xrow = StartLine To EndLine
                For xcol = 1 To 6 'Order old array data and store them in reverse order (starting at last row, decrementing the row iterations until start row)
                    Data(xrow, xcol) = IndexRates(EndLine - (xrow - StartLine), xcol)
                Next
            Next
        End If

        For xrow = 1 To 25 'Calculate sum of first 25 digital counts; next line takes the average
            startRate = startRate + Data(StartLine + xrow - 1, 4)
        Next

        'Compute the average digital count for the first 25 sensing rows
        ndvi_ave = startRate / 25

        For xrow = 1 To 25 'Compute standard dev. for first 25 ndvi counts
            ndvi_temp = ndvi_temp + (Data(StartLine + xrow - 1, 4) - ndvi_ave) ^ 2
        Next

        ' Sample standard deviation, divisor n − 1 = 24 for 25 rows.
        ndvi_sd = (ndvi_temp / 24) ^ 0.5 'Compute standard dev. for first 25 ndvi counts

        xrow = 1
        'Find the starting location of the step transitions by computing the digital counts shift
        Do
            ' Stops at the first row at or below the mean plus one standard deviation, and that
            ' offset moves StartLine forward. If the ramp's first row already qualifies, StartLine
            ' is unchanged.
            If Data(StartLine + xrow - 1, 4) - ndvi_ave - ndvi_sd <= 0 Then Exit Do
            xrow = xrow + 1
        Loop

        StartLine = StartLine + xrow - 1

        For i = 1 To NumStep
            For j = 1 To Increment
                Data(StartLine + ((i - 1) * Increment) + j - 1, 6) = StepRates(i)
            Next
        Next

        ' Covers from the start of the last step to EndLine, so rows left over by the truncated
        ' Increment also get the last rate.
        For xrow = StartLine + ((NumStep - 1) * Increment) To EndLine
            Data(xrow, 6) = StepRates(NumStep)
        Next

    End Sub

    Public Sub FitZeroSlope()
        Dim xcol As Integer
        Dim xrow, i As Integer
        Dim TempSlope, ndvi_intercept As Double
        Dim slope, slope_height As Double
        Dim IndexNDVI_ave, IndexRate_ave, refIndexRate, refDeltaRate, refDeltaNDVI As Double
        Dim count_slope As Integer

        refDeltaRate = 0 : refDeltaNDVI = 0 : slope_height = 100
        IndexNDVI_ave = 0 : IndexRate_ave = 0 : slope = 100
        i = 0 : count_slope = 0 : TempSlope = 0
        Dim TotalIndexNDVI As Double
        Dim TotalIndexRate As Double


        ' Each pass fits column 4 against the rates in column 6 over the tail window from xrow to
        ' EndLine. The flattest slope's intercept becomes Sillintercept. Deviations are taken from
        ' the running mean of the rows added so far, not from the window's final mean.
        For xrow = EndLine To StartLine Step -1
            TotalIndexNDVI = 0 : TotalIndexRate = 0

            For xcol = EndLine To xrow Step -1
                TotalIndexNDVI = TotalIndexNDVI + Data(xcol, 4)
                TotalIndexRate = TotalIndexRate + Data(xcol, 6)

                i = EndLine + 1 - xcol

                IndexNDVI_ave = TotalIndexNDVI / i
                IndexRate_ave = TotalIndexRate / i

                refDeltaRate = Data(xcol, 6) - IndexRate_ave
                refDeltaNDVI = Data(xcol, 4) - IndexNDVI_ave

                refIndexRate = refIndexRate + (Data(xcol, 6) - IndexRate_ave) ^ 2

                TempSlope = TempSlope + refDeltaRate * refDeltaNDVI
            Next xcol

            ' Only the last-added row's deviation is tested. When it is nonzero, refIndexRate is
            ' at least its square, so the division is never by zero. A window whose rows all share
            ' one rate is skipped.
            If refDeltaRate <> 0 Then 'avoid "Divide by Zero" error.

                slope = TempSlope / refIndexRate
                ndvi_intercept = IndexNDVI_ave - IndexRate_ave * slope
                ' The first accepted window sets the minimum slope and its intercept; later windows
                ' replace them only when flatter. If no window is accepted, Sillintercept keeps
                ' whatever value it already held.
                If count_slope = 0 Then slope_height = slope : Sillintercept = ndvi_intercept 'sets initial minimum slope
                count_slope = count_slope + 1

                If Math.Abs(slope) < Math.Abs(slope_height) Then 'check to see if size of slope if smaller than current min; if true, assign slope to max_index, assign intercept to min_intercept
                    slope_height = slope
                    Sillintercept = ndvi_intercept
                End If
            End If

            refDeltaRate = 0
            refDeltaNDVI = 0
            refIndexRate = 0
            TempSlope = 0 : IndexNDVI_ave = 0 : IndexRate_ave = 0
        Next
    End Sub
    ''' <summary>
    ''' Fits column 4 against the rate over windows growing from StartLine. The steepest positive
    ''' slope and its intercept are kept as TransSlope and TransIntercept.
    ''' </summary>
    Public Sub FitTransCurve()
        Dim slope_temp As Double

        Dim i, j As Integer
        Dim ndvi_intercept As Double
        Dim TotalSlope As Double
        Dim IndexNDVI_ave, IndexRate_ave, refIndexRate, refDeltaRate, refDeltaNDVI As Double
        Dim count As Integer
        Dim count_slope As Integer
        Dim xrange As Integer
        Dim refDelta_y, refDelta_x, Temp_slope As Double

        IndexNDVI_ave = 0 : IndexRate_ave = 0
        i = 0 : j = 0 : count = 0 : ndvi_intercept = 0
        slope_temp = 0 : TotalSlope = 0 : count_slope = 0
        refDelta_y = 0 : refDelta_x = 0 : xrange = 0

        xrange = 2 * Increment

        ' The window sums are rebuilt on every pass. refIndexRate and Temp_slope are not reset
        ' between passes, so each slope uses deviations accumulated over all earlier rows with a
        ' rate above zero.
        For i = StartLine To EndLine

            refDelta_y = 0 : refDelta_x = 0
            refDeltaRate = 0 : refDeltaNDVI = 0
            IndexNDVI_ave = 0 : IndexRate_ave = 0 : count = count + 1
            ndvi_intercept = 0 : count_slope = 0

            For j = StartLine To i
                refDelta_y = refDelta_y + Data(j, 4)
                refDelta_x = refDelta_x + Data(j, 6)
            Next j

            If Data(i, 6) > 0 Then
                IndexNDVI_ave = refDelta_y / (i - (StartLine - 1))
                IndexRate_ave = refDelta_x / (i - (StartLine - 1))

                refDeltaRate = Data(i, 6) - IndexRate_ave
                refDeltaNDVI = Data(i, 4) - IndexNDVI_ave

                refIndexRate = refIndexRate + refDeltaRate * refDeltaRate
                Temp_slope = Temp_slope + refDeltaRate * refDeltaNDVI

                ' A zero refIndexRate means every deviation so far was zero, so this is 0 / 0.
                ' That gives NaN in Double arithmetic rather than an exception, and NaN fails the
                ' greater-than test below.
                slope_temp = Temp_slope / refIndexRate

                ndvi_intercept = IndexNDVI_ave - IndexRate_ave * slope_temp

                If count_slope = 1 Then
                    'sets initial minimum slope
                    TransSlope = slope_temp
                End If

                count_slope = count_slope + 1

                ' Rows in the first two steps (count below 2 × Increment) never set the result.
                ' TotalSlope starts at 0, so only positive slopes are kept; with none, TransSlope
                ' and TransIntercept keep their earlier values.
                If count >= xrange Then
                    If slope_temp > TotalSlope Then 'check to see if size of slope if larger than current min; if true, assign slope to max_index, assign intercept to min_intercept
                        TotalSlope = slope_temp
                        TransSlope = slope_temp
                        TransIntercept = ndvi_intercept
                    End If
                End If
            End If
        Next i

        refDelta_y = 0 : refDelta_x = 0
    End Sub
    Private Sub ComputeStatistics()
        Dim tempRI, tempYPFP, tempYPN, tempFarmerYPmax, tempGrowerGrossInc As Double
        Dim tempYPFPUptake, tempGrowerNetInc, tempNrate, tempSBNRCRate As Double

        tempRI = Sillintercept / TransIntercept
        If AlgorithmID(AlgorNum, 2) = "A" Or AlgorithmID(AlgorNum, 2) = "B" Or AlgorithmID(AlgorNum, 2) = "C" Or AlgorithmID(AlgorNum, 2) = "D" Then
            tempRI = RICoefA * tempRI + RICoefB
        End If
        ' The lower bound is applied first, so a MaxRI below 1 wins. A zero TransIntercept with a
        ' nonzero Sillintercept gives an infinite ratio, which one of the bounds replaces.
        If tempRI < 1 Then tempRI = 1
        If tempRI > MaxRI Then tempRI = MaxRI

        ' Example: Sillintercept 0.80, TransIntercept 0.60, TransSlope 0.002 and equal NUEs give
        ' 0.20 / 0.002 = 100.
        tempNrate = (PrePlntNUE / NUE) * (Sillintercept - TransIntercept) / TransSlope
        If tempNrate < 0 Then tempNrate = 0

        ' Only algorithm codes A–D set tempYPFP. For any other code it stays 0, so both yields and
        ' the SBNRC rate come out 0.
        If AlgorithmID(AlgorNum, 2) = "A" Or AlgorithmID(AlgorNum, 2) = "B" Or AlgorithmID(AlgorNum, 2) = "C" Or AlgorithmID(AlgorNum, 2) = "D" Then
            tempYPFP = YPCoefA * Math.Exp(YPCoefB * TransIntercept / GDD)
        End If

        ' With Units other than English or Metric, both uptakes stay 0 and the SBNRC rate is 0.
        If Units = "English" Then
            tempYPFP = tempYPFP / (1.123 * TestWt)
        ElseIf Units = "Metric" Then
            tempYPFP = tempYPFP
        End If

        tempYPN = tempYPFP * tempRI

        If tempYPN > FarmYPmax Then tempYPN = FarmYPmax

        'Convert yields to lbs N.
        If Units = "English" Then
            tempFarmerYPmax = tempYPN * TestWt * PercentN
            tempYPFPUptake = tempYPFP * TestWt * PercentN
        ElseIf Units = "Metric" Then
            tempYPFPUptake = tempYPFP * PercentN
            tempFarmerYPmax = tempYPN * PercentN
        End If

        'SBNRC N rate from the difference in N uptake
        tempSBNRCRate = (tempFarmerYPmax - tempYPFPUptake) / NUE
        ' Example: uptakes of 120 and 80 with NUE 0.5 give (120 − 80) / 0.5 = 80.
        If tempSBNRCRate < 0 Then tempSBNRCRate = 0

        'Economic calculations

        'Simple Gross Income
        tempGrowerGrossInc = tempYPFP * GrPrice

        'Simple Net Income
        'Growers net income above N given
        tempGrowerNetInc = tempYPN * GrPrice - tempSBNRCRate * FertPrice

        'Increase outlines variable first
        OutLines = OutLines + 1

        If tempNrate / tempRI > 50 Then
            MsgBox("Ramp " & OutLines & " N rate is high because the ramp is not responsive to N. Discount the N rate.")
        End If

        'Store data in calculation table (array)
        CalcData(OutLines, 1) = RampNumber
        ' OutLines and RampNumber both rise once per accepted ramp, so this row equals the ramp
        ' number. Values are rounded here, and AverageData averages the rounded values.
        CalcData(OutLines, 2) = Math.Round(TransIntercept, 3) 'ndvi_0
        CalcData(OutLines, 3) = Math.Round(Sillintercept, 3) 'ndvi_n
        CalcData(OutLines, 4) = Math.Round(tempRI, 2) 'ri
        CalcData(OutLines, 5) = Math.Round(tempYPFP, 0) 'yp_0
        CalcData(OutLines, 6) = Math.Round(tempYPN, 0) 'yp_n
        CalcData(OutLines, 7) = Math.Round(FarmYPmax, 0) 'farmer max yield
        CalcData(OutLines, 8) = Math.Round(tempNrate, 0) 'step rate
        CalcData(OutLines, 9) = Math.Round(tempSBNRCRate, 0) 'SBNRC rate

        'Display values in the labels
        If OutLines = 1 Then
            ' Ramps 1–4 go to the L1x, L2x, L4x and L5x labels; L3x shows averages. Later ramps
            ' are stored and saved but not shown.
            L11.Text = CalcData(OutLines, 2) 'ndvi_0
            L12.Text = CalcData(OutLines, 3) 'ndvi_N
            L13.Text = CalcData(OutLines, 4) 'RI
            L14.Text = CalcData(OutLines, 5) 'yp_0
            L15.Text = CalcData(OutLines, 6) 'yp_n
            L16.Text = CalcData(OutLines, 8) 'step rate
            L17.Text = CalcData(OutLines, 9) 'SBNRC rate
        End If

        If OutLines = 2 Then
            L21.Text = CalcData(OutLines, 2) 'ndvi_0
            L22.Text = CalcData(OutLines, 3) 'ndvi_N
            L23.Text = CalcData(OutLines, 4) 'RI
            L24.Text = CalcData(OutLines, 5) 'yp_0
            L25.Text = CalcData(OutLines, 6) 'yp_n
            L26.Text = CalcData(OutLines, 8) 'step rate
            L27.Text = CalcData(OutLines, 9) 'SBNRC rate
        End If

        If OutLines = 3 Then
            L41.Text = CalcData(OutLines, 2) 'ndvi_0
            L42.Text = CalcData(OutLines, 3) 'ndvi_N
            L43.Text = CalcData(OutLines, 4) 'RI
            L44.Text = CalcData(OutLines, 5) 'yp_0
            L45.Text = CalcData(OutLines, 6) 'yp_n
            L46.Text = CalcData(OutLines, 8) 'step rate
            L47.Text = CalcData(OutLines, 9) 'SBNRC rate
        End If

        If OutLines = 4 Then

            L51.Text = CalcData(OutLines, 2) 'ndvi_0
            L52.Text = CalcData(OutLines, 3) 'ndvi_N
            L53.Text = CalcData(OutLines, 4) 'RI
            L54.Text = CalcData(OutLines, 5) 'yp_0
            L55.Text = CalcData(OutLines, 6) 'yp_n
            L56.Text = CalcData(OutLines, 8) 'step rate
            L57.Text = CalcData(OutLines, 9) 'SBNRC rate
        End If

    End Sub
    Public Sub FindRamps()
        Dim xrow As Integer

        ' A new ramp starts wherever column 2 rises above the previous row. For column 2 values 5,
        ' 4, 3, 7, 6 the ramps are rows 1–3 and 4–5. With fewer than two rows, all data forms one
        ' ramp.
        RampStart(1, 1) = 1
        NumRamps = 1

        For xrow = 2 To DataLineCount
            If Data(xrow, 2) > Data(xrow - 1, 2) Then
                RampStart(NumRamps, 2) = xrow - 1
                NumRamps = NumRamps + 1
                RampStart(NumRamps, 1) = xrow
            End If
        Next
        RampStart(NumRamps, 2) = DataLineCount

    End Sub

    ''' <summary>
    ''' Writes each column's mean over the accepted ramps to row RampNumber + 1. With no accepted
    ''' ramp, each mean is 0 / 0, which is NaN.
    ''' </summary>
    Private Sub AverageData()
        Dim yparam As Integer
        Dim i As Integer
        Dim ParamTotal As Double

        'Store averaged values in the calculation table

        'Average parameters (columns) 2-10 in the next for-loop
        For yparam = 2 To 10
            'Start parameter total at zero for each new parameter
            ParamTotal = 0
            'Calculate average along the number of ramps for each output parameter
            For i = 1 To RampNumber
                ParamTotal = ParamTotal + CDbl(CalcData(i, yparam))
            Next i
            'Calculate average, using yparam as column index, RampNumber as number of rows
            CalcData(RampNumber + 1, yparam) = ParamTotal / RampNumber

        Next yparam

        'Average value from the accepted ramps is stored in the last row of table (RampNumber + 1)
        CalcData(RampNumber + 1, 1) = "Average"

        'Display values in the labels
        L31.Text = Math.Round(CDbl(CalcData(RampNumber + 1, 2)), 3) 'ndvi_0
        L32.Text = Math.Round(CDbl(CalcData(RampNumber + 1, 3)), 3) 'ndvi_N
        L33.Text = Math.Round(CDbl(CalcData(RampNumber + 1, 4)), 2) 'RI
        L34.Text = Math.Round(CDbl(CalcData(RampNumber + 1, 5)), 0) 'yp_0
        L35.Text = Math.Round(CDbl(CalcData(RampNumber + 1, 6)), 0) 'yp_n
        L36.Text = Math.Round(CDbl(CalcData(RampNumber + 1, 8)), 0) 'step rate
        L37.Text = Math.Round(CDbl(CalcData(RampNumber + 1, 9)), 0) 'SBNRC rate

    End Sub

    Private Sub How_to_Run_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        How_To_Run.Show()
    End Sub


    Private Sub Analyze_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAnalyze.Click
        Master()
    End Sub

    Private Sub mnuEnterData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub mnuCreateConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCreateConfig.Click
        ConfigRamp.Show()
    End Sub
    Private Sub mnuFieldSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFieldSettingsRamp.Click
        FieldSettings.Show()
        ' Opening the form is all Master checks.
        AgronFlag = True
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        About_FENVIVIK.Show()
    End Sub
    Private Sub File_Name_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles File_Name.ParentChanged
        If FieldFile = "" Then
            File_Name.Text = "Data File"
        End If
    End Sub

    Private Sub Reset_Labels()
        L11.Text = "0"
        L12.Text = "0"
        L13.Text = "0"
        L14.Text = "0"
        L15.Text = "0"
        L16.Text = "0"
        L17.Text = "0"
        L21.Text = "0"
        L22.Text = "0"
        L23.Text = "0"
        L24.Text = "0"
        L25.Text = "0"
        L26.Text = "0"
        L27.Text = "0"
        L31.Text = "0"
        L32.Text = "0"
        L33.Text = "0"
        L34.Text = "0"
        L35.Text = "0"
        L36.Text = "0"
        L37.Text = "0"
        L41.Text = "0"
        L42.Text = "0"
        L43.Text = "0"
        L44.Text = "0"
        L45.Text = "0"
        L46.Text = "0"
        L47.Text = "0"
        L51.Text = "0"
        L52.Text = "0"
        L53.Text = "0"
        L54.Text = "0"
        L55.Text = "0"
        L56.Text = "0"
        L57.Text = "0"
    End Sub

End Class
