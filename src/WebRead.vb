Imports System.Data.OleDb
Imports System.Threading
Imports System.Text
Imports System.IO
Imports System.Net

Public Class WebRead
    ''' <summary>
    ''' This connection is opened in the constructor and stays open for the count queries in
    ''' ReadData. Inserts go through con1 instead.
    ''' </summary>
    Dim tcon1 As New OleDbConnection(ConStr)
    Dim tcom1 As OleDbCommand
    Dim tdr1 As OleDbDataReader
    Dim pname, mobid, channel As String
    Dim uname, pword As String
    Dim fsize, qsize, wdelay, qdelay, k, j, fcount, priority As Integer
    Dim bunchs(10) As String
    Dim mobs(10) As String
    Dim mobstr, messtr, mob, mob1 As String

    ''' <summary>
    ''' Loads the settings from the webinbox row whose autono equals Number. If no row matches,
    ''' every field keeps its default value. The reader is closed here, but the connection is left
    ''' open for ReadData.
    ''' </summary>
    Public Sub New(ByVal Number As Integer)
        If tcon1.State = ConnectionState.Open Then tcon1.Close()
        tcon1.Open()
        tcom1 = New OleDbCommand("select * from webinbox where autono=" & Number & " ", tcon1)
        tdr1 = tcom1.ExecuteReader
        If tdr1.Read Then
            mobid = tdr1.Item("imeino")
            uname = tdr1.Item("username")
            pword = tdr1.Item("password")
            fsize = tdr1.Item("fetchsize")
            qsize = tdr1.Item("queuesize")
            wdelay = tdr1.Item("webdelay")
            qdelay = tdr1.Item("queuedelay")
            channel = tdr1.Item("channel")
            priority = tdr1.Item("priority")
        End If
        tdr1.Close()
    End Sub

    Dim webreq As WebRequest
    Dim response As HttpWebResponse
    Dim st As Stream
    Dim sr As StreamReader
    Dim newurl, mainanswer, answer, logindata As String

    Public Sub ReadData()
        Dim startno As Integer = -1
        Do
            Try
                ' This counts every outbox row for this channel and priority, whatever its status.
                tcom1 = New OleDbCommand("select count(*) from outbox where channel=? and priority=" & priority & " ", tcon1)
                tcom1.Parameters.AddWithValue("?", channel)
                fcount = tcom1.ExecuteScalar

                ' A new batch is fetched only when a full batch still fits under qsize. For
                ' example, with qsize 100 and fsize 20, a fetch happens at a count of 80 or less;
                ' at 81 the loop sleeps qdelay milliseconds.
                If fcount <= qsize - fsize Then

                    newurl = "http://sms-gateway.example:8080/BlackBerryWebSMS/MobileFileCreator.jsp"
                    ' The request body is the four values joined by commas.
                    logindata = uname & "," & pword & "," & mobid & "," & fsize

                    Dim encoding As New ASCIIEncoding
                    Dim postObj() As Byte = encoding.GetBytes(logindata)


                    webreq = WebRequest.Create(newurl)
                    webreq.Method = "POST"
                    webreq.ContentType = "application/x-www-form-urlencoded"
                    webreq.ContentLength = postObj.Length

                    Dim requestStream As Stream = webreq.GetRequestStream()
                    Try
                        requestStream.Write(postObj, 0, postObj.Length)
                    Finally
                        requestStream.Close()
                    End Try

                    response = webreq.GetResponse
                    Try
                        st = response.GetResponseStream
                        sr = New StreamReader(st)
                        mainanswer = sr.ReadToEnd
                        sr.Close()
                    Finally
                        response.Close()
                    End Try
                    ' Removes all line breaks so the reply becomes a single string. The vbCrLf
                    ' replace finds nothing once the first two have run.
                    mainanswer = mainanswer.Replace(vbCr, "")
                    mainanswer = mainanswer.Replace(vbLf, "")
                    mainanswer = mainanswer.Replace(vbCrLf, "")
                    mainanswer = Trim(mainanswer)

                    If mainanswer <> "" Then
                        ' Element 0, the text before the first marker, is skipped because j starts
                        ' at 1. For the chunk "x111,222,,mmsgg=Hi=ENND", the first character is
                        ' dropped and mobstr becomes "111,222,,". That splits into four items, and
                        ' the loop keeps only "111" and "222", because the last two items are
                        ' skipped. The message becomes "Hi".
                        bunchs = Split(mainanswer, "STTARTT")
                        For j = 1 To UBound(bunchs)
                            answer = bunchs(j)
                            mobstr = answer.Substring(1, answer.IndexOf("mmsgg=") - 1)
                            messtr = answer.Substring(answer.IndexOf("mmsgg=") + 6)
                            messtr = messtr.Replace("=ENND", "")
                            mobs = mobstr.Split(",")
                            For k = 0 To UBound(mobs) - 2
                                mob = mobs(k)
                                ' Each recipient gets its own number and its own transaction on
                                ' con1. GNo serializes these inserts with any other thread that
                                ' locks the same object.
                                SyncLock GNo

                                    trans = con1.BeginTransaction(IsolationLevel.ReadCommitted)
                                    Try
                                        startno = FindNextANo("outbox")
                                        tcom1 = New OleDbCommand("insert into outbox values(" & startno & ",?,?,'" & Now & "',?," & priority & ",'Pending',0) ", con1, trans)
                                        tcom1.Parameters.AddWithValue("?", mob)
                                        tcom1.Parameters.AddWithValue("?", messtr)
                                        tcom1.Parameters.AddWithValue("?", channel)
                                        tcom1.ExecuteNonQuery()

                                        trans.Commit()
                                    Catch
                                        ' If one insert fails, recipients already committed stay
                                        ' in outbox. The rethrow lands in the outer Catch, which
                                        ' shows the error.
                                        trans.Rollback()
                                        Throw
                                    End Try
                                End SyncLock
                            Next
                        Next
                    Else
                        ' A batch with messages loops again at once; only an empty reply waits
                        ' wdelay.
                        Thread.Sleep(wdelay)
                    End If
                Else
                    Thread.Sleep(qdelay)
                End If
                ' The stop flag is checked only after a full pass, so a stop takes effect after
                ' the current fetch or sleep.
                If WebReadFlag = True Then
                    Exit Do
                End If
            Catch ex As Exception
                MsgBox(ex.ToString & ex.StackTrace)
                If WebReadFlag = True Then
                    Exit Do
                End If
            End Try


        Loop
    End Sub


End Class
