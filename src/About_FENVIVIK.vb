''' <summary>
''' An About window that, on load, writes the application title and, on a second line, its version
''' into Label1; Return hides the window rather than closing it.
''' </summary>
Public Class About_FENVIVIK
    Inherits System.Windows.Forms.Form

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.Title & vbCrLf & "Version " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub mnuReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReturn.Click
        Hide()
    End Sub
End Class
