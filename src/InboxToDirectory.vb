Imports System.Data.OleDb
Imports System.Threading.Thread
Imports System.IO
''' <summary>
''' Polls unread received rows, writes each message to a text file in the folder set in Inboxtodir,
''' then marks the row read.
''' </summary>
Public Class InboxToDirectory

    Dim tcon1 As New OleDbConnection(ConStr)
    Dim tcom1, tcom2, tcom3 As OleDbCommand
    Dim tdr1, tdr2, tdr3 As OleDbDataReader
    Dim folpath, mobile, message As String
    Dim rno, i, p As Integer
    Sub New()

    End Sub
    Public Sub ReadInbox()
        If tcon1.State = ConnectionState.Closed Then tcon1.Open()
        While True
            Try
                ' "Any" wins: when it is present, the per-channel checks are skipped and all
                ' unread rows go to one folder.
                If ReadChannelStr.Contains("Any") Then

                    tcom1 = New OleDbCommand("select * from Inboxtodir where channel='Any' ", tcon1)
                    tdr1 = tcom1.ExecuteReader
                    If tdr1.Read Then
                        folpath = tdr1("dirpath")
                    End If
                    tdr1.Close()

                    If folpath <> "" Then
                        tcom3 = New OleDbCommand("select * from received where [read]=False ", tcon1)
                        tdr3 = tcom3.ExecuteReader
                        While tdr3.Read
                            rno = tdr3("autono")
                            mobile = tdr3("mobileno")
                            message = tdr3("message")
                            ' The file is written before the row is marked read. A failure between
                            ' the two leaves the row unread, so it is written again on a later
                            ' pass under a suffixed name.
                            Generate(folpath, mobile, message)
                            tcom1 = New OleDbCommand("update received set [read]=True where autono=" & rno & " ", tcon1)
                            tcom1.ExecuteNonQuery()
                        End While
                        tdr3.Close()
                    End If
                Else

                    If ReadChannelStr.Contains("Channel1") Then
                        CheckChannel("Channel1")
                    End If
                    If ReadChannelStr.Contains("Channel2") Then
                        CheckChannel("Channel2")
                    End If
                    If ReadChannelStr.Contains("Channel3") Then
                        CheckChannel("Channel3")
                    End If
                    If ReadChannelStr.Contains("Channel4") Then
                        CheckChannel("Channel4")
                    End If
                    If ReadChannelStr.Contains("Channel5") Then
                        CheckChannel("Channel5")
                    End If
                    If ReadChannelStr.Contains("Channel6") Then
                        CheckChannel("Channel6")
                    End If
                    If ReadChannelStr.Contains("Channel7") Then
                        CheckChannel("Channel7")
                    End If
                    If ReadChannelStr.Contains("Channel8") Then
                        CheckChannel("Channel8")
                    End If
                    If ReadChannelStr.Contains("Channel9") Then
                        CheckChannel("Channel9")
                    End If
                    If ReadChannelStr.Contains("Channel10") Then
                        CheckChannel("Channel10")
                    End If




                End If

                Sleep(1000)
                If InboxDirFlag Then Exit While
            Catch ex As Exception
                ' The error is shown in the main window's status bar, and the next attempt waits
                ' 10 seconds.
                ObjMDI.StatusStrip.Items(0).Text = ex.Message & ex.StackTrace
                Sleep(10000)
                If InboxDirFlag Then Exit While
            End Try
        End While
    End Sub

    Private Sub CheckChannel(ByVal ch As String)
        ' Cleared so a channel without an Inboxtodir row, or with an empty path, is skipped.
        folpath = ""
        tcom1 = New OleDbCommand("select * from Inboxtodir where channel='" & ch & "' ", tcon1)
        tdr1 = tcom1.ExecuteReader
        If tdr1.Read Then
            folpath = tdr1("dirpath")
        End If
        tdr1.Close()

        If folpath <> "" Then
            tcom3 = New OleDbCommand("select * from received where [read]=False and channel='" & ch & "' ", tcon1)
            tdr3 = tcom3.ExecuteReader
            While tdr3.Read
                rno = tdr3("autono")
                mobile = tdr3("mobileno")
                message = tdr3("message")
                Generate(folpath, mobile, message)
                tcom1 = New OleDbCommand("update received set [read]=True where autono=" & rno & " ", tcon1)
                tcom1.ExecuteNonQuery()
            End While
            tdr3.Close()
        End If
    End Sub

    ''' <summary>
    ''' path is joined straight to the name, so it must end with a separator. Example: if
    ''' "98765.txt" and "98765_1.txt" exist, the message goes to "98765_2.txt". Suffixes start at 1
    ''' and use the first free one.
    ''' </summary>
    Private Sub Generate(ByVal path As String, ByVal fname As String, ByVal message As String)
        Dim i As Integer = 0
        If fileexist(path & fname & ".txt") = True Then
            i = i + 1
            Dim fileexist As Boolean = False
            While fileexist = False
                If Me.fileexist(path & fname & "_" & i & ".txt") = False Then
                    Dim sw As New StreamWriter(path & fname & "_" & i & ".txt")
                    sw.Write(message)
                    fileexist = True
                    sw.Close()
                Else
                    i = i + 1
                End If
            End While
        Else
            Dim sw As New StreamWriter(path & fname & ".txt")
            sw.Write(message)
            sw.Close()
        End If
    End Sub


    Function fileexist(ByVal f As String) As Boolean
        Dim f1 As New FileInfo(f)
        If f1.Exists Then
            Return True
        Else
            Return False
        End If
    End Function


End Class
