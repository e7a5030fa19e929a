' Turns a ramp configuration file and a comma-separated sensor data file into one nitrogen rate
' per ramp and shows the results on the form. Both menu loads must succeed before Calculate runs.
' The loads fill shared arrays (StepRates, Data) and set the ConfigLoad and DataLoad flags.
' Calculate then runs the Cal_Ramp steps on each long enough ramp and hands the shared fit values
' to CalcRate, which stores a row in OutData and refreshes the labels and the running average.
Option Explicit On
Imports System.Math


Public Class FldName
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' One row from 1 for each analysed ramp, with the ramp number and the rounded rate; rows 1 to
    ''' 4 also show in the label pairs.
    ''' </summary>
    Public OutData(10000, 6) As String
    ''' <summary>
    ''' Set only after the config file has been read through, so Calculate refuses to run before
    ''' then.
    ''' </summary>
    Public ConfigLoad As Boolean = False
    Public DataLoad As Boolean = False


    Private Sub Ramp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Assigning Text raises TextChanged, which writes Val of the text back into the shared
        ' value.
        txtNUE.Text = NUE
        txtNUE_PP.Text = PrePlntNUE
        Lavg.Text = "0"
        LR1.Text = "0"
        LR2.Text = "0"
        LR3.Text = "0"
        LR4.Text = "0"
        LNR1.Text = "0"
        LNR2.Text = "0"
        LNR3.Text = "0"
        LNR4.Text = "0"
    End Sub

    Private Sub txtNUE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNUE.TextChanged
        ' Val reads the leading numeric part of the text, so text that is not a number gives 0.
        NUE = Val(txtNUE.Text)
    End Sub
    Private Sub txtNUE_PP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNUE_PP.TextChanged
        PrePlntNUE = Val(txtNUE_PP.Text)
    End Sub
    Private Sub mnuCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCalculate.Click
        Dim j As Integer

        If ConfigLoad = False Then
            MsgBox("Please load ramp configuration file", MsgBoxStyle.OkOnly, )
            Exit Sub
        End If
        If DataLoad = False Then
            MsgBox("Please load the sensor data file", MsgBoxStyle.OkOnly, )
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        Cal_Ramp.FindRamps()

        ' Both counters restart on each Calculate, so OutData and the label rows are overwritten
        ' from row 1.
        RampNumber = 0
        OutLines = 0

        For j = 1 To NumRamps
            StartLine = RampStart(j, 1)
            EndLine = RampStart(j, 2)
            DeltaLine = EndLine - StartLine + 1
            ' Only ramps spanning 26 or more data lines are analysed and numbered. Shorter ones
            ' are skipped without a row.
            If DeltaLine > 25 Then
                RampNumber = RampNumber + 1
                Cal_Ramp.DataOrder()
                Cal_Ramp.AssignRate()
                Cal_Ramp.FitZeroSlope()
                Cal_Ramp.FitTransCurve()

                CalcRate()
            End If
        Next
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub CalcRate()
        Dim k As Integer
        Dim AVGR, SUM, Cap, RNR As Double
        SUM = 0.0
        AVGR = 0.0

        ' The ratio is floored at 1. Example: Sill 100 and Trans 80 give 1.25.
        Cap = Sillintercept / TransIntercept
        If Cap < 1 Then Cap = 1

        ' With PrePlntNUE 1, NUE 0.5, Sill 100, Trans 80 and TransSlope 0.5, this gives 2*20/0.5 =
        ' 80. Negative results are clamped to 0.
        RNR = PrePlntNUE / NUE * (Sillintercept - TransIntercept) / TransSlope
        If RNR < 0 Then RNR = 0

        OutLines = OutLines + 1

        OutData(OutLines, 1) = RampNumber
        OutData(OutLines, 2) = Round(RNR, 0)

        ' Continuing the example, 80/1.25 = 64, which is over 40, so the warning shows.
        If RNR / Cap > 40 Then MsgBox("Ramp " & OutLines & " N rate is high because the ramp is not responsive to N. Discount the N rate.")

        'Label Text
        For k = 1 To OutLines
            ' Only the pair for the current row is written, and only for rows 1 to 4. Later rows
            ' count toward the average only.
            If OutLines = 1 Then
                LR1.Text = OutData(OutLines, 1)
                LNR1.Text = OutData(OutLines, 2)
            End If
            If OutLines = 2 Then
                LR2.Text = OutData(OutLines, 1)
                LNR2.Text = OutData(OutLines, 2)
            End If
            If OutLines = 3 Then
                LR3.Text = OutData(OutLines, 1)
                LNR3.Text = OutData(OutLines, 2)
            End If
            If OutLines = 4 Then
                LR4.Text = OutData(OutLines, 1)
                LNR4.Text = OutData(OutLines, 2)
            End If
        Next

        For k = 1 To OutLines
            ' The rounded rates stored as strings are summed. For example, 80 and 61 average 70.5,
            ' which Math.Round's default to-even rule shows as 70.
            SUM = SUM + OutData(k, 2)
        Next
        AVGR = SUM / OutLines
        Lavg.Text = Round(AVGR, 0)
    End Sub

    Private Sub mnuReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReturn.Click
        ' Hide keeps the form instance, so loaded data and results remain for the next Show.
        Me.Hide()
    End Sub

    Private Sub mnuLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLoadFile.Click
        Dim OpenFileDialog1 As New OpenFileDialog()
        Dim FileName As String = ""
        Dim j, i As Integer
        Dim LineText As String
        Dim LinLen As Integer
        Dim Q As Integer = 0
        j = 0
        i = 0
        LinLen = 0
        Dim SRFileData As String

        'Reset Label:
        ResetLabels()

        OpenFileDialog1.Filter = "Sensor data files (*.txt)|*.txt"
        OpenFileDialog1.ShowDialog()            ' Show the dialog.
        FileName = OpenFileDialog1.FileName     ' Read the file name.
        ' A cancelled dialog gives an empty name, which equals Nothing in VB string comparison.
        If FileName = Nothing Then
            Exit Sub
        End If
        FieldFile = FileName
        Label4.Text = FieldFile

        Dim objReader As New System.IO.StreamReader(FileName)

        DataFlag = True

        Cursor.Current = Cursors.WaitCursor

        'Read Sensor Data
        SRFileData = objReader.ReadLine()
        Do
            ' The first ReadLine above skips a header line. An empty line also equals Nothing, so
            ' reading stops at the first blank line or at the end of the file.
            SRFileData = objReader.ReadLine()
            If SRFileData = Nothing Then
                objReader.Close()
                Exit Do
            End If
            LinLen = Len(SRFileData)
            Q = Q + 1
            DataLineCount = Q
            i = 0
            j = 0
            ' j carries on past each comma, so "1.2,3,4" fills columns 1 to 3. A trailing comma
            ' stores one extra empty field.
            Do
                LineText = ""
                i = i + 1
                Do
                    j = j + 1
                    If j > LinLen Then Exit Do
                    If Mid(SRFileData, j, 1) = "," Then Exit Do
                    LineText = LineText & Mid(SRFileData, j, 1)
                Loop

                Data(Q, i) = LineText
                If j > LinLen Then Exit Do
            Loop
        Loop
        DataLoad = True
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub mnuLoadConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLoadConfig.Click
        Dim OpenFileDialog1 As New OpenFileDialog()
        Dim FileName As String = ""
        Dim i As Integer

        OpenFileDialog1.Filter = "Config data files (*.txt)|*.txt"
        OpenFileDialog1.ShowDialog()            ' Show the dialog.
        FileName = OpenFileDialog1.FileName     ' Read the file name.
        If FileName = Nothing Then
            Exit Sub
        End If

        Dim objReader As New System.IO.StreamReader(FileName)

        Try
            'Read Config Inputs
            NumStep = objReader.ReadLine
            For i = 1 To NumStep
                ' Reads exactly NumStep lines. The Finally closes the file even if a conversion
                ' throws, in which case ConfigLoad stays unchanged.
                StepRates(i) = objReader.ReadLine
            Next
        Finally
            objReader.Close()
        End Try
        ConfigLoad = True
    End Sub

    Private Sub mnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        How_To_Run.Show()
    End Sub

    Private Sub ResetLabels()
        Lavg.Text = "0"
        LR1.Text = "0"
        LR2.Text = "0"
        LR3.Text = "0"
        LR4.Text = "0"
        LNR1.Text = "0"
        LNR2.Text = "0"
        LNR3.Text = "0"
        LNR4.Text = "0"
    End Sub
End Class
