''' <summary>
''' Checks that settings are saved and loaded, that numbers are formatted in international form, and
''' that messages go through the web gateway process. The sending tests read the gateway's sent.txt
''' to see what arrived, and the web-reading test checks that spooled messages reach the outbox.
''' Because the class inherits StandIns, the gateway and the program's loops are stopped after each
''' test.
''' </summary>
Public Class SettingsTests
    Inherits StandIns

    Sub New()
        NewDatabase()
        Answer(DialogResult.OK)
    End Sub

    <Fact>
    Sub SettingsAreSavedAndLoadedAndAPageSizeMustBePositive()
        Dim f As New frmSettings1
        f.Show()
        ' A count that is not a number is refused with the same message as a count of zero or
        ' less.
        f.txtincount.Text = "abc"
        f.cmdsave.PerformClick()
        Assert.Equal("Please Enter a Number above 0.", Said(0))
        f.txtincount.Text = "5"
        f.cmbformat.Text = "International"
        f.cmdsave.PerformClick()
        ' The values are cleared first, so LoadSettings has to read them back from storage to
        ' pass.
        InCount = 0
        MobileFormat = ""
        LoadSettings()
        Assert.Equal(5, InCount)
        Assert.Equal("International", MobileFormat)
        f.Close()
    End Sub

    <Fact>
    Sub SettingsKeyIsTheSameForEveryCommitsBuild()
        Dim version As Reflection.AssemblyInformationalVersionAttribute = GetType(MDIParent).Assembly.GetCustomAttributes(GetType(Reflection.AssemblyInformationalVersionAttribute), False)(0)
        ' Any build metadata after a "+" in the informational version changes from one commit to
        ' the next.
        Assert.DoesNotContain("+", version.InformationalVersion)
    End Sub

    <Fact>
    Sub InternationalFormIsNinetyOneAndTheLastTenDigits()
        ' Both forms reduce to the last ten digits, 9876500001, with 91 put in front.
        Assert.Equal("919876500001", Add91("09876500001"))
        Assert.Equal("919876500001", Add91("+919876500001"))
    End Sub

    <Fact>
    Sub SendingThroughTheInternetReachesTheGateway()
        Dim folder As String = WebGateway()
        ThruInternet = True
        MobileFormat = "International"
        GatewayURL = "http://sms-gateway.example:8080/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&PhoneNumber=<mobileno>"
        Dim f As New frmCompose
        f.Show()
        f.txtmobileno.Text = "9876500001"
        ' The "&" in the message has to reach the gateway whole rather than split the query.
        f.txtsms1.Text = "Hi & bye"
        f.cmdsend.PerformClick()
        Assert.Equal({"919876500001" & vbTab & "Hi & bye"}, File.ReadAllLines(Path.Combine(folder, "sent.txt")))
        ' Sending through the internet queues nothing in the outbox.
        Assert.Equal(CLng(0), Scalar("select count(*) from outbox"))
        f.Close()
        GatewayURL = "http://sms-gateway.example:8080/nothing.aspx"
        ' An address the gateway does not serve must make MakeWebRequest throw.
        Assert.ThrowsAny(Of Exception)(Sub() MakeWebRequest("9876500001", "x"))
    End Sub

    <Fact>
    Sub FailuresResentThroughTheInternetLeaveFailure()
        Dim folder As String = WebGateway()
        ThruInternet = True
        MobileFormat = "International"
        GatewayURL = "http://sms-gateway.example:8080/smsconnect.aspx?text=<message>&&PhoneNumber=<mobileno>"
        Exec("insert into notsend(MobileNo, Message, CreatedDtTime, Channel, ProcessChnl) values('09876500001','one',?,'Any','Channel1')", Now.AddMinutes(-1))
        Exec("insert into notsend(MobileNo, Message, CreatedDtTime, Channel, ProcessChnl) values('+919876500002','two',?,'Any','Channel1')", Now)
        Dim f As New frmFailure
        Open(f)
        ' Row 0 is the newer row ("two"), so only it is resent, and "one" remains.
        f.dgvFailure.Item(0, 0).Value = True
        f.resendtool.PerformClick()
        Assert.Equal("one", Scalar("select message from notsend"))
        f.ResendAllTool.PerformClick()
        Assert.Equal(CLng(0), Scalar("select count(*) from notsend"))
        ' Both leading-zero and +91 numbers arrive as 91 followed by the last ten digits, in the
        ' order they were resent.
        Assert.Equal({"919876500002" & vbTab & "two", "919876500001" & vbTab & "one"}, File.ReadAllLines(Path.Combine(folder, "sent.txt")))
        Exec("insert into notsend(MobileNo, Message, CreatedDtTime, Channel, ProcessChnl) values('9876500003','three',?,'Any','Channel1')", Now)
        f.Timer1.Start()
        Assert.True(WaitFor(Function() CLng(Scalar("select count(*) from notsend")) = 0))
        Assert.Equal(3, File.ReadAllLines(Path.Combine(folder, "sent.txt")).Length)
        GatewayURL = "http://sms-gateway.example:8080/nothing.aspx"
        Exec("insert into notsend(MobileNo, Message, CreatedDtTime, Channel, ProcessChnl) values('9876500004','four',?,'Any','Channel1')", Now)
        ' Against the unknown address, the timer's failure shows up in the status strip as 404.
        Assert.True(WaitFor(Function() ObjMDI.StatusStrip.Items(0).Text.Contains("404")))
        f.Timer1.Stop()
        ' The reader must be closed after the failed resend, and the row stays in notsend.
        Assert.True(dr1.IsClosed)
        Assert.Equal("four", Scalar("select message from notsend"))
        f.Close()
    End Sub

    <Fact>
    Sub WebLoginAndStartReadBringTheAccountsMessagesIntoTheOutbox()
        Dim folder As String = WebGateway()
        ' The password holds "&" and "+", which the login must send through unchanged.
        File.WriteAllText(Path.Combine(folder, "accounts.txt"), "demo,top&secret+1,111" & vbLf)
        Directory.CreateDirectory(Path.Combine(folder, "spool", "demo"))
        File.WriteAllText(Path.Combine(folder, "spool", "demo", "1.txt"), "9876500001,9876500002" & vbLf & "Hello web")
        File.WriteAllText(Path.Combine(folder, "spool", "demo", "2.txt"), "9876500003" & vbLf & "Second")
        Exec("insert into portsetting values('Channel1','111','/dev/ttyUSB8',9600,8,1,0)")
        Exec("insert into portsetting values('Channel2','222','/dev/ttyUSB9',9600,8,1,0)")
        ' A saved webinbox row for account 2 fills that account's fields when the window opens.
        Exec("insert into webinbox values(2,'222','other','pw',5,100,500,500,'Channel1',50)")
        Dim f As New frmReadFromWeb
        Open(f)
        Assert.Equal("other", f.txtuser2.Text)
        f.chk1.Checked = True
        f.txtuser1.Text = "demo" : f.txtpass1.Text = "wrong"
        f.txtfetch1.Text = "5" : f.txtmaxqsize1.Text = "100" : f.txtwebdelay1.Text = "500" : f.txtqdelay1.Text = "500"
        f.cmbchannel1.Text = "Channel2" : f.cmbpriority1.Text = "60"
        f.cmdlogin1.PerformClick()
        Assert.Equal("UnSuccessful", f.txtstatus1.Text)
        f.txtpass1.Text = "top&secret+1"
        f.cmdlogin1.PerformClick()
        Assert.Equal("Successful", f.txtstatus1.Text)
        f.cmdstartread.PerformClick()
        ' The first spool file names two numbers and the second names one, which gives three
        ' outbox rows on the channel and priority chosen on the form.
        Assert.True(WaitFor(Function() CLng(Scalar("select count(*) from outbox where channel='Channel2' and priority=60")) = 3))
        Assert.True(CBool(Scalar("select readfromweb1 from autostart")))
        f.cmdstopread.PerformClick()
        ' Stopping sets WebReadFlag, the flag the program's reading loop is stopped by.
        Assert.True(WebReadFlag)
        f.Close()
    End Sub
End Class
