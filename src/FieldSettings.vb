Imports System.IO

Public Class FieldSettings
    Inherits System.Windows.Forms.Form
    Private AlgorCnt As Integer 'Number of algorithms on the Firm Ci file, used in combobox1 on the form
    Public ComboFlag As Boolean 'Flag to determine if an algorithm is selected, if no algorithm is selected, an error message is provided 

    Private Sub FENVIVIK_Calc_Input_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim FormInstance As Integer
        FormInstance += 1
        ' FormInstance is a local that is 1 on every load, so ComboFlag always starts False until
        ' an algorithm is picked.
        If FormInstance = 1 Then
            ComboFlag = False
        Else
            ComboFlag = True
        End If

        ' Load runs once per form instance. Hiding and showing the form again does not reopen the
        ' file dialog.
        Read_Algorithms()
        LoadcomboBox1()

    End Sub

    ''' <summary>
    ''' And binds tighter than Or, so the type "D" test only excuses a zero fertilizer price. A zero
    ''' yield, day count or grain price always blocks Enter.
    ''' </summary>
    Private Sub mnuEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEnter.Click
        'Check to make sure that all fields are filled. 
        If Master.FarmYPmax = 0.0 Or Master.GDD = 0.0 Or Master.GrPrice = 0.0 Or Master.FertPrice = 0.0 And Master.AlgorithmID(Master.AlgorNum, 2) <> "D" Then
            MsgBox("Please enter all information")
        Else
            'If ComboFlag=False there was no algorithm selected, so this messages is given if ComboFlag=False
            If ComboFlag = False Then
                MsgBox("Please select an algorithm")
            Else
                'This message gives an additional caution
                If Master.GDD < 80 And Master.AlgorithmID(Master.AlgorNum, 2) = "C" Then
                    MsgBox("Caution active growing days <80 can produce high yield estimates.  In this case,the RAMP analysis may better estimate the correct fertilizer rates.  Use good agronomic judgement when making fertilizer recommendations.")
                End If
                Me.Hide()
            End If
        End If

    End Sub

    Private Sub Read_Algorithms()
        'Firm Ci or Ci file.  This file contains the algorithm ID and coefficients.  It is a CSV file and can be edited in a text editor
        Dim FileName As String
        Dim A, B, C, D As Integer
        Dim str As String

        'open file dialog allows user to select any file on their device
        Dim diag As New Windows.Forms.OpenFileDialog
        FileName = ""
        A = 0
        B = 0
        C = 0
        D = 0
        'set filter so they can only select .csv files
        diag.Filter = "Algorithm data file (*.csv)|*.csv"
        diag.ShowDialog()
        FileName = diag.FileName

        ' A cancelled dialog gives an empty name, which equals Nothing here, so AlgorCnt stays 0
        ' and the list is empty.
        If FileName = Nothing Then
            'do nothing
        Else
            'read the file they selected
            Dim SR As New StreamReader(FileName)
            Cursor.Current = Cursors.WaitCursor
            ' The first line is a header and is skipped.
            str = SR.ReadLine()
            Do
                Dim S1 As String
                Dim T As Integer = 0
                str = SR.ReadLine()
                ' An empty line also equals Nothing, so reading stops at the first blank line as
                ' well as at end of file.
                If str = Nothing Then
                    SR.Close()
                    Exit Do
                End If
                D = Len(str)
                T = T + 1
                A = A + 1
                AlgorCnt = A
                B = 0
                C = 0
                Do
                    ' C is not reset per field, so each field scan resumes just past the previous
                    ' comma.
                    S1 = ""
                    B = B + 1
                    Do
                        C = C + 1
                        If C > D Then Exit Do
                        If Mid(str, C, 1) = "," Then Exit Do
                        S1 = S1 & Mid(str, C, 1)
                    Loop
                    'If B=1 and B=2 this is just the name of the algorithms, not the coefficients
                    If B = 1 Or B = 2 Then Master.AlgorithmID(A, B) = S1
                    'Coeffecients are read into AlgorParam; an empty field, as after a trailing comma, is skipped
                    If B > 2 And S1 <> "" Then Master.AlgorParam(A, B - 2) = Val(S1)
                    If C > D Then Exit Do
                Loop
            Loop
            Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub LoadcomboBox1()
        'This loads the algorithm names into the combobox at the top of the FieldSettings window
        Dim J As Integer
        ' Rows are 1-based, so combo index J-1 holds row J.
        For J = 1 To AlgorCnt
            Me.ComboBox1.Items.Add(Master.AlgorithmID(J, 1))
        Next J
        'Initialized varaibles to Nothing
        txtMaxYld.Text = ""
        txtCumGDD.Text = ""
        txtGrPrice.Text = ""
        txtFertPrice.Text = ""
        ' NUE values carry over from Master instead of being cleared.
        txtNUE.Text = CStr(Master.NUE)
        txtNUE_PP.Text = CStr(Master.PrePlntNUE)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        'This is a change event.  This loads in the algorithm coefficients when the user selects an algorithm from the list.
        ComboFlag = True
        Dim M As Integer
        'This loop determines the algorithm number by reading what the user selected in the combobox
        For M = 0 To AlgorCnt - 1
            ' SelectedIndex -1 matches nothing and leaves AlgorNum as it was.
            If ComboBox1.SelectedIndex = M Then
                Master.AlgorNum = M + 1
            End If
        Next

        'Changes label according to type of algorithm
        If Master.AlgorithmID(Master.AlgorNum, 2) = "A" Then
            Label12.Text = "Cum. GDD"
        ElseIf Master.AlgorithmID(Master.AlgorNum, 2) = "B" Then
            Label12.Text = "Days from Planting"
        ElseIf Master.AlgorithmID(Master.AlgorNum, 2) = "C" Then
            Label12.Text = "Days GDD>0"
        ElseIf Master.AlgorithmID(Master.AlgorNum, 2) = "D" Then
            Label12.Text = "Lv. Blank"
        End If

        'reads algorithm coefficients into variables
        If Master.AlgorithmID(Master.AlgorNum, 2) = "A" Or Master.AlgorithmID(Master.AlgorNum, 2) = "B" Or Master.AlgorithmID(Master.AlgorNum, 2) = "C" Or Master.AlgorithmID(Master.AlgorNum, 2) = "D" Then
            Master.YPCoefA = Master.AlgorParam(Master.AlgorNum, 1)
            Master.YPCoefB = Master.AlgorParam(Master.AlgorNum, 2)
            Master.PercentN = Master.AlgorParam(Master.AlgorNum, 3)
            Master.RICoefA = Master.AlgorParam(Master.AlgorNum, 4)
            Master.RICoefB = Master.AlgorParam(Master.AlgorNum, 5)
            Master.MaxRI = Master.AlgorParam(Master.AlgorNum, 6)
            Master.TestWt = Master.AlgorParam(Master.AlgorNum, 7)
        End If

    End Sub

    Private Sub txtMaxYld_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMaxYld.TextChanged
        ' Val reads only the leading number, e.g. "150 bu" gives 150. Text with no number gives 0,
        ' which Enter treats as missing.
        Master.FarmYPmax = Val(txtMaxYld.Text)
    End Sub

    Private Sub txtCumGDD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCumGDD.TextChanged
        Master.GDD = Val(txtCumGDD.Text)
    End Sub

    Private Sub txtGrPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGrPrice.TextChanged
        Master.GrPrice = CSng(Val(txtGrPrice.Text))
    End Sub

    Private Sub txtFertPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFertPrice.TextChanged
        Master.FertPrice = CSng(Val(txtFertPrice.Text))
    End Sub


    Private Sub txtNUE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNUE.TextChanged
        Master.NUE = Val(txtNUE.Text)
    End Sub

    Private Sub txtNUE_PP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNUE_PP.TextChanged
        Master.PrePlntNUE = CSng(Val(txtNUE_PP.Text))
    End Sub

    Private Sub mnuCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCancel.Click
        Me.Hide()
    End Sub
End Class
