Imports System.Data.OleDb
Imports System.Threading

Partial Public Class frmInboxToDirectory

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The channel lists hold Any and the program's channels; a slot with a saved row is ticked
    ''' (which shows and fills its panel), the others are hidden.
    ''' </summary>
    Private Sub frmInboxToDirectory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cmb As ComboBox
        Dim saved As New List(Of Integer)
        com2 = New OleDbCommand("select autono from Inboxtodir", con)
        dr2 = com2.ExecuteReader
        While dr2.Read
            saved.Add(dr2(0))
        End While
        dr2.Close()
        For n As Integer = 1 To 20
            cmb = Me.Controls.Find("cmbchannel" & n, True)(0)
            cmb.Items.Clear()
            cmb.Items.Add("Any")
            cmb.Items.AddRange(ChannelStr.Split(","))
            Me.Controls.Find("Panel" & n, True)(0).Hide()
            CType(Me.Controls.Find("chk" & n, True)(0), CheckBox).Checked = saved.Contains(n)
        Next
        cmdstartread.Enabled = Not StartInboxDir
        cmdstopread.Enabled = StartInboxDir
    End Sub

    ''' <summary>A folder for slot N; the class appends the file name, so the path ends with a separator.</summary>
    Private Sub cmdselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdselect1.Click, cmdselect2.Click, cmdselect3.Click, cmdselect4.Click, cmdselect5.Click, cmdselect6.Click, cmdselect7.Click, cmdselect8.Click, cmdselect9.Click, cmdselect10.Click, cmdselect11.Click, cmdselect12.Click, cmdselect13.Click, cmdselect14.Click, cmdselect15.Click, cmdselect16.Click, cmdselect17.Click, cmdselect18.Click, cmdselect19.Click, cmdselect20.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            Me.Controls.Find("txtpath" & Mid(sender.Name, 10), True)(0).Text = FolderBrowserDialog1.SelectedPath & "\"
        End If
    End Sub

    Private Sub cmdstartread_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstartread.Click
        StartInboxToDirectory()
        cmdstartread.Enabled = False
        cmdstopread.Enabled = True
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs InboxToDirectory.ReadInbox on a thread for the channels of the saved rows; also at the
    ''' main window's start when autostart says it ran.
    ''' </summary>
    Shared Sub StartInboxToDirectory()
        Dim t As Thread
        Dim c As New OleDbCommand("select channel from Inboxtodir", con)
        Dim r As OleDbDataReader = c.ExecuteReader
        ReadChannelStr = ""
        While r.Read
            ReadChannelStr = ReadChannelStr & r("channel") & ","
        End While
        r.Close()
        c = New OleDbCommand("update autostart set inboxtodir=true", con)
        c.ExecuteNonQuery()
        InboxDirFlag = False
        StartInboxDir = True
        objInboxDir = New InboxToDirectory
        t = New Thread(AddressOf objInboxDir.ReadInbox)
        t.IsBackground = True
        t.Start()
    End Sub
End Class
