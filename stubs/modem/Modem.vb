' Stand-in for a GSM modem (a device): a console program that socat joins to a pseudo-terminal,
' so the program sees it as a serial port. It answers the AT commands of text-mode SMS, appends
' every message sent through it to <folder>/sent.txt ("number<TAB>text" a line), and turns each
' file dropped into <folder>/inbox (first line the sender, the rest the text) into a received SMS.
' Usage: socat pty,raw,echo=0,link=/dev/ttyUSB0 EXEC:"mono modem.exe <IMEI> <folder>"
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading

Module Modem
    Private ReadOnly Stored As New SortedDictionary(Of Integer, String())
    Private NextIndex As Integer = 1
    Private NextReference As Integer = 1
    Private Echo As Boolean = True
    Private Output As Stream
    Private Folder As String

    Sub Main(ByVal args() As String)
        Dim imei As String = args(0)
        Folder = args(1)
        Directory.CreateDirectory(Path.Combine(Folder, "inbox"))
        Output = Console.OpenStandardOutput()
        Dim input As Stream = Console.OpenStandardInput()
        Dim line As New StringBuilder
        While True
            Dim b As Integer = input.ReadByte()
            If b < 0 Then Exit While
            If Echo Then Send(ChrW(b))
            If b = 13 Then
                Answer(line.ToString().Trim(), imei, input)
                line.Clear()
            ElseIf b <> 10 Then
                line.Append(ChrW(b))
            End If
        End While
    End Sub

    Private Sub Send(ByVal text As String)
        Dim bytes() As Byte = Encoding.ASCII.GetBytes(text)
        Output.Write(bytes, 0, bytes.Length)
        Output.Flush()
    End Sub

    Private Sub Reply(ByVal ParamArray lines() As String)
        For Each l As String In lines
            Send(vbCrLf & l & vbCrLf)
        Next
    End Sub

    ''' <summary>Files dropped into the inbox folder become stored, unread messages.</summary>
    Private Sub TakeDropped()
        For Each f As String In Directory.GetFiles(Path.Combine(Folder, "inbox"))
            Dim text() As String = File.ReadAllLines(f)
            If text.Length = 0 Then Continue For
            SyncLock Stored
                Stored.Add(NextIndex, New String() {"REC UNREAD", text(0).Trim(), String.Join(vbLf, text, 1, text.Length - 1), Now.ToString("yy/MM/dd,HH:mm:ss") & "+00"})
                NextIndex += 1
            End SyncLock
            File.Delete(f)
        Next
    End Sub

    Private Sub Answer(ByVal cmd As String, ByVal imei As String, ByVal input As Stream)
        Dim u As String = cmd.ToUpperInvariant()
        Dim m As Match
        TakeDropped()
        If u = "" Then Exit Sub
        ' Only these exact strings are accepted, so AT+CNMI with other settings, or ATZ with a
        ' profile number, gets ERROR here, where a real modem accepts any valid setting.
        If u = "AT" Or u = "AT+CMGF=1" Or u = "AT+CNMI=0,0,0,0,0" Or u = "ATZ" Then
            Reply("OK")
        ElseIf u = "ATE0" Or u = "ATE1" Then
            Echo = (u = "ATE1")
            Reply("OK")
        ElseIf u = "AT+CGSN" Or u = "AT+GSN" Then
            Reply(imei, "OK")
        ElseIf u = "AT+CSQ" Then
            ' Signal quality is a fixed 21,0 here, where a real modem reports the level it
            ' measures.
            Reply("+CSQ: 21,0", "OK")
        ElseIf u.StartsWith("AT+CMGL") Then
            Dim all As Boolean = u.Contains("ALL")
            SyncLock Stored
                For Each kv As KeyValuePair(Of Integer, String()) In Stored
                    If all Or kv.Value(0) = "REC UNREAD" Then
                        Send(vbCrLf & "+CMGL: " & kv.Key & ",""" & kv.Value(0) & """,""" & kv.Value(1) & """,,""" & kv.Value(3) & """" & vbCrLf & kv.Value(2))
                        kv.Value(0) = "REC READ"
                    End If
                Next
            End SyncLock
            Reply("OK")
        ElseIf u.StartsWith("AT+CMGD=") Then
            SyncLock Stored
                Stored.Remove(CInt(Val(cmd.Substring(8))))
            End SyncLock
            Reply("OK")
        ElseIf u.StartsWith("AT+CMGS=") Then
            Dim number As String = cmd.Substring(8).Trim(""""c)
            Send(vbCrLf & "> ")
            Dim text As New StringBuilder
            Dim b As Integer = input.ReadByte()
            While b >= 0 And b <> 26 And b <> 27
                text.Append(ChrW(b))
                b = input.ReadByte()
            End While
            If b = 27 Then
                Reply("OK")
            ElseIf Regex.IsMatch(number, "^\+?\d{6,15}$") Then
                File.AppendAllText(Path.Combine(Folder, "sent.txt"), number & vbTab & text.ToString().Replace(vbCr, " ").Replace(vbLf, " ") & vbLf)
                Reply("+CMGS: " & NextReference, "OK")
                NextReference += 1
            Else
                Reply("+CMS ERROR: 304")
            End If
        Else
            Reply("ERROR")
        End If
    End Sub
End Module
