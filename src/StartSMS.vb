Imports System.Data.OleDb
Imports System.Threading

''' <summary>
''' Starting, stopping and showing the SMS lines, for the two SMS Detail windows (lines 1-10 and
''' 11-20, whose controls carry the line's number) and for the main window's autostart.
''' </summary>
Module StartSMS
    Public Lines(20) As ModemLine

    ''' <summary>Starts line n's worker; False (with a message, unless quiet) when no device is set for its channel.</summary>
    Function StartLine(ByVal n As Integer, Optional ByVal quiet As Boolean = False) As Boolean
        Dim c As New OleDbCommand("select count(*) from portsetting where channel=?", con)
        c.Parameters.AddWithValue("@channel", "Channel" & n)
        If CInt(c.ExecuteScalar()) = 0 Then
            If Not quiet Then MsgBox("No Device Connected at Channel" & n, , "Start SMS")
            Return False
        End If
        com1 = New OleDbCommand("update autostart set StartSMS" & n & "=true", con)
        com1.ExecuteNonQuery()
        SMSflag(n) = False
        Lines(n) = New ModemLine(n)
        thrSMSCall(n) = New Thread(AddressOf Lines(n).Run)
        thrSMSCall(n).IsBackground = True
        thrSMSCall(n).Start()
        Return True
    End Function

    Function Running(ByVal n As Integer) As Boolean
        Return thrSMSCall(n) IsNot Nothing AndAlso Not SMSflag(n)
    End Function

    Private Function Item(ByVal f As Form, ByVal name As String, ByVal n As Integer) As Control
        If name = "PBSignal" And n = 1 Then Return f.Controls.Find("PBSignal", True)(0)
        Return f.Controls.Find(name & n, True)(0)
    End Function

    ''' <summary>Start N of a window: the line starts and its buttons follow.</summary>
    Sub StartButton(ByVal f As Form, ByVal n As Integer, Optional ByVal quiet As Boolean = False)
        If StartLine(n, quiet) Then ShowButtons(f, n)
    End Sub

    ''' <summary>Stop N of a window, as cmdstop16_Click of SMS Detail2 does it.</summary>
    Sub StopButton(ByVal f As Form, ByVal n As Integer)
        com1 = New OleDbCommand("update autostart set StartSMS" & n & "=false", con)
        com1.ExecuteNonQuery()
        SMSflag(n) = True
        thrSMSCall(n) = Nothing
        ShowButtons(f, n)
    End Sub

    ''' <summary>A line's Start/Stop buttons, signal and number as its state is.</summary>
    Sub ShowButtons(ByVal f As Form, ByVal n As Integer)
        Item(f, "cmdstart", n).Enabled = Not Running(n)
        Item(f, "cmdstop", n).Enabled = Running(n)
        If Not Running(n) Then
            CType(Item(f, "PBSignal", n), PictureBox).Load(AppPath & "/Resources/Signal_strength_0.png")
            Item(f, "lblmobno", n).Text = "(Mobile No)"
        End If
    End Sub

    ''' <summary>A window of lines first..first+9 as it opens: buttons as the lines run, and what they know.</summary>
    Sub LoadLines(ByVal f As Form, ByVal first As Integer)
        Dim any As Boolean = False
        For n As Integer = first To first + 9
            ShowButtons(f, n)
            any = any Or Running(n)
        Next
        f.Controls.Find("cmdstopall", True)(0).Enabled = any
        ShowLines(f, first)
    End Sub

    ''' <summary>Start All: every stopped line of the window that has a device starts.</summary>
    Sub StartAll(ByVal f As Form, ByVal first As Integer)
        For n As Integer = first To first + 9
            If Not Running(n) Then StartButton(f, n, True)
        Next
        f.Controls.Find("cmdstartall", True)(0).Enabled = False
        f.Controls.Find("cmdstopall", True)(0).Enabled = True
    End Sub

    ''' <summary>What the workers of lines first..first+9 know, and their total speed.</summary>
    Sub ShowLines(ByVal f As Form, ByVal first As Integer)
        Dim total As Double = 0
        For n As Integer = first To first + 9
            Item(f, "txtlog", n).Text = SMSLog(n)
            If Lines(n) IsNot Nothing Then
                Item(f, "lblstatus", n).Text = Lines(n).Status
                Item(f, "lblcom", n).Text = Lines(n).PortName
                Item(f, "lbldetail", n).Text = Lines(n).Detail
                Item(f, "lblmobile", n).Text = Lines(n).Mobile
                Item(f, "lblinout", n).Text = Lines(n).InOut
                Item(f, "lblsmstype", n).Text = "Text"
                Item(f, "lbls", n).Text = Lines(n).Success
                Item(f, "lblf", n).Text = Lines(n).Fail
                Item(f, "lblr", n).Text = Lines(n).Received
                Item(f, "lblspeed", n).Text = Lines(n).Speed
                If Running(n) Then CType(Item(f, "PBSignal", n), PictureBox).Load(AppPath & "/Resources/Signal_strength_" & Math.Min(5, Lines(n).Signal \ 6) & ".png")
                total += Lines(n).Speed
            End If
        Next
        f.Controls.Find("lbltotalspeed", True)(0).Text = total
    End Sub
End Module
