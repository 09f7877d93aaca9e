' Lists the rows of the ScheduleSMS table in a checkable ListView and lets the user sort, delete,
' pause, resume or export them. ReadFolder rebuilds the columns and rows from the database on
' load, on every activation and after each change, and it writes the row count onto ObjMDI's
' schedule button. Form-level fields are shared scratch state: col is used both to build columns
' and to remember the sorted column, and str is reused both as the chosen path and as the export
' row buffer.
Imports System.Data.OleDb
Imports System.IO

Public Class frmSchedule
    ''' <summary>
    ''' Holds the chosen save path and is later overwritten with each exported line, so the path is
    ''' also kept in filename.
    ''' </summary>
    Dim str As String
    Dim filename As String
    Dim files() As String

    ''' <summary>
    ''' Eight slots (0 to 7), one for each field that WriteText selects.
    ''' </summary>
    Dim a(7) As String

    Dim mobile As String
    Dim mes As String
    Dim strdt As String
    Dim strtime As String

    Dim f As FileInfo

    Dim sr As StreamReader

    Dim i, j, k, l, count As Integer
    Dim col As ColumnHeader
    Dim li As ListViewItem
    Dim lsvItems As ListView.ListViewItemCollection
    ''' <summary>
    ''' True right after ReadFolder, so the first sort after a reload leaves the column held in col
    ''' unmarked.
    ''' </summary>
    Dim first As Boolean

    ''' <summary>
    ''' Reloading on each activation picks up rows changed while the form was in the background, but
    ''' it also discards any sort.
    ''' </summary>
    Private Sub frmSchedule_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
        ReadFolder()
    End Sub

    Private Sub frmSchedule_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReadFolder()
    End Sub

    Private Sub CreateColumn(ByVal s As String, ByVal w As Integer)
        col = New ColumnHeader
        col.Text = s
        col.Width = w
        col.TextAlign = HorizontalAlignment.Left
        lsvschedule.Columns.Add(col)
    End Sub

    ''' <summary>
    ''' Clear removes columns as well as items, so all ten columns are recreated on each reload.
    ''' </summary>
    Private Sub ReadFolder()
        Try
            first = True
            lsvschedule.View = View.Details
            lsvschedule.Clear()
            ' Column 0 holds the checkbox and item text; Auto No is given width 0, so it is hidden
            ' but still readable by DeleteRecords.
            CreateColumn("", 50)
            CreateColumn("Auto No", 0)
            CreateColumn("Mobile No", 100)
            CreateColumn("Message", 200)
            CreateColumn("Schedule Date", 90)
            CreateColumn("Schedule Time", 90)
            CreateColumn("Channel", 60)
            CreateColumn("Priority", 60)
            CreateColumn("Status", 60)
            CreateColumn("Scheme", 60)

            com = New OleDbCommand("select autono,mobileno,message,scheduledate,scheduletime,Channel,Priority,Status,Scheme from ScheduleSMS order by scheduledate,scheduletime", con)
            dr = com.ExecuteReader

            Do While dr.Read
                li = New ListViewItem
                li.Checked = (False)

                ' A new item already has SubItems(0), so the fields land at 1 to 9: autono 1,
                ' mobileno 2, message 3, date 4, time 5, status 8.
                For i = 0 To dr.FieldCount - 1
                    ' VB treats Nothing as an empty string here, so empty or DBNull fields
                    ' (DBNull.ToString is "") become a single space.
                    If dr(i).ToString <> Nothing Then
                        li.SubItems.Add(dr(i))
                    Else
                        li.SubItems.Add(" ")
                    End If
                Next

                lsvschedule.Items.Add(li)
            Loop

            dr.Close()

            ' For example, 3 rows give "Schedule (3)"; with 0 rows the plain caption is restored.
            count = lsvschedule.Items.Count

            If count <> 0 Then
                ObjMDI.cmdschedule.Text = "Schedule (" & count & ")"
                Exit Sub
            End If

            ObjMDI.cmdschedule.Text = "Schedule"

        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")

        End Try
    End Sub

    ''' <summary>
    ''' Toggles between ascending and descending when the same column is clicked again, using the
    ''' column's ImageKey as the stored direction.
    ''' </summary>
    Private Sub SortRecord(ByVal c As Integer)
        ' Get the new sorting column.
        Dim new_sorting_column As ColumnHeader = _
            lsvschedule.Columns(c)

        ' Figure out the new sorting order.
        Dim sort_order As System.Windows.Forms.SortOrder
        ' col is shared with CreateColumn, so after ReadFolder it refers to the last created
        ' column, Scheme, not to a sorted column.
        If col Is Nothing Then
            ' New column. Sort ascending.
            sort_order = System.Windows.Forms.SortOrder.Ascending
        Else
            ' See if this is the same column.
            If new_sorting_column.Equals(col) Then
                ' Same column. Switch the sort order.
                If col.ImageKey = "arrow-up.gif" Then
                    sort_order = System.Windows.Forms.SortOrder.Descending
                Else
                    sort_order = System.Windows.Forms.SortOrder.Ascending
                End If
            Else
                ' New column. Sort ascending.
                sort_order = System.Windows.Forms.SortOrder.Ascending
            End If

            ' Remove the old sort indicator.
            If Not first Then col.ImageKey = ""
            ' The first sort after a reload skips clearing the marker on Scheme; later sorts clear
            ' the previous column's arrow.
            first = False
        End If

        ' Display the new sort order.
        col = new_sorting_column
        If sort_order = SortOrder.Ascending Then
            col.ImageKey = "arrow-up.gif"
        Else
            col.ImageKey = "arrow-down.gif"
        End If

        ' Create a comparer.
        lsvschedule.ListViewItemSorter = New ListViewComparer(c, sort_order)

        ' Sort.
        lsvschedule.Sort()
    End Sub

    Private Sub lsvschedule_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lsvschedule.ColumnClick
        SortRecord(e.Column)
    End Sub

    ''' <summary>
    ''' Fires for each item that chkall changes, so the message box is filled only while exactly one
    ''' row is checked.
    ''' </summary>
    Private Sub lsvschedule_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lsvschedule.ItemChecked

        If lsvschedule.CheckedItems.Count = 1 Then
            ' SubItems(3) is the message field, matching the order ReadFolder adds subitems in.
            txtmessage.Text = lsvschedule.CheckedItems.Item(0).SubItems(3).Text

        Else
            txtmessage.Text = ""
        End If
    End Sub

    Private Sub deletetool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletetool.Click
        DeleteRecords()
    End Sub

    Private Sub DeleteRecords()
        Try
            ' Proceeds only if the user answers Yes; otherwise nothing is touched.
            Dim s As String = MessageBox.Show("Really  want to Delete Checked Records?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If s = vbYes Then

                Dim lviCheckedItems As ListView.CheckedListViewItemCollection = lsvschedule.CheckedItems

                For Each li In lviCheckedItems
                    ' Takes the hidden Auto No and the Mobile No; a blank Auto No makes CLng
                    ' throw, which the Catch reports, and rows already deleted stay deleted.
                    Dim slno As String = li.SubItems(1).Text
                    mobile = li.SubItems(2).Text

                    Com = New OleDbCommand("delete from schedulesms where mobileno=? and autono=? ", con)
                    ' OleDb parameters bind by position, so these must be added in the same order
                    ' as the ? marks.
                    Com.Parameters.AddWithValue("@mobileno", mobile)
                    Com.Parameters.AddWithValue("@autono", CLng(slno))
                    Com.ExecuteNonQuery()
                Next

                ObjMDI.StatusStrip.Items(0).Text = "Checked Records Deleted Successfully."

                ' The list is rebuilt from the database instead of removing the checked items one
                ' by one.
                ReadFolder()
                chkall.Checked = False

            End If

        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")

        End Try

    End Sub

    Private Sub pausetool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pausetool.Click

        Dim lviCheckedItems As ListView.CheckedListViewItemCollection = lsvschedule.CheckedItems

        ' Rows are matched by mobile number, date and time instead of autono.
        For Each li In lviCheckedItems
            mobile = li.SubItems(2).Text
            strdt = li.SubItems(4).Text
            ' A parseable date is passed through JetDate before being placed between # delimiters;
            ' the time text is inserted as displayed.
            If IsDate(strdt) Then strdt = JetDate(CDate(strdt))
            strtime = li.SubItems(5).Text

            Com1 = New OleDbCommand("select status from schedulesms where mobileno=? and scheduledate like #" & strdt & "# and scheduletime like #" & strtime & "# ", con)
            Com1.Parameters.AddWithValue("@mobileno", mobile)
            dr1 = Com1.ExecuteReader

            ' Only a row whose status is exactly UnProcessed is switched to Pause; other statuses
            ' are left as they are.
            If dr1.Read() AndAlso Not IsDBNull(dr1("status")) AndAlso dr1("status") = "UnProcessed" Then
                Com = New OleDbCommand("update schedulesms set status='Pause' where mobileno=? and scheduledate like #" & strdt & "# and scheduletime like #" & strtime & "# ", con)
                Com.Parameters.AddWithValue("@mobileno", mobile)
                Com.ExecuteNonQuery()
            End If
            ' The reader is closed on every pass so the next iteration can open a new one on the
            ' same connection.
            dr1.Close()
        Next

        ReadFolder()
        chkall.Checked = False

    End Sub

    Private Sub resumetool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resumetool.Click

        Dim lviCheckedItems As ListView.CheckedListViewItemCollection = lsvschedule.CheckedItems

        For Each li In lviCheckedItems
            mobile = li.SubItems(2).Text
            strdt = li.SubItems(4).Text
            If IsDate(strdt) Then strdt = JetDate(CDate(strdt))
            strtime = li.SubItems(5).Text

            Com1 = New OleDbCommand("select status from schedulesms where mobileno=? and scheduledate like #" & strdt & "# and scheduletime like #" & strtime & "# ", con)
            Com1.Parameters.AddWithValue("@mobileno", mobile)
            dr1 = Com1.ExecuteReader

            ' The reverse of pausing: only Pause goes back to UnProcessed.
            If dr1.Read() AndAlso Not IsDBNull(dr1("status")) AndAlso dr1("status") = "Pause" Then
                Com = New OleDbCommand("update schedulesms set status='UnProcessed' where mobileno=? and scheduledate like #" & strdt & "# and scheduletime like #" & strtime & "# ", con)
                Com.Parameters.AddWithValue("@mobileno", mobile)
                Com.ExecuteNonQuery()
            End If
            dr1.Close()
        Next

        ReadFolder()
        chkall.Checked = False

    End Sub

    Private Sub exporttool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exporttool.Click
        Try
            SaveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            SaveFileDialog1.Filter = "Excel,CSV & Text (*.xls;*.xlsx;*.csv;*.txt)|*.xls;*.xlsx;*.csv;*.txt"

            SaveFileDialog1.FileName = ""

            ' Cancelling leaves FileName empty, which skips the export.
            SaveFileDialog1.ShowDialog()
            str = SaveFileDialog1.FileName

            filename = str

            If str <> "" Then
                Try
                    ' The type is the text after the last dot, lowercased, so "List.CSV" gives
                    ' "csv"; a name with no dot compares as a whole and reaches Invalid File Type.
                    If str.Substring(str.LastIndexOf(".") + 1).ToLower = "xls" Or str.Substring(str.LastIndexOf(".") + 1).ToLower = "xlsx" Then
                        WriteExcel()
                        ObjMDI.StatusStrip.Items(0).Text = "Scheduled SMS Details Exported to Excel File."
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "txt" Then
                        WriteText()
                        ObjMDI.StatusStrip.Items(0).Text = "Scheduled SMS Details Exported to Text File."
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "csv" Then
                        ' CSV and text exports share one writer, so both give the same
                        ' comma-separated content.
                        WriteText()
                        ObjMDI.StatusStrip.Items(0).Text = "Scheduled SMS Details Exported to CSV File."
                    Else
                        MsgBox("Invalid File Type", , "Invalid Type")
                    End If
                Catch ex As Exception
                    MsgBox(ex.ToString & vbNewLine & ex.Message)
                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")

        End Try
    End Sub

    ''' <summary>
    ''' Writes a header line and then one comma-joined line per row, in the same date and time order
    ''' as the list.
    ''' </summary>
    Private Sub WriteText()
        ' The StreamWriter(path) constructor overwrites any existing file.
        Dim sw As StreamWriter = New StreamWriter(filename)
        sw.WriteLine("Mobile No,Message,Schedule Date,Schedule Time,Channel,Priority,Status,Scheme")

        com = New OleDbCommand("select MobileNo,Message,ScheduleDate,ScheduleTime,Channel,Priority,Status,Scheme from Schedulesms order by scheduledate,scheduletime", con)
        dr = com.ExecuteReader

        Do While dr.Read
            For i = 0 To dr.FieldCount - 1
                If dr(i).ToString <> Nothing Then
                    ' Non-empty fields go through CsvField; empty ones stay empty, so each line
                    ' always has eight fields and seven commas.
                    a(i) = CsvField(CStr(dr(i)))
                Else
                    a(i) = ""
                End If
            Next

            ' Starts with the first field so no comma comes before it.
            str = a(0)

            For i = 1 To dr.FieldCount - 1
                str = str & "," & a(i)
            Next

            sw.WriteLine(str)
        Loop

        dr.Close()
        sw.Close()

    End Sub

    ''' <summary>
    ''' Fills a copy of a template workbook instead of creating a new one, so the data is written
    ''' below the template's first row.
    ''' </summary>
    Private Sub WriteExcel()
        Dim ApXL As New Microsoft.Office.Interop.Excel.Application
        Dim WbXL As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim WsXL As Microsoft.Office.Interop.Excel.Worksheet

        ' The template path is the startup folder with "\bin\debug" removed, followed by
        ' Data\DummySchedule.xlsx.
        Dim xlpath As String = Replace(Application.StartupPath, "\bin\debug", "") & "\Data\DummySchedule.xlsx"
        Dim FL As New System.IO.FileInfo(xlpath)

        Try
        ' Overwrites the chosen file with the template before opening it.
        FL.CopyTo(filename, True)

        WbXL = ApXL.Workbooks.Open(filename)
        WsXL = WbXL.ActiveSheet

        com = New OleDbCommand("select MobileNo,Message,ScheduleDate,ScheduleTime,Channel,Priority,Status,Scheme from Schedulesms order by scheduledate,scheduletime", con)
        dr = com.ExecuteReader

        ' Data starts on row 2.
        k = 2

        Do While dr.Read
            j = 65
            i = 0

            Do
                ' Chr(65) is "A", so field i goes in column A+i; the first record fills A2 to H2.
                WsXL.Range(Chr(j) & k).Value = dr(i)

                j += 1
                i += 1

            Loop Until i = 8

            k += 1
        Loop


        dr.Close()


        WbXL.Save()
        WbXL.Close()
        Catch
            ' On failure the workbook is closed without saving and the error is rethrown to the
            ' export handler's inner Catch.
            If WbXL IsNot Nothing Then WbXL.Close(False)
            Throw
        Finally
            ' Runs on both success and failure, so the Excel instance started above always quits.
            ApXL.Quit()
        End Try
        WsXL = Nothing
        WbXL = Nothing
        ApXL = Nothing
    End Sub

    Private Sub chkall_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkall.CheckedChanged
        ' Each change of Checked raises ItemChecked, so the message box updates as the loop runs.
        If chkall.Checked = True Then
            For Each li In lsvschedule.Items
                li.Checked = (True)
            Next
        Else
            For Each li In lsvschedule.Items
                li.Checked = (False)
            Next
        End If
    End Sub

    Private Sub lsvschedule_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lsvschedule.KeyUp

        ' Uses the same confirmation and deletion as the toolbar button.
        If e.KeyCode = Keys.Delete Then
            DeleteRecords()
        End If
    End Sub

    Private Sub deleteprocesstool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteprocesstool.Click
        Try
            Dim s As String = MessageBox.Show("Really  want to Delete Processed Messages?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If s = vbYes Then

                ' Removes every row with status Processed, whether it is checked or not.
                Com = New OleDbCommand("delete from schedulesms where status='Processed' ", con)
                Com.ExecuteNonQuery()

                ObjMDI.StatusStrip.Items(0).Text = "Processed Messages Deleted Successfully."

                ReadFolder()
                chkall.Checked = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")

        End Try
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
