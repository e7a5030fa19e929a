''' <summary>
''' Computes a nitrogen recommendation from two NDVI readings typed into the form, using shared
''' settings such as AlgorithmID, the coefficients, Units, TestWt, PercentN, NUE and the prices. The
''' Load handler seeds both text boxes, and the TextChanged handlers parse them into NDVI_YP0 and
''' NDVI_NRich. The Calculate menu then derives the response index, yields YP0 and YPN, N uptake,
''' recommended N and returns, and shows rounded results in labels.
''' </summary>
Public Class NRich_Strip
   Inherits System.Windows.Forms.Form
   ''' <summary>
   ''' Only NDVI_YP0 and NDVI_NRich are used; mnuCalculate_Click declares locals with the other
   ''' names, hiding these fields.
   ''' </summary>
   Dim RI, GNUPFP, GNUPYPN, GrossNoN, GrossWithN, YPN_NRate, RI_Adj, YPN, YP0FP, YP0N, NDVI_YP0, NDVI_NRich As Double

   Private Sub NRich_Strip_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
      ' Setting the text raises the TextChanged handlers, so the NDVI fields hold these defaults
      ' before any edit.
      txtNDVI_YP0.Text = "0.450"
      txtNDVI_NRich.Text = "0.650"

   End Sub


   Private Sub mnuFieldSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFieldSettings.Click
      FieldSettings.Show()

   End Sub

   Private Sub txtNDVI_YP0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNDVI_YP0.TextChanged
      ' Val reads the leading numeric part and gives 0 for text that doesn't start with a number.
      NDVI_YP0 = Val(txtNDVI_YP0.Text)

   End Sub


   Private Sub txtNDVI_NRich_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNDVI_NRich.TextChanged
      NDVI_NRich = Val(txtNDVI_NRich.Text)

   End Sub

   Private Sub mnuCalculate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCalculate.Click
      Dim RI, YP0, YPN, GrossWithN, GrossNoN As Double

      ' ______ NRich Recommendation ______
      RI = NDVI_NRich / NDVI_YP0
      ' RI starts as the NDVI ratio, e.g. 0.650 / 0.450 ≈ 1.44; for algorithm codes A to D it is
      ' then rescaled linearly.
      If AlgorithmID(AlgorNum, 2) = "A" Or AlgorithmID(AlgorNum, 2) = "B" Or AlgorithmID(AlgorNum, 2) = "C" Or AlgorithmID(AlgorNum, 2) = "D" Then  'This is the only one where there are different algorithms for YP0 and YPN
         RI = (RICoefA * RI) + RICoefB
      End If
      ' Clamping keeps RI between 1 and MaxRI, so YPN is never below YP0 until the farm maximum
      ' cap.
      If RI < 1 Then RI = 1  ' Adjust RI to be 1.0 if it is less than 1.0
      If RI > MaxRI Then RI = MaxRI ' Adjust RI to max value if RI is greater than maxiumn RI allowed

      If AlgorithmID(AlgorNum, 2) = "A" Or AlgorithmID(AlgorNum, 2) = "B" Or AlgorithmID(AlgorNum, 2) = "C" Or AlgorithmID(AlgorNum, 2) = "D" Then
         YP0 = YPCoefA * Math.Exp(YPCoefB * NDVI_YP0 / GDD)
      End If
      If Units = "English" Then
         YP0 = YP0 / (1.123 * TestWt)
      ElseIf Units = "Metric" Then
         YP0 = YP0           'No conversion necessary for metric
      End If
      YPN = YP0 * RI
      If YPN > FarmYPmax Then YPN = FarmYPmax    'Adjust YPN down to yield potential max
      ' ---------  Calculate N uptake both with and without fertilizer  ------

      If Units = "English" Then
         GrossWithN = YPN * TestWt * PercentN
         GrossNoN = YP0 * TestWt * PercentN
      ElseIf Units = "Metric" Then
         GrossNoN = YP0 * PercentN
         GrossWithN = YPN * PercentN
      End If
      ' --------  Calculate N recommendation
      Dim RecN As Double
      ' Extra N uptake divided by NUE, e.g. (100 − 70) / 0.5 = 60; negative results become 0.
      RecN = (GrossWithN - GrossNoN) / NUE
      If RecN < 0.0 Then RecN = 0.0
      Dim FP_Return, RecN_Return As Double
      FP_Return = YP0 * GrPrice
      RecN_Return = (YPN * GrPrice) - (RecN * FertPrice)
      OutLines = OutLines + 1
      Label6.Text = Math.Round(YP0, 1)
      Label8.Text = Math.Round(YPN, 1)

      If Units = "English" Then
         GrossNoN = YP0 * TestWt * PercentN
         GrossWithN = YPN * TestWt * PercentN
      ElseIf Units = "Metric" Then
         GrossNoN = YP0 * PercentN
         GrossWithN = YPN * PercentN
      End If

      RecN = (GrossWithN - GrossNoN) / NUE
      If RecN < 0.0 Then RecN = 0.0
      Label10.Text = Math.Round(RecN, 0)
      FP_Return = YP0 * GrPrice
      Label13.Text = Math.Round(FP_Return, 2)

      RecN_Return = (YPN * GrPrice) - (RecN * FertPrice)
      Label14.Text = (Math.Round(RecN_Return, 2))


   End Sub

   Private Sub mnuReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReturn.Click
      ' Hide keeps this form instance and its field values for a later Show.
      Hide()
   End Sub
End Class
