Imports System.Data.OleDb
Imports System.Threading

Partial Public Class frmReadFromWeb

    ''' <summary>The mirror of Stop Read: one WebRead thread for each ticked slot that has a saved row.</summary>
    Private Sub cmdstartread_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstartread.Click
        WebReadFlag = False
        For n As Integer = 1 To 10
            If CType(Me.Controls.Find("chk" & n, True)(0), CheckBox).Checked Then StartWebRead(n)
        Next
        cmdstartread.Enabled = False
        cmdstopread.Enabled = True
    End Sub

    ''' <summary>Starts reading web slot n (when its webinbox row is saved); also at the main window's start.</summary>
    Shared Sub StartWebRead(ByVal n As Integer)
        Dim t As Thread
        Dim c As New OleDbCommand("select count(*) from webinbox where autono=" & n, con)
        If CInt(c.ExecuteScalar()) = 0 Then Exit Sub
        c = New OleDbCommand("update autostart set readfromweb" & n & "=True", con)
        c.ExecuteNonQuery()
        WebReadFlag = False
        StartReadWeb = True
        t = New Thread(AddressOf New WebRead(n).ReadData)
        t.IsBackground = True
        t.Start()
    End Sub
End Class
