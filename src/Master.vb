''' <summary>
''' State shared by all screens: loaded data, ramp configuration, fitted values, results and
''' field settings.
''' </summary>
Module Master
    'Sensor data
    Public FieldFile As String = ""
    Public DataFlag As Boolean
    Public DataLineCount As Integer
    ' Rows and columns from 1. Cal_Ramp stores Doubles, FldName the field text.
    Public Data(10000, 20) As Object

    'Ramp configuration
    Public NumStep As Integer
    Public StepRates(100) As Double

    'Ramps found in the data and the one being analysed
    Public NumRamps As Integer
    Public RampStart(10000, 2) As Integer
    Public RampNumber As Integer
    Public OutLines As Integer
    Public StartLine As Integer
    Public EndLine As Integer
    Public DeltaLine As Integer
    Public SensingOrder As Boolean

    'Fitted values
    Public Sillintercept As Double
    Public TransIntercept As Double
    Public TransSlope As Double

    ' One row per ramp, then the averages; columns 1 to 10.
    Public CalcData(10001, 10) As Object

    'Field settings
    Public AgronFlag As Boolean
    Public AlgorithmID(100, 2) As String
    Public AlgorParam(100, 7) As Double
    Public AlgorNum As Integer
    Public YPCoefA, YPCoefB, PercentN, RICoefA, RICoefB, MaxRI, TestWt As Double
    Public FarmYPmax As Double
    Public GDD As Double
    Public GrPrice As Single
    Public FertPrice As Single
    Public NUE As Double
    Public PrePlntNUE As Single
    ' "English" or "Metric"
    Public Units As String = "English"
End Module
