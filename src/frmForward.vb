' A Windows form for viewing and maintaining the forwarder table through the shared OleDb
' connection, command and reader (con, com, dr). The form has two modes: browse, where add, edit
' and delete are enabled, and editing, where only save and cancel are. The enabled state of
' savetool1 serves as the flag for which mode is active. Ticking exactly one row in the list loads
' that record into the fields, and save then inserts or updates it depending on context. Checked
' rows can be switched active or inactive in bulk, and rows can be imported from Excel, CSV or
' text files.
Imports System.Data.OleDb
Imports System.IO
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices
Public Class frmForward
    ''' <summary>
    ''' Several methods reuse these class-level counters as loop variables. Each loop finishes
    ''' before another method touches them.
    ''' </summary>
    Dim i As Integer, j As Integer, k As Integer, count As Integer, rec As Integer
    ''' <summary>
    ''' This field has two jobs: FillList uses it to build columns, and SortRecord uses it to
    ''' remember the last sorted column. After FillList it points at the last column built.
    ''' </summary>
    Private col As ColumnHeader
    Dim li As ListViewItem
    Dim o As Object
    Dim context As String
    ''' <summary>
    ''' exist is set by CheckAlready. first stays True from FillList until the first sort, so that
    ''' first click skips clearing an arrow that was never set.
    ''' </summary>
    Dim exist, first As Boolean
    ''' <summary>
    ''' a holds the nine fields of one imported row, in table column order. str is reused for the
    ''' group list, the chosen file name and each CSV line.
    ''' </summary>
    Dim a(10) As String, str As String, filename As String, oldmobile As String, f(50) As String

    ''' <summary>
    ''' Sets browse mode. While savetool1 is disabled, Activated refreshes the groups and
    ''' ItemChecked loads records.
    ''' </summary>
    Private Sub EnableButton()
        addtool1.Enabled = True
        edittool1.Enabled = True
        savetool1.Enabled = False
        deletetool1.Enabled = True
        canceltool1.Enabled = False

    End Sub
    ''' <summary>
    ''' Sets editing mode. Enabling savetool1 here is what makes ItemChecked and Activated leave the
    ''' fields alone.
    ''' </summary>
    Private Sub DisableButton()
        addtool1.Enabled = False
        edittool1.Enabled = False
        savetool1.Enabled = True
        deletetool1.Enabled = False
        canceltool1.Enabled = True
    End Sub
    Private Sub EnableText()
        txtmobile.Enabled = True
        txtstart.Enabled = True
        txtend.Enabled = True
        txtappend.Enabled = True
        cmbchannel.Enabled = True
        cmbkeyword.Enabled = True
        chkgroup.Enabled = True
        chksendreply.Enabled = True
    End Sub
    Private Sub DisableText()
        txtmobile.Enabled = False
        txtstart.Enabled = False
        txtend.Enabled = False
        txtappend.Enabled = False
        cmbchannel.Enabled = False
        cmbkeyword.Enabled = False
        chkgroup.Enabled = False
        chksendreply.Enabled = False
    End Sub
    ''' <summary>
    ''' Clearing a combo's Text leaves its item list in place. Unticking every group matters because
    ''' ItemChecked only ticks groups and never unticks them.
    ''' </summary>
    Private Sub ClearFields()
        txtmobile.Clear()
        txtstart.Clear()
        txtend.Clear()
        txtappend.Clear()

        cmbchannel.Text = ""
        cmbkeyword.Text = ""
        For i = 0 To chkgroup.Items.Count - 1
            chkgroup.SetItemChecked(i, False)
        Next
        chksendreply.Checked = False
    End Sub
    Private Sub FillKeyword()
        cmbkeyword.Items.Clear()
        com = New OleDbCommand("select * from keywords order by keyword", con)
        dr = com.ExecuteReader
        While (dr.Read)
            cmbkeyword.Items.Add(dr!keyword)
        End While
        ' The reader is closed before returning, which frees the shared reader for the next query.
        dr.Close()
    End Sub
    Private Sub FillGroup()
        chkgroup.Items.Clear()
        com = New OleDbCommand("select * from GroupMaster order by groupname", con)
        dr = com.ExecuteReader
        While (dr.Read)
            chkgroup.Items.Add(dr!groupname)
        End While
        dr.Close()
    End Sub
    Private Sub FillChannel()
        cmbchannel.Items.Clear()
        ' For example, a ChannelStr of "A,B" gives the items Any, A and B, with Any always placed
        ' first.
        f = ChannelStr.Split(",")
        cmbchannel.Items.Add("Any")
        For i = 0 To UBound(f, 1)
            cmbchannel.Items.Add(f(i))
        Next i
    End Sub
    Private Sub FillList()
        Try
            ' first is reset because the list and its columns are rebuilt, and the arrow state of
            ' the old columns no longer applies.
            first = True
            lsvforwarder.View = View.Details
            lsvforwarder.Clear()
            com = New OleDbCommand("select * from forwarder order by mobileno", con)

            dr = com.ExecuteReader
            ' The leading blank column carries the checkbox and icon. Because of it, database
            ' field i is shown at SubItems(i + 1), so SubItems(1) is mobileno.
            col = New ColumnHeader
            col.Width = 50
            col.Text = ""
            lsvforwarder.Columns.Add(col)
            For i = 0 To dr.FieldCount - 1
                col = New ColumnHeader
                col.Text = dr.GetName(i)
                col.Width = 85
                col.TextAlign = HorizontalAlignment.Left
                lsvforwarder.Columns.Add(col)
            Next
            While (dr.Read)
                li = New ListViewItem
                li.Checked = False
                For i = 0 To dr.FieldCount - 1
                    ' Comparing a string with Nothing is an empty-string test in VB, so both
                    ' DBNull (whose ToString is "") and empty text become a single space.
                    If (Not (dr(i).ToString = Nothing)) Then
                        li.SubItems.Add(dr(i))
                    Else
                        li.SubItems.Add(" ")
                    End If
                Next
                ' Field 7 is the active flag, matching the column order the insert statements use.
                If dr(7) = True Then
                    li.ImageKey = "Active.ico"
                Else
                    li.ImageKey = "Inactive.ico"
                End If
                lsvforwarder.Items.Add(li)

            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Keywords and groups are re-read on every activation. FillGroup clears chkgroup, so it is
    ''' left out while a forwarder is being added or edited, and the ticked groups stay.
    ''' </summary>
    Private Sub frmForward_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        WindowState = FormWindowState.Maximized
        FillKeyword()
        If savetool1.Enabled = False Then FillGroup()
    End Sub

    ''' <summary>
    ''' FillList runs here, so col is set before any column click reaches SortRecord.
    ''' </summary>
    Private Sub frmForward_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            EnableButton()
            DisableText()
            ClearFields()
            FillKeyword()
            FillGroup()
            FillList()
            FillChannel()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub
    Private Sub addtool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addtool1.Click
        EnableText()
        DisableButton()
        ClearFields()
        txtmobile.Focus()
        ' context decides whether savetool1_Click inserts or updates. Any value other than "Edit"
        ' means insert.
        context = "Add"
    End Sub
    ''' <summary>
    ''' Only sets exist when a row is found. The caller must reset exist to False before calling.
    ''' </summary>
    Private Sub CheckAlready()
        com = New OleDbCommand("select * from forwarder where mobileno='" & Replace(txtmobile.Text, "'", "''") & "' ", con)
        dr = com.ExecuteReader
        If dr.Read Then
            MsgBox("MobileNo already Exist.", , "Exist")
            exist = True
        End If
        dr.Close()
    End Sub
    Private Sub savetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savetool1.Click
        Try
            If Not txtmobile.Text = "" Then
                str = ""
                ' Builds a quoted, comma-separated list of the ticked groups. For example, ticking
                ' Sales and Staff gives 'Sales','Staff', the form that ItemChecked later searches.
                If chkgroup.CheckedItems.Count >= 1 Then
                    For Each o In chkgroup.CheckedIndices
                        If str = "" Then
                            str = "'" & chkgroup.Items(o) & "'"
                        Else
                            str = str & ",'" & chkgroup.Items(o) & "'"
                        End If
                    Next
                End If
                ' The checks run in a fixed order: mobile number first, then channel. Leaving
                ' early keeps the form in editing mode.
                If cmbchannel.Text = "" Then
                    MsgBox("Please Select Channel.", MsgBoxStyle.Information, "Cann't Empty")
                    cmbchannel.Focus()
                    Exit Sub
                End If
                If Not context = "Edit" Then
                    exist = False
                    CheckAlready()
                    If Not exist Then
                        ' Values follow table column order. Val turns empty or non-numeric text
                        ' into 0 (for example, "12abc" becomes 12), new rows always start active,
                        ' and the Boolean reply is written as the text True or False.
                        com = New OleDbCommand("insert into forwarder values('" & Replace(txtmobile.Text, "'", "''") & "'," & Val(txtstart.Text) & "," & Val(txtend.Text) & ",'" & Rep(txtappend.Text) & "','" & Replace(cmbchannel.Text, "'", "''") & "','" & Rep(cmbkeyword.Text) & "','" & Rep(str) & "',True," & chksendreply.Checked & " )", con)
                        com.ExecuteNonQuery()
                    Else
                        ' When the number already exists, the form stays in editing mode so the
                        ' number can be changed.
                        Exit Sub
                    End If
                Else
                    ' The row is found by mobileno. txtmobile is disabled during edit, so the key
                    ' cannot change here.
                    com = New OleDbCommand("update forwarder set StartPos=" & Val(txtstart.Text) & ",EndPos=" & Val(txtend.Text) & ",AppendText='" & Rep(txtappend.Text) & "',Channel='" & Replace(cmbchannel.Text, "'", "''") & "',keyword='" & Rep(cmbkeyword.Text) & "',groupname='" & Rep(str) & "',reply=" & chksendreply.Checked & " where mobileno='" & Replace(txtmobile.Text, "'", "''") & "' ", con)
                    com.ExecuteNonQuery()
                End If
                ' Once the save succeeds, the form returns to browse mode and the list is reloaded
                ' from the table.
                context = ""
                ClearFields()
                EnableButton()
                DisableText()
                FillList()
                ToolStrip1.Focus()
            Else
                MsgBox("Please Enter MobileNo.", MsgBoxStyle.Information, "Cann't Empty")
                txtmobile.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub
    Private Sub edittool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edittool1.Click
        ' txtmobile is filled only when exactly one row is ticked, because ItemChecked clears it
        ' otherwise. That is why an empty box is reported as a selection problem.
        If txtmobile.Text <> "" Then
            context = "Edit"
            DisableButton()
            EnableText()
            txtmobile.Enabled = False
            txtstart.Focus()
        Else
            MsgBox("Edit can not apply on more then one Mobileno.Select only one Mobileno.", , "Invalid Selection")
            Exit Sub
        End If
    End Sub
    Private Sub deletetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletetool1.Click
        DeleteRecord()
    End Sub
    Private Sub DeleteRecord()
        Try
            If Not txtmobile.Text = "" Then
                Dim infoDelete As String
                infoDelete = MessageBox.Show("Really  want to Delete This Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                ' The row is deleted by the number shown in txtmobile, so nothing happens unless
                ' exactly one row was ticked.
                If infoDelete = DialogResult.Yes Then
                    com = New OleDbCommand("delete from forwarder where mobileno='" & Replace(txtmobile.Text, "'", "''") & "' ", con)
                    com.ExecuteNonQuery()
                    ClearFields()
                    FillList()
                    ObjMDI.StatusStrip.Items(0).Text = "Record Deleted Successfully."
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub
    Private Sub canceltool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canceltool1.Click
        ClearFields()
        DisableText()
        EnableButton()
        Label1.Focus()
    End Sub
    ''' <summary>
    ''' Toggles the order on repeated clicks of the same column and starts ascending on any other
    ''' column. For example, clicking column 3 twice sorts it ascending with arrow-up, then
    ''' descending with arrow-down. The arrow image on the column also records the current
    ''' direction.
    ''' </summary>
    Private Sub SortRecord(ByVal iCol As Integer)
        Dim clickedCol As ColumnHeader = Me.lsvforwarder.Columns(iCol)
        Dim order As SortOrder
        If col Is Nothing Then 'has it been clicked before?
            order = SortOrder.Ascending
        Else 'If it was clicked before then toggle, otherwise sort ascending
            If clickedCol.Equals(col) AndAlso col.ImageKey = "arrow-up.gif" Then
                order = SortOrder.Descending
            Else
                order = SortOrder.Ascending
            End If
            ' On the first click after FillList, col is the last column built, which has no arrow,
            ' so nothing is cleared.
            If Not first Then
                col.ImageKey = ""
            End If
            first = False
        End If
        col = clickedCol
        If order = SortOrder.Ascending Then
            col.ImageKey = "arrow-up.gif"
        Else
            col.ImageKey = "arrow-down.gif"
        End If

        ' The sorter is replaced on each click with a new one carrying the column and order.
        lsvforwarder.ListViewItemSorter = New ListViewComparer(iCol, order)
        lsvforwarder.Sort()
    End Sub
    Private Sub lsvforwarder_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lsvforwarder.ColumnClick
        SortRecord(e.Column)
    End Sub
    Private Sub lsvforwarder_ItemChecked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lsvforwarder.ItemChecked
        ' Ticking rows during editing must not overwrite the fields being edited.
        If savetool1.Enabled Then
            Return
        End If
        If lsvforwarder.CheckedItems.Count = 1 Then
            ' SubItems(1) holds mobileno, because of the blank leading column.
            oldmobile = lsvforwarder.CheckedItems.Item(0).SubItems.Item(1).Text
            com = New OleDbCommand("select * from forwarder where mobileno='" & Replace(oldmobile, "'", "''") & "' ", con)
            dr = com.ExecuteReader
            If (dr.Read()) Then
                txtmobile.Text = dr!mobileno
                ' Null or empty database values become empty text in the boxes.
                If (Not (dr("startpos").ToString = Nothing)) Then
                    txtstart.Text = dr!startpos
                Else
                    txtstart.Text = ""
                End If
                If (Not (dr("endpos").ToString = Nothing)) Then
                    txtend.Text = dr!endpos
                Else
                    txtend.Text = ""
                End If
                If (Not (dr("appendtext").ToString = Nothing)) Then
                    txtappend.Text = dr!appendtext
                Else
                    txtappend.Text = ""
                End If


                If (Not (dr("Channel").ToString = Nothing)) Then
                    cmbchannel.Text = dr!Channel
                Else
                    cmbchannel.Text = ""
                End If

                If (Not (dr("keyword").ToString = Nothing)) Then
                    cmbkeyword.Text = dr!keyword
                Else
                    cmbkeyword.Text = ""
                End If
                ' The stored text is the quoted list built in savetool1_Click. Groups not found in
                ' it are left unticked by the earlier ClearFields.
                str = dr!groupname
                For i = 0 To chkgroup.Items.Count - 1
                    ' Matches each group name as a whole quoted entry of the stored list.
                    If str.Contains("'" & chkgroup.Items(i) & "'") Then
                        chkgroup.SetItemChecked(i, True)
                    End If
                Next
                chksendreply.Checked = dr!reply

            End If
            dr.Close()
        Else
            ' With zero rows ticked, or two or more, the fields are cleared, which turns off the
            ' single-record edit and delete.
            ClearFields()
        End If
    End Sub
    Private Sub lsvforwarder_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lsvforwarder.KeyUp
        ' Delete only acts in browse mode, the same condition as the toolbar button.
        If e.KeyCode = Keys.Delete AndAlso deletetool1.Enabled Then
            DeleteRecord()
        End If
    End Sub
    Private Sub importtool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles importtool1.Click
        OpenFileDialog1.InitialDirectory = System.Environment.GetFolderPath(System.Environment.SpecialFolder.DesktopDirectory)
        OpenFileDialog1.Filter = "Excel,CSV & Text (*.xls;*.xlsx;*.csv;*.txt)|*.xls;*.xlsx;*.csv;*.txt"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        str = OpenFileDialog1.FileName
        filename = str
        If str <> "" Then
            Try
                ' The extension is the text after the last dot, compared without regard to case.
                ' For example, "List.XLSX" goes to ReadExcel, and csv and txt share ReadText.
                If str.Substring(str.LastIndexOf(".") + 1).ToLower = "xls" Or str.Substring(str.LastIndexOf(".") + 1).ToLower = "xlsx" Then
                    ReadExcel()
                    ObjMDI.StatusStrip.Items(0).Text = "Forwarders Imported from Excel File."
                ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "txt" Then
                    ReadText()
                    ObjMDI.StatusStrip.Items(0).Text = "Forwarders Imported from Text File."
                ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "csv" Then
                    ReadText()
                    ObjMDI.StatusStrip.Items(0).Text = "Forwarders Imported from CSV File."
                Else
                    MsgBox("Invalid File Type", , "Invalid Type")
                End If
                ' The list is reloaded even after a failure. Each row is inserted on its own, so
                ' rows added before an error remain.
                FillList()
            Catch ex As Exception
                MsgBox(ex.ToString & vbNewLine & ex.Message)
            End Try
        End If
    End Sub
    Private Sub ReadText()
        Dim sw As StreamReader
        sw = New StreamReader(filename)
        Try
        ' The first line is skipped as a header.
        sw.ReadLine()
        While Not sw.EndOfStream
            str = sw.ReadLine()
            If str.Trim = "" Then Continue While
            ' A field that holds commas, such as a list of groups, is put in double quotes. Each
            ' line needs at least nine fields, in table column order.
            a = SplitCsvLine(str)
            com = New OleDbCommand("insert into forwarder values('" & Replace(a(0), "'", "''") & "'," & Val(a(1)) & "," & Val(a(2)) & ",'" & Rep(a(3)) & "','" & Rep(a(4)) & "','" & Rep(a(5)) & "','" & Replace(a(6), "'", "''") & "',?,?)", con)
            ' OleDb matches the ? placeholders by position, not by name, so these two parameters
            ' must be added in this order. CBool accepts text such as True, False, 1 or 0.
            com.Parameters.Add("@active", OleDbType.Boolean).Value = CBool(Trim(a(7)))
            com.Parameters.Add("@reply", OleDbType.Boolean).Value = CBool(Trim(a(8)))
            com.ExecuteNonQuery()
        End While
        Finally
            sw.Close()
        End Try
    End Sub
    Private Sub ReadExcel()
        Dim m_xlApp As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim m_xlBook As Microsoft.Office.Interop.Excel.Workbook
        Dim m_xlSheet As Microsoft.Office.Interop.Excel.Worksheet
        m_xlBook = m_xlApp.Workbooks.Open(filename)
        m_xlSheet = m_xlBook.Worksheets("Sheet1")
        ' Row 1 is treated as a header, and reading stops at the first row whose column A is
        ' empty.
        k = 2
        j = 0
        Do While m_xlSheet.Range("A" & k).Value <> Nothing
            j = 65
            For i = 1 To 9
                a(i - 1) = m_xlSheet.Range(Chr(j) & k).Value
                j = j + 1
            Next
            k = k + 1
            com = New OleDbCommand("insert into forwarder values('" & Replace(a(0), "'", "''") & "'," & Val(a(1)) & "," & Val(a(2)) & ",'" & Rep(a(3)) & "','" & Rep(a(4)) & "','" & Rep(a(5)) & "','" & Replace(a(6), "'", "''") & "',?,?)", con)
            com.Parameters.Add("@active", OleDbType.Boolean).Value = CBool(Trim(a(7)))
            com.Parameters.Add("@reply", OleDbType.Boolean).Value = CBool(Trim(a(8)))
            com.ExecuteNonQuery()
        Loop
        ' The workbook is closed and Excel is quit so the Excel process is not left running after
        ' the import.
        m_xlBook.Close()
        m_xlApp.Quit()
        m_xlSheet = Nothing
        m_xlBook = Nothing
        m_xlApp = Nothing
    End Sub

    Private Sub cmbkeyword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbkeyword.TextChanged
        AutoCompleteCombo(sender)
    End Sub
    Private Sub activetool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles activetool.Click
        Try
            Dim chkbox As ListView.CheckedListViewItemCollection = lsvforwarder.CheckedItems
            ' Each ticked row is updated by its mobileno, taken from SubItems(1).
            For Each li In chkbox
                oldmobile = li.SubItems.Item(1).Text
                com = New OleDbCommand("Update forwarder set active=True where mobileno='" & Rep(oldmobile) & "' ", con)
                com.ExecuteNonQuery()
            Next
            FillList()
            ObjMDI.StatusStrip.Items(0).Text = "Checked Forwarders become Active."

            ' FillList leaves every row unticked, so the master checkbox is reset to match. Its
            ' handler then unticks the new rows as well.
            chkall.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub
    Private Sub inactivetool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inactivetool.Click
        Try
            Dim chkbox As ListView.CheckedListViewItemCollection = lsvforwarder.CheckedItems
            For Each li In chkbox
                oldmobile = li.SubItems.Item(1).Text
                com = New OleDbCommand("Update forwarder set active=False where mobileno='" & Rep(oldmobile) & "' ", con)
                com.ExecuteNonQuery()
            Next
            FillList()
            ObjMDI.StatusStrip.Items(0).Text = "Checked Forwarders become InActive."

            chkall.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub
    Private Sub chkall_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkall.CheckedChanged
        ' Setting each item's Checked fires ItemChecked per row. Once more than one row is ticked,
        ' that clears the fields.
        If chkall.Checked Then
            For Each li In lsvforwarder.Items
                li.Checked = True
            Next
        Else
            For Each li In lsvforwarder.Items
                li.Checked = False
            Next
        End If
    End Sub
    Private Sub cmbgroup_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AutoCompleteCombo(sender)
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
