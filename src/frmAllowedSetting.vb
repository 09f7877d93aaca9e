''' <summary>
''' Shows three permission flags as check boxes and keeps them in the shared common application-data
''' registry key. The values are read into the boxes when the form loads and again on every
''' activation. They are written back only when Save is clicked.
''' </summary>
Public Class frmAllowedSetting

    Private Sub frmAllowedSetting_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
        ' A missing value comes back as Nothing, which CBool turns into False, so an unset flag
        ' shows unchecked.
        chkall.Checked = CBool(Application.CommonAppDataRegistry.GetValue("AllowAll"))
        chkallowed.Checked = CBool(Application.CommonAppDataRegistry.GetValue("AllowOnly"))
        chkcontact.Checked = CBool(Application.CommonAppDataRegistry.GetValue("PhoneBook"))
    End Sub

    Private Sub frmAllowedSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkall.Checked = CBool(Application.CommonAppDataRegistry.GetValue("AllowAll"))
        chkallowed.Checked = CBool(Application.CommonAppDataRegistry.GetValue("AllowOnly"))
        chkcontact.Checked = CBool(Application.CommonAppDataRegistry.GetValue("PhoneBook"))
    End Sub

    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click
        ' The Boolean is stored in its string form, which CBool reads back on load.
        Application.CommonAppDataRegistry.SetValue("AllowAll", ObjAllowSetting.chkall.Checked)
        Application.CommonAppDataRegistry.SetValue("PhoneBook", ObjAllowSetting.chkcontact.Checked)
        Application.CommonAppDataRegistry.SetValue("AllowOnly", ObjAllowSetting.chkallowed.Checked)
        MsgBox("Data Saved.", , "Save")
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        ' Closing does not save, so any unsaved box changes are replaced by the stored values next
        ' time.
        Me.Close()
    End Sub
End Class
