''' <summary>
''' Runs the program's sending lines, device detection and incoming service against modem processes
''' on pseudo-terminals, and checks the rows and files they leave behind. Each modem writes what it
''' sends to sent.txt in its folder and reads incoming messages from files in its inbox folder.
''' Because the class inherits StandIns, xUnit disposes each test's instance, which stops the
''' program's loops and kills the processes started for that test.
''' </summary>
Public Class ModemTests
    Inherits StandIns

    Sub New()
        NewDatabase()
        Answer(DialogResult.OK)
        ' The incoming service starts off for every test.
        IncomingFlag = False
    End Sub

    ''' <summary>
    ''' Until the modem writes sent.txt, this returns an empty array, so WaitFor conditions can
    ''' count lines before the file exists.
    ''' </summary>
    Private Function Lines(ByVal file As String) As String()
        If Not IO.File.Exists(file) Then Return New String() {}
        Return IO.File.ReadAllLines(file)
    End Function

    <Fact>
    Sub DetectionFindsTheModemAndSavesItsChannel()
        Modem("/dev/ttyUSB8", "356938035643888")
        Dim f As New frmDetectDevices
        f.Show()
        f.cmdsearch.PerformClick()
        Assert.Equal("/dev/ttyUSB8", Scalar("select portname from portsetting where imeino='356938035643888'"))
        Assert.StartsWith("Channel", Scalar("select channel from portsetting where imeino='356938035643888'"))
        f.Close()
    End Sub

    Private Function StartLineOne(ByVal imei As String) As String
        Dim folder As String = Modem("/dev/ttyUSB8", imei)
        ' Registers Channel1 on the linked port at 9600 baud with the given IMEI, and StartLine(1)
        ' must succeed on it.
        Exec("insert into portsetting values('Channel1',?,'/dev/ttyUSB8',9600,8,1,0)", imei)
        Assert.True(StartLine(1))
        Return folder
    End Function

    <Fact>
    Sub LineSendsItsChannelAndAnyAndRefusedNumbersFail()
        QueueOutbox("9876500001", "one", "Channel1", 50)
        QueueOutbox("9876500002", "two", "Any", 50)
        QueueOutbox("98abc", "bad", "Channel1", 50)
        QueueOutbox("9876500003", "other", "Channel2", 50)
        Dim folder As String = StartLineOne("356938035643801")
        ' Both conditions must hold: one failure recorded and two messages in the modem's file.
        Assert.True(WaitFor(Function() CLng(Scalar("select count(*) from notsend")) = 1 And Lines(Path.Combine(folder, "sent.txt")).Length = 2))
        Assert.Equal({"9876500001" & vbTab & "one", "9876500002" & vbTab & "two"}, Lines(Path.Combine(folder, "sent.txt")))
        Assert.Equal("98abc", StartSMS.Lines(1).Mobile)
        Assert.Equal(CLng(2), Scalar("select count(*) from sent where channel='Channel1'"))
        Assert.Equal("Channel1", Scalar("select ProcessChnl from notsend where mobileno='98abc'"))
        Assert.Equal("9876500003", Scalar("select mobileno from outbox"))
        ' Only the two delivered messages add to the SIM's success count for today.
        Assert.Equal(2, CInt(Scalar("select succount from portsuccount where imeino='356938035643801'")))
    End Sub

    <Fact>
    Sub ReceivedMessagesAreStoredWhileTheIncomingServiceRuns()
        Dim folder As String = StartLineOne("356938035643802")
        StartIncoming()
        ' An inbox file holds the sender's number, a line feed, then the message text.
        File.WriteAllText(Path.Combine(folder, "inbox", "1.txt"), "9876500011" & vbLf & "hello there")
        File.WriteAllText(Path.Combine(folder, "inbox", "2.txt"), "9876500012" & vbLf & "second")
        Assert.True(WaitFor(Function() CLng(Scalar("select count(*) from received")) = 2))
        Assert.Equal("hello there", Scalar("select message from received where mobileno='9876500011' and channel='Channel1' and [read]=False"))
        StopIncoming()
    End Sub

    <Fact>
    Sub ASimStopsSendingAtTheDailyLimit()
        ' With a limit of 1, the first message uses up the day's allowance, so the second stays in
        ' the outbox.
        DailyCount = 1
        QueueOutbox("9876500001", "one", "Channel1", 50)
        QueueOutbox("9876500002", "two", "Channel1", 50)
        StartLineOne("356938035643803")
        Assert.True(WaitFor(Function() StartSMS.Lines(1).Status = "Daily limit reached"))
        Assert.Equal(CLng(1), Scalar("select count(*) from outbox"))
        Assert.Equal(CLng(1), Scalar("select count(*) from sent"))
    End Sub

    <Fact>
    Sub TheSmsDetailWindowStartsAndStopsItsLines()
        Modem("/dev/ttyUSB8", "356938035643804")
        Exec("insert into portsetting values('Channel1','356938035643804','/dev/ttyUSB8',9600,8,1,0)")
        Dim f As New frmStartSMS
        Open(f)
        f.cmdstartall.PerformClick()
        Assert.True(Running(1))
        Assert.False(Running(2))
        Assert.True(f.cmdstop1.Enabled)
        ' Starting a line sets its autostart flag and stopping it clears the flag again.
        Assert.True(CBool(Scalar("select StartSMS1 from autostart")))
        Assert.True(WaitFor(Function() StartSMS.Lines(1).Detail = "IMEI 356938035643804"))
        f.cmdstop1.PerformClick()
        Assert.False(Running(1))
        Assert.True(f.cmdstart1.Enabled)
        Assert.False(CBool(Scalar("select StartSMS1 from autostart")))
        f.Close()
    End Sub

    <Fact>
    Sub StartWithoutADeviceSaysSo()
        ' Channel3 has no portsetting row, so starting fails with a message that names the
        ' channel.
        Assert.False(StartLine(3))
        Assert.Equal("No Device Connected at Channel3", Said(0))
    End Sub
End Class
