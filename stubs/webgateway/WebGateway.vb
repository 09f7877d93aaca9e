' Stand-in for the web SMS gateway (a server): a small HTTP server on port 8080 that the program
' reaches through http_proxy=http://127.0.0.1:8080, its host names left as they are. In <folder>:
' accounts.txt ("user,password,IMEI" a line) for .../Mobilelogin.jsp, spool/<user>/ (one file a
' message: the numbers, comma separated, on the first line, the text after it) handed out by
' .../MobileFileCreator.jsp, and sent.txt, where each message sent through .../smsconnect.aspx
' (text=, PhoneNumber=) is appended. .../autoreply.aspx answers "Received: <text>".
' Usage: mono webgateway.exe <folder>
Imports System.IO
Imports System.Net
Imports System.Text

Module WebGateway
    Private Folder As String

    Sub Main(ByVal args() As String)
        Dim listener As New HttpListener
        Folder = args(0)
        Directory.CreateDirectory(Path.Combine(Folder, "spool"))
        listener.Prefixes.Add("http://*:8080/")
        listener.Start()
        While True
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                Answer(ctx)
            Catch ex As Exception
                ctx.Response.StatusCode = 500
            End Try
            ctx.Response.Close()
        End While
    End Sub

    Private Function Account(ByVal user As String, ByVal password As String, ByVal imei As String) As Boolean
        Dim file As String = Path.Combine(Folder, "accounts.txt")
        If Not IO.File.Exists(file) Then Return False
        For Each line As String In IO.File.ReadAllLines(file)
            If line.Trim() = user & "," & password & "," & imei Then Return True
        Next
        Return False
    End Function

    Private Sub Answer(ByVal ctx As HttpListenerContext)
        Dim body As String = New StreamReader(ctx.Request.InputStream).ReadToEnd()
        Dim page As String = ctx.Request.Url.AbsolutePath
        Dim q As Specialized.NameValueCollection = ctx.Request.QueryString
        Dim text As String = ""
        If page.EndsWith("/Mobilelogin.jsp") Then
            Dim f As Specialized.NameValueCollection = Web.HttpUtility.ParseQueryString(body)
            If Account(f("username"), f("password"), f("pinid")) Then ctx.Response.AddHeader("success", "success")
        ElseIf page.EndsWith("/MobileFileCreator.jsp") Then
            Dim f() As String = body.Split(","c)
            If Account(f(0), f(1), f(2)) And Directory.Exists(Path.Combine(Folder, "spool", f(0))) Then
                Dim queued() As String = Directory.GetFiles(Path.Combine(Folder, "spool", f(0)))
                Array.Sort(queued)
                For i As Integer = 0 To Math.Min(CInt(f(3)), queued.Length) - 1
                    Dim lines() As String = IO.File.ReadAllLines(queued(i))
                    text &= "STTARTT:" & lines(0).Trim() & ",,mmsgg=" & String.Join(" ", lines, 1, lines.Length - 1) & "=ENND"
                    IO.File.Delete(queued(i))
                Next
            End If
        ElseIf page.EndsWith("/smsconnect.aspx") Then
            IO.File.AppendAllText(Path.Combine(Folder, "sent.txt"), q("PhoneNumber") & vbTab & q("text") & vbLf)
            text = "OK"
        ElseIf page.EndsWith("/autoreply.aspx") Then
            text = "Received: " & q("text")
        Else
            ctx.Response.StatusCode = 404
        End If
        Dim bytes() As Byte = Encoding.ASCII.GetBytes(text)
        ctx.Response.ContentLength64 = bytes.Length
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
    End Sub
End Module
