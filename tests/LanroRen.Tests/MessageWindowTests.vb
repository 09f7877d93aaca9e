''' <summary>
''' Drives the compose, inbox, failure, sent and IMEI-count windows against a fresh database and
''' checks what each one writes to the outbox, notsend, sent and portsuccount tables. Rows are
''' placed directly with Exec or AddReceived, and windows are opened with Open so that their
''' Activated handlers load the grids. Reply and forward fill the shared compose window ObjCompose.
''' Message boxes are answered OK, except where a test switches to Yes to confirm a delete.
''' </summary>
Public Class MessageWindowTests
    Sub New()
        NewDatabase()
        Answer(DialogResult.OK)
    End Sub

    Private Sub AddReceived(ByVal mobile As String, ByVal message As String, ByVal at As Date)
        ' PersonName and SentTime are given as empty strings rather than left null.
        Exec("insert into received(MobileNo, PersonName, Message, CreatedDtTime, Channel, [Read], SentTime) values(?,'',?,?,'Channel1',False,'')", mobile, message, at)
    End Sub

    <Fact>
    Sub ComposeQueuesOneRowPerNumber()
        Dim f As New frmCompose
        f.Show()
        ' Two numbers separated by a comma and a space must become two Pending outbox rows with
        ' the same message.
        f.txtmobileno.Text = "9876500001, 9876500002"
        f.txtsms1.Text = "Meeting at 5"
        f.cmbchannel.Text = "Channel1"
        f.cmdsend.PerformClick()
        Assert.Equal(CLng(2), Scalar("select count(*) from outbox where channel='Channel1' and status='Pending' and message='Meeting at 5'"))
        Assert.Equal("2 Message(s) Queued.", ObjMDI.StatusStrip.Items(0).Text)
        Assert.Equal("Outbox (2)", ObjMDI.cmdoutbox.Text)
        f.Close()
    End Sub

    <Fact>
    Sub ComposeRefusesAnEmptyMessageOrNumber()
        Dim f As New frmCompose
        f.Show()
        f.txtmobileno.Text = "9876500001"
        f.cmdsend.PerformClick()
        ' A list made only of a comma and spaces counts as having no number.
        f.txtmobileno.Text = " , "
        f.txtsms1.Text = "x"
        f.cmdsend.PerformClick()
        ' The first send is refused for the empty message and the second for the empty number, in
        ' that order, and neither queues a row.
        Assert.Equal({"Please Enter Message.", "Please Enter Mobile No."}, Said.ToArray())
        Assert.Equal(CLng(0), Scalar("select count(*) from outbox"))
        f.Close()
    End Sub

    <Fact>
    Sub InboxSearchByMobileAndReplyAndForwardFillCompose()
        AddReceived("9876500001", "first", Now)
        AddReceived("9876500002", "second", Now)
        Dim f As New frmInbox
        Open(f)
        f.serachtool.PerformClick()
        ' Choosing "Any" as the channel lists rows from every channel.
        f.cmbchannel.Text = "Any"
        f.cmdsearch.PerformClick()
        Assert.Equal(2, f.dgvInbox.Rows.Count)
        f.serachtool.PerformClick()
        ' The partial number "500002" is matched inside "9876500002", so only that row stays
        ' listed.
        f.txtmobile.Text = "500002"
        f.cmdsearch.PerformClick()
        Assert.Equal(1, f.dgvInbox.Rows.Count)
        ' Ticking the check column of the row selects it for Reply and Forward.
        f.dgvInbox.Item(0, 0).Value = True
        f.replytool.PerformClick()
        Assert.Equal("9876500002", ObjCompose.txtmobileno.Text)
        f.forwardtool.PerformClick()
        Assert.Equal("second", ObjCompose.txtsms1.Text)
        ' Forward carries the message over but clears the number.
        Assert.Equal("", ObjCompose.txtmobileno.Text)
        ObjCompose.Close()
        f.Close()
    End Sub

    <Fact>
    Sub InboxExportsTheListedRowsToCsv()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".csv")
        AddReceived("9876500002", "Yes, at ""six""", Now.AddMinutes(-1))
        AddReceived("9876500001", "first", Now)
        Dim f As New frmInbox
        Open(f)
        ' Reflection runs the timer's tick handler once, right away, so the grid is filled before
        ' the export without waiting for the interval.
        GetType(Windows.Forms.Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.Timer1, New Object() {EventArgs.Empty})
        AnswerFile(f.SaveFileDialog1, file)
        f.exporttool.PerformClick()
        ' Two rows give three lines, and the rows are at indexes 1 and 2.
        Assert.Equal(3, IO.File.ReadAllLines(file).Length)
        ' The newer row, created Now, comes before the one created a minute earlier, and the empty
        ' person name leaves an empty field.
        Assert.StartsWith("9876500001,,first,", IO.File.ReadAllLines(file)(1))
        Assert.EndsWith(",False,", IO.File.ReadAllLines(file)(1))
        ' A message that holds a comma and quotes is wrapped in quotes with each inner quote
        ' doubled, so Yes, at "six" becomes "Yes, at ""six""".
        Assert.StartsWith("9876500002,,""Yes, at """"six"""""",", IO.File.ReadAllLines(file)(2))
        f.Close()
    End Sub

    <Fact>
    Sub FailureResendAndResendAllMoveTheRowsBackToTheOutbox()
        Exec("insert into notsend(MobileNo, Message, CreatedDtTime, Channel, ProcessChnl) values('9876500001','first',?,'Channel1','Channel1')", Now.AddMinutes(-1))
        Exec("insert into notsend(MobileNo, Message, CreatedDtTime, Channel, ProcessChnl) values('NOTAPHONE123','again',?,'Channel1','Channel1')", Now)
        Dim f As New frmFailure
        Open(f)
        f.serachtool.PerformClick()
        f.cmbchannel.Text = "Any"
        f.cmdsearch.PerformClick()
        Assert.Equal(2, f.dgvFailure.Rows.Count)
        ' Row 0 is the newer failure ("again"), so only that one is resent and "first" stays in
        ' notsend.
        f.dgvFailure.Item(0, 0).Value = True
        f.resendtool.PerformClick()
        Assert.Equal("first", Scalar("select message from notsend"))
        ' The 12-character "NOTAPHONE123" is queued as its last ten characters, "TAPHONE123", as a
        ' Pending row with priority 50.
        Assert.Equal("again", Scalar("select message from outbox where mobileno='TAPHONE123' and status='Pending' and priority=50"))
        f.ResendAllTool.PerformClick()
        Assert.Equal(CLng(0), Scalar("select count(*) from notsend"))
        Assert.Equal(0, f.dgvFailure.Rows.Count)
        Assert.Equal("first", Scalar("select message from outbox where mobileno='9876500001'"))
        f.Close()
    End Sub

    <Fact>
    Sub BoxesTickedByAClickAreTheRowsTheButtonsActOn()
        QueueOutbox("9876500001", "out", "Channel1", 50)
        AddReceived("9876500002", "in", Now)
        Exec("insert into notsend(MobileNo, Message, CreatedDtTime, Channel, ProcessChnl) values('9876500003','a',?,'Channel1','Channel1')", Now)
        Exec("insert into notsend(MobileNo, Message, CreatedDtTime, Channel, ProcessChnl) values('9876500004','b',?,'Channel1','Channel1')", Now)
        Dim o As New frmOutbox
        Open(o)
        ' ClickCell sends a real mouse press, release and click to the check cell, so the test
        ' covers ticks given by clicking rather than by setting Value.
        ClickCell(o.dgvOutbox, 0, 0)
        o.replytool.PerformClick()
        Assert.Equal("9876500001", ObjCompose.txtmobileno.Text)
        Dim i As New frmInbox
        Open(i)
        ClickCell(i.dgvInbox, 0, 0)
        i.replytool.PerformClick()
        Assert.Equal("9876500002", ObjCompose.txtmobileno.Text)
        ' Answer also clears Said, so Said(0) below is the delete confirmation.
        Answer(DialogResult.Yes)
        Dim f As New frmFailure
        Open(f)
        ClickCell(f.dgvFailure, 0, 0)
        ClickCell(f.dgvFailure, 0, 1)
        f.deletetool.PerformClick()
        ' The confirmation counts the ticked rows, here 2, and its wording is matched exactly as
        ' the program spells it.
        Assert.Equal("Really  want to Delete 2 Checked Records?", Said(0))
        Assert.Equal(CLng(0), Scalar("select count(*) from notsend"))
        ObjCompose.Close()
        o.Close() : i.Close() : f.Close()
    End Sub

    <Fact>
    Sub StartResendMovesEveryFailureBackOnTheTimer()
        Exec("insert into notsend(MobileNo, Message, CreatedDtTime, Channel, ProcessChnl) values('9876500001','again',?,'Channel1','Channel1')", Now)
        ObjMDI.Show()
        ObjMDI.StartResend.PerformClick()
        ' WaitFor pumps window events while it polls, which lets the failure window's timer tick
        ' and move the row.
        Assert.True(StandIns.WaitFor(Function() CLng(Scalar("select count(*) from notsend")) = 0))
        Assert.Equal("again", Scalar("select message from outbox where mobileno='9876500001'"))
        ObjMDI.StopResend.PerformClick()
        ' StopResend must stop the timer on the default instance of frmFailure.
        Assert.False(LanroRen.My.MyProject.Forms.frmFailure.Timer1.Enabled)
    End Sub

    <Fact>
    Sub ImeiCountShowsTheSuccessesAndKeepsEditsWithinTheDailyLimit()
        ' The daily limit is 10, and the row below gives this IMEI 4 successes today.
        DailyCount = 10
        Exec("insert into portsuccount values(?,'356938035643801',4)", Today)
        Dim f As New frmIMEIDetail
        Open(f)
        Assert.Equal("356938035643801", f.lsvimei.Items(0).SubItems(2).Text)
        Assert.Equal("4", f.lsvimei.Items(0).SubItems(3).Text)
        f.lsvimei.Items(0).Checked = True
        f.EditMenuItem.PerformClick()
        f.txtSMSSent.Text = "11"
        ' An edited count of 11 is above the limit of 10 and is refused. 7 is within it and is
        ' stored.
        f.btnSave.PerformClick()
        Assert.Equal("You can not set sent counter more than defined sms send counter in settings", Said(0))
        f.txtSMSSent.Text = "7"
        f.btnSave.PerformClick()
        Assert.Equal(7, CInt(Scalar("select succount from portsuccount")))
        f.Close()
    End Sub

    <Fact>
    Sub SentListsNewestFirstAndDeletesCheckedRows()
        Exec("insert into sent(MobileNo, Message, CreatedDtTime, Channel, SentDtTime) values('1','old',?,'Channel1',?)", Now, Now)
        Exec("insert into sent(MobileNo, Message, CreatedDtTime, Channel, SentDtTime) values('2','new',?,'Channel1',?)", Now, Now)
        Dim f As New frmSent
        Open(f)
        ' Of two rows with the same time, the one inserted second is listed first.
        Assert.Equal("new", f.lsvrows.Items(0).SubItems(2).Text)
        f.lsvrows.Items(0).Checked = True
        f.cmddelete.PerformClick()
        Assert.Equal("old", Scalar("select message from sent"))
        f.Close()
    End Sub
End Class
