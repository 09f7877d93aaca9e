' Polls up to two configured folders for .txt files, each named after a mobile number and holding
' a message body, and turns each file into an outgoing message. The constructor loads the folder,
' channel and priority from settings rows 1 and 2. CheckOutboxDir then loops over both folders,
' reading each file and checking its number through CheckMobile. A valid file is either sent
' directly by web request or inserted as a Pending row in the outbox table. Handled files are
' deleted, and the loop runs until dOutFlag is set.
Imports System.IO
Imports System.Data.OleDb
Imports System.Threading

Public Class DirOutboxClass
    ''' <summary>
    ''' Used only by the constructor to read settings; the inserts go through the shared con1
    ''' instead.
    ''' </summary>
    Dim tcon1 As New OleDbConnection(ConStr)
    Dim tcom1, tcom2 As OleDbCommand
    Dim tdr1, tdr2 As OleDbDataReader

    Dim d, d1 As DirectoryInfo
    Dim f As FileInfo
    Dim sr As StreamReader

    ''' <summary>
    ''' flag holds the result of CheckMobile, where True means the file name is not a usable number.
    ''' act1 and act2 stay False unless the matching settings row is active.
    ''' </summary>
    Dim flag, act1, act2 As Boolean
    Dim fullname, filename, filename1, mobile, message, c As String
    Dim ono As Integer
    Dim myFolder, myChannel, myFolder2, myChannel2 As String
    Dim myPrior, myPrior2 As Integer

    Dim l, l1, i As Integer

    Sub New()
        ' Settings rows are read once here, so changes to the diroutbox table take effect only for
        ' a new instance.
        If tcon1.State = ConnectionState.Closed Then tcon1.Open()
        tcom1 = New OleDbCommand("select * from diroutbox where autonumber=1", tcon1)
        tdr1 = tcom1.ExecuteReader
        If tdr1.Read Then
            ' An inactive or missing row leaves act1 False, so CheckOutboxDir never looks at the
            ' first folder.
            If tdr1("active") = True Then
                act1 = tdr1("active")
                myFolder = tdr1("folderpath")
                myChannel = tdr1("Channel")
                myPrior = tdr1("Priority")
            End If
        End If
        tdr1.Close()

        tcom2 = New OleDbCommand("select * from diroutbox where autonumber=2", tcon1)
        tdr2 = tcom2.ExecuteReader
        If tdr2.Read Then
            If tdr2("active") = True Then
                act2 = tdr2("active")
                myFolder2 = tdr2("folderpath")
                myChannel2 = tdr2("Channel")
                myPrior2 = tdr2("Priority")
            End If
        End If
        tdr2.Close()
        tcon1.Close()

    End Sub

    Public Sub CheckOutboxDir()
        If act1 Then
            d = New DirectoryInfo(myFolder)
        End If

        If act2 Then
            d1 = New DirectoryInfo(myFolder2)
        End If

        ono = -1
        ' Runs until dOutFlag is seen; each pass drains both folders, then sleeps for 2 seconds.
        While True
            Try
                If act1 Then
                    If d.GetFiles("*.txt").Length > 0 Then
                        Dim s() As FileInfo = d.GetFiles("*.txt")
                        For Each fff As FileInfo In s
                            f = fff
                            fullname = f.FullName
                            filename = f.Name

                            sr = New StreamReader(fullname)
                            message = sr.ReadToEnd
                            ' A file that is empty or holds only whitespace is deleted without
                            ' sending.
                            message = Trim(message)
                            sr.Close()

                            If message = "" Then
                                f.Delete()
                                Continue For
                            End If
                            ' Removing the +91 prefix keeps it out of the length check, e.g.
                            ' '+919876543210.txt' becomes '9876543210.txt'.
                            filename = filename.Replace("+91", "")
                            filename = filename.Trim

                            ' CheckMobile reads filename and leaves the number in filename1 and
                            ' the verdict in flag; a rejected name's file is deleted.
                            CheckMobile()
                            If flag Then
                                f.Delete()
                                Continue For
                            End If
                            mobile = filename1
                            ' The web path skips the database entirely and deletes the file after
                            ' MakeWebRequest returns. Add91 is applied only when MobileFormat is
                            ' International.
                            If ThruInternet Then
                                If MobileFormat = "International" Then
                                    mobile = Add91(mobile)
                                End If
                                MakeWebRequest(mobile, message)
                                f.Delete()
                                If dOutFlag Then Exit Sub
                                Continue For
                            End If
                            ' Holding GNo keeps FindNextANo's number and the insert together
                            ' against any code locking the same object, since both share con1 and
                            ' trans.
                            SyncLock GNo
                                Try
                                    trans = con1.BeginTransaction(IsolationLevel.ReadCommitted)
                                    ono = FindNextANo("outbox")
                                    ' Column order is number, mobile, message, current time,
                                    ' channel, priority, status Pending, then 0.
                                    tcom1 = New OleDbCommand("insert into outbox values(" & ono & ",'" & Rep(mobile) & "','" & Rep(message) & "','" & Now & "','" & myChannel & "'," & myPrior & ",'Pending',0) ", con1, trans)
                                    tcom1.ExecuteNonQuery()
                                    trans.Commit()

                                Catch ex As Exception
                                    ' A failed insert is rolled back and the file is kept, so
                                    ' the message is tried again on a later pass.
                                    trans.Rollback()
                                    Continue For
                                End Try
                            End SyncLock
                            ' The file is removed only after the commit, so a stop before this
                            ' point leaves it for the next pass.
                            f.Delete()
                            If dOutFlag Then Exit Sub
                        Next
                        If dOutFlag Then Exit While
                    End If
                End If

                ' Same handling as the first folder, but the rows take the second settings row's
                ' channel and priority.
                If act2 Then
                    If d1.GetFiles("*.txt").Length > 0 Then
                        Dim s() As FileInfo = d1.GetFiles("*.txt")
                        For Each fff As FileInfo In s
                            f = fff
                            fullname = f.FullName
                            filename = f.Name

                            sr = New StreamReader(fullname)
                            message = sr.ReadToEnd
                            message = Trim(message)
                            sr.Close()

                            If message = "" Then
                                f.Delete()
                                Continue For
                            End If
                            filename = filename.Replace("+91", "")
                            filename = filename.Trim

                            CheckMobile()
                            If flag Then
                                f.Delete()
                                Continue For
                            End If
                            mobile = filename1
                            If ThruInternet Then
                                If MobileFormat = "International" Then
                                    mobile = Add91(mobile)
                                End If
                                MakeWebRequest(mobile, message)
                                f.Delete()
                                If dOutFlag Then Exit Sub
                                Continue For
                            End If

                            SyncLock GNo
                                Try
                                    trans = con1.BeginTransaction(IsolationLevel.ReadCommitted)
                                    ono = FindNextANo("outbox")
                                    tcom1 = New OleDbCommand("insert into outbox values(" & ono & ",'" & Rep(mobile) & "','" & Rep(message) & "','" & Now & "','" & myChannel2 & "'," & myPrior2 & ",'Pending',0) ", con1, trans)
                                    tcom1.ExecuteNonQuery()
                                    trans.Commit()

                                Catch ex As Exception
                                    trans.Rollback()
                                    Continue For
                                End Try
                            End SyncLock
                            f.Delete()
                            If dOutFlag Then Exit Sub
                        Next
                        If dOutFlag Then Exit While
                    End If
                End If

                ' Idle time between passes; dOutFlag is checked afterwards, so a stop request
                ' waits at most this long here.
                Thread.Sleep(2000)
                If dOutFlag Then Exit While
            Catch ex As Exception
                If dOutFlag Then Exit While
            End Try
        End While
    End Sub

    Public Sub CheckMobile()
        ' Takes the text before the first dot; the *.txt filter means every name reaching here has
        ' one.
        filename1 = Trim(Mid(filename, 1, InStr(1, filename, ".") - 1))
        l = Len(filename1)
        If l < 10 Then flag = True : Exit Sub
        ' Names longer than 10 may carry a suffix after an underscore, e.g. '9876543210_2' becomes
        ' '9876543210'. Without an underscore the name is kept whole, so a longer all-digit name
        ' still passes.
        If l > 10 Then
            If InStr(1, filename1, "_") > 0 Then
                filename1 = Trim(Mid(filename1, 1, InStr(1, filename1, "_") - 1))
                l = Len(filename1)
            Else
                filename1 = filename
                filename1 = Trim(Mid(filename, 1, InStr(1, filename, ".") - 1))
                l = Len(filename1)
            End If

        End If
        If l < 10 Then flag = True : Exit Sub

        flag = False
        ' Any character outside ASCII 48–57 ('0'–'9') sets flag, and nothing clears it inside the
        ' loop, so one bad character rejects the name.
        For i = 1 To l
            c = Mid(filename1, i, 1)
            If Asc(c) < 48 Or Asc(c) > 57 Then flag = True
        Next
    End Sub

End Class
