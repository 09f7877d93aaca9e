Imports Axactivelock1884

Public Class TrialTests
    Private Function StartDialog(ByVal state() As String) As Dialog
        ' Points the shared state file at a fresh temp path before any Dialog exists, so no test
        ' sees another's counts.
        AxActiveLock.StateFile = Path.GetTempFileName()
        ' Deleting the file means a first start; otherwise the lines are a start time, a use count
        ' and a last-run time.
        If state Is Nothing Then File.Delete(AxActiveLock.StateFile) Else File.WriteAllLines(AxActiveLock.StateFile, state)
        Dim d As New Dialog
        d.Show()
        Return d
    End Function

    <Fact>
    Sub FirstStartCountsOneUseAndAllowsDemo()
        Dim d As Dialog = StartDialog(Nothing)
        Assert.Equal("Use 1 of 50.", d.lblusedtimes.Text)
        Assert.Equal("Used Days 0 of 15.", d.lbluseddays.Text)
        Assert.True(d.cmddemo.Enabled)
        d.Close()
        ' The second Dialog reads the same state file, so it must show the count as 2.
        Dim again As New Dialog
        again.Show()
        Assert.Equal("Use 2 of 50.", again.lblusedtimes.Text)
        again.Close()
    End Sub

    <Fact>
    Sub DemoIsDisabledPastFiftyUses()
        ' A stored count of 50 shows as use 51, one past the limit.
        Dim d As Dialog = StartDialog(New String() {Now.ToString("o"), "50", Now.ToString("o")})
        Assert.Equal("Use 51 of 50.", d.lblusedtimes.Text)
        Assert.False(d.cmddemo.Enabled)
        d.Close()
    End Sub

    <Fact>
    Sub DemoIsDisabledWhenTheClockWentBack()
        Answer(DialogResult.OK)
        ' The last-run time lies two days ahead of now, so the clock appears to have gone back.
        Dim d As Dialog = StartDialog(New String() {Now.AddDays(-1).ToString("o"), "3", Now.AddDays(2).ToString("o")})
        Assert.Contains("changed the clock backwards", Said(0))
        Assert.False(d.cmddemo.Enabled)
        d.Close()
    End Sub

    <Fact>
    Sub DemoIsDisabledPastFifteenDays()
        ' A start 16 days ago gives 16 used days, one over the limit.
        Dim d As Dialog = StartDialog(New String() {Now.AddDays(-16).ToString("o"), "3", Now.ToString("o")})
        Assert.Equal("Used Days 16 of 15.", d.lbluseddays.Text)
        Assert.False(d.cmddemo.Enabled)
        d.Close()
    End Sub
End Class
