''' <summary>
''' Runs the startup dialog for the demo. It reads trial limits from the AxActiveLock1 control and
''' lets the user start the demo, register, or exit. On load, three separate checks can each disable
''' cmddemo: a last-run date later than the current clock, a use counter above 50, or more than 15
''' used days. The labels show the counter and used days whatever the checks decide. Starting the
''' demo records the auto-search answer in Search, then shows frmDetectDevices with cmdnext visible
''' and hides this dialog.
''' </summary>
Public Class Dialog

    Private Sub Dialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If (AxActiveLock1.LastRunDate() > Now) Then
            MsgBox("Brasatix Advance SMS Express Edition Demo has detected that you've changed the clock backwards!")
            cmddemo.Enabled = False
        End If

        ' A counter of exactly 50 leaves the button enabled. No check enables it again, so any one
        ' failing check keeps it disabled.
        If (AxActiveLock1.Counter() > 50) Then
            cmddemo.Enabled = False
        End If
        lblusedtimes.Text = "Use " & AxActiveLock1.Counter & " of 50."
        If (AxActiveLock1.UsedDays > 15) Then
            cmddemo.Enabled = False
        End If
        lbluseddays.Text = "Used Days " & AxActiveLock1.UsedDays & " of 15."
    End Sub

    Private Sub cmddemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmddemo.Click
        Dim Res1 As String
        Res1 = MsgBox("Do you want to search devices automatic?", MsgBoxStyle.YesNo, "Seach Devices")
        If Res1 = vbYes Then
            Search = True
        Else
            Search = False
        End If
        ObjDetectDevice = New frmDetectDevices
        ObjDetectDevice.Show()
        ObjDetectDevice.cmdnext.Visible = True
        Me.Hide()
    End Sub

    Private Sub cmdregister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdregister.Click
        Dia1 = New Dialog1
        Dia1.Show()
        Me.Hide()
    End Sub

    Private Sub cmdcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcancel.Click
        Application.Exit()
    End Sub

    Private Sub AxActiveLock1_Registration(ByVal sender As Object, ByVal e As Axactivelock1884.__ActiveLock_RegistrationEvent) Handles AxActiveLock1.Registration
        If (e.wasSuccessful = True) Then
            MsgBox("Thank you for registering. Please restart now.", MsgBoxStyle.Information, "Thank You!")
            ' After a successful registration the application closes, so the user must start it
            ' again.
            Application.Exit()
        Else
            MsgBox("Invalid Libration Key.", MsgBoxStyle.Information, "Try Again")
        End If
    End Sub

End Class
