' The form lists rows of the outbox table in a grid with a check column. From that grid the user
' can delete, reply to or forward checked rows, filter with a search panel, page through today's
' rows and export to text, CSV or Excel. Three query strings are shared form state: load, Show
' All, cancel, search and the paging buttons rewrite them, then call ShowGridView. ShowGridView
' runs query to fill the grid and cntquery for the count label, while the exports run expquery.
' Activation computes today's total and page count, which the paging buttons read together with
' pgnum.
Imports System.IO
Imports System.Data.OleDb
Public Class frmOutbox

    ''' <summary>
    ''' str takes the path from the save dialog and is later reused by WriteText to build each
    ''' output line. filename keeps the chosen path for both writers.
    ''' </summary>
    Dim str, filename As String
    ''' <summary>
    ''' query fills the grid, cntquery feeds lblcnt and expquery feeds both exports. The
    ''' view-changing handlers reset all three together, but the paging buttons replace only query,
    ''' so exports and lblcnt keep the last filter.
    ''' </summary>
    Dim query, cntquery, expquery As String
    ''' <summary>
    ''' vals holds one exported row in slots 0 to 6, one per column of expquery's seven-column
    ''' select list.
    ''' </summary>
    Dim files(), vals(6) As String
    Dim mobile, mes, strdttime, stat As String
    ''' <summary>
    ''' FillChannel replaces this array with the result of Split, so its declared size puts no limit
    ''' on how many channels are listed.
    ''' </summary>
    Dim fls(50) As String
    Dim f As System.IO.FileInfo
    Private sr As StreamReader
    ''' <summary>
    ''' These counters are shared by every handler. count is written by ShowGridView with the
    ''' whole-table total and by reply and forward with their tally of checked rows.
    ''' </summary>
    Dim i, j, k, l, m, count, no As Integer
    Dim col As ColumnHeader
    Dim first As Boolean
    ''' <summary>
    ''' Tells cmdsearch whether a condition has already been appended, so the next one is preceded
    ''' by " and ".
    ''' </summary>
    Private flag As Boolean
    ''' <summary>
    ''' Paging state: totrow is today's row count, pgnum the current page counting from 1, and totpg
    ''' the number of pages of OutCount rows each.
    ''' </summary>
    Dim totrow, pgnum, totpg As Integer

    ''' <summary>
    ''' Runs each time the form gains focus, so today's totals and the channel list are recomputed
    ''' whenever the user returns to it.
    ''' </summary>
    Private Sub frmOutbox_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
        FillChannel()

        ' Uses the same date test as the default grid query, comparing the short-date text of
        ' createddttime with today's short-date string.
        com = New OleDbCommand("select count(*) from outbox where Format (createddttime, 'Short Date') ='" & Now.Date.ToShortDateString & "'", con)
        ' Counts today's rows, the rows the pages show.
        totrow = com.ExecuteScalar
        pgnum = 1
        ' Ceiling division. With 45 rows and OutCount 20, 45 Mod 20 is 5, so Truncate(2.25) + 1
        ' gives 3 pages. With 40 rows the remainder is 0, giving 2 pages, and 0 rows gives 0
        ' pages.
        If (totrow Mod OutCount) > 0 Then
            totpg = CInt(System.Math.Truncate(CDbl(totrow / OutCount))) + 1
        Else
            totpg = CInt(System.Math.Truncate(CDbl(totrow / OutCount)))
        End If

        ' Reruns whatever query currently holds, so after a search or Show All, reactivating the
        ' form keeps those results rather than today's page.
        ShowGridView()
        ' When there are no rows today, lblrec keeps its previous text. With 45 rows and OutCount
        ' 20 it reads "1 To & 20", since pgnum is 1 here.
        If totrow > 0 Then
            If totrow >= OutCount Then
                lblrec.Text = "1 To & " & pgnum * OutCount
            Else
                lblrec.Text = "1 To & " & totrow
            End If
        End If
    End Sub
    Private Sub FillChannel()
        ' Clearing first matters because both Load and every activation call this, and without it
        ' the list would grow with duplicates.
        cmbchannel.Items.Clear()
        fls = ChannelStr.Split(",")
        ' "Any" is always the first entry, ahead of the comma-separated channels.
        cmbchannel.Items.Add("Any")
        For i = 0 To UBound(fls)
            cmbchannel.Items.Add(fls(i))
        Next

    End Sub
    Private Sub frmOutbox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Default view: at most OutCount of today's rows, newest autono first. The export and
        ' count queries cover the whole table with no date limit.
        query = "select top " & OutCount & " * from outbox where Format (createddttime, 'Short Date') ='" & Now.Date.ToShortDateString & "' order by autono DESC"
        expquery = "select MobileNo,Message,CreateddtTime,Channel,Priority,Status,Scheme from outbox order by autono DESC"
        cntquery = "select count(*) from outbox"
        ' The header checkbox and its grid handlers are set up once, before the first fill.
        AddSelectAllCheckBox(dgvOutbox)
        ShowGridView()
        Panel1.Hide()
        FillChannel()
    End Sub
    Private Sub ShowGridView()
        Try
            ' Rows are rebuilt from scratch on every call; columns 1 to 8 come from the reader,
            ' and column 0 is the check column.
            dgvOutbox.Rows.Clear()
            com = New OleDbCommand(query, con)
            dr = com.ExecuteReader
            While dr.Read
                j = dgvOutbox.Rows.Add
                dgvOutbox(1, j).Value = dr("AutoNo")
                dgvOutbox(2, j).Value = dr("MobileNo")
                dgvOutbox(3, j).Value = dr("Message")
                dgvOutbox(4, j).Value = dr("CreatedDtTime")
                dgvOutbox(5, j).Value = dr("Channel")
                dgvOutbox(6, j).Value = dr("Priority")
                dgvOutbox(7, j).Value = dr("Status")
                dgvOutbox(8, j).Value = dr("Scheme")
            End While
            dr.Close()
            com = New OleDbCommand("select count(*) from Outbox", con)
            ' This is the total for the whole table. It drives the MDI caption and Show All's
            ' lblrec, not the number of grid rows.
            count = com.ExecuteScalar
            ' With an empty table the MDI button drops the bracketed number rather than showing
            ' "(0)".
            If count <> 0 Then
                ObjMDI.cmdoutbox.Text = "Outbox" & " (" & count & ")"
            Else
                ObjMDI.cmdoutbox.Text = "Outbox"
            End If
            ' Counts the rows matching the current filter, without the TOP limit. After a search
            ' lblcnt can therefore exceed the number of rows the grid shows.
            com1 = New OleDbCommand(cntquery, con)
            lblcnt.Text = com1.ExecuteScalar & " Records"
            ' Only the first row's check cell is set to an explicit False; the others keep the
            ' grid's default value.
            If dgvOutbox.Rows.Count > 0 Then dgvOutbox.Rows(0).Cells(0).Value = False
            RefreshCaption()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub deletetool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletetool.Click
        DeleteRecords()
    End Sub
    ''' <summary>
    ''' Asks once for confirmation, then deletes every checked row and reloads the grid so deleted
    ''' rows disappear.
    ''' </summary>
    Private Sub DeleteRecords()
        Try
            Dim ch As String
            ch = MessageBox.Show("Really  want to Delete Checked Records?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ch = vbYes Then
                ' The grid is only read inside this loop, and the reload happens after it, so row
                ' indexes stay stable while the deletes run.
                For m = 0 To dgvOutbox.Rows.Count - 1
                    If dgvOutbox(0, m).Value = True Then
                        no = dgvOutbox(1, m).Value()
                        mobile = dgvOutbox(2, m).Value()

                        ' OleDb binds ? placeholders by position, not by name, so the two
                        ' AddWithValue calls must stay in this order. A row is removed only when
                        ' both its mobile number and autono match.
                        com = New OleDbCommand("delete from outbox where mobileno=? and autono=?", con)
                        ' A missing mobile number is sent as an empty string, so it matches only
                        ' rows whose mobileno is empty.
                        com.Parameters.AddWithValue("@mobileno", If(mobile, ""))
                        com.Parameters.AddWithValue("@autono", no)
                        com.ExecuteNonQuery()
                    End If
                Next
                ObjMDI.StatusStrip.Items(0).Text = "Checked Records Deleted Successfully."
                ShowGridView()

            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Counts the checked rows and keeps the mobile number of the last one. A reply goes ahead only
    ''' when exactly one row is checked.
    ''' </summary>
    Private Sub replytool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles replytool.Click
        count = 0
        For m = 0 To dgvOutbox.Rows.Count - 1
            If dgvOutbox(0, m).Value = True Then
                count = count + 1
                mobile = dgvOutbox(2, m).Value()
            End If
        Next
        If count <> 1 Then
            MsgBox("Reply Not Allowed on Zero or more then One MobileNo.", , "Invalid Selection")
            Exit Sub
        ElseIf count = 1 Then
            ' Reuses the open compose window when it exists and is not disposed. Otherwise it
            ' creates a new one as a child of this form's MDI parent.
            If Not IsNothing(ObjCompose) Then
                If ObjCompose.IsDisposed = False Then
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
            ' Keeps only the last 10 characters; for example "001234567890" (12 characters)
            ' becomes "1234567890".
            If mobile.Length > 10 Then
                mobile = mobile.Substring(mobile.Length - 10)
            End If
            ObjCompose.txtmobileno.Text = mobile
            ObjCompose.txtsms1.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Same selection rule and compose-window reuse as reply. Here the message text (column 3) of
    ''' the single checked row is carried over and the mobile box is cleared.
    ''' </summary>
    Private Sub forwardtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles forwardtool.Click
        count = 0
        For m = 0 To dgvOutbox.Rows.Count - 1
            If dgvOutbox(0, m).Value = True Then
                count += 1
                mes = dgvOutbox(3, m).Value()
            End If
        Next
        If count <> 1 Then
            MsgBox("Reply Not Allowed on Zero or more then One MobileNo.", , "Invalid Selection")
            Exit Sub
        ElseIf count = 1 Then
            If Not IsNothing(ObjCompose) Then
                If ObjCompose.IsDisposed = False Then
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

    Private Sub exporttool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exporttool.Click
        Try
            ' FileName is cleared before the dialog opens, so cancelling leaves str empty and
            ' nothing is written; the dialog result itself is not checked.
            SaveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            SaveFileDialog1.Filter = "Excel,CSV & Text (*.xls;*.xlsx;*.csv;*.txt)|*.xls;*.xlsx;*.csv;*.txt"
            SaveFileDialog1.FileName = ""
            SaveFileDialog1.ShowDialog()
            str = SaveFileDialog1.FileName
            filename = str
            If str <> "" Then
                Try
                    ' The type is the text after the last dot, lowercased; "out.Data.CSV" gives
                    ' "csv". A name with no dot makes LastIndexOf return -1, so the whole name is
                    ' compared.
                    If str.Substring(str.LastIndexOf(".") + 1).ToLower = "xls" Or str.Substring(str.LastIndexOf(".") + 1).ToLower = "xlsx" Then
                        WriteExcel()
                        ObjMDI.StatusStrip.Items(0).Text = "Outbox Exported to Excel File."
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "txt" Then
                        WriteText()
                        ObjMDI.StatusStrip.Items(0).Text = "Outbox Exported to Text File."
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "csv" Then
                        ' CSV and text exports share one writer and produce the same
                        ' comma-separated content.
                        WriteText()
                        ObjMDI.StatusStrip.Items(0).Text = "Outbox Exported to CSV File."
                    Else
                        MsgBox("Invalid File Type", , "Invalid Type")
                    End If
                Catch ex As Exception
                    MsgBox(ex.ToString & vbCrLf & ex.Message)
                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Writes a header line, then one comma-joined line per row of expquery, so the export follows
    ''' the current filter rather than the page shown in the grid.
    ''' </summary>
    Private Sub WriteText()
        Dim fn As StreamWriter
        ' A StreamWriter opened on a path overwrites any existing file there.
        fn = New StreamWriter(filename)
        fn.WriteLine("Mobile No,Message,Created Date Time,Channel,Priority,Status,Scheme")
        com = New OleDbCommand(expquery, con)
        dr = com.ExecuteReader
        While dr.Read
            For i = 0 To dr.FieldCount - 1
                ' VB treats Nothing as an empty string in this comparison, and DBNull.ToString is
                ' empty, so null fields become "".
                If dr(i).ToString <> Nothing Then
                    vals(i) = dr(i)
                Else
                    vals(i) = ""
                End If
            Next
            str = CsvField(vals(0))
            ' The line is built from vals, which has seven slots, so expquery must return at most
            ' seven columns.
            For i = 1 To dr.FieldCount - 1
                str = str & "," & CsvField(vals(i))
            Next
            fn.WriteLine(str)
        End While
        dr.Close()
        fn.Close()
    End Sub
    Private Sub WriteExcel()
        Dim xlapp As Microsoft.Office.Interop.Excel.Application
        Dim xlwb As Microsoft.Office.Interop.Excel.Workbook
        Dim xlsheet As Microsoft.Office.Interop.Excel.Worksheet

        Dim path As String
        ' The "\bin\debug" text is removed without regard to case, so "C:\App\bin\Debug" becomes
        ' "C:\App" and the template is read from "C:\App\Data\DummyManager.xlsx".
        path = Replace(Application.StartupPath, "\bin\debug", "", 1, -1, CompareMethod.Text)
        path = path & "\Data\DummyManager.xlsx"

        'copy template file 
        Dim info As New System.IO.FileInfo(path)
        ' The template is copied over the chosen file, overwriting it, and the copy is what Excel
        ' opens and fills.
        info.CopyTo(filename, True)
        'create excel 
        xlapp = New Microsoft.Office.Interop.Excel.ApplicationClass()
        Try
        'open excel 
        xlwb = xlapp.Workbooks.Open(filename)
        xlsheet = xlwb.ActiveSheet()
        Dim j, r As Integer
        com = New OleDbCommand(expquery, con)
        dr = com.ExecuteReader
        r = 2
        ' Only the Priority, Status and Scheme headers are written here; cells A1 to D1 are left
        ' as the template has them.
        xlsheet.Range("E1").Value = "Priority"
        xlsheet.Range("F1").Value = "Status"
        xlsheet.Range("G1").Value = "Scheme"
        While dr.Read
            ' Columns are addressed as letters built from character codes: 65 plus i gives A
            ' through G for the seven fields, and data starts at row 2 below the header row.
            j = 65    'For "A"
            For i = 0 To 6
                xlsheet.Range(Chr(j) & r).Value = dr(i)
                j = j + 1
            Next
            r = r + 1
        End While
        dr.Close()
        'close the excel workbook 
        xlwb.Save()
        xlwb.Close()
        Catch
            ' On any failure the workbook is closed without saving and the error is rethrown to
            ' exporttool_Click; the Finally block still shuts Excel down.
            If xlwb IsNot Nothing Then xlwb.Close(False)
            Throw
        Finally
            xlapp.Quit()
        End Try
        xlsheet = Nothing
        xlwb = Nothing
        xlapp = Nothing
    End Sub
    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub

    Private Sub alltool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles alltool.Click
        ' Show All drops both the date filter and the TOP limit, so every outbox row is loaded.
        query = "select * from outbox order by autono DESC"
        expquery = "select MobileNo,Message,CreateddtTime,Channel,Priority,Status,Scheme from outbox order by autono DESC"
        cntquery = "select count(*) from outbox"
        lblrec.Text = "1 To & " & count
        ShowGridView()
    End Sub

    ''' <summary>
    ''' The fields are reset only when the panel is hidden, so clicking while it is already open
    ''' keeps what the user typed.
    ''' </summary>
    Private Sub serachtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serachtool.Click
        If Panel1.Visible = False Then
            ' Setting the pickers raises ValueChanged, which writes their text into the date
            ' boxes. Those boxes are cleared afterwards so the panel opens with no date filter.
            dtpfrom.Value = Now
            dtpto.Value = Now
            txtdtfrom.Clear()
            txtdtto.Clear()
            txtmobile.Clear()
            txtmes.Clear()
            cmbchannel.Text = ""
            cmbpriority.Text = ""
            txtdtfrom.Focus()
            Panel1.Show()
        End If
    End Sub

    Private Sub cmdcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcancel.Click
        ' Restores the same default queries Load sets, then hides the search panel.
        query = "select top " & OutCount & " * from outbox where Format (createddttime, 'Short Date') ='" & Now.Date.ToShortDateString & "' order by autono DESC"
        expquery = "select MobileNo,Message,CreateddtTime,Channel,Priority,Status,Scheme from outbox order by autono DESC"
        cntquery = "select count(*) from outbox"
        ShowGridView()
        Panel1.Hide()
    End Sub

    Private Sub canceltool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canceltool.Click
        ' Same reset as cmdcancel, but the search panel stays as it is.
        query = "select top " & OutCount & " * from outbox where Format (createddttime, 'Short Date') ='" & Now.Date.ToShortDateString & "' order by autono DESC"
        expquery = "select MobileNo,Message,CreateddtTime,Channel,Priority,Status,Scheme from outbox order by autono DESC"
        cntquery = "select count(*) from outbox"
        ShowGridView()
    End Sub

    Private Sub cmdreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdreset.Click
        ' The pickers are set before the boxes are cleared so the text their ValueChanged handlers
        ' write is wiped again.
        dtpfrom.Value = Now
        dtpto.Value = Now
        txtdtfrom.Clear()
        txtdtto.Clear()
        txtmobile.Clear()
        txtmes.Clear()
        cmbchannel.Text = ""
        cmbpriority.Text = ""
        txtdtfrom.Focus()
    End Sub

    Private Sub cmdsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsearch.Click
        ' A search with every field empty is refused before any query text is built.
        If txtdtfrom.Text = "" And txtdtto.Text = "" And txtmobile.Text = "" And cmbchannel.Text = "" And cmbpriority.Text = "" And txtmes.Text = "" Then
            MsgBox("Enter Details for Proper Search.", , "Enter Details")
            Exit Sub
        End If
        flag = False
        ' Builds the three queries in parallel from the filled fields: the grid query keeps the
        ' TOP limit, the export query does not, and the count query gets no ordering.
        query = "select top " & OutCount & " * from outbox where"
        expquery = "select MobileNo,Message,CreateddtTime,Channel,Priority,Status,Scheme from outbox where"
        cntquery = "select count(*) from outbox where"
        ' A date range is used only when both boxes hold text; one box alone adds no condition.
        If txtdtfrom.Text <> "" And txtdtto.Text <> "" Then
            If flag = True Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            ' The upper bound is the To date plus one day, so messages from any time on the To
            ' date are included. For example, To = 18 June gives an upper bound of #19 June#. CDate
            ' throws if either box does not hold a date.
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
            ' Mobile matches as a substring; single quotes in the input are doubled so they stay
            ' inside the SQL literal.
            query = query & " mobileno like '%" & Replace(txtmobile.Text, "'", "''") & "%' "
            expquery = expquery & " mobileno like '%" & Replace(txtmobile.Text, "'", "''") & "%' "
            cntquery = cntquery & " mobileno like '%" & Replace(txtmobile.Text, "'", "''") & "%' "
            flag = True
        End If
        If txtmes.Text <> "" Then
            If flag = True Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            ' Both the column and the search text are lowercased, so the message match ignores
            ' case.
            query = query & " lcase(message) like '%" & Replace(LCase(txtmes.Text), "'", "''") & "%' "
            expquery = expquery & " lcase(message) like '%" & Replace(LCase(txtmes.Text), "'", "''") & "%' "
            cntquery = cntquery & " lcase(message) like '%" & Replace(LCase(txtmes.Text), "'", "''") & "%' "
            flag = True
        End If
        If cmbchannel.Text <> "" Then
            If flag = True Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            ' Channel and priority must match exactly, using the combo text as typed or chosen.
            expquery = expquery & " channel ='" & Replace(cmbchannel.Text, "'", "''") & "' "
            query = query & " channel ='" & Replace(cmbchannel.Text, "'", "''") & "' "
            cntquery = cntquery & " channel ='" & Replace(cmbchannel.Text, "'", "''") & "' "
            flag = True
        End If
        If cmbpriority.Text <> "" Then
            If flag = True Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            expquery = expquery & " priority ='" & Replace(cmbpriority.Text, "'", "''") & "' "
            query = query & " priority ='" & Replace(cmbpriority.Text, "'", "''") & "' "
            cntquery = cntquery & " priority ='" & Replace(cmbpriority.Text, "'", "''") & "' "
            flag = True
        End If

        query = query & " order by autono DESC"
        expquery = expquery & " order by autono DESC"
        ShowGridView()
        Panel1.Hide()
    End Sub

    ''' <summary>
    ''' Handles ValueChanged, so every date picked in the picker is copied into the box cmdsearch
    ''' reads.
    ''' </summary>
    Private Sub dtpfrom_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpfrom.ValueChanged
        txtdtfrom.Text = dtpfrom.Text
    End Sub
    Private Sub dtpto_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpto.ValueChanged
        txtdtto.Text = dtpto.Text
    End Sub

    Private Sub lblcnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblcnt.Click

    End Sub

    ''' <summary>
    ''' Returns to page 1 of today's rows; the label shows totrow when it is smaller than a full
    ''' page.
    ''' </summary>
    Private Sub cmdfirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdfirst.Click
        pgnum = 1
        If totrow >= OutCount Then
            lblrec.Text = "1 To & " & pgnum * OutCount
        Else
            lblrec.Text = "1 To & " & totrow
        End If

        ' Unlike the load query, this compares against Now.Date converted to text rather than
        ' ToShortDateString.
        query = "select top " & OutCount & " * from outbox where Format (CreatedDtTime, 'Short Date') ='" & Now.Date & "' order by autono DESC"
        ShowGridView()
    End Sub

    ''' <summary>
    ''' Steps back one page but never below page 1; on page 1 the label stays as it is while the
    ''' query is still rebuilt.
    ''' </summary>
    Private Sub cmdprevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdprevious.Click
        If (pgnum > 1) Then
            pgnum = pgnum - 1
            lblrec.Text = (pgnum - 1) * OutCount + 1 & " To & " & (pgnum) * OutCount
        End If
        ' The inner query takes the newest pgnum*OutCount rows of today, and the outer TOP in
        ' ascending order keeps the oldest OutCount of those. With OutCount 20 and pgnum 2 that is
        ' rows 21 to 40, shown oldest first.
        query = "select top " & OutCount & " * from [Select top " & pgnum * OutCount & " * from outbox where Format (CreatedDtTime, 'Short Date') ='" & Now.Date & "' order by autono DESC; ]. as t1 order by autono ASC"

        ShowGridView()
    End Sub

    Private Sub cmdnext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdnext.Click
        ' Advances only while a further page exists; on the last page the query is left unchanged
        ' and the grid is just reloaded.
        If pgnum < totpg Then
            pgnum = pgnum + 1
            ' The final page uses the NOT IN form because the nested-TOP form would return a full
            ' OutCount rows. With 45 rows, OutCount 20 and pgnum 3 it would return rows 26 to 45
            ' instead of 41 to 45.
            If pgnum = totpg Then
                If pgnum = totpg Then
                    lblrec.Text = ((pgnum - 1) * OutCount + 1 & " To & " & totrow)
                Else
                    lblrec.Text = ((pgnum - 1) * OutCount + 1 & " To & " & (pgnum) * OutCount)
                End If
                ' The subquery takes the newest (pgnum-1)*OutCount rows for today, and the outer
                ' query keeps today's remaining rows, newest first. For example, with 45 rows,
                ' OutCount 20 and pgnum 3, the subquery skips 40 rows and 5 remain.
                query = "select top " & OutCount & " * from outbox where Format (CreatedDtTime, 'Short Date') ='" & Now.Date & "' and autono not in (select top " & (pgnum - 1) * OutCount & " autono from outbox where Format (CreatedDtTime, 'Short Date') ='" & Now.Date & "' order by autono DESC) order by autono DESC"
            ElseIf pgnum < totpg Then

                If pgnum = totpg Then

                    lblrec.Text = ((pgnum - 1) * OutCount + 1 & " To & " & totrow)
                Else
                    lblrec.Text = ((pgnum - 1) * OutCount + 1 & " To & " & (pgnum) * OutCount)
                End If
                ' Middle pages use the same nested-TOP query as cmdprevious, so they are shown in
                ' ascending autono order.
                query = "select top " & OutCount & " * from [Select top " & pgnum * OutCount & " * from outbox where Format (CreatedDtTime, 'Short Date') ='" & Now.Date & "' order by autono DESC; ]. as t1 order by autono ASC"
            End If
        End If
        ShowGridView()
    End Sub

    Private Sub cmdlast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlast.Click
        ' With no rows today totpg is 0, so pgnum becomes 0, the label reads "1 To & 0" and the
        ' first-page query is used. With 45 rows and OutCount 20 the label reads "41 To & 45".
        pgnum = totpg
        If totrow >= OutCount Then
            lblrec.Text = ((pgnum - 1) * OutCount + 1 & " To & " & totrow)
        Else
            lblrec.Text = "1 To & " & totrow
        End If
        ' This is the same query as the last branch of cmdnext, with pgnum forced to totpg; with
        ' one page or none it is the first page's query.
        If pgnum > 1 Then
            query = "select top " & OutCount & " * from outbox where Format (CreatedDtTime, 'Short Date') ='" & Now.Date & "' and autono not in (select top " & (pgnum - 1) * OutCount & " autono from outbox where Format (CreatedDtTime, 'Short Date') ='" & Now.Date & "' order by autono DESC) order by autono DESC"
        Else
            query = "select top " & OutCount & " * from outbox where Format (CreatedDtTime, 'Short Date') ='" & Now.Date & "' order by autono DESC"
        End If
        ShowGridView()
    End Sub

#Region "Select All Function"

    ' Declare a private variable
    Private _IsSelectAllChecked As Boolean

    ''' <summary>
    ''' Places an unbound CheckBox over column 0's header and wires the grid events that keep it and
    ''' the row check cells in step. Its position is computed once from the header's current bounds.
    ''' </summary>
    Private Sub AddSelectAllCheckBox(ByVal theDataGridView As DataGridView)
        ' Instantiate a CheckBox Control
        Dim _SelectAllCheckBox As New CheckBox
        ' Name the control SelectAll
        _SelectAllCheckBox.Name = "SelectAll"
        ' Set the control size
        _SelectAllCheckBox.Size = New Size(14, 14)
        ' Get the column header cell bounds
        Dim _Rectangle As Rectangle = theDataGridView.GetCellDisplayRectangle(0, -1, True)
        ' Change the location of the CheckBox to make it stay on the header
        _SelectAllCheckBox.Location = New Point( _
            _Rectangle.Location.X + (_Rectangle.Width - _SelectAllCheckBox.Width) / 2, _
            _Rectangle.Location.Y + (_Rectangle.Height - _SelectAllCheckBox.Height) / 2)
        ' Change the CheckBox back color to match the header color 
        _SelectAllCheckBox.BackColor = Color.White
        ' Add the CheckBox to the DataGridView
        theDataGridView.Controls.Add(_SelectAllCheckBox)
        ' Add the CheckBox Click Event Handler
        AddHandler _SelectAllCheckBox.Click, AddressOf HeaderCheckBox_Click
        ' Add the DataGridView CellValueChanged Event Handler
        AddHandler theDataGridView.CellValueChanged, AddressOf DataGridView_CellChecked
        ' Add the DataGridView CurrentCellDirtyStateChanged Event Handler
        AddHandler theDataGridView.CurrentCellDirtyStateChanged, AddressOf DataGridView_CurrentCellDirtyStateChanged
        ' Mono marks a clicked box dirty only when the cell is left, so the click commits it too.
        AddHandler theDataGridView.CellContentClick, AddressOf DataGridView_CurrentCellDirtyStateChanged
    End Sub

    ''' <summary>
    ''' Copies the header box's state into every row's first cell. The flag stops
    ''' DataGridView_CellChecked from rescanning all rows for each cell changed in the loop.
    ''' </summary>
    Private Sub HeaderCheckBox_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Set the value to True to avoid each grid cell to be evaluated 
        ' for each entry changed in the DataGridView below
        _IsSelectAllChecked = True
        ' Cast the sender object to a CheckBox object
        Dim _HeaderCheckBox As CheckBox = DirectCast(sender, CheckBox)
        ' Cast the CheckBox parent to a DataGridView object
        Dim _DataGridView As DataGridView = DirectCast(_HeaderCheckBox.Parent, DataGridView)
        ' Loop all the rows in the DataGridView
        For Each row As DataGridViewRow In _DataGridView.Rows
            ' Set the current cell value to the header CheckBox value
            ' NOTE: Assuming the checkbox in the grid is in the first cell
            row.Cells(0).Value = _HeaderCheckBox.Checked
        Next
        ' End the current edit of the DataGridView
        _DataGridView.EndEdit()
        ' Set the value to False to enable the datagridview cells to be evaluated, 
        ' if any entries is changed in the DataGridView
        _IsSelectAllChecked = False
    End Sub

    ''' <summary>
    ''' Keeps the header box in step with the rows. Unchecking any row clears it, and checking a row
    ''' sets it only when no row remains unchecked; a cell never set holds Nothing, which compares
    ''' equal to False here, so such rows count as unchecked.
    ''' </summary>
    Private Sub DataGridView_CellChecked(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        ' Get the DataGridView
        Dim _DataGridView As DataGridView = DirectCast(sender, DataGridView)
        ' When the SelectAll checkbox is toggled the value will be True
        ' When a checkbox is toggled the value will be False
        If (Not _IsSelectAllChecked AndAlso e.ColumnIndex = 0) Then
            ' If the current cell value is false set the header cell value to false
            If (_DataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = False) Then
                ' NOTE: Assuming the checkbox in the grid is in the first cell
                DirectCast(_DataGridView.Controls("SelectAll"), CheckBox).Checked = False
            Else
                ' NOTE: Assume all are checked until one is found to be unchecked which will exit for each
                Dim _AllChecked As Boolean = True
                ' Loop all the rows in the DataGridView exiting on the value is False
                For Each row As DataGridViewRow In _DataGridView.Rows
                    ' Check the value in the cell
                    ' NOTE: Assuming the checkbox in the grid is in the first cell
                    If (row.Cells(0).Value = False) Then
                        _AllChecked = False
                        Exit For
                    End If
                Next
                ' Set the header cell value
                ' NOTE: Assuming the checkbox in the grid is in the first cell
                DirectCast(_DataGridView.Controls("SelectAll"), CheckBox).Checked = _AllChecked
            End If
        End If
    End Sub

    ''' <summary>
    ''' Committing straight away makes CellValueChanged, and with it DataGridView_CellChecked, fire
    ''' on the click rather than only when the cell loses focus.
    ''' </summary>
    Private Sub DataGridView_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim _DataGridView As DataGridView = DirectCast(sender, DataGridView)
        ' For checkboxes, commit the change without any data validation
        If (TypeOf (_DataGridView.CurrentCell) Is DataGridViewCheckBoxCell) Then
            _DataGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

#End Region

End Class
