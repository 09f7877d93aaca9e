''' <summary>
''' Checks scheduled messages: they are queued through the compose window, then paused, resumed, and
''' moved to the outbox when due. The main window is shown in the constructor so its schedule menu
''' items can be clicked. A second test checks that pausing still works under day-first date
''' settings.
''' </summary>
Public Class ScheduleTests
    Sub New()
        NewDatabase()
        Answer(DialogResult.OK)
        ObjMDI.Show()
    End Sub

    ''' <summary>
    ''' Schedules "Reminder" on Channel2 by setting both the date and the time pickers from the same
    ''' value.
    ''' </summary>
    Private Sub Schedule(ByVal mobile As String, ByVal at As Date)
        Dim f As New frmCompose
        f.Show()
        f.txtmobileno.Text = mobile
        f.txtsms1.Text = "Reminder"
        f.cmbchannel.Text = "Channel2"
        f.chkschedule.Checked = True
        f.dtpdate.Value = at
        f.dtptime.Value = at
        f.cmdsend.PerformClick()
        f.Close()
    End Sub

    <Fact>
    Sub DueSchedulesGoToTheOutboxAndPausedOnesWait()
        Schedule("9876500001", Now.AddMinutes(-1))
        Schedule("9876500002", Now.AddMinutes(-1))
        ' Only this row, dated tomorrow, is not yet due.
        Schedule("9876500003", Now.AddDays(1))
        Dim f As New frmSchedule
        Open(f)
        Assert.Equal(3, f.lsvschedule.Items.Count)
        ' The list keeps the order of insertion, so index 1 is 9876500002.
        f.lsvschedule.Items(1).Checked = True
        f.pausetool.PerformClick()
        Assert.Equal("Pause", Scalar("select status from schedulesms where mobileno='9876500002'"))
        ' Only the due row that is not paused moves to the outbox, and it is marked Processed.
        ObjMDI.mnustartsch.PerformClick()
        Assert.Equal("Reminder", Scalar("select message from outbox where mobileno='9876500001' and channel='Channel2'"))
        Assert.Equal(CLng(1), Scalar("select count(*) from outbox"))
        Assert.Equal("Processed", Scalar("select status from schedulesms where mobileno='9876500001'"))
        f.lsvschedule.Items(1).Checked = True
        f.resumetool.PerformClick()
        ' Once resumed, the second due row is sent on the next run, while tomorrow's row still
        ' waits.
        ObjMDI.SendScheduled()
        Assert.Equal(CLng(2), Scalar("select count(*) from outbox"))
        ObjMDI.mnustopsch.PerformClick()
        Assert.False(StartSchedule)
        f.Close()
    End Sub

    <Fact>
    Sub PauseFindsTheRowOnDayFirstRegionalSettings()
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' Under en-GB, 5 March is written 05/03, which a month-first reading would take as 3 May,
        ' so the row must still be found.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            Schedule("9876500001", New Date(Now.Year + 1, 3, 5, 10, 0, 0))
            Dim f As New frmSchedule
            Open(f)
            f.lsvschedule.Items(0).Checked = True
            f.pausetool.PerformClick()
            Assert.Equal("Pause", Scalar("select status from schedulesms"))
            f.Close()
        Finally
            ' The culture is restored even when an assertion fails, so later tests are not
            ' affected.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub
End Class
