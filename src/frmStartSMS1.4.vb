Partial Public Class frmStartSMS1

    Private Sub frmStartSMS1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub frmStartSMS1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This form passes 11 where frmStartSMS passes 1, and its buttons carry the numbers 11 to
        ' 20.
        LoadLines(Me, 11)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer refreshes with the same starting line, 11, that Load uses.
        ShowLines(Me, 11)
    End Sub

    Private Sub cmdstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstart11.Click, cmdstart12.Click, cmdstart13.Click, cmdstart14.Click, cmdstart15.Click, cmdstart16.Click, cmdstart17.Click, cmdstart18.Click, cmdstart19.Click, cmdstart20.Click
        ' The button names hold absolute line numbers: cmdstart15 gives 15 from its 9th character
        ' on.
        StartButton(Me, Val(Mid(sender.Name, 9)))
        cmdstopall.Enabled = True
    End Sub

    Private Sub cmdstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop11.Click, cmdstop12.Click, cmdstop13.Click, cmdstop14.Click, cmdstop15.Click
        ' cmdstop12 gives 12 from its 8th character on.
        StopButton(Me, Val(Mid(sender.Name, 8)))
    End Sub

    Private Sub cmdstartall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstartall.Click
        StartAll(Me, 11)
    End Sub
End Class
