''' <summary>UnRegister: asks to confirm, then removes the registration of the licence control.</summary>
Public Class Dialog2
    Inherits System.Windows.Forms.Form
    Friend WithEvents cmdok As New Button
    Friend WithEvents cmdcancel As New Button

    Public Sub New()
        Dim lbl As New Label
        Me.Text = "UnRegister"
        Me.ClientSize = New Size(380, 100)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        lbl.Text = "Are you sure you want to unregister this copy?"
        lbl.SetBounds(12, 18, 356, 20)
        cmdok.Text = "Yes"
        cmdok.SetBounds(192, 60, 84, 26)
        cmdcancel.Text = "No"
        cmdcancel.SetBounds(284, 60, 84, 26)
        Me.Controls.AddRange(New Control() {lbl, cmdok, cmdcancel})
    End Sub

    Private Sub cmdok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdok.Click
        ' True means a registration existed and was removed from the start dialog's licence
        ' control.
        If Dialog.AxActiveLock1.UnRegister() Then
            MsgBox("Registration removed. Please restart now.", MsgBoxStyle.Information, "UnRegister")
        Else
            MsgBox("This copy is not registered.", MsgBoxStyle.Information, "UnRegister")
        End If
        ' The dialog closes after either answer, and closing raises FormClosed, which shows the
        ' hidden window again.
        Me.Close()
    End Sub

    Private Sub cmdcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcancel.Click
        Me.Close()
    End Sub

    Private Sub Dialog2_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' If the main window exists it is shown again. Before login, the start dialog is shown
        ' instead.
        If ObjMDI IsNot Nothing Then ObjMDI.Show() Else Dialog.Show()
    End Sub
End Class
