''' <summary>
''' The main menu window starts the program, opens the Cal_Ramp, FldName and NRich_Strip screens
''' through their default instances, and sets the shared Units value from the unit menu.
''' </summary>
Public Class MainForm
    Inherits System.Windows.Forms.Form

    <STAThread()> _
    Public Shared Sub Main()
        ' MainForm here is the default instance, the same one that other code reaches through
        ' My.Forms.
        Application.Run(MainForm)
    End Sub

    Private Sub mnuCalRamp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCalRamp.Click
        Cal_Ramp.Show()
    End Sub

    Private Sub mnuFldName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFldName.Click
        FldName.Show()
    End Sub

    Private Sub mnuNRich_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNRich.Click
        NRich_Strip.Show()
    End Sub

    Private Sub mnuUnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEnglish.Click, mnuMetric.Click
        ' Units takes the clicked item's caption, so the captions must read exactly "English" and
        ' "Metric", the two values Master expects.
        Units = CType(sender, MenuItem).Text
        ' Both ticks follow the sender, so after either click exactly one unit is checked.
        mnuEnglish.Checked = (sender Is mnuEnglish)
        mnuMetric.Checked = (sender Is mnuMetric)
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Application.Exit()
    End Sub
End Class
