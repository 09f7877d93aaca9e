Imports System.Data.OleDb
Imports System.IO
Imports System.Threading

''' <summary>
''' The program's shared state: the database objects every window uses, the open windows, the
''' settings and the flags of the background workers.
''' </summary>
Module Globals
    '---------------------------Paths and connection ---------------------------
    Public AppPath As String = Replace(Application.StartupPath, "\bin\debug", "", 1, -1, CompareMethod.Text)
    Public ConStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & AppPath & "\Data\SMS.db"
    Public con, con1 As OleDbConnection
    Public trans As OleDbTransaction
    Public ReadOnly GNo As New Object
    Public com, com1, com2 As OleDbCommand
    Public dr, dr1, dr2 As OleDbDataReader

    '---------------------------Windows ---------------------------
    Public ObjMDI As MDIParent
    Public ObjCompose As frmCompose
    Public ObjAllowSetting As frmAllowedSetting
    Public ObjDetectDevice As frmDetectDevices
    Public ObjReplyDetails As frmAutoreply
    Public ObjReplySetting As frmAutoReplySettings
    Public ObjSubSetting As frmSubScribeSettings
    Public ObjCategory As frmSubCategory
    Public ObjSubCompose As frmSubCompose
    Public ObjSubCatInfo As frmSubCategoryInfo
    Public ObjGateway As frmSettings
    Public ObjWebInbox As frmReadFromWeb
    Public ObjForward As frmForward
    Public ObjKeyForward As frmKeywordForwarder
    Public ObjForwardAllowed As frmForwardAllowed
    Public ObjForwardNotAllowed As frmForwardNotAllowed
    Public ObjForwardAllowSetting As frmForwardAllowedSetting
    Public ObjStartSMS As frmStartSMS
    Public ObjStartSMS1 As frmStartSMS1
    Public ObjSetting As frmSettings1
    Public ObjDirOutbox As frmOutboxDirectory
    Public ObjInboxTodir As frmInboxToDirectory
    Public ObjDeleteFromSIm As frmDeleteFromSIM
    Public ObjIMEICount As frmIMEIDetail
    Public ObjInitialize As frmInitModem
    Public ObjHttpSettings As frmHttpSettings
    Public ObjUserMgt As frmUserManagement
    Public ObjStudKeyword As frmStudentKeyword
    Public ObjCheckBalance As frmCheckBalance
    Public ObjSimMap As frmSimCardMap
    Public ObjAboutUs As frmAboutUs1
    Public ObjInbox As frmInbox
    Public ObjOutbox As frmOutbox
    Public ObjSent As frmSent
    Public ObjSchedule As frmSchedule
    Public ObjAllowed As frmAllowed
    Public ObjNotAllowed As frmNotAllowed
    Public ObjTemplate As frmTemplate
    Public ObjContacts As frmContacts
    Public ObjGroups As frmGroups
    Public ObjKeywords As frmKeywords
    Public Dia1 As Dialog1
    Public Dia2 As Dialog2

    '---------------------------Flags and settings ---------------------------
    Public Search, GForward, autoreplyflag As Boolean
    Public dOutFlag, WebReadFlag, InboxDirFlag As Boolean
    Public StartReadWeb, StartInboxDir, StartAutoReply, StartSchedule As Boolean
    Public ThruInternet As Boolean
    Public MobileFormat As String = ""
    Public InCount, OutCount, SentCount, FailCount, DailyCount As Integer
    Public ChannelStr As String = ""
    Public GatewayURL As String = ""
    Public IncomingFlag As Boolean
    Public ReadChannelStr As String = ""

    '---------------------------Workers ---------------------------
    Public thrSMSCall(20) As Thread
    Public SMSflag(20) As Boolean
    Public SMSLog(20) As String
    Public objInboxDir As InboxToDirectory
    Public objAutoreply(10) As Object

    ''' <summary>
    ''' Opens con and con1 on the program's database; the database is made from Data\schema.sql
    ''' the first time.
    ''' </summary>
    Sub OpenDatabase()
        Dim dbfile As String = Split(ConStr, "Data Source=")(1)
        Dim fresh As Boolean = Not File.Exists(dbfile)
        con = New OleDbConnection(ConStr)
        con1 = New OleDbConnection(ConStr)
        con.Open()
        con1.Open()
        If fresh Then
            com = New OleDbCommand(File.ReadAllText(AppPath & "\Data\schema.sql"), con)
            com.ExecuteNonQuery()
        End If
    End Sub

    ''' <summary>Puts one Pending message into the outbox, as the other producers do (GNo, a con1 transaction, FindNextANo).</summary>
    Sub QueueOutbox(ByVal mobile As String, ByVal message As String, ByVal channel As String, ByVal priority As Integer)
        Dim c As OleDbCommand
        SyncLock GNo
            trans = con1.BeginTransaction(IsolationLevel.ReadCommitted)
            Try
                c = New OleDbCommand("insert into outbox values(" & FindNextANo("outbox") & ",?,?,?,?,?,'Pending',0)", con1, trans)
                c.Parameters.AddWithValue("@mobileno", mobile)
                c.Parameters.AddWithValue("@message", message)
                c.Parameters.AddWithValue("@createddttime", Now)
                c.Parameters.AddWithValue("@channel", channel)
                c.Parameters.AddWithValue("@priority", priority)
                c.ExecuteNonQuery()
                trans.Commit()
            Catch ex As Exception
                trans.Rollback()
                Throw
            End Try
        End SyncLock
    End Sub

    ''' <summary>A date as Jet reads it between #...#: month first, whatever the regional settings.</summary>
    Function JetDate(ByVal d As Date) As String
        Return d.ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>A field of an exported CSV or text line, put in double quotes when it holds a comma, a quote or a line break.</summary>
    Function CsvField(ByVal s As String) As String
        If s.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
            Return """" & s.Replace("""", """""") & """"
        End If
        Return s
    End Function

    ''' <summary>The fields of one line of an imported CSV or text file; a field may be put in double quotes.</summary>
    Function SplitCsvLine(ByVal line As String) As String()
        Using parser As New Microsoft.VisualBasic.FileIO.TextFieldParser(New IO.StringReader(line))
            parser.SetDelimiters(",")
            parser.HasFieldsEnclosedInQuotes = True
            Return parser.ReadFields()
        End Using
    End Function

    ''' <summary>Doubles the single quotes of a value put inside a '...' SQL literal.</summary>
    Function Rep(ByVal s As String) As String
        Return Replace(s, "'", "''")
    End Function

    ''' <summary>The next AutoNo of a table, read on con1 inside the open transaction.</summary>
    Function FindNextANo(ByVal table As String) As Integer
        Dim c As New OleDbCommand("select max(autono) from " & table, con1, trans)
        Dim v As Object = c.ExecuteScalar()
        If IsDBNull(v) Then Return 1
        Return CInt(v) + 1
    End Function
    ''' <summary>
    ''' Reads the settings kept beside the allowed-users ones; what was never saved takes a
    ''' working default.
    ''' </summary>
    Sub LoadSettings()
        Dim reg As Microsoft.Win32.RegistryKey = Application.CommonAppDataRegistry
        InCount = CInt(reg.GetValue("InCount", 20))
        OutCount = CInt(reg.GetValue("OutCount", 20))
        SentCount = CInt(reg.GetValue("SentCount", 20))
        FailCount = CInt(reg.GetValue("FailCount", 20))
        DailyCount = CInt(reg.GetValue("DailyCount", 100))
        MobileFormat = reg.GetValue("MobileFormat", "National")
        ChannelStr = reg.GetValue("ChannelStr", "Channel1,Channel2,Channel3,Channel4,Channel5,Channel6,Channel7,Channel8,Channel9,Channel10,Channel11,Channel12,Channel13,Channel14,Channel15,Channel16,Channel17,Channel18,Channel19,Channel20")
        ThruInternet = CBool(reg.GetValue("ThruInternet", False))
        GatewayURL = reg.GetValue("GatewayURL", "")
    End Sub

    ''' <summary>The main window's counters: all rows on the buttons, today's under them.</summary>
    Sub RefreshCaption()
        Dim today As String = "='" & Now.Date.ToShortDateString & "'"
        If ObjMDI Is Nothing Then Exit Sub
        ObjMDI.cmdinbox.Text = CountCaption("Inbox", "Received")
        ObjMDI.cmdoutbox.Text = CountCaption("Outbox", "outbox")
        ObjMDI.cmdsent.Text = CountCaption("Sent", "sent")
        ObjMDI.cmdfailure.Text = CountCaption("Failure", "notsend")
        ObjMDI.lblin.Text = "Today : " & CountRows("Received where Format (createddttime, 'Short Date') " & today)
        ObjMDI.lblout.Text = "Today : " & CountRows("outbox where Format (createddttime, 'Short Date') " & today)
        ObjMDI.lblsuc.Text = "Today : " & CountRows("sent where Format (sentdttime, 'Short Date') " & today)
        ObjMDI.lblfail.Text = "Today : " & CountRows("notsend where Format (createddttime, 'Short Date') " & today)
        ObjMDI.lblAutoReply.Text = "Today : " & CountRows("AutoreplyDetails where Format (createddttime, 'Short Date') " & today)
    End Sub

    Private Function CountRows(ByVal source As String) As Integer
        Dim c As New OleDbCommand("select count(*) from " & source, con)
        Return CInt(c.ExecuteScalar())
    End Function

    Private Function CountCaption(ByVal name As String, ByVal table As String) As String
        Dim n As Integer = CountRows(table)
        If n = 0 Then Return name
        Return name & " (" & n & ")"
    End Function

    ''' <summary>The number in international form: 91 and its last ten digits.</summary>
    Function Add91(ByVal mobile As String) As String
        Return "91" & Right(mobile, 10)
    End Function

    ''' <summary>Sends one SMS through the internet gateway; throws when the gateway does not answer.</summary>
    Sub MakeWebRequest(ByVal mobile As String, ByVal message As String)
        WebAnswer(GatewayURL, mobile, message)
    End Sub

    ''' <summary>Requests a URL template filled with the number and the message, and returns the answer's text.</summary>
    Function WebAnswer(ByVal url As String, ByVal mobile As String, ByVal message As String) As String
        Dim request As Net.WebRequest
        Dim sr As StreamReader
        url = Replace(url, "<mobileno>", Web.HttpUtility.UrlEncode(mobile), , , CompareMethod.Text)
        url = Replace(url, "<message>", Web.HttpUtility.UrlEncode(message), , , CompareMethod.Text)
        request = Net.WebRequest.Create(url)
        sr = New StreamReader(request.GetResponse().GetResponseStream())
        WebAnswer = sr.ReadToEnd()
        sr.Close()
    End Function

    Private LastTyped As String = ""

    ''' <summary>Type-ahead: completes the typed text with the first item that starts with it.</summary>
    Sub AutoCompleteCombo(ByVal cbo As ComboBox)
        Dim typed As String = cbo.Text
        Dim i As Integer = cbo.FindString(typed)
        Dim grew As Boolean = typed.Length > LastTyped.Length
        LastTyped = typed
        If typed = "" Or i < 0 Or Not grew Then Exit Sub
        LastTyped = cbo.Items(i).ToString()
        cbo.Text = LastTyped
        cbo.SelectionStart = typed.Length
        cbo.SelectionLength = LastTyped.Length - typed.Length
    End Sub

    ''' <summary>Saves the folder of an Inbox To Directory slot (insert or update its row).</summary>
    Sub MakeEntry(ByVal slot As Integer, ByVal channel As String, ByVal path As String)
        Dim c As New OleDbCommand("select count(*) from Inboxtodir where autono=?", con)
        c.Parameters.AddWithValue("@autono", slot)
        If Right(path, 1) <> "\" And Right(path, 1) <> "/" Then path = path & "\"
        If CInt(c.ExecuteScalar()) > 0 Then
            c = New OleDbCommand("update Inboxtodir set channel=?, dirpath=? where autono=?", con)
        Else
            c = New OleDbCommand("insert into Inboxtodir(channel, dirpath, autono) values(?,?,?)", con)
        End If
        c.Parameters.AddWithValue("@channel", channel)
        c.Parameters.AddWithValue("@dirpath", path)
        c.Parameters.AddWithValue("@autono", slot)
        c.ExecuteNonQuery()
    End Sub

    ''' <summary>The modem lines store what their SIMs receive while the incoming service runs.</summary>
    Sub StartIncoming()
        IncomingFlag = True
        ObjMDI.mnustartincoming.Enabled = False
        ObjMDI.mnustopincoming.Enabled = True
    End Sub

    Sub StopIncoming()
        IncomingFlag = False
        ObjMDI.mnustartincoming.Enabled = True
        ObjMDI.mnustopincoming.Enabled = False
    End Sub
End Module
