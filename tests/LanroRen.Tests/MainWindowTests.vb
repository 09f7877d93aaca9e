''' <summary>
''' Checks the main window's counters, the windows its menus and buttons open, clearing the inbox,
''' the registration dialog and the allowed-users editor, all against a fresh database. The shared
''' ObjMDI survives between tests, so any test that opens child windows closes them at its end. Rows
''' go in through Exec and are read back with Scalar. Message boxes are answered Yes, and their
''' texts are read back from Said in the order they appeared.
''' </summary>
Public Class MainWindowTests
    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test gets a new database and a fresh Said
    ''' list, and every message box is answered Yes.
    ''' </summary>
    Sub New()
        NewDatabase()
        Answer(DialogResult.Yes)
    End Sub

    <Fact>
    Sub CountersShowAllRowsAndTodays()
        Exec("insert into received(MobileNo, Message, CreatedDtTime, Channel, [Read]) values('1','a',?,'Channel1',False)", Now)
        Exec("insert into received(MobileNo, Message, CreatedDtTime, Channel, [Read]) values('2','b',?,'Channel1',False)", Now.AddDays(-2))
        Exec("insert into sent(MobileNo, Message, CreatedDtTime, Channel, SentDtTime) values('3','c',?,'Channel1',?)", Now.AddDays(-2), Now)
        ' The received row dated two days ago counts toward the total but not toward today's. The
        ' sent row was created two days ago but sent now, so it counts as sent today.
        RefreshCaption()
        Assert.Equal("Inbox (2)", ObjMDI.cmdinbox.Text)
        Assert.Equal("Today : 1", ObjMDI.lblin.Text)
        Assert.Equal("Sent (1)", ObjMDI.cmdsent.Text)
        Assert.Equal("Today : 1", ObjMDI.lblsuc.Text)
        ' With no outbox rows the caption has no count in brackets.
        Assert.Equal("Outbox", ObjMDI.cmdoutbox.Text)
    End Sub

    <Fact>
    Sub MenusAndButtonsOpenTheirWindows()
        Dim items As New Dictionary(Of Object, String) From {
            {ObjMDI.cmdinbox, "Inbox"}, {ObjMDI.cmdoutbox, "Outbox"}, {ObjMDI.cmdsent, "Sent"}, {ObjMDI.cmdfailure, "Failure"},
            {ObjMDI.cmdcompose, "Compose"}, {ObjMDI.cmdcontact, "Contacts"}, {ObjMDI.cmdgroup, "Groups"}, {ObjMDI.cmdschedule, "Schedule"},
            {ObjMDI.mnuallowed, "Allowed"}, {ObjMDI.mnunotallowed, "NotAllowed"}, {ObjMDI.mnutemplate, "Template"}, {ObjMDI.mnukeyword, "Keywords"},
            {ObjMDI.cmdAutoReplyEntry, "Autoreply"}, {ObjMDI.mnusetting, "Settings1"}, {ObjMDI.mnugateway, "Settings"}, {ObjMDI.mnuoutboxdir, "OutboxDirectory"},
            {ObjMDI.mnuinboxtodir, "InboxToDirectory"}, {ObjMDI.SMSDetail2ToolStripMenuItem, "StartSMS1"}, {ObjMDI.mnuautoreplysetting, "AutoReplySettings"}}
        ' The windows are MDI children, so the parent must be shown before they can open.
        ObjMDI.Show()
        For Each kv As KeyValuePair(Of Object, String) In items
            kv.Key.PerformClick()
            ' Each click must add a child whose type name is "frm" followed by the mapped word,
            ' such as frmSettings1 for mnusetting and frmSettings for mnugateway.
            Assert.Contains(ObjMDI.MdiChildren, Function(f) f.GetType().Name = "frm" & kv.Value)
        Next
        ' Children left open would stay in the shared ObjMDI and leak into later tests.
        For Each f As Form In ObjMDI.MdiChildren
            f.Close()
        Next
    End Sub

    <Fact>
    Sub AnOpenWindowComesBackWholeWhenAskedForAgain()
        ObjMDI.Show()
        For Each item As Object In New Object() {ObjMDI.cmdinbox, ObjMDI.mnugateway, ObjMDI.cmdfailure}
            item.PerformClick()
            Dim shown As Form = ObjMDI.ActiveMdiChild
            ' Opening Compose makes another child active, so the repeated click has to bring back
            ' the same form, not a new one, and it must come back maximized.
            ObjMDI.cmdcompose.PerformClick()
            item.PerformClick()
            Assert.Same(shown, ObjMDI.ActiveMdiChild)
            Assert.Equal(FormWindowState.Maximized, shown.WindowState)
        Next
        For Each f As Form In ObjMDI.MdiChildren
            f.Close()
        Next
    End Sub

    <Fact>
    Sub DeleteInboxAsksAndClears()
        Exec("insert into received(MobileNo, Message, CreatedDtTime, Channel, [Read]) values('1','a',?,'Channel1',False)", Now)
        ObjMDI.mnudelinbox.PerformClick()
        Assert.Equal("Are You Sure Want To Delete All Records From Inbox?", Said(0))
        ' Jet returns count(*) as a Long, and the expected value is compared as an Object, so it
        ' must be a Long too.
        Assert.Equal(CLng(0), Scalar("select count(*) from received"))
        ' With the table empty, the caption drops its count.
        Assert.Equal("Inbox", ObjMDI.cmdinbox.Text)
    End Sub

    <Fact>
    Sub RegisterRefusesTheKeyAndGivesTheWindowBack()
        Dim d As New Dialog1
        d.Show()
        d.txtkey.Text = "ABCD-1234"
        ' The key is refused with the message exactly as the program spells it.
        d.cmdok.PerformClick()
        Assert.Equal("Invalid Libration Key.", Said(0))
        d.cmdcancel.PerformClick()
        Assert.True(ObjMDI.Visible)
    End Sub

    <Fact>
    Sub AllowedUserIsAddedEditedAndDeletedAndAnEmptyNameRefused()
        Dim f As New frmAllowed
        Open(f)
        f.addtool1.PerformClick()
        ' Saving right after Add, with the name still empty, is refused.
        f.savetool1.PerformClick()
        Assert.Equal("Please Enter Client Name.", Said(0))
        f.txtname.Text = "Ravi"
        f.txtmobileno.Text = "9876500001"
        f.savetool1.PerformClick()
        Assert.Equal("9876500001", Scalar("select mobileno from allowedusers where clientname='Ravi'"))
        f.lsvallowed.Items(0).Selected = True
        ' A ListView has no PerformClick, so ClickOn raises its Click to load the selected row
        ' before Edit and Delete act on it.
        ClickOn(f.lsvallowed)
        f.edittool1.PerformClick()
        f.txtmobileno.Text = "9876500002"
        f.savetool1.PerformClick()
        Assert.Equal("9876500002", Scalar("select mobileno from allowedusers where clientname='Ravi'"))
        f.lsvallowed.Items(0).Selected = True
        ClickOn(f.lsvallowed)
        f.deletetool1.PerformClick()
        Assert.Equal(CLng(0), Scalar("select count(*) from allowedusers"))
        f.Close()
    End Sub
End Class
