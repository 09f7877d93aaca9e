Imports System.Threading

''' <summary>Starts the stand-in modems and web gateway of stubs/ for a test, and ends them after it.</summary>
Public Class StandIns
    Implements IDisposable
    Private ReadOnly Started As New List(Of Process)
    Private ReadOnly Links As New List(Of String)
    Private Shared ReadOnly Stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs"))

    ''' <summary>A modem on a pseudo-terminal linked at /dev/ttyUSBn; returns its folder (sent.txt, inbox).</summary>
    Function Modem(ByVal link As String, ByVal imei As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "modem-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(folder, "inbox"))
        Links.Add(link)
        File.Delete(link)
        Started.Add(Process.Start("socat", "pty,raw,echo=0,link=" & link & " EXEC:""mono " & Path.Combine(Stubs, "modem/bin/Debug/net48/modem.exe") & " " & imei & " " & folder & """"))
        WaitFor(Function() File.Exists(link))
        Return folder
    End Function

    ''' <summary>The web gateway on port 8080; returns its folder (accounts.txt, spool, sent.txt).</summary>
    Function WebGateway() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "web-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Started.Add(Process.Start("mono", Path.Combine(Stubs, "webgateway/bin/Debug/net48/webgateway.exe") & " " & folder))
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:8080")
        Thread.Sleep(1500)
        Return folder
    End Function

    ''' <summary>Waits (at most 20 s) until a condition holds, letting windows run meanwhile.</summary>
    Shared Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        For i As Integer = 1 To 200
            If condition() Then Return True
            Application.DoEvents()
            Thread.Sleep(100)
        Next
        Return False
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For n As Integer = 1 To 20
            SMSflag(n) = True
        Next
        autoreplyflag = True
        dOutFlag = True
        InboxDirFlag = True
        WebReadFlag = True
        Thread.Sleep(1500)
        For Each p As Process In Started
            If Not p.HasExited Then p.Kill()
        Next
        For Each link As String In Links
            File.Delete(link)
        Next
    End Sub
End Class
