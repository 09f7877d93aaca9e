''' <summary>Gateway Settings: whether messages go through the internet SMS gateway, and its send URL.</summary>
Public Class frmSettings
    Inherits System.Windows.Forms.Form
    Friend WithEvents chkinternet As New CheckBox
    Friend WithEvents txturl As New TextBox
    Friend WithEvents cmdsave As New Button, cmdclose As New Button

    Public Sub New()
        Dim lbl As New Label With {.Text = "Send URL :"}
        ' The hint only shows the expected shape of the URL, with its <message> and <mobileno>
        ' markers. Nothing checks txturl against it.
        Dim hint As New Label With {.Text = "(http://.../smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&PhoneNumber=<mobileno>)"}
        Me.Text = "Gateway Settings"
        Me.ClientSize = New Size(640, 150)
        chkinternet.Text = "Send Through Internet"
        chkinternet.SetBounds(12, 12, 300, 22)
        lbl.SetBounds(12, 45, 90, 20)
        txturl.SetBounds(106, 42, 520, 22)
        hint.SetBounds(106, 68, 520, 20)
        cmdsave.Text = "Save"
        cmdsave.SetBounds(106, 100, 84, 26)
        cmdclose.Text = "Close"
        cmdclose.SetBounds(196, 100, 84, 26)
        Me.Controls.AddRange(New Control() {chkinternet, lbl, txturl, hint, cmdsave, cmdclose})
    End Sub

    Private Sub frmSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The boxes show the shared ThruInternet and GatewayURL values, not the registry directly.
        chkinternet.Checked = ThruInternet
        txturl.Text = GatewayURL
    End Sub

    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click
        ' RegistryKey.SetValue stores the Boolean as the text True or False, because the registry
        ' has no Boolean kind.
        Application.CommonAppDataRegistry.SetValue("ThruInternet", chkinternet.Checked)
        Application.CommonAppDataRegistry.SetValue("GatewayURL", txturl.Text)
        ' LoadSettings runs only after both values are written.
        LoadSettings()
        MsgBox("Data Saved.", , "Save")
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
