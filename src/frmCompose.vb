Imports System.Data.OleDb

''' <summary>
''' Compose: one message to one number or several (comma separated), on a channel and with a
''' priority, into the outbox (or through the internet gateway), or scheduled for a date and time.
''' </summary>
Public Class frmCompose
    Inherits System.Windows.Forms.Form
    Friend WithEvents txtmobileno As New TextBox, txtsms1 As New TextBox
    Friend WithEvents cmbchannel As New ComboBox, cmbpriority As New ComboBox
    Friend WithEvents chkschedule As New CheckBox
    Friend WithEvents dtpdate As New DateTimePicker, dtptime As New DateTimePicker
    Friend WithEvents cmdsend As New Button, cmdformats As New Button, cmdclose As New Button

    Public Sub New()
        Dim y As Integer = 12
        Me.Text = "Compose"
        Me.ClientSize = New Size(560, 330)
        ' Each row pairs a label with its control. The message box is 110 pixels tall and its row
        ' 118; the others are 22 and 30. After the loop y is 250.
        For Each row As Object() In New Object()() {New Object() {"Mobile No :", txtmobileno}, New Object() {"Message :", txtsms1}, _
                New Object() {"Channel :", cmbchannel}, New Object() {"Priority :", cmbpriority}, New Object() {"", chkschedule}}
            Dim lbl As New Label With {.Text = row(0)}
            lbl.SetBounds(12, y + 3, 90, 20)
            CType(row(1), Control).SetBounds(106, y, 440, If(row(1) Is txtsms1, 110, 22))
            Me.Controls.AddRange(New Control() {lbl, row(1)})
            y += If(row(1) Is txtsms1, 118, 30)
        Next
        txtsms1.Multiline = True
        cmbchannel.DropDownStyle = ComboBoxStyle.DropDownList
        cmbpriority.DropDownStyle = ComboBoxStyle.DropDownList
        ' Priorities run from 1 to 100, and 50 is preselected.
        For i As Integer = 1 To 100
            cmbpriority.Items.Add(CStr(i))
        Next
        cmbpriority.Text = "50"
        chkschedule.Text = "Schedule at"
        chkschedule.Width = 100
        dtpdate.Format = DateTimePickerFormat.Short
        ' y - 30 is 220, the checkbox's row, so the date and time pickers sit to the right of the
        ' checkbox.
        dtpdate.SetBounds(212, y - 30, 120, 22)
        dtptime.Format = DateTimePickerFormat.Time
        dtptime.ShowUpDown = True
        dtptime.SetBounds(338, y - 30, 110, 22)
        cmdsend.Text = "Send"
        cmdsend.SetBounds(106, y + 8, 84, 26)
        cmdformats.Text = "File Formats"
        cmdformats.SetBounds(196, y + 8, 110, 26)
        cmdclose.Text = "Close"
        cmdclose.SetBounds(462, y + 8, 84, 26)
        Me.Controls.AddRange(New Control() {dtpdate, dtptime, cmdsend, cmdformats, cmdclose})
    End Sub

    Private Sub frmCompose_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbchannel.Items.Add("Any")
        ' "Any" comes first and is selected, followed by each entry of ChannelStr split on commas.
        For Each ch As String In ChannelStr.Split(",")
            cmbchannel.Items.Add(ch)
        Next
        cmbchannel.Text = "Any"
    End Sub

    Private Sub cmdsend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsend.Click
        Dim numbers As New List(Of String)
        ' Example: "a, ,b" yields the two numbers a and b; blank entries are skipped.
        For Each m As String In txtmobileno.Text.Split(",")
            If Trim(m) <> "" Then numbers.Add(Trim(m))
        Next
        If numbers.Count = 0 Then
            MsgBox("Please Enter Mobile No.", MsgBoxStyle.Information, "Cann't Empty")
            Exit Sub
        End If
        ' Only a blank message is refused; the untrimmed text is what gets stored or sent.
        If Trim(txtsms1.Text) = "" Then
            MsgBox("Please Enter Message.", MsgBoxStyle.Information, "Cann't Empty")
            Exit Sub
        End If
        ' A single Try covers the whole loop. An exception stops at that number, earlier numbers
        ' stay scheduled or queued, and the status line is not updated.
        Try
            For Each m As String In numbers
                If chkschedule.Checked Then
                    com = New OleDbCommand("insert into schedulesms(mobileno, message, scheduledate, scheduletime, Channel, Priority, Status, Scheme) values(?,?,?,?,?,?,'UnProcessed',0)", con)
                    com.Parameters.AddWithValue("@mobileno", m)
                    com.Parameters.AddWithValue("@message", txtsms1.Text)
                    com.Parameters.AddWithValue("@scheduledate", dtpdate.Value.Date)
                    ' Only the hour and minute are kept, added to Date.MinValue; 14:37:52 is
                    ' stored as 14:37:00, and the day goes into scheduledate.
                    com.Parameters.AddWithValue("@scheduletime", Date.MinValue.Add(New TimeSpan(dtptime.Value.Hour, dtptime.Value.Minute, 0)))
                    com.Parameters.AddWithValue("@channel", cmbchannel.Text)
                    com.Parameters.AddWithValue("@priority", CInt(cmbpriority.Text))
                    com.ExecuteNonQuery()
                ElseIf ThruInternet Then
                    MakeWebRequest(If(MobileFormat = "International", Add91(m), m), txtsms1.Text)
                Else
                    ' The channel is passed as shown, including "Any".
                    QueueOutbox(m, txtsms1.Text, cmbchannel.Text, CInt(cmbpriority.Text))
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, , "Error")
            Exit Sub
        End Try
        ' Example: three numbers, unscheduled and not through the internet, give "3 Message(s)
        ' Queued."
        ObjMDI.StatusStrip.Items(0).Text = numbers.Count & If(chkschedule.Checked, " Message(s) Scheduled.", If(ThruInternet, " Message(s) Sent Through Internet.", " Message(s) Queued."))
        RefreshCaption()
    End Sub

    Private Sub cmdformats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdformats.Click
        Dim f As New frmFileFormats
        ' The formats window opens inside the same MDI parent as this one.
        f.MdiParent = Me.MdiParent
        f.Show()
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
