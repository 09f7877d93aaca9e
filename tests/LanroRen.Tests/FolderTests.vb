''' <summary>
''' Runs the folder watchers end to end: files dropped in a folder become outbox rows, and unread
''' received messages become files. Each test gets a new temp folder and a fresh database, with
''' dialogs answered OK. The waits poll until the folder is empty or no unread rows remain. Stopping
''' is checked through the global flags dOutFlag and InboxDirFlag.
''' </summary>
Public Class FolderTests
    Inherits StandIns

    Sub New()
        NewDatabase()
        Answer(DialogResult.OK)
    End Sub

    Private Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "folder-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    <Fact>
    Sub OutboxFromDirectoryTurnsNumberFilesIntoOutboxRows()
        Dim folder As String = NewFolder()
        Dim f As New frmOutboxDirectory
        f.Show()
        f.chkactive(1).Checked = True
        ' A path that does not exist must be refused on save, with the slot named Folder1.
        f.txtpath(1).Text = folder & "/missing"
        f.cmdsave.PerformClick()
        Assert.Equal("Folder1 does not exist.", Said(0))
        f.txtpath(1).Text = folder
        f.cmbchannel(1).Text = "Channel1"
        f.cmdsave.PerformClick()
        f.cmdstart.PerformClick()
        ' The file name is the number and the content is the message; the row gets priority 50 on
        ' the chosen channel.
        File.WriteAllText(Path.Combine(folder, "9876543210.txt"), "From a file")
        File.WriteAllText(Path.Combine(folder, "98765abc.txt"), "Not a number")
        File.WriteAllText(Path.Combine(folder, "12_34567890.txt"), "Too short a number")
        ' Files with a non-numeric or malformed name are still removed, yet only the first file
        ' yields a row.
        Assert.True(WaitFor(Function() Directory.GetFiles(folder).Length = 0))
        Assert.Equal("From a file", Scalar("select message from outbox where mobileno='9876543210' and channel='Channel1' and priority=50"))
        Assert.Equal(CLng(1), Scalar("select count(*) from outbox"))
        ' The trigger makes every outbox insert fail, so the next file cannot be stored at first.
        Exec("create trigger refuse before insert on outbox begin select raise(abort, 'refused'); end")
        File.WriteAllText(Path.Combine(folder, "9876543211.txt"), "Queued when the database takes it")
        Threading.Thread.Sleep(4000)
        Exec("drop trigger refuse")
        ' Once the trigger is gone, the file must still be queued, so a failed insert has to keep
        ' the file for a later try.
        Assert.True(WaitFor(Function() Directory.GetFiles(folder).Length = 0))
        Assert.Equal("Queued when the database takes it", Scalar("select message from outbox where mobileno='9876543211'"))
        f.cmdstop.PerformClick()
        Assert.True(dOutFlag)
        f.Close()
    End Sub

    <Fact>
    Sub InboxToDirectoryWritesUnreadMessagesAsFilesAndMarksThemRead()
        Dim folder As String = NewFolder()
        Exec("insert into received(MobileNo, Message, CreatedDtTime, Channel, [Read]) values('9876500001','first',?,'Channel1',False)", Now)
        Exec("insert into received(MobileNo, Message, CreatedDtTime, Channel, [Read]) values('9876500002','second',?,'Channel2',False)", Now)
        Dim f As New frmInboxToDirectory
        Open(f)
        f.chk1.Checked = True
        ' "Any" takes unread messages from every channel, here Channel1 and Channel2.
        f.cmbchannel1.Text = "Any"
        f.txtpath1.Text = folder
        f.cmdsave.PerformClick()
        f.cmdstartread.PerformClick()
        Assert.True(WaitFor(Function() CLng(Scalar("select count(*) from received where [read]=False")) = 0))
        ' Each message becomes <mobile>.txt, holding only its text.
        Assert.Equal("first", File.ReadAllText(Path.Combine(folder, "9876500001.txt")))
        Assert.Equal("second", File.ReadAllText(Path.Combine(folder, "9876500002.txt")))
        ' Starting the watcher is also recorded in autostart.
        Assert.True(CBool(Scalar("select inboxtodir from autostart")))
        f.cmdstopread.PerformClick()
        Assert.True(InboxDirFlag)
        f.Close()
    End Sub
End Class
