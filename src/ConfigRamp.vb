Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.Math

Public Class ConfigRamp
    Public RampRate As Single
    Public RampStep As Integer
    'NOTE: RampStep is count including 1 as initial Zero rate of N                 
    Private Sub ConfigRamp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub txtRampStep_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRampStep.TextChanged
        ' Val gives 0 for non-numeric text; assigning to Integer rounds, so "2.5" becomes 2.
        RampStep = Val(Me.txtRampStep.Text)
    End Sub

    Private Sub txtRampRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRampRate.TextChanged
        RampRate = Val(Me.txtRampRate.Text)
    End Sub


    Private Sub cmdEnterData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnterData.Click
        ' Step numbers index StepRates directly, so the zero-rate step is entry 1; re-entering a
        ' step overwrites its rate while the list gains another line.
        StepRates(RampStep) = RampRate
        Me.ListBox1.Items.Add(CStr(RampStep) & "   " & CStr(RampRate))
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim saveFileDialog1 As New System.Windows.Forms.SaveFileDialog
        Dim fname As String
        fname = ""
        Dim i As Integer
        saveFileDialog1.Filter = "Config data files (*.txt)|*.txt"
        saveFileDialog1.ShowDialog()
        fname = saveFileDialog1.FileName
        ' A cancelled dialog leaves FileName empty, which equals Nothing here, so no file is
        ' written.
        If fname = Nothing Then
        Else
            'remember number of steps is one greater than user input
            Dim outfile As New StreamWriter(fname)
            outfile.WriteLine(CStr(NumStep))  'number of items in the list (including the zero N rate)
            ' IMPORTANT TO NOTE FOllowing statements to correct for indexing of StepRates list
            For i = 1 To NumStep
                ' Only entries 1 to NumStep are written; entry 0 and any step above NumStep are
                ' left out.
                outfile.WriteLine(CStr(StepRates(i)))
            Next i
            outfile.Close()
        End If
    End Sub

    Private Sub cmdReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReturn.Click
        Me.Hide()
    End Sub

    Private Sub txtNumStep_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumStep.TextChanged
        NumStep = Val(txtNumStep.Text)
    End Sub

End Class
