' Shows received text messages in a grid and lets the user page through today's rows, search,
' delete, mark as read or unread, reply to or forward one message, count messages per mobile
' number, and export to a text, CSV or Excel file. Every view is driven by three shared query
' strings: query fills the grid, cntquery feeds the record-count label and expquery feeds the
' export. Load, cancel, search, paging and the timer rebuild these strings and then call
' ShowGridView, which always re-reads from the database. A checkbox drawn over the first column's
' header selects or clears every row, and the grid's checkbox events keep it in step with the row
' boxes.
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Office.Interop
Public Class frmInbox
    ''' <summary>
    ''' query, expquery and cntquery are rebuilt together by each handler that changes the view, so
    ''' a search also changes what gets exported and counted.
    ''' </summary>
    Dim str, filename, pname, cntquery, query, expquery As String
    ''' <summary>
    ''' values has seven slots, indexes 0 to 6, one for each column of expquery, and WriteText
    ''' reuses it for every row; fls is replaced by the array that Split returns.
    ''' </summary>
    Dim files(), values(6), fls(50) As String
    Dim mobile, mes, strdttime, strdttime1 As String
    Dim f As FileInfo
    Dim sr As StreamReader
    ''' <summary>
    ''' These counters are shared by every method, so a loop variable such as i, j or m carries no
    ''' value from one call to the next that can be relied on.
    ''' </summary>
    Dim i, j, k, l, m As Integer
    Dim count, no As Integer
    Dim col As ColumnHeader
    Dim li As ListViewItem
    Dim first, flag As Boolean
    ''' <summary>
    ''' Paging state: totrow is today's row count, pgnum the current page from 1, and totpg the page
    ''' count for a page size of InCount.
    ''' </summary>
    Dim totrow, pgnum, totpg As Integer
    ''' <summary>
    ''' Set while the header checkbox writes all row boxes, so DataGridView_CellChecked ignores the
    ''' value changes it causes.
    ''' </summary>
    Private _IsSelectAllChecked As Boolean

    ''' <summary>
    ''' Runs on each activation, not only the first, so the channel list, the page count and the
    ''' grid are refreshed whenever the form regains focus; query is not reset here, so the current
    ''' view is simply re-read.
    ''' </summary>
    Private Sub frmInbox_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
        FillChannel()
        ' The pages hold today's rows alone, so they are counted alone.
        com = New OleDbCommand("select count(*) from Received where Format (createddttime, 'Short Date') ='" & Now.Date.ToShortDateString & "'", con)
        totrow = CInt(com.ExecuteScalar())
        pgnum = 1
        ' Whole pages plus one for any remainder: 45 rows with InCount 20 gives 45 Mod 20 = 5, so
        ' totpg = Fix(2.25) + 1 = 3; 40 rows gives exactly 2; 0 rows gives 0.
        If totrow Mod InCount > 0 Then
            totpg = Fix(totrow / InCount) + 1
        Else
            totpg = Fix(totrow / InCount)
        End If

        ShowGridView()
        ' The range label is set only when today has rows, and shows the first page's span capped
        ' at totrow.
        If (totrow > 0) Then
            If totrow >= InCount Then
                lblrec.Text = "1 To & " & (pgnum * InCount)
            Else
                lblrec.Text = "1 To & " & totrow
            End If
        End If
    End Sub
    ''' <summary>
    ''' The combo box lists "Any" first, then each comma-separated entry of ChannelStr in order, so
    ''' an empty ChannelStr still yields one empty entry after "Any".
    ''' </summary>
    Private Sub FillChannel()
        cmbchannel.Items.Clear()
        fls = ChannelStr.Split(",")
        cmbchannel.Items.Add("Any")
        For i = 0 To UBound(fls)
            cmbchannel.Items.Add(fls(i))
        Next
    End Sub
    ''' <summary>
    ''' The default queries must be set before ShowGridView runs, and Load comes before the first
    ''' Activated, which reuses query as it stands.
    ''' </summary>
    Private Sub frmInbox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        query = "select top " & InCount & " * from Received where Format (createddttime, 'Short Date') ='" & Now.Date.ToShortDateString & "' order by autono DESC"
        expquery = "select MobileNo,PersonName,Message,CreateddtTime,Channel,[Read],SentTime from Received order by autono DESC"
        cntquery = "select count(*) from Received"
        AddSelectAllCheckBox(dgvInbox)
        ShowGridView()
        Panel1.Hide()
        Panel2.Hide()
        FillChannel()
    End Sub
    ''' <summary>
    ''' Column 0 is the row checkbox and is not filled from the database; columns 1 to 8 take the
    ''' row's fields, and AutoNo in column 1 plus MobileNo in column 2 are what the delete and mark
    ''' handlers use to find the row again.
    ''' </summary>
    Private Sub ShowGridView()

        Try
            dgvInbox.Rows.Clear()
            com = New OleDbCommand(query, con)
            dr = com.ExecuteReader
            While dr.Read
                j = dgvInbox.Rows.Add
                dgvInbox.Item(1, j).Value = dr("AutoNo")
                dgvInbox.Item(2, j).Value = dr("MobileNo")
                dgvInbox.Item(3, j).Value = dr("PersonName")
                dgvInbox.Item(4, j).Value = dr("Message")
                dgvInbox.Item(5, j).Value = dr("CreatedDtTime")
                dgvInbox.Item(6, j).Value = dr("Channel")
                dgvInbox.Item(7, j).Value = dr("Read")
                dgvInbox.Item(8, j).Value = dr("SentTime")
                ' Unread rows get a blue background with white text, so the highlight tracks the
                ' Read flag each time the grid is refreshed.
                If (dr("Read") = False) Then
                    dgvInbox.Rows(j).DefaultCellStyle.BackColor = Color.RoyalBlue
                    dgvInbox.Rows(j).DefaultCellStyle.ForeColor = Color.White
                End If
            End While
            dr.Close()
            ' The inbox button caption always counts the whole table, whatever filter the grid is
            ' showing.
            com = New OleDbCommand("select count(*) from Received", con)
            count = CInt(com.ExecuteScalar())
            If count <> 0 Then
                ObjMDI.cmdinbox.Text = "Inbox (" & count & ")"
            Else
                ObjMDI.cmdinbox.Text = "Inbox"
            End If

            ' cntquery follows the active search, so lblcnt can differ from the button caption
            ' above.
            com1 = New OleDbCommand(cntquery, con)
            lblcnt.Text = com1.ExecuteScalar & " Records"
            ' Setting the first row's box explicitly gives it a False value instead of an empty
            ' one before any comparison with True.
            If dgvInbox.Rows.Count > 0 Then dgvInbox.Rows(0).Cells(0).Value = False
            RefreshCaption()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub deletetool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletetool.Click
        DeleteRecords()
    End Sub
    ''' <summary>
    ''' Works on whatever rows are checked at the time; it changes nothing unless the user answers
    ''' Yes.
    ''' </summary>
    Private Sub DeleteRecords()
        Try
            Dim answer As String = MessageBox.Show("Really  want to Delete Checked Records?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If answer = DialogResult.Yes Then
                ' A row is matched by both its mobile number and its autono, so each checked grid
                ' row removes at most the one record it shows.
                For m = 0 To dgvInbox.Rows.Count - 1
                    If dgvInbox.Item(0, m).Value = True Then
                        no = CInt(dgvInbox.Item(1, m).Value)
                        mobile = dgvInbox.Item(2, m).Value
                        ' The OleDb provider binds "?" placeholders by position, so the parameters
                        ' must be added in the same order as they appear in the SQL.
                        com = New OleDbCommand("delete from Received where mobileno=? and autono=?", con)
                        com.Parameters.AddWithValue("@mobileno", mobile)
                        com.Parameters.AddWithValue("@autono", no)
                        com.ExecuteNonQuery()
                    End If
                Next
                ObjMDI.StatusStrip.Items(0).Text = "Checked Records Deleted Successfully."
                ' The grid is re-read only after every checked row is handled, because the loop
                ' indexes the rows as they are shown.
                ShowGridView()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Reply needs exactly one checked row; its mobile number is carried to the compose form.
    ''' </summary>
    Private Sub replytool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles replytool.Click
        count = 0
        For m = 0 To dgvInbox.Rows.Count - 1
            If dgvInbox.Item(0, m).Value = True Then
                count += 1
                ' With several rows checked, mobile would end up as the last one's number, but the
                ' count test below rejects that case.
                mobile = dgvInbox.Item(2, m).Value
            End If
        Next
        If count <> 1 Then
            MsgBox("Reply Not Allowed on Zero or more then One MobileNo.", MsgBoxStyle.OkOnly, "Invalid Selection")
        ElseIf count = 1 Then
            ' The compose form is reused while it is open, and a new one is created under the same
            ' MDI parent when it was never made or has been closed.
            If Not IsNothing(ObjCompose) Then
                If Not ObjCompose.IsDisposed Then
                    ObjCompose.Show()
                    ObjCompose.BringToFront()
                Else

                    ObjCompose = New frmCompose()
                    ObjCompose.MdiParent = Me.MdiParent
                    ObjCompose.Show()
                End If
            Else
                ObjCompose = New frmCompose()
                ObjCompose.MdiParent = Me.MdiParent
                ObjCompose.Show()
            End If
            ' Only the last 10 characters are kept, so a 12-character number loses its first two
            ' characters; numbers of 10 or fewer are left as they are.
            If mobile.Length > 10 Then
                mobile = mobile.Substring(mobile.Length - 10)
            End If
            ObjCompose.txtmobileno.Text = mobile
            ObjCompose.txtsms1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Forward works like reply but carries the message text from column 4 and leaves the mobile
    ''' number blank for the user to fill in.
    ''' </summary>
    Private Sub forwardtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles forwardtool.Click
        count = 0
        For m = 0 To dgvInbox.Rows.Count - 1
            If dgvInbox.Item(0, m).Value = True Then
                count += 1
                mes = dgvInbox.Item(4, m).Value
            End If
        Next
        If count <> 1 Then
            MsgBox("Reply Not Allowed on Zero or more then One MobileNo.", MsgBoxStyle.OkOnly, "Invalid Selection")
        ElseIf count = 1 Then
            If Not IsNothing(ObjCompose) Then
                If Not ObjCompose.IsDisposed Then
                    ObjCompose.Show()
                    ObjCompose.BringToFront()
                Else

                    ObjCompose = New frmCompose()
                    ObjCompose.MdiParent = Me.MdiParent
                    ObjCompose.Show()
                End If
            Else
                ObjCompose = New frmCompose()
                ObjCompose.MdiParent = Me.MdiParent
                ObjCompose.Show()
            End If
            ObjCompose.txtmobileno.Text = ""
            ObjCompose.txtsms1.Text = mes
        End If
    End Sub

    ''' <summary>
    ''' Sets the Read flag to True for each checked row, matched by mobile number and autono, and
    ''' then redraws so the blue highlight disappears.
    ''' </summary>
    Private Sub markreadtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles markreadtool.Click
        Try
            For m = 0 To dgvInbox.Rows.Count - 1
                If dgvInbox.Item(0, m).Value = True Then
                    no = CInt(dgvInbox.Item(1, m).Value)
                    mobile = dgvInbox.Item(2, m).Value
                    com = New OleDbCommand("update received set [read]=True where mobileno=? and autono=?", con)
                    com.Parameters.AddWithValue("@mobileno", mobile)
                    com.Parameters.AddWithValue("@autono", no)
                    com.ExecuteNonQuery()
                End If
            Next
            ShowGridView()
        Catch ex As Exception
            ObjMDI.StatusStrip.Items(0).Text = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' The chosen file's extension picks the writer: xls and xlsx go to Excel, while txt and csv
    ''' both use WriteText and so receive the same comma-separated content.
    ''' </summary>
    Private Sub exporttool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exporttool.Click
        Try
            SaveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            SaveFileDialog1.Filter = "Excel,CSV & Text (*.xls;*.xlsx;*.csv;*.txt)|*.xls;*.xlsx;*.csv;*.txt"
            SaveFileDialog1.FileName = ""
            SaveFileDialog1.ShowDialog()
            str = SaveFileDialog1.FileName
            filename = str
            If str <> "" Then
                Try
                    ' The extension is the text after the last dot, compared in lower case, so
                    ' "Report.XLSX" counts as xlsx.
                    If str.Substring(str.LastIndexOf(".") + 1).ToLower = "xls" Or str.Substring(str.LastIndexOf(".") + 1).ToLower = "xlsx" Then
                        WriteExcel()
                        ObjMDI.StatusStrip.Items(0).Text = "Inbox Exported to Excel File."
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "txt" Then
                        WriteText()
                        ObjMDI.StatusStrip.Items(0).Text = "Inbox Exported to Text File."
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "csv" Then
                        WriteText()
                        ObjMDI.StatusStrip.Items(0).Text = "Inbox Exported to CSV File."
                    Else
                        MsgBox("Invalid File Type", , "Invalid Type")
                    End If
                Catch ex As Exception
                    MsgBox(ex.ToString & vbNewLine & ex.Message)
                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Writes a header line, then one comma-joined line for each row of expquery, with each value
    ''' passed through CsvField.
    ''' </summary>
    Private Sub WriteText()
        Dim sw As New StreamWriter(filename)
        sw.WriteLine("Mobile No,Person Name,Message,Created Date Time,Channel,Read,SentTime")
        com = New OleDbCommand(expquery, con)
        dr = com.ExecuteReader
        While dr.Read = True
            For i = 0 To dr.FieldCount - 1
                ' DBNull's text is empty, and VB treats an empty string as equal to Nothing, so
                ' null fields are written as empty strings.
                If dr.Item(i).ToString <> Nothing Then
                    values(i) = dr.Item(i)
                Else : values(i) = ""
                End If
            Next
            ' The first field starts the line and each later field adds a leading comma, so a row
            ' of seven fields has six commas.
            str = CsvField(values(0))
            For i = 1 To dr.FieldCount - 1
                str = str & "," & CsvField(values(i))
            Next
            sw.WriteLine(str)
        End While
        dr.Close()
        sw.Close()
    End Sub
    ''' <summary>
    ''' Copies a template workbook to the chosen path, opens that copy in Excel and fills it from
    ''' expquery.
    ''' </summary>
    Private Sub WriteExcel()
        'EXCEL PROGM ..... STARTS

        Dim exApp As New Microsoft.Office.Interop.Excel.ApplicationClass
        ' The Replace is case-insensitive and removes every "\bin\debug" from the startup path, so
        ' the template is looked up in the project's Data folder when run from a debug build.
        Dim n As String = Replace(Application.StartupPath, "\bin\debug", "", 1, , CompareMethod.Text)
        n = n & "\Data\DummyInbox.xlsx"
        Dim f As New FileInfo(n)
        ' The copy overwrites any file that is already at the chosen path.
        f.CopyTo(filename, True)
        Dim exBook As Microsoft.Office.Interop.Excel.Workbook
        Dim exSheet As Microsoft.Office.Interop.Excel.Worksheet

        Try
        exBook = exApp.Workbooks.Open(filename)
        exSheet = exBook.ActiveSheet

        com = New OleDbCommand(expquery, con)
        dr = com.ExecuteReader
        ' Rows are written from sheet row 2 onward, one sheet row for each record.
        k = 2
        While dr.Read = True
            j = 65
            i = 0
            Do
                ' j starts at 65, the character code of "A", so the address runs A2, B2, and so
                ' on; the loop stops after i = 5, so only the first six fields reach columns A to
                ' F and SentTime is not written.
                exSheet.Range(Chr(j) & k).Value = dr(i)
                j = j + 1
                i = i + 1
            Loop While i <= 5
            k = k + 1
        End While
        dr.Close()

        'Save it to the proper file location path
        exBook.Save()

        'Close the workbook and quit executable
        exBook.Close()
        Catch
            ' On any error the workbook is closed without saving, and the exception is raised
            ' again for the caller's handler.
            If exBook IsNot Nothing Then exBook.Close(False)
            Throw
        Finally
            ' Excel is told to quit whether the export succeeded or failed.
            exApp.Quit()
        End Try

        'Clean up memory used by COM objects
        exSheet = Nothing
        exBook = Nothing
        exApp = Nothing


        'EXCEL PROGM ..... ENDS
    End Sub
    ''' <summary>
    ''' Opens the search panel with every field cleared, only if it is hidden, so a second click
    ''' keeps what was typed.
    ''' </summary>
    Private Sub serachtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serachtool.Click
        If Panel1.Visible = False Then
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
    ''' Returns to today's first page, the default export and the full-table count, then hides the
    ''' search panel.
    ''' </summary>
    Private Sub canceltool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canceltool.Click
        query = "select top " & InCount & " * from Received where Format (createddttime, 'Short Date') ='" & Now.Date.ToShortDateString & "' order by autono DESC"
        expquery = "select MobileNo,PersonName,Message,CreateddtTime,Channel,[Read],Senttime from Received order by autono DESC"
        cntquery = "select count(*) from Received"
        ShowGridView()
        Panel1.Hide()
    End Sub

    ''' <summary>
    ''' Builds the same WHERE clause into all three queries, joining each filter the user filled in
    ''' with " and ".
    ''' </summary>
    Private Sub cmdsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsearch.Click
        If txtdtfrom.Text = "" And txtdtto.Text = "" And txtmobile.Text = "" And cmbchannel.Text = "" And txtmes.Text = "" Then
            MsgBox("Enter Details for Proper Search.", , "Enter Details")
            Exit Sub
        End If
        ' flag records whether a filter has already been added, so " and " goes only between
        ' filters and never right after "where".
        flag = False
        query = "select top " & InCount & " * from Received where"
        expquery = "select MobileNo,PersonName,Message,CreateddtTime,Channel,[Read],SentTime from Received where"
        cntquery = "select count(*) from Received where"
        If (txtdtfrom.Text <> "") And (txtdtto.Text <> "") Then
            If flag = True Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            ' The upper bound is one day past the "to" date, so the whole last day is included:
            ' from 1 March to 3 March becomes between 1 March and 4 March; both dates must be
            ' filled for this filter to apply.
            expquery = expquery & " CreateddtTime between #" & JetDate(CDate(txtdtfrom.Text)) & "# and  #" & JetDate(DateAdd(DateInterval.Day, 1, CDate(txtdtto.Text))) & "# "
            query = query & " CreateddtTime between #" & JetDate(CDate(txtdtfrom.Text)) & "# and  #" & JetDate(DateAdd(DateInterval.Day, 1, CDate(txtdtto.Text))) & "# "
            cntquery = cntquery & " CreateddtTime between #" & JetDate(CDate(txtdtfrom.Text)) & "# and  #" & JetDate(DateAdd(DateInterval.Day, 1, CDate(txtdtto.Text))) & "# "
            flag = True
        End If
        If txtmobile.Text <> "" Then
            If flag = True Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            ' Single quotes are doubled so that a typed quote stays inside the SQL string literal,
            ' and the % on both sides matches the text anywhere in the number.
            query = query & " mobileno like '%" & txtmobile.Text.Replace("'", "''") & "%' "
            expquery = expquery & " mobileno like '%" & txtmobile.Text.Replace("'", "''") & "%' "
            cntquery = cntquery & " mobileno like '%" & txtmobile.Text.Replace("'", "''") & "%' "
            flag = True
        End If
        If txtmes.Text <> "" Then
            If flag = True Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            ' Both the column and the typed text are lowercased, so "Hello" and "hello" give the
            ' same matches.
            query = query & " lcase(message) like '%" & LCase(txtmes.Text).Replace("'", "''") & "%' "
            expquery = expquery & " lcase(message) like '%" & LCase(txtmes.Text).Replace("'", "''") & "%' "
            cntquery = cntquery & " lcase(message) like '%" & LCase(txtmes.Text).Replace("'", "''") & "%' "
            flag = True
        End If

        ' The chosen channel text is matched literally against the channel column. A received row
        ' holds the channel of the line that took it, so "Any" matches every channel.
        If cmbchannel.Text <> "" Then
            If flag = True Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            ' The text of the channel box is used even when typed by hand rather than chosen from
            ' the list.
            str = " channel ='" & cmbchannel.Text.Replace("'", "''") & "' "
            If cmbchannel.Text = "Any" Then str = " channel like '%' "
            expquery = expquery & str
            query = query & str
            cntquery = cntquery & str
            flag = True
        End If
        ' cntquery gets no ORDER BY because it returns a single count.
        query = query & " order by autono DESC"
        expquery = expquery & " order by autono DESC"
        ShowGridView()
        Panel1.Hide()
    End Sub

    ''' <summary>
    ''' Does the same reset as canceltool: today's first page, the default export and the full
    ''' count.
    ''' </summary>
    Private Sub cmdcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcancel.Click
        query = "select top " & InCount & " * from Received where Format (createddttime, 'Short Date') ='" & Now.Date.ToShortDateString & "' order by autono DESC"
        expquery = "select MobileNo,PersonName,Message,CreateddtTime,Channel,[Read],SentTime from Received order by autono DESC"
        cntquery = "select count(*) from Received"
        ShowGridView()
        Panel1.Hide()
    End Sub

    Private Sub cmdok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdok.Click
        Panel2.Hide()
    End Sub

    Private Sub CreateColumn111(ByVal s As String, ByVal w As Integer)
        col = New ColumnHeader()
        col.Text = s
        col.Width = w
        col.TextAlign = HorizontalAlignment.Left
        lsvcount.Columns.Add(col)
    End Sub

    ''' <summary>
    ''' Fills the count panel with one row per distinct mobile number and how many received messages
    ''' it has.
    ''' </summary>
    Private Sub counttool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles counttool.Click
        Panel2.Show()
        lsvcount.View = View.Details
        ' Clear removes both items and columns, so the two columns are added again on each click.
        lsvcount.Clear()
        CreateColumn111("Mobile No", 200)
        CreateColumn111("No. of Time", 100)
        com = New OleDb.OleDbCommand("select mobileno,count(*) from received group by mobileno ", con)
        dr = com.ExecuteReader
        While dr.Read
            li = New ListViewItem
            li.Text = dr(0)
            For i = 1 To dr.FieldCount - 1
                If dr.Item(i).ToString <> Nothing Then
                    li.SubItems.Add(dr(i))
                Else : li.SubItems.Add(" ")
                End If
            Next
            lsvcount.Items.Add(li)
        End While
        dr.Close()
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows every received row without a TOP limit, so the grid is no longer split into pages.
    ''' </summary>
    Private Sub alltool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles alltool.Click
        query = "select * from Received order by autono DESC"
        expquery = "select MobileNo,PersonName,Message,CreateddtTime,Channel,[Read],SentTime from Received order by autono DESC"
        cntquery = "select count(*) from Received"
        ' The label uses the shared count field as it stands before this refresh.
        lblrec.Text = "1 To & " & count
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
    ''' Handles ValueChanged, so each change in the picker copies its text into the search box that
    ''' cmdsearch reads.
    ''' </summary>
    Private Sub dtpfrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.ValueChanged
        txtdtfrom.Text = dtpfrom.Text
    End Sub

    Private Sub dtpto_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.ValueChanged
        txtdtto.Text = dtpto.Text
    End Sub

    ''' <summary>
    ''' Sets Read to False for each checked row; the grid is redrawn even when an update fails, and
    ''' the error text goes to the status bar.
    ''' </summary>
    Private Sub MarkAsUnreadTool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarkAsUnreadTool.Click
        Try
            For m = 0 To dgvInbox.Rows.Count - 1
                If dgvInbox.Item(0, m).Value = True Then
                    no = CInt(dgvInbox.Item(1, m).Value)
                    mobile = dgvInbox.Item(2, m).Value
                    com = New OleDbCommand("update received set [read]=False where mobileno=? and autono=?", con)
                    com.Parameters.AddWithValue("@mobileno", mobile)
                    com.Parameters.AddWithValue("@autono", no)
                    com.ExecuteNonQuery()
                End If
            Next
        Catch ex As Exception
            ObjMDI.StatusStrip.Items(0).Text = ex.Message
        End Try
        ShowGridView()
    End Sub

    ''' <summary>
    ''' Goes back to page 1 and shows today's newest InCount rows.
    ''' </summary>
    Private Sub cmdfirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdfirst.Click
        pgnum = 1
        If totrow >= InCount Then
            lblrec.Text = "1 To & " & (pgnum * InCount)
        Else
            lblrec.Text = "1 To & " & totrow
        End If

        query = "select top " & InCount & " * from Received where Format (createddttime, 'Short Date') ='" & Now.Date & "' order by autono DESC"
        ShowGridView()
    End Sub

    ''' <summary>
    ''' Steps back one page when not on page 1; on page 1 the query is still rebuilt for page 1 and
    ''' the grid is redrawn.
    ''' </summary>
    Private Sub cmdprevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdprevious.Click
        If pgnum > 1 Then
            pgnum -= 1
            If pgnum = totpg Then
                lblrec.Text = (((pgnum - 1) * InCount) + 1) & " To & " & totrow
            Else
                lblrec.Text = ((pgnum - 1) * InCount) + 1 & " To & " & pgnum * InCount
            End If
        End If

        ' The inner query takes today's newest pgnum*InCount rows and the outer one keeps the
        ' InCount lowest autono among them, so page 2 with InCount 20 shows rows 21 to 40 counted
        ' from the newest, in ascending order.
        query = "select top " & InCount & " * from [Select top " & pgnum * InCount & " * from Received where Format (createddttime, 'Short Date') ='" & Now.Date & "' order by autono DESC; ]. as t1 order by autono ASC"
        ShowGridView()
    End Sub

    ''' <summary>
    ''' Advances only while pgnum is below totpg; on the last page the grid is just redrawn with the
    ''' same query.
    ''' </summary>
    Private Sub cmdnext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdnext.Click
        ' The last page uses a NOT IN query because a nested TOP there would take a full InCount
        ' rows and bring back rows from the page before.
        If pgnum < totpg Then
            pgnum += 1
            If pgnum = totpg Then
                If pgnum = totpg Then
                    lblrec.Text = (((pgnum - 1) * InCount) + 1) & " To & " & totrow
                Else
                    lblrec.Text = ((pgnum - 1) * InCount) + 1 & " To & " & pgnum * InCount
                End If
                ' The subquery takes the newest (pgnum-1)*InCount rows for today, and the outer
                ' query keeps today's remaining rows, newest first. With 45 rows, InCount 20 and
                ' pgnum 3, the subquery skips 40 rows and 5 remain.
                query = "select top " & InCount & " * from Received where Format (createddttime, 'Short Date') ='" & Now.Date & "' and autono not in (select top " & (pgnum - 1) * InCount & " autono from Received where Format (createddttime, 'Short Date') ='" & Now.Date & "' order by autono DESC) order by autono DESC"
            ElseIf pgnum < totpg Then
                If pgnum = totpg Then
                    lblrec.Text = (((pgnum - 1) * InCount) + 1) & " To & " & totrow
                Else
                    lblrec.Text = ((pgnum - 1) * InCount) + 1 & " To & " & pgnum * InCount
                End If
                ' Pages before the last use the nested TOP query, which shows the page's rows in
                ' ascending autono order.
                query = "select top " & InCount & " * from [Select top " & pgnum * InCount & " * from Received where Format (createddttime, 'Short Date') ='" & Now.Date & "' order by autono DESC; ]. as t1 order by autono ASC"
            End If

        End If
        ShowGridView()
    End Sub

    ''' <summary>
    ''' Jumps to totpg and builds the page's range label from InCount and totrow.
    ''' </summary>
    Private Sub cmdlast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlast.Click
        pgnum = totpg
        If totrow >= InCount Then
            lblrec.Text = (((pgnum - 1) * InCount) + 1) & " To & " & totrow
        Else
            lblrec.Text = "1 To & " & totrow
        End If
        ' This is the same query as the last branch of cmdnext, with pgnum forced to totpg; with
        ' one page or none it is the first page's query. totpg comes from Activated.
        If pgnum > 1 Then
            query = "select top " & InCount & " * from Received where Format (createddttime, 'Short Date') ='" & Now.Date & "' and autono not in (select top " & (pgnum - 1) * InCount & " autono from Received where Format (createddttime, 'Short Date') ='" & Now.Date & "' order by autono DESC) order by autono DESC"
        Else
            query = "select top " & InCount & " * from Received where Format (createddttime, 'Short Date') ='" & Now.Date & "' order by autono DESC"
        End If
        ShowGridView()
    End Sub

    ''' <summary>
    ''' Places an unnamed-column "select all" checkbox over the header of column 0 and wires the
    ''' grid's events so row boxes and the header box stay consistent.
    ''' </summary>
    Private Sub AddSelectAllCheckBox(ByVal theDataGridView As DataGridView)
        Dim selectAllBox As New CheckBox()
        selectAllBox.Name = "SelectAll"
        selectAllBox.Size = New Size(14, 14)
        ' Get the header cell's size and location wrt the DGV
        Dim cellLocation As Rectangle = theDataGridView.GetCellDisplayRectangle(0, -1, True)
        ' Set the checkbox at the center of the Header cell
        selectAllBox.Location = New Point(cellLocation.Location.X + (cellLocation.Width - selectAllBox.Width) / 2, cellLocation.Location.Y + (cellLocation.Height - selectAllBox.Height) / 2)
        selectAllBox.BackColor = Color.White
        ' After we set the CheckBox/Button at the Header Cell we shall initialize the DataGridView's controls
        ' by adding the CheckBox and attach it to a common CheckBox Click event
        theDataGridView.Controls.Add(selectAllBox)
        ' Add handler for the header checkbox
        AddHandler selectAllBox.Click, AddressOf HeaderCheckBox_Click
        ' Handle the DataGridView's CellValueChanged and CurrentCellDirtyStateChanged events
        AddHandler theDataGridView.CellValueChanged, AddressOf DataGridView_CellChecked
        AddHandler theDataGridView.CurrentCellDirtyStateChanged, AddressOf DataGridView_CurrentCellDirtyStateChanged
        ' Mono marks a clicked box dirty only when the cell is left, so the click commits it too.
        AddHandler theDataGridView.CellContentClick, AddressOf DataGridView_CurrentCellDirtyStateChanged
    End Sub
    ''' <summary>
    ''' Copies the header box's state into every row's box, then ends editing so the value of the
    ''' cell being edited is kept.
    ''' </summary>
    Private Sub HeaderCheckBox_Click(ByVal sender As Object, ByVal e As EventArgs)
        _IsSelectAllChecked = True
        ' Get necessary objects
        Dim headerCheckBox As CheckBox = CType(sender, CheckBox)
        Dim grid As DataGridView = CType(headerCheckBox.Parent, DataGridView)
        ' Set CheckBox column's value
        For Each row As DataGridViewRow In grid.Rows
            row.Cells(0).Value = headerCheckBox.Checked
        Next
        grid.EndEdit()
        _IsSelectAllChecked = False
    End Sub
    ''' <summary>
    ''' Unchecking any row clears the header box; checking a row sets the header box only when no
    ''' row is left unchecked.
    ''' </summary>
    Private Sub DataGridView_CellChecked(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        Dim grid As DataGridView = CType(sender, DataGridView)
        If Not _IsSelectAllChecked AndAlso e.ColumnIndex = 0 Then
            ' Only change if the checkbox column is toggled
            If grid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = False Then
                ' One of the items is being unselected from checked so select all checkbox must be reset
                CType(grid.Controls("SelectAll"), CheckBox).Checked = False
            Else
                ' All the items must be checked to enable setting the select all checkbox
                ' Assume all checked
                Dim allChecked As Boolean = True
                For Each row As DataGridViewRow In grid.Rows
                    If row.Cells(0).Value = False Then
                        ' If one is found to be unchecked, then clear the flag and break the loop
                        allChecked = False
                        Exit For
                    End If
                Next
                ' If all are checked, then set the select all checkbox
                CType(grid.Controls("SelectAll"), CheckBox).Checked = allChecked
            End If
        End If
    End Sub
    ''' <summary>
    ''' A checkbox click normally stays uncommitted until the cell is left; committing at once makes
    ''' CellValueChanged fire, so DataGridView_CellChecked updates the header box right away.
    ''' </summary>
    Private Sub DataGridView_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim grid As DataGridView = CType(sender, DataGridView)
        ' Commit changes immediately if it is a checkBox
        If TypeOf grid.CurrentCell Is DataGridViewCheckBoxCell Then
            grid.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub


    ''' <summary>
    ''' The button's text doubles as its state: "StopRefresh" means the timer is running, and
    ''' clicking swaps the text and the timer together.
    ''' </summary>
    Private Sub ToolStripRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripRefresh.Click
        If ToolStripRefresh.Text = "StopRefresh" Then
            ToolStripRefresh.Text = "StartRefresh"
            Timer1.Enabled = False
        ElseIf ToolStripRefresh.Text = "StartRefresh" Then
            ToolStripRefresh.Text = "StopRefresh"
            Timer1.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Each tick resets all three queries to the default view, so an active search or page is
    ''' replaced by today's first page.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        query = "select top " & InCount & " * from Received where Format (createddttime, 'Short Date') ='" & Now.Date.ToShortDateString & "' order by autono DESC"
        expquery = "select MobileNo,PersonName,Message,CreateddtTime,Channel,[Read],SentTime from Received order by autono DESC"
        cntquery = "select count(*) from Received"
        ShowGridView()
    End Sub
End Class
