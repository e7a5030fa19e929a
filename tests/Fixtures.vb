Imports System.Globalization

''' <summary>Small data files and the settings steps that several tests share.</summary>
Module Fixtures
    ''' <summary>The algorithm file that ships beside the program.</summary>
    ReadOnly Property ShippedAlgorithms As String
        Get
            Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Algorithms.csv")
        End Get
    End Property

    ''' <summary>
    ''' Rows of one ramp in the order sensed: perLevel readings at each NDVI level, column 2
    ''' counting down from top.
    ''' </summary>
    Function Ramp(top As Integer, perLevel As Integer, ParamArray levels() As Double) As String()
        Dim rows As New List(Of String)
        For Each level In levels
            For k = 1 To perLevel
                rows.Add(String.Format(CultureInfo.InvariantCulture, "0,{0},0,{1},0,0", top - rows.Count, level))
            Next
        Next
        Return rows.ToArray()
    End Function

    ''' <summary>A sensor data file: the header line, then the ramps' rows.</summary>
    Function SensorFile(ParamArray ramps()() As String) As String
        Return WriteFile("sensor.txt", {"Time,Count,Plot,NDVI,VI,Rate"}.Concat(ramps.SelectMany(Function(r) r)).ToArray())
    End Function

    ''' <summary>Four steps of 40 lb: 0, 40, 80 and 120.</summary>
    Function ConfigFile() As String
        Return WriteFile("config.txt", "4", "0", "40", "80", "120")
    End Function

    ''' <summary>
    ''' Opens Field Settings from a screen's menu with the shipped algorithms, picks the
    ''' "Days GDD>0" wheat algorithm (type C), fills every field and clicks Enter.
    ''' </summary>
    Sub EnterFieldSettings(menuItem As MenuItem, maxYield As String)
        Click(menuItem, ShippedAlgorithms)
        Dim settings = Screens.FieldSettings
        settings.ComboBox1.SelectedIndex = 2
        settings.txtMaxYld.Text = maxYield
        settings.txtCumGDD.Text = "100"
        settings.txtGrPrice.Text = "5"
        settings.txtFertPrice.Text = "0.5"
        settings.txtNUE.Text = "0.5"
        settings.txtNUE_PP.Text = "0.5"
        Assert.Empty(Click(settings.mnuEnter))
    End Sub

    ''' <summary>
    ''' From the main window: Cal_Ramp, its Field Settings, Load Config File, Load Data of the file
    ''' and Analyze. Returns Cal_Ramp and the messages that Analyze showed.
    ''' </summary>
    Function Analyze(sensorData As String, maxYield As String, ByRef messages As List(Of String)) As Cal_Ramp
        Click(Start().mnuCalRamp)
        Dim screen = Screens.Cal_Ramp
        EnterFieldSettings(screen.mnuFieldSettingsRamp, maxYield)
        Click(screen.mnuLoadConfig, ConfigFile())
        Click(screen.mnuOpenData, sensorData)
        messages = Click(screen.mnuAnalyze)
        Return screen
    End Function

    ''' <summary>The texts of a row of result labels.</summary>
    Function Texts(ParamArray labels() As Label) As String()
        Return labels.Select(Function(l) l.Text).ToArray()
    End Function
End Module
