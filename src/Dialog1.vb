''' <summary>Register: submits a liberation key to the licence control of the start dialog.</summary>
Public Class Dialog1
    Inherits System.Windows.Forms.Form
    Friend WithEvents txtkey As New TextBox
    Friend WithEvents cmdok As New Button
    Friend WithEvents cmdcancel As New Button

    Public Sub New()
        Dim lbl As New Label
        Me.Text = "Register"
        Me.ClientSize = New Size(380, 110)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        lbl.Text = "Liberation Key :"
        lbl.SetBounds(12, 18, 110, 20)
        txtkey.SetBounds(124, 15, 244, 22)
        cmdok.Text = "OK"
        cmdok.SetBounds(192, 70, 84, 26)
        cmdcancel.Text = "Cancel"
        cmdcancel.SetBounds(284, 70, 84, 26)
        Me.Controls.AddRange(New Control() {lbl, txtkey, cmdok, cmdcancel})
    End Sub

    Private Sub cmdok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdok.Click
        Dialog.AxActiveLock1.Register(txtkey.Text)
    End Sub

    Private Sub cmdcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcancel.Click
        Me.Close()
    End Sub

    ''' <summary>Gives back the window that was hidden: the main window, or the start dialog.</summary>
    Private Sub Dialog1_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        If ObjMDI IsNot Nothing Then ObjMDI.Show() Else Dialog.Show()
    End Sub
End Class
