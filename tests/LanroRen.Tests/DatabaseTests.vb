''' <summary>
''' Checks the inbox, outbox and failure windows against rows written straight into a fresh
''' database, and also checks the helpers for numbering rows and running SQL. Listing and paging
''' must count only rows created today, so each paging test mixes in rows from yesterday. InCount,
''' OutCount and FailCount set the page size, and lblrec shows the first and last record numbers of
''' the page. The last tests check the transaction rules of con1 and that quoted text reaches the
''' database unchanged.
''' </summary>
Public Class DatabaseTests
    Sub New()
        NewDatabase()
    End Sub

    Private Sub AddReceived(ByVal no As Integer, ByVal mobile As String, ByVal at As Date)
        ' AutoNo is given explicitly so the tests can assert on it; SentTime is left empty.
        Exec("insert into received(AutoNo, MobileNo, PersonName, Message, CreatedDtTime, Channel, [Read], SentTime) values(?,?,'','hello',?,'Channel1',False,'')", no, mobile, at)
    End Sub

    <Fact>
    Sub InboxShowsTodaysRowsNewestFirst()
        AddReceived(1, "9876500001", Now.AddDays(-1))
        ' One in the morning today still counts as today, while the row from yesterday must be
        ' left out.
        AddReceived(2, "9876500002", Now.Date.AddHours(1))
        AddReceived(3, "9876500003", Now)
        Dim f As New frmInbox
        Open(f)
        Assert.Equal(2, f.dgvInbox.Rows.Count)
        ' Column 2 holds the mobile number; the newest row, number 3, comes first.
        Assert.Equal("9876500003", f.dgvInbox.Item(2, 0).Value)
        Assert.Equal("9876500002", f.dgvInbox.Item(2, 1).Value)
        ' Column 5 must hold a real Date and column 7 the unread flag as a Boolean, not text.
        Assert.IsType(Of Date)(f.dgvInbox.Item(5, 0).Value)
        Assert.Equal(False, f.dgvInbox.Item(7, 0).Value)
        f.Close()
    End Sub

    <Fact>
    Sub InboxPagingShowsTheSecondPage()
        ' Six rows today at one-minute steps give three pages of two once InCount is 2.
        For i As Integer = 1 To 6
            AddReceived(i, "98765" & i, Now.Date.AddMinutes(i))
        Next
        AddReceived(7, "987657", Now.AddDays(-1))
        InCount = 2
        Dim f As New frmInbox
        Open(f)
        f.cmdnext.PerformClick()
        Assert.Equal(2, f.dgvInbox.Rows.Count)
        ' Column 1 is AutoNo; the second page holds rows 3 and 4.
        Assert.Equal(CObj(CLng(3)), f.dgvInbox.Item(1, 0).Value)
        Assert.Equal(CObj(CLng(4)), f.dgvInbox.Item(1, 1).Value)
        f.cmdlast.PerformClick()
        Assert.Equal(2, f.dgvInbox.Rows.Count)
        ' The last page covers records 5 to 6; yesterday's row 7 is not counted, or a fourth page
        ' would appear.
        Assert.Equal("5 To & 6", f.lblrec.Text)
        f.Close()
    End Sub

    <Fact>
    Sub OutboxAndFailurePagesCountOnlyTodaysRows()
        For i As Integer = 1 To 5
            ' Rows 1 and 2 are dated yesterday, which leaves three for today: with pages of two,
            ' the last page holds row 3 alone, hence "3 To & 3".
            Exec("insert into outbox values(?,'1','a',?,'Any',50,'Pending',0)", i, If(i < 3, Now.AddDays(-1), Now))
            Exec("insert into notsend values(?,'1','a',?,'Any','Channel1')", i, If(i < 3, Now.AddDays(-1), Now))
        Next
        OutCount = 2 : FailCount = 2
        Dim o As New frmOutbox
        Open(o)
        o.cmdlast.PerformClick()
        Assert.Equal(1, o.dgvOutbox.Rows.Count)
        Assert.Equal("3 To & 3", o.lblrec.Text)
        Dim f As New frmFailure
        Open(f)
        f.cmdlast.PerformClick()
        Assert.Equal(1, f.dgvFailure.Rows.Count)
        Assert.Equal("3 To & 3", f.lblrec.Text)
        o.Close() : f.Close()
    End Sub

    <Fact>
    Sub InboxSearchByDateRangeComparesDates()
        AddReceived(1, "111", New Date(2026, 1, 9, 10, 0, 0))
        AddReceived(2, "222", New Date(2026, 1, 10, 10, 0, 0))
        AddReceived(3, "333", New Date(2026, 2, 1, 10, 0, 0))
        Dim f As New frmInbox
        Open(f)
        f.serachtool.PerformClick()
        ' The bounds are typed as text in the current culture's date format.
        f.txtdtfrom.Text = CStr(New Date(2026, 1, 10))
        f.txtdtto.Text = CStr(New Date(2026, 1, 31))
        f.cmdsearch.PerformClick()
        ' Jan 9 and Feb 1 fall outside the range, while Jan 10 at 10:00 is kept, so the from-date
        ' takes in its whole day.
        Assert.Equal(1, f.dgvInbox.Rows.Count)
        Assert.Equal("222", f.dgvInbox.Item(2, 0).Value)
        f.Close()
    End Sub

    <Fact>
    Sub OutboxNumberIsNextInsideTheTransactionAndSeenOnCon()
        Exec("insert into outbox values(7,'1','a','" & Now & "','Any',50,'Pending',0)")
        SyncLock GNo
            trans = con1.BeginTransaction(IsolationLevel.ReadCommitted)
            ' The lookup runs inside the open transaction on con1, under the GNo lock, so it sees
            ' row 7 and gives 8.
            Dim no As Integer = FindNextANo("outbox")
            Command("insert into outbox values(" & no & ",'2','b','" & Now & "','Any',50,'Pending',0)", con1).ExecuteNonQuery()
            trans.Commit()
        End SyncLock
        ' After the commit, the row must be visible through Scalar and Command, which are given no
        ' connection.
        Assert.Equal(CLng(8), Scalar("select max(autono) from outbox"))
        Dim r As Object = Command("select * from outbox where autono=8").ExecuteReader()
        Assert.True(r.Read())
        ' Now was written as a text literal and must read back as today's date.
        Assert.Equal(Now.Date, CDate(r("createddttime")).Date)
        r.Close()
    End Sub

    <Fact>
    Sub ASecondTransactionOnOneConnectionIsRefused()
        Dim t = con1.BeginTransaction(IsolationLevel.ReadCommitted)
        ' Only one transaction may be open on a connection at a time; the rollback then closes the
        ' first one.
        Assert.Throws(Of InvalidOperationException)(Function() con1.BeginTransaction(IsolationLevel.ReadCommitted))
        t.Rollback()
    End Sub

    <Fact>
    Sub JetTextInLiteralsIsLeftAlone()
        ' Text that looks like Jet syntax inside a quoted literal must not be rewritten, and the
        ' doubled quote is stored as one.
        Exec("insert into keywords values('top 5 #1/2/2026# lcase(x) it''s','?')")
        Assert.Equal("top 5 #1/2/2026# lcase(x) it's", Scalar("select keyword from keywords where reply='?'"))
    End Sub
End Class
