''' <summary>Settings: the page sizes of the lists, the daily SMS limit of a SIM, the mobile number format and the channels.</summary>
Public Class frmSettings1
    Inherits System.Windows.Forms.Form
    Friend WithEvents txtincount As New TextBox, txtoutcount As New TextBox, txtsentcount As New TextBox, txtfailcount As New TextBox
    Friend WithEvents txtdailycount As New TextBox, txtchannels As New TextBox
    Friend WithEvents cmbformat As New ComboBox
    Friend WithEvents cmdsave As New Button, cmdclose As New Button

    Public Sub New()
        Dim y As Integer = 12
        Me.Text = "Settings"
        Me.ClientSize = New Size(560, 290)
        ' Each pair is a label text and its control. Rows are 30 apart starting at y = 12, so the
        ' seven rows end at 192 and y leaves the loop at 222, which puts the buttons at 230.
        For Each row As Object() In New Object()() {New Object() {"Inbox Page Size :", txtincount}, New Object() {"Outbox Page Size :", txtoutcount}, _
                New Object() {"Sent Page Size :", txtsentcount}, New Object() {"Failure Page Size :", txtfailcount}, _
                New Object() {"SMS a SIM a Day :", txtdailycount}, New Object() {"Mobile Format :", cmbformat}, New Object() {"Channels :", txtchannels}}
            Dim lbl As New Label With {.Text = row(0)}
            lbl.SetBounds(12, y + 3, 130, 20)
            ' Only the channels box is 400 wide; the others are 120.
            CType(row(1), Control).SetBounds(146, y, If(row(1) Is txtchannels, 400, 120), 22)
            Me.Controls.AddRange(New Control() {lbl, row(1)})
            y += 30
        Next
        cmbformat.DropDownStyle = ComboBoxStyle.DropDownList
        ' The items are added before Load sets Text to MobileFormat, so a saved National or
        ' International value becomes the selected item.
        cmbformat.Items.AddRange(New Object() {"National", "International"})
        cmdsave.Text = "Save"
        cmdsave.SetBounds(146, y + 8, 84, 26)
        cmdclose.Text = "Close"
        cmdclose.SetBounds(236, y + 8, 84, 26)
        Me.Controls.AddRange(New Control() {cmdsave, cmdclose})
    End Sub

    Private Sub frmSettings1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtincount.Text = InCount
        txtoutcount.Text = OutCount
        txtsentcount.Text = SentCount
        txtfailcount.Text = FailCount
        txtdailycount.Text = DailyCount
        cmbformat.Text = MobileFormat
        txtchannels.Text = ChannelStr
    End Sub

    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click
        Dim reg As Microsoft.Win32.RegistryKey = Application.CommonAppDataRegistry
        For Each t As TextBox In New TextBox() {txtincount, txtoutcount, txtsentcount, txtfailcount, txtdailycount}
            ' Only the five count boxes are checked. Each must be numeric, at least 1 and whole,
            ' so 12 passes while 0, 2.5 and abc fail. The first bad box gets the focus and nothing
            ' is written.
            If Not IsNumeric(t.Text) OrElse Val(t.Text) < 1 OrElse Val(t.Text) <> Fix(Val(t.Text)) Then
                MsgBox("Please Enter a Number above 0.", MsgBoxStyle.Information, "Settings")
                t.Focus()
                Exit Sub
            End If
        Next
        reg.SetValue("InCount", CInt(txtincount.Text))
        reg.SetValue("OutCount", CInt(txtoutcount.Text))
        reg.SetValue("SentCount", CInt(txtsentcount.Text))
        reg.SetValue("FailCount", CInt(txtfailcount.Text))
        reg.SetValue("DailyCount", CInt(txtdailycount.Text))
        reg.SetValue("MobileFormat", cmbformat.Text)
        ' Spaces are removed, so "A, B" is saved as "A,B", and frmOutboxDirectory then splits it
        ' into A and B.
        reg.SetValue("ChannelStr", Replace(txtchannels.Text, " ", ""))
        ' LoadSettings runs only after every value is written.
        LoadSettings()
        MsgBox("Data Saved.", , "Save")
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
