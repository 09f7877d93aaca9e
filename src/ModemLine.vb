Imports System.Data.OleDb
Imports System.IO.Ports
Imports System.Text.RegularExpressions
Imports System.Threading

''' <summary>
''' One SMS line: the GSM modem of a channel. Its worker sends the channel's outbox (and Any's),
''' moves each message to sent or notsend, counts the SIM's successes for the daily limit and,
''' while the incoming service runs, stores what the SIM receives. The SMS Detail windows show
''' what it knows.
''' </summary>
Public Class ModemLine
    Public Number As Integer
    Public Channel, Status, PortName, Detail, Imei, Mobile, InOut As String
    Public Success, Fail, Received, Signal As Integer
    Private port As SerialPort
    Private started As Date
    Dim tcon1 As New OleDbConnection(ConStr)

    Sub New(ByVal n As Integer)
        Number = n
        Channel = "Channel" & n
        Status = "Starting"
        PortName = "" : Detail = "" : Imei = "" : Mobile = "" : InOut = ""
    End Sub

    ''' <summary>SMS a minute since the line started.</summary>
    Public ReadOnly Property Speed() As Double
        Get
            Return Math.Round(Success / Math.Max(1, (Now - started).TotalMinutes), 2)
        End Get
    End Property

    ''' <summary>Opens a port as a portsetting row describes it.</summary>
    Shared Function OpenPort(ByVal name As String, ByVal baud As Integer, ByVal databits As Integer, ByVal stopbits As Integer, ByVal handshake As Integer) As SerialPort
        Dim p As New SerialPort(name, baud, Parity.None, databits, CType(stopbits, StopBits))
        p.Handshake = CType(handshake, Handshake)
        p.WriteTimeout = 2000
        p.Open()
        Return p
    End Function

    ''' <summary>
    ''' Sends one AT command and reads the answer until OK, ERROR or the prompt (the port is
    ''' polled: no DataReceived on Mono). Returns "" when nothing answers in time.
    ''' </summary>
    Shared Function Command(ByVal p As SerialPort, ByVal cmd As String, Optional ByVal timeoutMs As Integer = 3000) As String
        Dim answer As String = ""
        Dim waited As Integer = 0
        p.DiscardInBuffer()
        p.Write(cmd)
        While waited < timeoutMs
            Thread.Sleep(50)
            waited += 50
            If p.BytesToRead > 0 Then answer &= p.ReadExisting()
            If Regex.IsMatch(answer, "(\r\nOK\r\n|ERROR[^\r\n]*\r\n|\r\n> )$") Then Return answer
        End While
        Return answer
    End Function

    ''' <summary>The IMEI of the modem on a port, or "" when no modem answers there.</summary>
    Shared Function Probe(ByVal p As SerialPort) As String
        If Not Command(p, "AT" & vbCr, 1500).Contains("OK") Then Return ""
        Command(p, "ATE0" & vbCr)
        Return FirstLine(Command(p, "AT+CGSN" & vbCr))
    End Function

    Private Shared Function FirstLine(ByVal answer As String) As String
        For Each l As String In answer.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
            If l.Trim() <> "" And l.Trim() <> "OK" Then Return l.Trim()
        Next
        Return ""
    End Function

    Private Sub Log(ByVal text As String)
        Status = text
        SMSLog(Number) = Right(SMSLog(Number) & Format(Now, "HH:mm:ss") & " " & text & vbCrLf, 4000)
    End Sub

    ''' <summary>The line's worker: runs until SMSflag(Number) is set.</summary>
    Public Sub Run()
        Dim c As OleDbCommand
        Dim r As OleDbDataReader
        started = Now
        Try
            tcon1.Open()
            c = New OleDbCommand("select * from portsetting where channel=?", tcon1)
            c.Parameters.AddWithValue("@channel", Channel)
            r = c.ExecuteReader
            r.Read()
            PortName = r("portname")
            port = OpenPort(PortName, r("baudrate"), r("databits"), r("stopbits"), r("handshake"))
            r.Close()
            Imei = Probe(port)
            Command(port, "AT+CMGF=1" & vbCr)
            Signal = Val(Mid(FirstLine(Command(port, "AT+CSQ" & vbCr)), 7))
            Detail = "IMEI " & Imei
            Log("Connected on " & PortName)
            While Not SMSflag(Number)
                If IncomingFlag Then ReceiveAll()
                SendNext()
                Thread.Sleep(1000)
            End While
            Log("Stopped")
        Catch ex As Exception
            Log("Error: " & ex.Message)
        Finally
            If port IsNot Nothing Then port.Close()
            tcon1.Close()
        End Try
    End Sub

    ''' <summary>The messages on the SIM go to received (unread, this channel) and off the SIM.</summary>
    Private Sub ReceiveAll()
        Dim c As OleDbCommand
        InOut = "In"
        For Each m As Match In Regex.Matches(Command(port, "AT+CMGL=""ALL""" & vbCr), "\+CMGL: (\d+),""[^""]*"",""([^""]*)"",[^\r\n]*\r\n([^\r]*)")
            c = New OleDbCommand("insert into received(MobileNo, PersonName, Message, CreatedDtTime, Channel, [Read], SentTime) values(?,?,?,?,?,False,?)", tcon1)
            c.Parameters.AddWithValue("@mobileno", m.Groups(2).Value)
            c.Parameters.AddWithValue("@personname", "")
            c.Parameters.AddWithValue("@message", m.Groups(3).Value)
            c.Parameters.AddWithValue("@createddttime", Now)
            c.Parameters.AddWithValue("@channel", Channel)
            c.Parameters.AddWithValue("@senttime", Now.ToString())
            c.ExecuteNonQuery()
            Command(port, "AT+CMGD=" & m.Groups(1).Value & vbCr)
            Received += 1
            Log("Received from " & m.Groups(2).Value)
        Next
    End Sub

    ''' <summary>
    ''' Takes the next Pending outbox row of this channel or Any (highest priority, then oldest)
    ''' and sends it, unless the SIM has reached today's limit.
    ''' </summary>
    Private Sub SendNext()
        Dim c As OleDbCommand
        Dim r As OleDbDataReader
        Dim no As Integer
        Dim mobile, message, channelName As String
        Dim created As Date
        Dim answer As String
        SyncLock GNo
            c = New OleDbCommand("select sum(succount) from portsuccount where imeino=? and curdate=?", tcon1)
            c.Parameters.AddWithValue("@imeino", Imei)
            c.Parameters.AddWithValue("@curdate", Today)
            If Val(c.ExecuteScalar().ToString()) >= DailyCount Then
                Status = "Daily limit reached"
                Exit Sub
            End If
            c = New OleDbCommand("select top 1 * from outbox where status='Pending' and (channel=? or channel='Any') order by priority desc, autono", tcon1)
            c.Parameters.AddWithValue("@channel", Channel)
            r = c.ExecuteReader
            If Not r.Read Then
                r.Close()
                Exit Sub
            End If
            no = r("AutoNo") : mobile = r("MobileNo") : message = r("Message") : created = r("CreatedDtTime") : channelName = r("Channel")
            r.Close()
            c = New OleDbCommand("delete from outbox where autono=?", tcon1)
            c.Parameters.AddWithValue("@autono", no)
            c.ExecuteNonQuery()
        End SyncLock
        InOut = "Out"
        Me.Mobile = mobile
        answer = Command(port, "AT+CMGS=""" & mobile & """" & vbCr)
        If answer.EndsWith("> ") Then answer = Command(port, message & Chr(26), 30000)
        If answer.Contains("+CMGS") Then
            c = New OleDbCommand("insert into sent(MobileNo, Message, CreatedDtTime, Channel, SentDtTime) values(?,?,?,?,?)", tcon1)
            c.Parameters.AddWithValue("@mobileno", mobile)
            c.Parameters.AddWithValue("@message", message)
            c.Parameters.AddWithValue("@createddttime", created)
            c.Parameters.AddWithValue("@channel", Channel)
            c.Parameters.AddWithValue("@sentdttime", Now)
            c.ExecuteNonQuery()
            CountSuccess()
            Success += 1
            Log("Sent to " & mobile)
        Else
            c = New OleDbCommand("insert into notsend(MobileNo, Message, CreatedDtTime, Channel, ProcessChnl) values(?,?,?,?,?)", tcon1)
            c.Parameters.AddWithValue("@mobileno", mobile)
            c.Parameters.AddWithValue("@message", message)
            c.Parameters.AddWithValue("@createddttime", created)
            c.Parameters.AddWithValue("@channel", channelName)
            c.Parameters.AddWithValue("@processchnl", Channel)
            c.ExecuteNonQuery()
            Fail += 1
            Log("Not sent to " & mobile)
        End If
    End Sub

    ''' <summary>One more success for this SIM today (portsuccount).</summary>
    Private Sub CountSuccess()
        Dim c As New OleDbCommand("update portsuccount set succount=succount+1 where imeino=? and curdate=?", tcon1)
        c.Parameters.AddWithValue("@imeino", Imei)
        c.Parameters.AddWithValue("@curdate", Today)
        If c.ExecuteNonQuery() = 0 Then
            c = New OleDbCommand("insert into portsuccount values(?,?,1)", tcon1)
            c.Parameters.AddWithValue("@curdate", Today)
            c.Parameters.AddWithValue("@imeino", Imei)
            c.ExecuteNonQuery()
        End If
    End Sub
End Class
