Partial Public Class frmStartSMS

    'Form overrides dispose to clean up the component list (its Timer1 among them).
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub frmStartSMS_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The form is maximized on every activation, not only the first.
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub frmStartSMS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 1 is the first line number handled by this form; frmStartSMS1 passes 11 for the next
        ' ten.
        LoadLines(Me, 1)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ShowLines(Me, 1)
    End Sub

    Private Sub cmdstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstart1.Click, cmdstart2.Click, cmdstart3.Click, cmdstart4.Click, cmdstart5.Click, cmdstart6.Click, cmdstart7.Click, cmdstart8.Click, cmdstart9.Click, cmdstart10.Click
        ' "cmdstart" is 8 characters long, so the name from its 9th character on is the line
        ' number: cmdstart10 gives 10.
        StartButton(Me, Val(Mid(sender.Name, 9)))
        cmdstopall.Enabled = True
    End Sub

    Private Sub cmdstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop1.Click, cmdstop2.Click, cmdstop3.Click, cmdstop4.Click, cmdstop5.Click, cmdstop6.Click, cmdstop7.Click, cmdstop8.Click, cmdstop9.Click, cmdstop10.Click
        ' "cmdstop" is 7 characters long, so the name from its 8th character on is the line
        ' number: cmdstop3 gives 3.
        StopButton(Me, Val(Mid(sender.Name, 8)))
    End Sub

    Private Sub cmdstartall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstartall.Click
        StartAll(Me, 1)
    End Sub

    ''' <summary>As Stop All of SMS Detail2: running lines stop, autostart is left as it was.</summary>
    Private Sub cmdstopall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstopall.Click
        For n As Integer = 1 To 10
            If Running(n) Then
                SMSflag(n) = True
                thrSMSCall(n) = Nothing
                ShowButtons(Me, n)
            End If
        Next
        cmdstartall.Enabled = True
        cmdstopall.Enabled = False
    End Sub

    Private Sub cmdclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclear.Click
        For n As Integer = 1 To 10
            ' Each log becomes a single space, not an empty string.
            SMSLog(n) = " "
        Next
    End Sub

    Private Sub txtlog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog1.Click, txtlog2.Click, txtlog3.Click, txtlog4.Click, txtlog5.Click, txtlog6.Click, txtlog7.Click, txtlog8.Click, txtlog9.Click, txtlog10.Click
        ' sender is late-bound to the clicked log box, so this one handler selects the text of
        ' whichever of the ten boxes was clicked.
        sender.SelectAll()
    End Sub
End Class
