Imports System.Data.OleDb
Imports System.Threading

''' <summary>
''' The worker that goes over each message a channel receives, once: it answers it while
''' auto-reply runs (StartAutoReply) and forwards it while the forwarder runs (GForward). It stops
''' when autoreplyflag is set.
''' </summary>
Public Class AutoReply
    Private ReadOnly Channel As String
    ''' <summary>
    ''' The highest received.autono this worker has already handled. Run starts it at the table's
    ''' maximum and moves it forward one message at a time, so each message is taken once.
    ''' </summary>
    Private lastNo As Integer
    ''' <summary>
    ''' Each worker has its own connection, opened in the constructor and closed when Run's loop
    ''' ends. Every query of this worker goes through it.
    ''' </summary>
    Dim tcon1 As New OleDbConnection(ConStr)

    Sub New(ByVal n As Integer)
        ' Other methods get the channel number back with Val(Mid(Channel, 8)), because "Channel3"
        ' from its eighth character on is "3".
        Channel = "Channel" & n
        tcon1.Open()
    End Sub

    ''' <summary>Starts the workers of channels 1-10 unless they run already.</summary>
    Shared Sub StartWorkers()
        Dim t As Thread
        Dim w As AutoReply
        ' A filled slot 1 with the flag clear means the workers are still running. Once the flag
        ' is set, new workers replace the old ones in objAutoreply, and each old loop stops when
        ' its slot no longer holds it.
        If objAutoreply(1) IsNot Nothing And Not autoreplyflag Then Exit Sub
        ' The flag is cleared before the new loops start, otherwise they would exit at once.
        autoreplyflag = False
        For x As Integer = 1 To 10
            w = New AutoReply(x)
            objAutoreply(x) = w
            t = New Thread(AddressOf w.Run)
            t.IsBackground = True
            t.Start()
        Next
    End Sub

    ''' <summary>Only the messages received after the start are taken.</summary>
    Public Sub Run()
        Dim c As OleDbCommand
        Dim r As OleDbDataReader
        Dim found As New List(Of String())
        ' This is the maximum over all channels. On an empty table the scalar is DBNull, its
        ' ToString is "" and Val gives 0, so every row received later is taken.
        lastNo = Val(New OleDbCommand("select max(autono) from received", tcon1).ExecuteScalar().ToString())
        While Not autoreplyflag AndAlso objAutoreply(Val(Mid(Channel, 8))) Is Me
            Try
                c = New OleDbCommand("select autono, mobileno, message from received where channel=? and autono>? order by autono", tcon1)
                c.Parameters.AddWithValue("@channel", Channel)
                c.Parameters.AddWithValue("@autono", lastNo)
                r = c.ExecuteReader
                ' All rows are read and the reader is closed before Answer and Forward run,
                ' because they send their own commands on tcon1.
                found.Clear()
                While r.Read
                    found.Add(New String() {r(0).ToString(), r(1).ToString(), r(2).ToString()})
                End While
                r.Close()
                For Each m As String() In found
                    ' lastNo moves forward before the message is handled, so a message whose
                    ' handling throws is not retried. For example, with rows 5, 6 and 7, if 6
                    ' throws, the next pass starts after 6 and takes 7.
                    lastNo = CInt(m(0))
                    If StartAutoReply Then Answer(m(1), m(2))
                    If GForward Then Forward(m(1), m(2))
                Next
            Catch ex As Exception
                ' The error goes to the channel's log, and polling carries on after the sleep.
                SMSLog(Val(Mid(Channel, 8))) &= "AutoReply: " & ex.Message & vbCrLf
            End Try
            Thread.Sleep(1000)
        End While
        tcon1.Close()
    End Sub

    Private Function Found(ByVal sql As String, ByVal value As String) As Boolean
        Dim c As New OleDbCommand(sql, tcon1)
        c.Parameters.AddWithValue("@value", value)
        Return CInt(c.ExecuteScalar()) > 0
    End Function

    ''' <summary>Who gets a reply: never a Not Allowed number; else as the Allowed Users Settings say.</summary>
    Function Allowed(ByVal mobile As String) As Boolean
        ' A value that was never saved reads as Nothing, which CBool turns into False.
        Dim all As Boolean = CBool(Application.CommonAppDataRegistry.GetValue("AllowAll"))
        Dim only As Boolean = CBool(Application.CommonAppDataRegistry.GetValue("AllowOnly"))
        Dim book As Boolean = CBool(Application.CommonAppDataRegistry.GetValue("PhoneBook"))
        If Found("select count(*) from notallowedusers where mobileno=?", mobile) Then Return False
        ' With neither list chosen, every number not refused above gets a reply. AllowAll
        ' overrides both lists.
        If all Or Not (only Or book) Then Return True
        Return (only AndAlso Found("select count(*) from allowedusers where mobileno=?", mobile)) _
            OrElse (book AndAlso Found("select count(*) from contacts where mobileno=?", mobile))
    End Function

    ''' <summary>The reply of the keyword a message starts with, or "".</summary>
    Private Function KeywordReply(ByVal message As String) As String
        ' Every keyword row is checked and a later match overwrites an earlier one, so the last
        ' matching row in read order wins.
        Dim c As New OleDbCommand("select keyword, reply from keywords", tcon1)
        Dim r As OleDbDataReader = c.ExecuteReader
        KeywordReply = ""
        While r.Read
            If StartsWithWord(message, r("keyword").ToString()) Then KeywordReply = r("reply").ToString()
        End While
        r.Close()
    End Function

    Private Shared Function StartsWithWord(ByVal message As String, ByVal word As String) As Boolean
        ' The trailing spaces make it a whole-word test: "INFO" matches "info please" and "Info"
        ' but not "information".
        message = UCase(Trim(message)) & " "
        Return word <> "" AndAlso message.StartsWith(UCase(word) & " ")
    End Function

    Private Sub Answer(ByVal mobile As String, ByVal message As String)
        Dim reply As String
        Dim n As Integer = Val(Mid(Channel, 8))
        Dim c As OleDbCommand
        If Not Allowed(mobile) Then Exit Sub
        ' The reply type is "Database" when it was never saved.
        If CStr(Application.CommonAppDataRegistry.GetValue("AutoReplyType", "Database")) = "Web" Then
            reply = WebAnswer(Application.CommonAppDataRegistry.GetValue("ReplyURL" & n, ""), mobile, message)
            ' The URL is still requested. SendReply only decides whether its answer is sent back.
            If Not CBool(Application.CommonAppDataRegistry.GetValue("SendReply" & n, False)) Then reply = ""
        Else
            reply = KeywordReply(message)
        End If
        If reply = "" Then Exit Sub
        ' The reply goes out on the channel the message came in on, at priority 50.
        QueueOutbox(mobile, reply, Channel, 50)
        c = New OleDbCommand("insert into AutoreplyDetails(MobileNo, Message, Reply, CreatedDtTime, Channel) values(?,?,?,?,?)", tcon1)
        c.Parameters.AddWithValue("@mobileno", mobile)
        c.Parameters.AddWithValue("@message", message)
        c.Parameters.AddWithValue("@reply", reply)
        c.Parameters.AddWithValue("@createddttime", Now)
        c.Parameters.AddWithValue("@channel", Channel)
        c.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Forwards a message by every active rule that matches it: a forwarder rule by its sender, a
    ''' keyforwarder rule by the word it starts with; a rule with a keyword takes only messages
    ''' holding it. The selected part (StartPos to EndPos) and the AppendText go to every contact of
    ''' the rule's groups; with Send Reply the sender gets the keyword's reply.
    ''' </summary>
    Private Sub Forward(ByVal mobile As String, ByVal message As String)
        Dim rules As New List(Of String())
        Dim c As New OleDbCommand("select StartPos, EndPos, AppendText, Channel, keyword, groupname, reply from forwarder where active=True and mobileno=?", tcon1)
        Dim r As OleDbDataReader
        c.Parameters.AddWithValue("@mobileno", mobile)
        r = c.ExecuteReader
        While r.Read
            rules.Add(New String() {r("StartPos").ToString(), r("EndPos").ToString(), r("AppendText").ToString(), r("Channel").ToString(), r("keyword").ToString(), r("groupname").ToString(), r("reply").ToString()})
        End While
        r.Close()
        c = New OleDbCommand("select wordname, AppendText, Channel, keyword, groupname, reply from keyforwarder where active=True", tcon1)
        r = c.ExecuteReader
        While r.Read
            ' Keyword rules have no positions, so "0","0" makes them forward the whole message.
            ' The array uses the same slots as a forwarder rule.
            If StartsWithWord(message, r("wordname").ToString()) Then rules.Add(New String() {"0", "0", r("AppendText").ToString(), r("Channel").ToString(), r("keyword").ToString(), r("groupname").ToString(), r("reply").ToString()})
        End While
        r.Close()
        For Each rule As String() In rules
            ' The keyword may stand anywhere as a whole word, in any case. For example, keyword
            ' "fee" passes "pay FEE now" but not "feedback".
            If rule(4) <> "" AndAlso InStr((" " & message & " ").ToUpper(), " " & rule(4).ToUpper() & " ") = 0 Then Continue For
            Dim part As String = message
            ' Mid takes a start and a length. Take "ABCDEFGHIJ": StartPos 3 and EndPos 7 give
            ' length 5, so the part is "CDEFG". An EndPos below StartPos gives "CDEFGHIJ", the
            ' rest of the message.
            If Val(rule(0)) > 0 Then part = Mid(message, Val(rule(0)), If(Val(rule(1)) >= Val(rule(0)), Val(rule(1)) - Val(rule(0)) + 1, Len(message)))
            c = New OleDbCommand("select mobileno, groupname from contacts", tcon1)
            r = c.ExecuteReader
            Dim members As New List(Of String)
            While r.Read
                ' The rule's group field holds quoted names. "'Staff','Sales'" takes every contact
                ' whose group is Sales or Staff, and contacts with no group are skipped.
                If r("groupname").ToString() <> "" AndAlso rule(5).Contains("'" & r("groupname").ToString() & "'") Then members.Add(r("mobileno").ToString())
            End While
            r.Close()
            For Each m As String In members
                ' A rule with no channel queues the message as "Any", so any line may send it.
                QueueOutbox(m, part & rule(2), If(rule(3) = "", "Any", rule(3)), 50)
            Next
            If CBool(rule(6)) And rule(4) <> "" Then
                ' The rule's keyword is used as the message, so the reply is that of the keywords
                ' row its first word matches.
                Dim reply As String = KeywordReply(rule(4))
                If reply <> "" Then QueueOutbox(mobile, reply, Channel, 50)
            End If
        Next
    End Sub
End Class
