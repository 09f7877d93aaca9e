Imports System.Data.OleDb
Imports System.IO
Imports System.Threading

''' <summary>
''' Outbox From Directory: the two folders DirOutboxClass reads (diroutbox rows 1 and 2: active,
''' folder, channel, priority). Start runs DirOutboxClass.CheckOutboxDir on a thread; Stop sets
''' dOutFlag.
''' </summary>
Public Class frmOutboxDirectory
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Shared, so it outlives this form: a form opened later reads it in Load to enable Start or
    ''' Stop. Only the Start and Stop buttons change it.
    ''' </summary>
    Private Shared Running As Boolean
    ''' <summary>
    ''' Each array has slots 0 to 2, but only 1 and 2 are used. Slot n maps to the diroutbox row
    ''' whose autonumber is n.
    ''' </summary>
    Friend chkactive(2) As CheckBox, txtpath(2) As TextBox, cmbchannel(2) As ComboBox, cmbpriority(2) As ComboBox
    Friend WithEvents cmdselect1 As New Button, cmdselect2 As New Button
    Friend WithEvents cmdsave As New Button, cmdstart As New Button, cmdstop As New Button, cmdclose As New Button
    Friend FolderBrowserDialog1 As New FolderBrowserDialog

    Public Sub New()
        Dim x As Integer
        Me.Text = "Outbox From Directory"
        Me.ClientSize = New Size(720, 130)
        ' Row n sits at y = 12 + (n - 1) * 32, so folder 1 is at 12 and folder 2 at 44, both above
        ' the buttons at 90.
        For n As Integer = 1 To 2
            chkactive(n) = New CheckBox With {.Text = "Folder" & n}
            txtpath(n) = New TextBox
            cmbchannel(n) = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
            cmbpriority(n) = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
            For p As Integer = 1 To 100
                cmbpriority(n).Items.Add(CStr(p))
            Next
            x = 12
            For Each c As Control In New Control() {chkactive(n), txtpath(n), If(n = 1, cmdselect1, cmdselect2), cmbchannel(n), cmbpriority(n)}
                ' The path box is 300 wide, the browse button 30 and the rest 90, and x moves on
                ' by the width plus 6. The five controls start at 12, 108, 414, 450 and 546 and
                ' end at 636, inside the 720-wide form.
                c.SetBounds(x, 12 + (n - 1) * 32, If(c Is txtpath(n), 300, If(TypeOf c Is Button, 30, 90)), 22)
                x += c.Width + 6
                Me.Controls.Add(c)
            Next
        Next
        cmdselect1.Text = "..." : cmdselect2.Text = "..."
        x = 12
        For Each b As Button In New Button() {cmdsave, cmdstart, cmdstop, cmdclose}
            b.SetBounds(x, 90, 84, 26)
            x += 90
            Me.Controls.Add(b)
        Next
        cmdsave.Text = "Save" : cmdstart.Text = "Start" : cmdstop.Text = "Stop" : cmdclose.Text = "Close"
    End Sub

    Private Sub frmOutboxDirectory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For n As Integer = 1 To 2
            ' The channel choices are Any, followed by each comma-separated entry of ChannelStr,
            ' which frmSettings1 saves with spaces removed.
            cmbchannel(n).Items.Add("Any")
            For Each ch As String In ChannelStr.Split(",")
                cmbchannel(n).Items.Add(ch)
            Next
            ' These defaults stay when the table has no row for this slot: unticked, an empty
            ' path, Any and 50.
            cmbchannel(n).Text = "Any"
            cmbpriority(n).Text = "50"
            com = New OleDbCommand("select * from diroutbox where autonumber=" & n, con)
            dr = com.ExecuteReader
            If dr.Read Then
                chkactive(n).Checked = dr("active")
                txtpath(n).Text = dr("folderpath")
                cmbchannel(n).Text = dr("Channel")
                cmbpriority(n).Text = dr("Priority")
            End If
            ' dr is closed at the end of each pass, before the next query reuses it.
            dr.Close()
        Next
        cmdstart.Enabled = Not Running
        cmdstop.Enabled = Running
    End Sub

    Private Sub cmdselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdselect1.Click, cmdselect2.Click
        ' Both browse buttons share this handler, and the sender decides whether slot 1 or slot 2
        ' gets the chosen folder. A cancelled dialog changes nothing.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then txtpath(If(sender Is cmdselect1, 1, 2)).Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click
        For n As Integer = 1 To 2
            ' Every ticked slot is checked before anything is written, so one missing folder
            ' leaves both rows untouched. An unticked slot may hold any path, even an empty one.
            If chkactive(n).Checked And Not Directory.Exists(txtpath(n).Text) Then
                MsgBox("Folder" & n & " does not exist.", MsgBoxStyle.Information, "Outbox From Directory")
                Exit Sub
            End If
        Next
        For n As Integer = 1 To 2
            ' Deleting and then inserting replaces the row with this autonumber, so saving works
            ' whether or not that row existed.
            com = New OleDbCommand("delete from diroutbox where autonumber=" & n, con)
            com.ExecuteNonQuery()
            ' OleDb binds ? markers by position, not by name, so the four AddWithValue calls must
            ' keep the order folderpath, Channel, Priority, active.
            com = New OleDbCommand("insert into diroutbox(autonumber, folderpath, Channel, Priority, active) values(" & n & ",?,?,?,?)", con)
            com.Parameters.AddWithValue("@folderpath", txtpath(n).Text)
            com.Parameters.AddWithValue("@channel", cmbchannel(n).Text)
            com.Parameters.AddWithValue("@priority", CInt(cmbpriority(n).Text))
            com.Parameters.AddWithValue("@active", chkactive(n).Checked)
            com.ExecuteNonQuery()
        Next
        MsgBox("Data Saved.", , "Save")
    End Sub

    Private Sub cmdstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstart.Click
        Dim t As New Thread(AddressOf New DirOutboxClass().CheckOutboxDir)
        ' The flag is cleared before Start, so a True left by an earlier Stop is gone when the new
        ' thread begins.
        dOutFlag = False
        t.IsBackground = True
        t.Start()
        Running = True
        cmdstart.Enabled = False
        cmdstop.Enabled = True
        ObjMDI.StatusStrip.Items(0).Text = "Outbox From Directory Started....."
    End Sub

    Private Sub cmdstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop.Click
        ' Stop neither waits for nor aborts the thread. It only raises dOutFlag for the thread to
        ' notice.
        dOutFlag = True
        Running = False
        cmdstart.Enabled = True
        cmdstop.Enabled = False
        ObjMDI.StatusStrip.Items(0).Text = "Outbox From Directory Stopped....."
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
