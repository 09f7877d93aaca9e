' Shows the rows of the Notsend table in a grid and lets the user page through, search, delete,
' export or resend them. On each Timer1 tick, every Notsend row is moved back into outbox or sent
' over the web. Three query strings hold the view state: ShowGridView runs query to fill the grid,
' cntquery feeds the record-count label, and expquery drives both export writers, so each handler
' that changes the filter rewrites them before calling ShowGridView. Paging covers today's rows
' only, FailCount rows per page, using totrow, totpg and pgnum computed when the form is
' activated. Resending takes one of two paths chosen by ThruInternet: an insert into outbox on
' con1 inside a transaction under SyncLock GNo, or MakeWebRequest, and the Notsend row is deleted
' afterwards.
Imports System.Data.OleDb

Public Class frmFailure
    ''' <summary>
    ''' str is reused for three things: the export file name, one CSV line in WriteText, and the
    ''' channel condition in cmdsearch.
    ''' </summary>
    Dim str As String
    Dim filename As String
    ''' <summary>
    ''' query, cntquery and expquery together describe the current view. query carries a top
    ''' FailCount limit and fills the grid, cntquery counts the same filter without a limit, and
    ''' expquery selects the five exported columns with no limit, so an export can hold more rows
    ''' than the grid shows.
    ''' </summary>
    Dim query, cntquery As String
    Dim expquery As String
    Private files As String()
    ''' <summary>
    ''' Holds one exported row's fields in WriteText; its six slots cover the five columns expquery
    ''' selects.
    ''' </summary>
    Private a(5) As String
    ''' <summary>
    ''' FillChannel replaces this array with the Split result, so its declared size does not limit
    ''' the number of channels.
    ''' </summary>
    Private fls(50) As String
    Dim mobile As String
    Dim mes As String
    Dim chnl As String
    Dim strdttime As String
    Dim f As System.IO.FileInfo
    Dim sr As System.IO.StreamReader
    Dim i, j, k, l, m As Integer
    Dim count As Integer
    ''' <summary>
    ''' Holds the outbox AutoNo last taken from FindNextANo; the load handler sets it to -1 before
    ''' any resend.
    ''' </summary>
    Dim ono As Integer
    Dim no As Integer
    Dim col As ColumnHeader

    Dim first, flag As Boolean
    ''' <summary>
    ''' totrow is today's Notsend row count, totpg is the number of FailCount-sized pages needed for
    ''' it, and pgnum is the page shown, counting from 1. All three are recomputed on every
    ''' activation.
    ''' </summary>
    Dim totrow, pgnum, totpg As Integer

    ''' <summary>
    ''' Runs each time the form becomes active, so the page counts follow rows added or removed
    ''' since the last activation, and pgnum returns to 1.
    ''' </summary>
    Private Sub frmFailure_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized

        ' The pages hold today's rows alone, so they are counted alone.
        com = New OleDbCommand("select count(*) from notsend where Format (createddttime, 'Short Date') ='" & Now.Date.ToShortDateString & "'", con)
        totrow = CType(com.ExecuteScalar, Integer)
        pgnum = 1

        ' Pages are rounded up. With 45 rows and FailCount 20, 45 Mod 20 is 5, so Fix(2.25) + 1
        ' gives 3 pages; 40 rows give exactly 2, and no rows give 0.
        If totrow Mod FailCount > 0 Then
            totpg = (Fix(totrow / FailCount)) + 1
        Else
            totpg = Fix(totrow / FailCount)
        End If
        ShowGridView()
        If totrow > 0 Then
            ' The label shows the first page's range, ending at FailCount, or at totrow when today
            ' has less than a full page, e.g. 7 rows end at 7.
            If totrow >= FailCount Then
                lblrec.Text = "1 To & " & pgnum * FailCount
            Else
                lblrec.Text = "1 To & " & totrow
            End If
        End If

    End Sub
    ''' <summary>
    ''' Fills the channel filter with Any first and then each comma-separated entry of ChannelStr,
    ''' in order; cmdsearch treats Any as matching every ProcessChnl.
    ''' </summary>
    Private Sub FillChannel()
        cmbchannel.Items.Clear()
        fls = ChannelStr.Split(",")
        cmbchannel.Items.Add("Any")
        ' UBound of the Split result covers every entry, including an empty one produced by a
        ' trailing comma.
        For i = 0 To UBound(fls)
            cmbchannel.Items.Add(fls(i))
        Next
    End Sub
    ''' <summary>
    ''' Sets the default view: today's newest FailCount rows in the grid, but the whole table for
    ''' the count and the export. It also adds the header checkbox before the first fill and hides
    ''' the search panel.
    ''' </summary>
    Private Sub frmFailure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        query = "select top " & CStr(FailCount) & " * from Notsend where Format (createddttime, 'Short Date') ='" & Now.Date.ToShortDateString & "' order by autono DESC"
        expquery = "select MobileNo,Message,CreateddtTime,Channel,ProcessChnl from Notsend order by autono DESC"
        cntquery = "select count(*) from Notsend"
        AddSelectAllCheckBox(dgvFailure)
        ShowGridView()
        Panel1.Hide()
        FillChannel()
        ono = -1

    End Sub
    ''' <summary>
    ''' Refills the grid from query, putting AutoNo in column 1 and the message fields in columns 2
    ''' to 6, while column 0 is the checkbox. DeleteRecords and the reply, forward and resend
    ''' handlers read these same column indexes back, so they must change together. Any exception is
    ''' caught here, leaving the grid as far as it got.
    ''' </summary>
    Private Sub ShowGridView()
        Try
            ' Every call rebuilds the grid from scratch, so checkbox states are not carried over a
            ' refresh.
            dgvFailure.Rows.Clear()
            com = New OleDbCommand(query, con)
            dr = com.ExecuteReader
            While dr.Read
                j = dgvFailure.Rows.Add()
                dgvFailure.Item(1, j).Value = dr("AutoNo")
                dgvFailure.Item(2, j).Value = dr("MobileNo")
                dgvFailure.Item(3, j).Value = dr("Message")
                dgvFailure.Item(4, j).Value = dr("CreatedDtTime")
                dgvFailure.Item(5, j).Value = dr("Channel")
                dgvFailure.Item(6, j).Value = dr("ProcessChnl")
            End While
            dr.Close()

            ' count always holds the whole table's size, used for the MDI button caption and Show
            ' All's label. lblcnt, below, uses cntquery and so reflects the current filter. The
            ' reply and forward handlers also overwrite count.
            com = New OleDbCommand("select count(*) from NotSend", con)
            count = CType(com.ExecuteScalar(), Integer)
            ' With no rows, the MDI button shows no count at all.
            If Not count = 0 Then
                ObjMDI.cmdfailure.Text = "Failure (" & CStr(count) & ")"
            Else
                ObjMDI.cmdfailure.Text = "Failure"
            End If
            com1 = New OleDbCommand(cntquery, con)
            lblcnt.Text = com1.ExecuteScalar & " Records"

            If dgvFailure.Rows.Count > 0 Then dgvFailure.Rows(0).Cells(0).Value = False

            RefreshCaption()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub deletetool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletetool.Click

        DeleteRecords()

    End Sub
    ''' <summary>
    ''' Counts the checked rows for the confirmation, then deletes each checked row by matching both
    ''' its mobile number and its AutoNo, and refills the grid. Nothing is deleted unless the user
    ''' answers Yes. A failure stops the loop, with earlier deletions already done.
    ''' </summary>
    Private Sub DeleteRecords()
        Dim msgstr As String
        Try
            Dim checkedcnt As Integer = 0
            For m = 0 To dgvFailure.Rows.Count - 1
                ' A row whose box was never touched holds no value, which compares unequal to
                ' True, so it counts as unchecked.
                If dgvFailure(0, m).Value = True Then checkedcnt += 1
            Next
            msgstr = CStr(MessageBox.Show("Really  want to Delete " & CStr(checkedcnt) & " Checked Records?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question))
            If msgstr = vbYes Then
                For m = 0 To dgvFailure.Rows.Count - 1

                    If dgvFailure(0, m).Value = True Then
                        no = dgvFailure(1, m).Value
                        mobile = dgvFailure(2, m).Value
                        com = New OleDbCommand("delete from notsend where mobileno=? and autono=?", con)
                        com.Parameters.AddWithValue("@mobileno", mobile)
                        com.Parameters.AddWithValue("@autono", no)
                        com.ExecuteNonQuery()
                    End If
                Next
                ObjMDI.StatusStrip.Items(0).Text = "Checked Records Deleted Successfully."
                ShowGridView()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, 0, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the compose form with the one checked row's number and an empty text. Zero or several
    ''' checked rows are refused, because only one recipient can be passed on.
    ''' </summary>
    Private Sub replytool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles replytool.Click
        count = 0
        For m = 0 To dgvFailure.Rows.Count - 1
            If dgvFailure(0, m).Value = True Then
                count += 1
                mobile = dgvFailure(2, m).Value
            End If
        Next
        If Not count = 1 Then
            MsgBox("Reply Not Allowed on Zero or more then One MobileNo.", 0, "Invalid Selection")
            Exit Sub
        End If

        If count = 1 Then
            ' Reuses the compose form when it exists and is not disposed. A closed MDI child is
            ' disposed, so in that case a new one is created under the same MDI parent.
            If Not IsNothing(ObjCompose) Then
                If Not ObjCompose.IsDisposed Then
                    ObjCompose.Show()
                    ObjCompose.BringToFront()
                Else
                    ObjCompose = New frmCompose
                    ObjCompose.MdiParent = Me.MdiParent
                    ObjCompose.Show()
                End If
            Else
                ObjCompose = New frmCompose
                ObjCompose.MdiParent = Me.MdiParent
                ObjCompose.Show()
            End If
            ' Keeps only the last ten characters, so a number stored with a prefix, e.g. 12
            ' digits, reaches the compose box as its final 10.
            If mobile.Length > 10 Then
                mobile = mobile.Substring(mobile.Length - 10)
            End If
            ObjCompose.txtmobileno.Text = mobile
            ObjCompose.txtsms1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Follows the same one-row rule as reply, but carries the checked row's message text and
    ''' leaves the number empty for the user to fill in.
    ''' </summary>
    Private Sub forwardtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles forwardtool.Click
        count = 0
        For m = 0 To dgvFailure.Rows.Count - 1
            If dgvFailure(0, m).Value = True Then
                count += 1
                mes = dgvFailure(3, m).Value
            End If
        Next
        If Not count = 1 Then

            MsgBox("Reply Not Allowed on Zero or more then One MobileNo.", 0, "Invalid Selection")
            Exit Sub
        End If

        If count = 1 Then
            If Not IsNothing(ObjCompose) Then
                If Not ObjCompose.IsDisposed Then
                    ObjCompose.Show()
                    ObjCompose.BringToFront()
                Else
                    ObjCompose = New frmCompose
                    ObjCompose.MdiParent = Me.MdiParent
                    ObjCompose.Show()
                End If
            Else
                ObjCompose = New frmCompose
                ObjCompose.MdiParent = Me.MdiParent
                ObjCompose.Show()
            End If
            ObjCompose.txtmobileno.Text = ""
            ObjCompose.txtsms1.Text = mes

        End If
    End Sub

    ''' <summary>
    ''' Resends each checked row and then deletes it from Notsend. Before sending, the number is cut
    ''' to its last ten characters, and in international format Add91 is also applied before the web
    ''' request.
    ''' </summary>
    Private Sub resendtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resendtool.Click
        Try
            For m = 0 To dgvFailure.Rows.Count - 1
                If dgvFailure(0, m).Value = True Then
                    no = dgvFailure(1, m).Value
                    mobile = dgvFailure(2, m).Value
                    If mobile.Length > 10 Then
                        mobile = mobile.Substring(mobile.Length - 10)
                    End If
                    mes = dgvFailure(3, m).Value
                    chnl = dgvFailure(5, m).Value
                    ' ThruInternet picks the path. False queues the message in outbox with
                    ' priority 50 and status Pending; true sends it at once through
                    ' MakeWebRequest.
                    If ThruInternet = False Then

                        ' GNo is held from FindNextANo through the insert, so any other code that
                        ' locks GNo cannot take the same outbox number between the lookup and the
                        ' insert.
                        SyncLock GNo
                            trans = con1.BeginTransaction(IsolationLevel.ReadCommitted)
                            Try

                            ono = FindNextANo("outbox")


                            ' The insert lists no columns, so the values must follow outbox's
                            ' column order, the same order Timer1 names explicitly: AutoNo,
                            ' MobileNo, Message, CreatedDtTime, Channel, Priority, Status, Scheme.
                            com = New OleDbCommand("insert into outbox values(" & CStr(ono) & ",?,?,'" & Now & "',?,50,'Pending',0) ", con1, trans)
                            com.Parameters.AddWithValue("@mobileno", mobile)
                            com.Parameters.AddWithValue("@message", mes)
                            com.Parameters.AddWithValue("@channel", chnl)
                            com.ExecuteNonQuery()
                            trans.Commit()
                            Catch
                                trans.Rollback()
                                Throw
                            End Try
                        End SyncLock
                    Else
                        If MobileFormat = "International" Then
                            mobile = Add91(mobile)

                        End If
                        MakeWebRequest(mobile, mes)

                    End If
                    ' Deletes using the grid's original number rather than the trimmed value in
                    ' mobile, because the stored value must match exactly.
                    com = New OleDbCommand("delete from notsend where mobileno=? and autono=?", con)
                    com.Parameters.AddWithValue("@mobileno", dgvFailure(2, m).Value)
                    com.Parameters.AddWithValue("@autono", no)
                    com.ExecuteNonQuery()

                End If
            Next
            ShowGridView()
            RefreshCaption()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, 0, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Asks for a file and picks the writer from its extension, compared case-insensitively after
    ''' the last dot: out.CSV gives csv and so WriteText. A name with no dot compares as a whole, so
    ''' it normally falls to Invalid File Type. Cancelling leaves FileName empty, and nothing
    ''' happens.
    ''' </summary>
    Private Sub exporttool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exporttool.Click
        Try

            SaveFileDialog1.InitialDirectory = _
                Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            SaveFileDialog1.Filter = "Excel,CSV & Text (*.xls;*.xlsx;*.csv;*.txt)|*.xls;*.xlsx;*.csv;*.txt"
            SaveFileDialog1.FileName = ""
            SaveFileDialog1.ShowDialog()
            str = SaveFileDialog1.FileName
            filename = str
            If Not str = "" Then
                Try
                    If str.Substring(str.LastIndexOf(".") + 1).ToLower = "xls" Or str.Substring(str.LastIndexOf(".") + 1).ToLower = "xlsx" Then
                        WriteExcel()
                        ObjMDI.StatusStrip.Items(0).Text = "Failure Messages Exported to Excel File."
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "txt" Then

                        ' Text and CSV files get the same comma-separated output.
                        WriteText()
                        ObjMDI.StatusStrip.Items(0).Text = "Failure Messages Exported to Text File."
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "csv" Then

                        WriteText()
                        ObjMDI.StatusStrip.Items(0).Text = "Failure Messages Exported to CSV File."
                    Else
                        MsgBox("Invalid File Type", , "Invalid Type")

                    End If
                Catch ex As Exception
                    MsgBox(ex.ToString & vbCrLf & ex.Message)
                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, 0, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Writes a header line, then one line per expquery row, with each field passed through
    ''' CsvField and joined by commas. A null field comes out empty, since its ToString is empty and
    ''' so compares equal to Nothing.
    ''' </summary>
    Private Sub WriteText()
        Dim sw As New System.IO.StreamWriter(filename)

        sw.WriteLine("Mobile No,Message,Created Date Time,Channel,ProcessChnl")
        com = New OleDbCommand(expquery, con)
        dr = com.ExecuteReader
        While dr.Read
            For i = 0 To dr.FieldCount - 1
                If Not dr(i).ToString = Nothing Then
                    a(i) = dr(i)
                Else
                    a(i) = ""
                End If
            Next
            str = CsvField(a(0))
            For i = 1 To dr.FieldCount - 1
                str = str & "," & CsvField(a(i))
            Next
            sw.WriteLine(str)
        End While
        dr.Close()
        sw.Close()
    End Sub
    ''' <summary>
    ''' Copies the template workbook over the chosen file, opens the copy in Excel and fills one
    ''' sheet row per expquery record starting at row 2, leaving row 1 as the template has it.
    ''' </summary>
    Private Sub WriteExcel()
        Dim oExcel As New Microsoft.Office.Interop.Excel.Application
        Dim oBooks As Microsoft.Office.Interop.Excel.Workbooks
        Dim oBook As Microsoft.Office.Interop.Excel.Workbook
        Dim oSheets As Microsoft.Office.Interop.Excel.Sheets
        Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim strp, sttr As String
        Dim c1, c2 As Char

        ' Removing \bin\debug, case-insensitively, lets a debug build find the Data folder beside
        ' the project. Otherwise the Data folder is looked for under the startup folder itself.
        sttr = Replace(Application.StartupPath, "\bin\debug", "", 1, -1, CompareMethod.Text)
        strp = sttr & "\Data\DummyManager.xlsx"
        Dim f As New System.IO.FileInfo(strp)
        ' The copy overwrites any existing file of that name.
        f.CopyTo(filename, True)

        Try
        oBook = oExcel.Workbooks.Open(filename)
        oBooks = oExcel.Workbooks
        oSheet = oBook.ActiveSheet()

        com = New OleDbCommand(expquery, con)
        dr = com.ExecuteReader
        k = 2
        While dr.Read

            ' Chr(65) is A, and each step moves one letter, so fields 0 to 4 go to columns A to E.
            ' The third record therefore fills A4 to E4, because k started at 2.
            c1 = Chr(65)
            For l = 0 To 4
                oSheet.Range(c1 & k).Value = dr(l)
                c1 = Chr(Asc(c1) + 1)
            Next
            k = k + 1
        End While
        dr.Close()
        oSheet = Nothing
        oBook.Save()
        oBook.Close()
        Catch
            If oBook IsNot Nothing Then oBook.Close(False)
            Throw
        Finally
            oExcel.Quit()
        End Try
        oBooks = Nothing
        oBook = Nothing
        oExcel = Nothing
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Drops the date filter and the FailCount limit, so the grid shows every Notsend row, newest
    ''' first. The label uses count from the previous ShowGridView, which is the whole table's size.
    ''' </summary>
    Private Sub alltool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles alltool.Click
        query = "select * from Notsend order by autono DESC"
        expquery = "select MobileNo,Message,CreateddtTime,Channel,ProcessChnl from Notsend order by autono DESC"
        cntquery = "select count(*) from Notsend"
        lblrec.Text = "1 To & " & count
        ShowGridView()
    End Sub

    ''' <summary>
    ''' Opens the search panel with every field cleared. When the panel is already shown it does
    ''' nothing, so entries in progress are kept.
    ''' </summary>
    Private Sub serachtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serachtool.Click
        If Not Panel1.Visible = True Then
            dtpfrom.Value = Now
            dtpto.Value = Now
            txtdtfrom.Clear()
            txtdtto.Clear()
            txtmobile.Clear()
            txtmes.Clear()
            cmbchannel.Text = ""
            txtdtfrom.Focus()

            Panel1.Show()
        End If
    End Sub

    ''' <summary>
    ''' This button and canceltool both restore the load-time view; only this one also hides the
    ''' panel.
    ''' </summary>
    Private Sub cmdcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcancel.Click
        query = "select top " & CStr(FailCount) & " * from Notsend where Format (createddttime, 'Short Date') ='" & Now.Date.ToShortDateString & "' order by autono DESC"
        expquery = "select MobileNo,Message,CreateddtTime,Channel,ProcessChnl from Notsend order by autono DESC"
        cntquery = "select count(*) from Notsend"
        ShowGridView()
        Panel1.Hide()
    End Sub

    Private Sub canceltool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canceltool.Click
        query = "select top " & CStr(FailCount) & " * from Notsend where Format (createddttime, 'Short Date') ='" & Now.Date.ToShortDateString & "' order by autono DESC"
        expquery = "select MobileNo,Message,CreateddtTime,Channel,ProcessChnl from Notsend order by autono DESC"
        cntquery = "select count(*) from Notsend"
        ShowGridView()
    End Sub

    Private Sub cmdreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdreset.Click
        dtpfrom.Value = Now
        dtpto.Value = Now
        txtdtfrom.Clear()
        txtdtto.Clear()
        txtmobile.Clear()
        txtmes.Clear()
        cmbchannel.Text = ""
        txtdtfrom.Focus()
    End Sub

    ''' <summary>
    ''' Builds all three queries from the filled fields, joined by and. flag records whether a
    ''' condition is already present, so each later one is prefixed with and. Every condition goes
    ''' into all three queries so the grid, count and export agree; only query and expquery get the
    ''' ordering, since a count needs none.
    ''' </summary>
    Private Sub cmdsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsearch.Click
        If txtdtfrom.Text = "" And txtdtto.Text = "" And txtmobile.Text = "" And cmbchannel.Text = "" And txtmes.Text = "" Then
            MsgBox("Enter Details for Proper Search.", , "Enter Details")
            Exit Sub
        End If
        flag = False
        query = "select top " & CStr(FailCount) & " * from Notsend where"
        expquery = "select MobileNo,Message,CreateddtTime,Channel,ProcessChnl from Notsend where"
        cntquery = "select count(*) from Notsend where"
        ' The date range is applied only when both ends are filled; one end alone adds no
        ' condition.
        If Not txtdtfrom.Text = "" And Not txtdtto.Text = "" Then
            If flag = True Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            ' The upper bound is the day after the to date, so every time on the to day falls
            ' inside. A from and to of the same day D searches from D to D plus one day.
            expquery = expquery & " CreateddtTime between #" & JetDate(CDate(txtdtfrom.Text)) & "# and  #" & JetDate(DateAdd(DateInterval.Day, 1, CDate(txtdtto.Text))) & "# "
            query = query & " CreateddtTime between #" & JetDate(CDate(txtdtfrom.Text)) & "# and  #" & JetDate(DateAdd(DateInterval.Day, 1, CDate(txtdtto.Text))) & "# "
            ' Dates inside # literals are read month first, so all three queries write them with
            ' JetDate.
            cntquery = cntquery & " CreateddtTime between #" & JetDate(CDate(txtdtfrom.Text)) & "# and  #" & JetDate(DateAdd(DateInterval.Day, 1, CDate(txtdtto.Text))) & "# "
            flag = True
        End If
        If Not txtmobile.Text = "" Then
            If flag = True Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            ' Single quotes are doubled so the text can sit inside the quoted LIKE pattern. The %
            ' on both sides matches the text anywhere in the number.
            query = query & " mobileno like '%" & Replace(txtmobile.Text, "'", "''") & "%' "
            expquery = expquery & " mobileno like '%" & Replace(txtmobile.Text, "'", "''") & "%' "
            cntquery = cntquery & " mobileno like '%" & Replace(txtmobile.Text, "'", "''") & "%' "
            flag = True
        End If
        If Not txtmes.Text = "" Then
            If flag = True Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            ' Both the column and the search text are lowercased, so the match ignores case.
            query = query & " lcase(message) like '%" & LCase(Replace(txtmes.Text, "'", "''")) & "%' "
            expquery = expquery & " lcase(message) like '%" & LCase(Replace(txtmes.Text, "'", "''")) & "%' "
            cntquery = cntquery & " lcase(message) like '%" & LCase(Replace(txtmes.Text, "'", "''")) & "%' "
            flag = True
        End If

        If Not cmbchannel.Text = "" Then

            If flag = True Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            ' The channel filter compares against ProcessChnl, not Channel. ProcessChnl holds the
            ' line that tried the message, so "Any" matches every line.
            str = " ProcessChnl ='" & Replace(cmbchannel.Text, "'", "''") & "' "
            If cmbchannel.Text = "Any" Then str = " ProcessChnl like '%' "
            expquery = expquery & str
            query = query & str
            cntquery = cntquery & str

            flag = True
        End If
        ' Only query keeps top FailCount, so the grid shows at most one page of matches while
        ' lblcnt and the export cover all of them.
        query = query & " order by autono DESC"
        expquery = expquery & " order by autono DESC"
        ShowGridView()
        Panel1.Hide()
    End Sub

    ''' <summary>
    ''' Copies the picker's text into the box that cmdsearch reads, so a date can be picked or
    ''' typed; CDate later parses whichever text is there.
    ''' </summary>
    Private Sub dtpfrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.ValueChanged
        txtdtfrom.Text = dtpfrom.Text
    End Sub
    Private Sub dtpto_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.ValueChanged
        txtdtto.Text = dtpto.Text
    End Sub

    ''' <summary>
    ''' Shows the newest FailCount of today's rows and labels the range 1 to FailCount, or 1 to
    ''' totrow when today has less than a page.
    ''' </summary>
    Private Sub cmdfirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdfirst.Click
        pgnum = 1

        If totrow >= FailCount Then
            lblrec.Text = "1 To & " & pgnum * FailCount
        Else
            lblrec.Text = "1 To & " & totrow
        End If

        query = "select top " & CStr(FailCount) & " * from NotSend where Format (CreatedDtTime, 'Short Date') ='" & Now.Date & "' order by autono DESC"

        ShowGridView()
    End Sub

    ''' <summary>
    ''' Steps back one page unless already on the first. The inner query takes today's newest
    ''' pgnum*FailCount rows, and the outer one keeps the FailCount lowest AutoNos among them, which
    ''' is page pgnum listed oldest first. With FailCount 20 and pgnum 2, the inner set is the
    ''' newest 40 and the outer keeps the 21st to 40th newest.
    ''' </summary>
    Private Sub cmdprevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdprevious.Click
        If pgnum > 1 Then
            pgnum = pgnum - 1
            lblrec.Text = (pgnum - 1) * FailCount + 1 & " To & " & pgnum * FailCount

        End If

        query = "select top " & CStr(FailCount) & " * from [Select top " & CStr(pgnum * FailCount) & " * from NotSend where Format (CreatedDtTime, 'Short Date') ='" & Now.Date & "' order by autono DESC; ]. as t1 order by autono ASC"

        ShowGridView()
    End Sub

    ''' <summary>
    ''' Advances one page when one remains. On the last page it switches to the not in form because
    ''' the nested top form would return a full page overlapping the one before: with 45 rows it
    ''' would give the oldest 20, 15 of which are already on page 2.
    ''' </summary>
    Private Sub cmdnext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdnext.Click

        If pgnum < totpg Then
            pgnum = pgnum + 1
            If pgnum = totpg Then
                If pgnum = totpg Then
                    lblrec.Text = (pgnum - 1) * FailCount + 1 & " To & " & totrow
                Else
                    lblrec.Text = (pgnum - 1) * FailCount + 1 & " To & " & pgnum * FailCount
                End If
                ' This is the last page. The subquery takes the newest (pgnum-1)*FailCount rows
                ' for today, and the outer query keeps today's remaining rows, newest first. For
                ' example, 45 rows, FailCount 20 and pgnum 3 leave 5 rows.
                query = "select top " & FailCount & " * from NotSend where Format (CreatedDtTime, 'Short Date') ='" & Now.Date & "' and autono not in (select top " & (pgnum - 1) * FailCount & " autono from NotSend where Format (CreatedDtTime, 'Short Date') ='" & Now.Date & "' order by autono DESC) order by autono DESC"
            ElseIf pgnum < totpg Then
                If pgnum = totpg Then
                    lblrec.Text = (pgnum - 1) * FailCount + 1 & " To & " & totrow
                Else
                    lblrec.Text = (pgnum - 1) * FailCount + 1 & " To & " & pgnum * FailCount
                End If
                ' Middle pages use the same nested query as cmdprevious, so the page is listed
                ' oldest first.
                query = "select top " & CStr(FailCount) & " * from [Select top " & CStr(pgnum * FailCount) & " * from NotSend where Format (CreatedDtTime, 'Short Date') ='" & Now.Date & "' order by autono DESC; ]. as t1 order by autono ASC"
            End If
        End If
        ShowGridView()
    End Sub
    ''' <summary>
    ''' Jumps to page totpg and labels it from its first row to totrow, e.g. 45 rows with FailCount
    ''' 20 give 41 to 45.
    ''' </summary>
    Private Sub cmdlast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlast.Click
        pgnum = totpg
        If totrow >= FailCount Then
            lblrec.Text = (pgnum - 1) * FailCount + 1 & " To & " & totrow
        Else
            lblrec.Text = "1 To & " & totrow
        End If
        ' The same query as the last branch of cmdnext; with one page or none, the first page's.
        If pgnum > 1 Then
            query = "select top " & FailCount & " * from NotSend where Format (CreatedDtTime, 'Short Date') ='" & Now.Date & "' and autono not in (select top " & (pgnum - 1) * FailCount & " autono from NotSend where Format (CreatedDtTime, 'Short Date') ='" & Now.Date & "' order by autono DESC) order by autono DESC"
        Else
            query = "select top " & FailCount & " * from NotSend where Format (CreatedDtTime, 'Short Date') ='" & Now.Date & "' order by autono DESC"
        End If
        ShowGridView()
    End Sub


    ''' <summary>
    ''' Resends every Notsend row, oldest AutoNo first, by the same two paths as resendtool,
    ''' deleting each one after it is sent. Numbers are not cut to ten characters here. A failed
    ''' outbox insert is rethrown out of this handler, leaving that row and all later rows in
    ''' Notsend.
    ''' </summary>
    Private Sub ResendAllTool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResendAllTool.Click
        com1 = New OleDbCommand("select * from Notsend order by autono", con)
        dr1 = com1.ExecuteReader
        While dr1.Read
            no = dr1("autono")
            mobile = dr1("mobileno")
            mes = dr1("message")
            chnl = dr1("channel")
            If ThruInternet = False Then
                SyncLock GNo
                    trans = con1.BeginTransaction(IsolationLevel.ReadCommitted)
                    Try

                    ono = FindNextANo("outbox")


                    com = New OleDbCommand("insert into outbox values(" & CStr(ono) & ",?,?,'" & Now & "',?,50,'Pending',0) ", con1, trans)
                    com.Parameters.AddWithValue("@mobileno", mobile)
                    com.Parameters.AddWithValue("@message", mes)
                    com.Parameters.AddWithValue("@channel", chnl)
                    com.ExecuteNonQuery()
                    trans.Commit()
                    Catch
                        trans.Rollback()
                        Throw
                    End Try
                End SyncLock

            Else
                If MobileFormat = "International" Then
                    mobile = Add91(mobile)
                End If
                MakeWebRequest(mobile, mes)

            End If
            ' The delete matches the number as read from the reader, because mobile may have been
            ' changed by Add91.
            com = New OleDbCommand("delete from notsend where mobileno=? and autono=?", con)
            com.Parameters.AddWithValue("@mobileno", dr1("mobileno"))
            com.Parameters.AddWithValue("@autono", no)
            com.ExecuteNonQuery()
        End While
        dr1.Close()
        ShowGridView()
    End Sub
    ''' <summary>
    ''' Places an unbound SelectAll checkbox over the header of column 0 and wires the handlers that
    ''' keep it and the row checkboxes in step. The box is centred in the header cell: a header 40
    ''' pixels wide puts it 13 pixels in, from (40 - 14) / 2.
    ''' </summary>
    Private Sub AddSelectAllCheckBox(ByVal theDataGridView As DataGridView)
        ' Create a CheckBox and add it to the control
        Dim checkBox As New CheckBox
        checkBox.Name = "SelectAll"
        checkBox.Size = New Size(14, 14)
        Dim r As Rectangle = theDataGridView.GetCellDisplayRectangle(0, -1, True)
        ' Set the location of the checkbox, allowing for the border of the column header etc...
        checkBox.Location = New Point( _
        r.Location.X + (r.Width - checkBox.Width) / 2, _
        r.Location.Y + (r.Height - checkBox.Height) / 2)
        ' Set the BackColor of the check box to match the column header
        checkBox.BackColor = Color.White
        ' Add the checkbox to the control
        theDataGridView.Controls.Add(checkBox)
        ' Assign Event Handlers to the events
        AddHandler checkBox.Click, AddressOf HeaderCheckBox_Click
        ' CellValueChanged keeps the header box in step with the row boxes. Committing on the
        ' dirty state makes that event fire as soon as a box is clicked, not only when the cell is
        ' left.
        AddHandler theDataGridView.CellValueChanged, AddressOf DataGridView_CellChecked
        AddHandler theDataGridView.CurrentCellDirtyStateChanged, AddressOf DataGridView_CurrentCellDirtyStateChanged
        ' Mono marks a clicked box dirty only when the cell is left, so the click commits it too.
        AddHandler theDataGridView.CellContentClick, AddressOf DataGridView_CurrentCellDirtyStateChanged
    End Sub
    ''' <summary>
    ''' True while HeaderCheckBox_Click sets every row, so that DataGridView_CellChecked ignores the
    ''' value changes this causes instead of resetting the header box partway through the loop.
    ''' </summary>
    Private _IsSelectAllChecked As Boolean
    ' Change all of the CheckBoxes Values to match that of the header
    Private Sub HeaderCheckBox_Click(ByVal sender As Object, ByVal e As EventArgs)
        _IsSelectAllChecked = True
        Dim headerCheckBox As CheckBox = DirectCast(sender, CheckBox)
        Dim theDataGridView As DataGridView = DirectCast(headerCheckBox.Parent, DataGridView)
        For Each row As DataGridViewRow In theDataGridView.Rows
            row.Cells(0).Value = headerCheckBox.Checked
        Next
        ' EndEdit commits the cell still being edited, so the current cell also shows the new
        ' value.
        theDataGridView.EndEdit()
        _IsSelectAllChecked = False
    End Sub
    Private Sub DataGridView_CellChecked(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        Dim theDataGridView As DataGridView = DirectCast(sender, DataGridView)
        If Not _IsSelectAllChecked AndAlso e.ColumnIndex = 0 Then
            ' A checkbox in the Selected column was checked
            If theDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = False Then
                ' Because this CheckBox is unchecked the SelectAll CheckBox should be too
                DirectCast(theDataGridView.Controls("SelectAll"), CheckBox).Checked = False
            Else
                ' Assume that the SelectAll checkBox should be checked. It will be set as 
                '   unchecked below when we find an unchecked row
                Dim areAllChecked As Boolean = True
                For Each row As DataGridViewRow In theDataGridView.Rows
                    If row.Cells(0).Value = False Then
                        areAllChecked = False
                        Exit For
                    End If
                Next
                ' Set the Header CheckBox as appropriate.
                DirectCast(theDataGridView.Controls("SelectAll"), CheckBox).Checked = areAllChecked
            End If
        End If
    End Sub
    ''' <summary>
    ''' Commits a checkbox click at once, so CellValueChanged fires and DeleteRecords and the other
    ''' handlers read the new state.
    ''' </summary>
    Private Sub DataGridView_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim theDataGridView As DataGridView = DirectCast(sender, DataGridView)
        ' If a checkBox cell is clicked on then commit the change of the state
        If TypeOf theDataGridView.CurrentCell Is DataGridViewCheckBoxCell Then
            theDataGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub
    ''' <summary>
    ''' Each tick moves every Notsend row, oldest first, back to outbox or sends it over the web,
    ''' then refreshes the grid. The three queries are reset to the load-time view first, so a tick
    ''' replaces any search or page the user had open.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        query = "select top " & CStr(FailCount) & " * from Notsend where Format (createddttime, 'Short Date') ='" & Now.Date.ToShortDateString & "' order by autono DESC"
        expquery = "select MobileNo,Message,CreateddtTime,Channel,ProcessChnl from Notsend order by autono DESC"
        cntquery = "select count(*) from Notsend"
        Try

            com1 = New OleDbCommand("select Autono,MobileNo,Message,CreatedDtTime,Channel,ProcessChnl from Notsend order by autono", con)
            dr1 = com1.ExecuteReader
            While dr1.Read
                no = dr1("autono")
                mobile = dr1("mobileno")
                mes = dr1("message")
                chnl = dr1("channel")
                If ThruInternet = False Then
' On the outbox path, the insert and the delete share one transaction on con1, so a row is either
' moved or left where it was. If the database reports the row as locked, the transaction is rolled
' back and the same row is tried again from lp, retaking GNo. Any other error is rolled back and
' the loop moves on, leaving that row in Notsend.
lp:
                    SyncLock GNo
                        Try
                            trans = con1.BeginTransaction(IsolationLevel.ReadCommitted)

                            ono = FindNextANo("outbox")


                            com = New OleDbCommand("insert into outbox(AutoNo,MobileNo,Message,CreatedDtTime,Channel,Priority,Status,Scheme) values(" & CStr(ono) & ",?,?,'" & Now & "',?,50,'Pending',0) ", con1, trans)
                            com.Parameters.AddWithValue("@mobileno", mobile)
                            com.Parameters.AddWithValue("@message", mes)
                            com.Parameters.AddWithValue("@channel", chnl)


                            com.ExecuteNonQuery()
                            com = New OleDbCommand("delete from notsend where mobileno=? and autono=?", con1, trans)
                            com.Parameters.AddWithValue("@mobileno", mobile)
                            com.Parameters.AddWithValue("@autono", no)
                            com.ExecuteNonQuery()
                            trans.Commit()

                        Catch ex As Exception
                            If (ex.Message.Contains("Could not update; currently locked")) Then
                                trans.Rollback()
                                GoTo lp
                            Else
                                trans.Rollback()
                            End If

                        End Try
                    End SyncLock

                Else
                    If MobileFormat = "International" Then
                        mobile = Add91(mobile)

                    End If
                    ' The web path has no transaction: the row is deleted only after
                    ' MakeWebRequest returns, so an exception from it keeps the row in Notsend.
                    MakeWebRequest(mobile, mes)
                    com = New OleDbCommand("delete from notsend where mobileno=? and autono=?", con)
                    com.Parameters.AddWithValue("@mobileno", dr1("mobileno"))
                    com.Parameters.AddWithValue("@autono", no)
                    com.ExecuteNonQuery()
                End If

            End While
            dr1.Close()
            RefreshCaption()
            ShowGridView()

        Catch ex As Exception
            ' The rows left stay in Notsend for the next tick.
            If dr1 IsNot Nothing AndAlso Not dr1.IsClosed Then dr1.Close()
            ObjMDI.StatusStrip.Items(0).Text = ex.Message
        End Try
    End Sub
End Class
