''' <summary>
''' AutoReply Settings: Database or Web auto-reply, and for Web a URL and "Send Reply" per
''' channel, kept beside the allowed-users settings.
''' </summary>
Partial Class frmAutoReplySettings

    ''' <summary>
    ''' The window is maximized again every time it is activated.
    ''' </summary>
    Private Sub frmAutoReplySettings_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub frmAutoReplySettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Values come from the common application data registry key; when nothing is stored, the
        ' type defaults to Database.
        rdoweb.Checked = (Application.CommonAppDataRegistry.GetValue("AutoReplyType", "Database") = "Web")
        rdodatabase.Checked = Not rdoweb.Checked
        For n As Integer = 1 To 20
            ' Controls txturl1..20 and chksendreply1..20 are found by name, so a missing number
            ' makes Find(...)(0) throw.
            Me.Controls.Find("txturl" & n, True)(0).Text = Application.CommonAppDataRegistry.GetValue("ReplyURL" & n, "")
            ' A SendReply value that was never stored reads as False.
            CType(Me.Controls.Find("chksendreply" & n, True)(0), CheckBox).Checked = CBool(Application.CommonAppDataRegistry.GetValue("SendReply" & n, False))
        Next
        ShowType()
    End Sub

    ''' <summary>The URL tabs are usable only for Web auto-reply.</summary>
    Private Sub ShowType() Handles rdodatabase.CheckedChanged, rdoweb.CheckedChanged
        ' This handles both radio buttons, so the panels follow whichever one changes; Load also
        ' calls it once.
        Panel10.Enabled = rdoweb.Checked
        Panel12.Enabled = rdoweb.Checked
    End Sub

    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click, savetool1.Click
        ' The toolbar button shares this handler, and all 20 channels are written on every save.
        Application.CommonAppDataRegistry.SetValue("AutoReplyType", If(rdoweb.Checked, "Web", "Database"))
        For n As Integer = 1 To 20
            Application.CommonAppDataRegistry.SetValue("ReplyURL" & n, Me.Controls.Find("txturl" & n, True)(0).Text)
            Application.CommonAppDataRegistry.SetValue("SendReply" & n, CType(Me.Controls.Find("chksendreply" & n, True)(0), CheckBox).Checked)
        Next
        MsgBox("Data Saved.", , "Save")
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
