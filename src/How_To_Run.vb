''' <summary>
''' A help window whose Return item hides it.
''' </summary>
Public Class How_To_Run
    Inherits System.Windows.Forms.Form

    Private Sub mnuReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReturn.Click
        Hide()
    End Sub
End Class
