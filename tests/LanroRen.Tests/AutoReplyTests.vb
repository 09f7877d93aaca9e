''' <summary>
''' Drives the auto-reply and forwarder workers end to end through the main window's menu items:
''' messages are inserted straight into the received table, and the replies are looked for in the
''' outbox. The constructor gives each test a fresh database and answers dialogs with OK. It also
''' clears the AllowAll, AllowOnly, PhoneBook and SendReply1 settings and selects database replies,
''' so a setting changed in one test does not reach the next. Replies are expected on Channel1, the
''' channel the messages arrive on. Fixed sleeps give the background work time to produce any reply
''' that must not appear before the outbox is counted.
''' </summary>
Public Class AutoReplyTests
    Inherits StandIns

    Sub New()
        NewDatabase()
        Answer(DialogResult.OK)
        For Each key As String In New String() {"AllowAll", "AllowOnly", "PhoneBook", "SendReply1"}
            Application.CommonAppDataRegistry.SetValue(key, False)
        Next
        Application.CommonAppDataRegistry.SetValue("AutoReplyType", "Database")
        Exec("insert into keywords values('BAL','Your balance is 10')")
        ObjMDI.Show()
    End Sub

    Private Sub Receive(ByVal mobile As String, ByVal message As String)
        Exec("insert into received(MobileNo, Message, CreatedDtTime, Channel, [Read]) values(?,?,?,'Channel1',False)", mobile, message, Now)
    End Sub

    Private Function Outbox(ByVal mobile As String) As Object
        Return Scalar("select message from outbox where mobileno='" & mobile & "' and channel='Channel1'")
    End Function

    <Fact>
    Sub AKeywordMessageIsAnsweredOnceWithTheKeywordsReply()
        ' This message is stored before the start, so the worker must not answer it; the final
        ' count of one outbox row proves that.
        Receive("9876500000", "BAL before the start")
        ObjMDI.mnustartauto.PerformClick()
        Assert.Equal("AutoReply Started.....", ObjMDI.StatusStrip.Items(2).Text)
        ' Lower-case "bal please" must match the BAL keyword, while "BALANCE" on the next line
        ' must not, since only one reply is counted.
        Receive("9876500001", "bal please")
        Receive("9876500002", "BALANCE")
        Assert.True(WaitFor(Function() Outbox("9876500001") IsNot Nothing))
        ' The wait ends at the first reply, so this pause leaves time for a wrong second reply to
        ' appear before counting.
        Threading.Thread.Sleep(2500)
        Assert.Equal(CLng(1), Scalar("select count(*) from outbox"))
        Assert.Equal("Your balance is 10", Outbox("9876500001"))
        Assert.Equal("Your balance is 10", Scalar("select reply from AutoreplyDetails where mobileno='9876500001' and message='bal please'"))
        ObjMDI.mnustopauto.PerformClick()
        ' The pause lets the worker notice the stop before the next message arrives; without it,
        ' the BAL below could still be answered.
        Threading.Thread.Sleep(1500)
        Receive("9876500003", "BAL")
        Threading.Thread.Sleep(2500)
        Assert.Null(Outbox("9876500003"))
    End Sub

    <Fact>
    Sub WhoGetsAReplyFollowsTheAllowedUsersSettings()
        ' Allowed is called directly on a worker object, and the asserts expect each call to read
        ' the current registry flags.
        Dim w As New AutoReply(1)
        Exec("insert into notallowedusers values('X','9876500009')")
        Exec("insert into allowedusers values('A','9876500001')")
        Exec("insert into contacts values('C','9876500002','HR')")
        ' With all flags cleared, any number passes except one on the not-allowed list.
        Assert.True(w.Allowed("9876500005"))
        Assert.False(w.Allowed("9876500009"))
        Application.CommonAppDataRegistry.SetValue("AllowOnly", True)
        ' AllowOnly limits replies to the allowed list, so a phone-book contact is refused until
        ' PhoneBook is also set.
        Assert.True(w.Allowed("9876500001"))
        Assert.False(w.Allowed("9876500002"))
        Application.CommonAppDataRegistry.SetValue("PhoneBook", True)
        Assert.True(w.Allowed("9876500002"))
        Application.CommonAppDataRegistry.SetValue("AllowAll", True)
        ' Even with AllowAll set, the not-allowed list still wins.
        Assert.False(w.Allowed("9876500009"))
    End Sub

    <Fact>
    Sub WebAutoReplySendsTheGatewaysAnswerWhenSendReplyIsTicked()
        WebGateway()
        Dim f As New frmAutoReplySettings
        Open(f)
        f.rdoweb.Checked = True
        ' <message> and <mobileno> are filled in for each message, and the gateway stub's
        ' autoreply.aspx answers "Received: " plus the text, which becomes the reply.
        f.txturl1.Text = "http://sms-gateway.example:8080/autoreply.aspx?text=<message>&&PhoneNumber=<mobileno>"
        f.chksendreply1.Checked = True
        f.cmdsave.PerformClick()
        f.Close()
        ObjMDI.mnustartauto.PerformClick()
        Receive("9876500001", "hello there")
        Assert.True(WaitFor(Function() Outbox("9876500001") IsNot Nothing))
        Assert.Equal("Received: hello there", Outbox("9876500001"))
        ObjMDI.mnustopauto.PerformClick()
    End Sub

    <Fact>
    Sub TheForwarderSendsTheMatchingMessagesToTheRulesGroup()
        Exec("insert into contacts values('A','9876500101','HR')")
        Exec("insert into contacts values('B','9876500102','HR')")
        Exec("insert into contacts values('C','9876500103','Sales')")
        ' The group list is stored quoted, as "'HR'", and passed as a parameter; this rule
        ' forwards only messages from 9876500001, adding " -fwd".
        Exec("insert into forwarder values('9876500001',0,0,' -fwd','Channel1','',?,True,False)", "'HR'")
        Exec("insert into keyforwarder values('SALE',' -kw','Channel1','',?,True,False)", "'Sales'")
        ObjMDI.mnustartforward.PerformClick()
        Receive("9876500001", "Meeting at 5")
        Receive("9876500002", "Meeting at 5")
        ' The keyword rule is expected to catch "SALE today" but not "no SALE", and 9876500002
        ' matches no rule.
        Receive("9876500003", "SALE today")
        Receive("9876500004", "no SALE")
        Assert.True(WaitFor(Function() Outbox("9876500103") IsNot Nothing))
        Threading.Thread.Sleep(1500)
        Assert.Equal("Meeting at 5 -fwd", Outbox("9876500101"))
        Assert.Equal("Meeting at 5 -fwd", Outbox("9876500102"))
        Assert.Equal("SALE today -kw", Outbox("9876500103"))
        ' Two HR copies plus one Sales copy make three, so nothing else may be queued.
        Assert.Equal(CLng(3), Scalar("select count(*) from outbox"))
        ObjMDI.mnustopforward.PerformClick()
        ' Stopping clears the forwarder's running flag.
        Assert.False(GForward)
    End Sub
End Class
