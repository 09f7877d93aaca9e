' Forces the form to fill the screen whenever it becomes the active window.
Partial Public Class frmReadFromWeb
    Inherits System.Windows.Forms.Form

    Private Sub frmReadFromWeb_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, so a user-restored window is maximized again.
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
