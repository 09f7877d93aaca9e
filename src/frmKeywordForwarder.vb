''' <summary>
''' Maintains the rows of the keyforwarder table. Each row is keyed by a word and carries append
''' text, a channel, a keyword, a list of quoted group names, an active flag and a reply flag. Load
''' fills the keyword list, group list and channel choices, then fills the list view from the table;
''' checking exactly one list row copies that record into the edit fields. The toolbar switches
''' between a browse state (Add, Edit, Delete on) and an edit state (Save, Cancel on), and other
''' handlers read savetool1.Enabled to tell which state is current. Save inserts or updates
''' according to the context field, and Import turns CSV, text or Excel rows into inserts.
''' </summary>
Public Class frmKeywordForwarder
    ''' <summary>
    ''' i, j and k are form-level counters reused as loop variables by several methods, so a method
    ''' looping on i must not call another that also loops on i.
    ''' </summary>
    Dim i, j, k, count, rec As Integer
   
    ''' <summary>
    ''' Holds the header currently marked as the sort column. FillList also reuses it while building
    ''' headers, so after a refill it points at the last header added.
    ''' </summary>
    Dim col As ColumnHeader
    Dim li As ListViewItem
    Dim o As Object
    ''' <summary>
    ''' Set to "Add" by Add, to "Edit" by Edit and to "" after a save; Save updates only when it is
    ''' "Edit" and inserts otherwise.
    ''' </summary>
    Dim context As String


    ''' <summary>
    ''' Set only to True by CheckAlready, so Save resets it to False before each check.
    ''' </summary>
    Dim exist As Boolean
    ''' <summary>
    ''' True right after FillList, telling SortRecord not to clear an arrow on the header FillList
    ''' left in col.
    ''' </summary>
    Dim first As Boolean
    ''' <summary>
    ''' One imported row: word, append text, channel, keyword, groups, active, reply in indexes 0 to
    ''' 6.
    ''' </summary>
    Dim a(10) As String
    Dim str As String
    Dim filename As String
    ''' <summary>
    ''' Word of the checked row, taken from subitem 1 because subitem 0 is the blank icon column.
    ''' </summary>
    Dim oldword As String
    Dim f(50) As String
    ''' <summary>
    ''' Browse state: record actions on, Save and Cancel off. Activated and ItemChecked treat a
    ''' disabled Save as meaning browse state.
    ''' </summary>
    Private Sub EnableButton()
        addtool1.Enabled = True
        edittool1.Enabled = True
        savetool1.Enabled = False
        deletetool1.Enabled = True
        canceltool1.Enabled = False
    End Sub
    ''' <summary>
    ''' Edit state, the mirror of EnableButton.
    ''' </summary>
    Private Sub DisableButton()
        addtool1.Enabled = False
        edittool1.Enabled = False
        savetool1.Enabled = True
        deletetool1.Enabled = False
        canceltool1.Enabled = True
    End Sub
    Private Sub EnableText()
        txtkeyword.Enabled = True
        txtappend.Enabled = True
        cmbchannel.Enabled = True
        cmbkeyword.Enabled = True
        chkgroup.Enabled = True
        chksendreply.Enabled = True
    End Sub
    Private Sub DisableText()
        txtkeyword.Enabled = False
        txtappend.Enabled = False
        cmbchannel.Enabled = False
        cmbkeyword.Enabled = False
        chkgroup.Enabled = False
        chksendreply.Enabled = False
    End Sub
    Private Sub ClearFields()
        txtkeyword.Clear()
        txtappend.Clear()
        cmbchannel.Text = ""
        cmbkeyword.Text = ""
        ' Unchecks every group without removing it, so the group list stays filled.
        For i = 0 To chkgroup.Items.Count - 1
            chkgroup.SetItemChecked(i, False)
        Next
        chksendreply.Checked = False
    End Sub
    Private Sub FillKeyword()
        cmbkeyword.Items.Clear()
        ' Rebuilds the keyword choices from the keywords table in alphabetical order, replacing
        ' any previous items.
        com = New OleDb.OleDbCommand("select * from keywords order by keyword", con)
        dr = com.ExecuteReader
        While dr.Read
            cmbkeyword.Items.Add(dr.Item("keyword"))
        End While
        dr.Close()
    End Sub
    Private Sub FillGroup()
        chkgroup.Items.Clear()
        com = New OleDb.OleDbCommand("select * from GroupMaster order by groupname", con)
        dr = com.ExecuteReader
        While dr.Read
            chkgroup.Items.Add(dr.Item("groupname"))
        End While
        dr.Close()
    End Sub
    ''' <summary>
    ''' Splits ChannelStr on commas and puts "Any" first, so "SMS,Mail" gives the choices Any, SMS,
    ''' Mail.
    ''' </summary>
    Private Sub FillChannel()
        cmbchannel.Items.Clear()
        f = ChannelStr.Split(",")
        cmbchannel.Items.Add("Any")
        For i = 0 To UBound(f)
            cmbchannel.Items.Add(f(i))
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds the list view from scratch, columns included, so the columns always follow the
    ''' table's field order. Any error is shown in a message box instead of being raised.
    ''' </summary>
    Private Sub FillList()
        Try
            first = True
            lsvforwarder.View = View.Details
            lsvforwarder.Clear()
            com = New OleDb.OleDbCommand("select * from keyforwarder order by wordname", con)
            dr = com.ExecuteReader
            ' A blank 50-pixel first column holds the check box and status icon; each table field
            ' gets its own column after it.
            col = New ColumnHeader()
            col.Width = 50
            col.Text = ""
            lsvforwarder.Columns.Add(col)
            For i = 0 To dr.FieldCount - 1
                col = New ColumnHeader()
                col.Text = dr.GetName(i)
                col.Width = 100
                col.TextAlign = HorizontalAlignment.Left
                lsvforwarder.Columns.Add(col)
            Next
            While dr.Read
                ' The item's own text stays empty, so field n lands in subitem n+1.
                li = New ListViewItem
                li.Checked = False
                For i = 0 To dr.FieldCount - 1
                    ' Empty or null values are shown as a single space so the cell still exists.
                    If dr.Item(i).ToString <> vbNullString Then
                        li.SubItems.Add(dr.Item(i))
                    Else
                        li.SubItems.Add(" ")
                    End If
                Next
                ' Field 5 is the active flag, the column Save fills with True on insert; it picks
                ' the Active or Inactive icon.
                If dr.Item(5) = True Then
                    li.ImageKey = "Active.ico"
                Else
                    li.ImageKey = "Inactive.ico"
                End If
                lsvforwarder.Items.Add(li)
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Refreshes keywords on every activation, but refreshes groups only in browse state, so the
    ''' group ticks of a record being edited are not wiped.
    ''' </summary>
    Private Sub frmKeywordForwarder_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        WindowState = FormWindowState.Maximized
        FillKeyword()
        If savetool1.Enabled = False Then FillGroup()
    End Sub
    Private Sub frmKeywordForwarder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Starts in browse state with locked, empty fields before loading the data.
            EnableButton()
            DisableText()
            ClearFields()
            FillKeyword()
            FillGroup()
            FillList()
            FillChannel()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    
    ''' <summary>
    ''' Unlocks the fields and clears them for a new record; context "Add" makes Save insert.
    ''' </summary>
    Private Sub addtool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addtool1.Click
        EnableText()
        DisableButton()
        ClearFields()
        txtkeyword.Focus()
        context = "Add"
    End Sub
    ''' <summary>
    ''' Looks up txtkeyword's word and flags a duplicate with a message; the caller must clear exist
    ''' first.
    ''' </summary>
    Private Sub CheckAlready()
        com = New OleDb.OleDbCommand("select * from keyforwarder where wordname=? ", con)
        com.Parameters.AddWithValue("@wordname", txtkeyword.Text)
        dr = com.ExecuteReader
        If dr.Read Then
            MsgBox("Word already Exist.", MsgBoxStyle.OkOnly, "Exist")
            exist = True
        End If
        dr.Close()
    End Sub
    Private Sub savetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savetool1.Click
        Try
            ' Validation order is word first, then channel; the group string is built in between.
            If txtkeyword.Text = "" Then
                MsgBox("Please Enter Word.", MsgBoxStyle.Information, "Cann't Empty")
                txtkeyword.Focus()
                Exit Sub
            End If
            str = ""
            If chkgroup.CheckedItems.Count >= 1 Then
                ' Each checked group is wrapped in single quotes and joined by commas, so groups A
                ' and B give 'A','B'. ItemChecked searches for the quoted name, which keeps group
                ' A from matching a stored 'AB'.
                For Each o In chkgroup.CheckedIndices
                    If str = "" Then
                        str = "'" & chkgroup.Items(o) & "'"
                    Else
                        str = str & ",'" & chkgroup.Items(o) & "'"
                    End If
                Next
            End If
            If cmbchannel.Text = "" Then
                MsgBox("Please Select Channel.", MsgBoxStyle.Information, "Cann't Empty")
                cmbchannel.Focus()
                Exit Sub
            End If
            ' Any context except "Edit" inserts, including the empty context left after a previous
            ' save.
            If context <> "Edit" Then
                exist = False
                CheckAlready()
                If exist = False Then
                    ' Values follow the table's field order; a new row is always active, and the
                    ' reply check box is concatenated as its True/False text.
                    com = New OleDb.OleDbCommand("insert into keyforwarder values(?,'" & Rep(txtappend.Text) & "',?,'" & Rep(cmbkeyword.Text) & "','" & Rep(str) & "',True," & chksendreply.Checked & " )", con)
                    com.Parameters.AddWithValue("@wordname", txtkeyword.Text)
                    com.Parameters.AddWithValue("@channel", cmbchannel.Text)
                    com.ExecuteNonQuery()
                Else
                    ' Leaves the form in edit state after a duplicate so the word can be changed.
                    Exit Sub
                End If
            Else
                ' Updates by word; Edit locks txtkeyword, so the key used here is the one that was
                ' loaded.
                com = New OleDb.OleDbCommand("update keyforwarder set AppendText='" & Rep(txtappend.Text) & "',Channel=?,keyword='" & Rep(cmbkeyword.Text) & "',groupname='" & Rep(str) & "',reply=" & chksendreply.Checked & " where wordname=? ", con)
                com.Parameters.AddWithValue("@channel", cmbchannel.Text)
                com.Parameters.AddWithValue("@wordname", txtkeyword.Text)
                com.ExecuteNonQuery()
            End If
            ' Back to browse state and refreshed list once the write succeeds.
            context = ""
            ClearFields()
            EnableButton()
            DisableText()
            FillList()
            ToolStrip1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' txtkeyword is only filled when exactly one row is checked, so an empty word means none or
    ''' several rows are checked.
    ''' </summary>
    Private Sub edittool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edittool1.Click
        If txtkeyword.Text <> "" Then
            context = "Edit"
            DisableButton()
            EnableText()
            txtkeyword.Enabled = False
            txtappend.Focus()
        Else
            MsgBox("Edit can not apply on more then one Word.Select only one Word.", MsgBoxStyle.OkOnly, "Invalid Selection")
            Exit Sub
        End If
    End Sub
    Private Sub deletetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletetool1.Click
        DeleteRecord()
    End Sub
    ''' <summary>
    ''' Deletes the record whose word is in txtkeyword, the single checked row, not every checked
    ''' row. It asks for confirmation first and reports on the MDI status bar.
    ''' </summary>
    Private Sub DeleteRecord()
        Try
            If txtkeyword.Text <> "" Then
                Dim result As String
                result = MessageBox.Show("Really  want to Delete This Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = vbYes Then
                    com = New OleDb.OleDbCommand("delete from keyforwarder where Wordname=? ", con)
                    com.Parameters.AddWithValue("@wordname", txtkeyword.Text)
                    com.ExecuteNonQuery()
                    ClearFields()
                    FillList()
                    ObjMDI.StatusStrip.Items(0).Text = "Record Deleted Successfully."
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Drops the edit without writing anything and returns to browse state.
    ''' </summary>
    Private Sub canceltool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canceltool1.Click
        ClearFields()
        DisableText()
        EnableButton()
        Label2.Focus()
    End Sub
    ''' <summary>
    ''' The first sort and any click on a new column give ascending order. Clicking the sorted
    ''' column again flips the order by reading its arrow: clicking Channel twice gives ascending,
    ''' then descending.
    ''' </summary>
    Private Sub SortRecord(ByVal col As Integer)
        Dim newColumn As ColumnHeader = Me.lsvforwarder.Columns(col)
        Dim newOrder As SortOrder
        If Me.col Is Nothing Then
            newOrder = System.Windows.Forms.SortOrder.Ascending
        Else
            If newColumn.Equals(Me.col) Then
                If Me.col.ImageKey = "arrow-up.gif" Then
                    newOrder = SortOrder.Descending
                Else
                    newOrder = SortOrder.Ascending
                End If
            Else
                newOrder = SortOrder.Ascending
            End If
            ' Removes the arrow from the previously sorted header, except on the first sort after
            ' a refill.
            If Not Me.first Then
                Me.col.ImageKey = ""
            End If
            Me.first = False
        End If
        Me.col = newColumn
        If newOrder = SortOrder.Ascending Then
            Me.col.ImageKey = "arrow-up.gif"
        Else
            Me.col.ImageKey = "arrow-down.gif"
        End If
        ' Here col is the Integer parameter, the clicked column index, not the col field.
        Me.lsvforwarder.ListViewItemSorter = New ListViewComparer(col, newOrder)
        Me.lsvforwarder.Sort()
    End Sub
    Private Sub lsvforwarder_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lsvforwarder.ColumnClick
        SortRecord(e.Column)
    End Sub
    ''' <summary>
    ''' Works only in browse state. With exactly one checked row it loads that record; with zero or
    ''' several checked rows it clears the fields. Checking a second row therefore empties
    ''' txtkeyword, which blocks Edit and Delete.
    ''' </summary>
    Private Sub lsvforwarder_ItemChecked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lsvforwarder.ItemChecked
        If savetool1.Enabled = False Then
            If lsvforwarder.CheckedItems.Count = 1 Then
                oldword = lsvforwarder.CheckedItems.Item(0).SubItems(1).Text
                com = New OleDb.OleDbCommand("select * from keyforwarder where wordname=? ", con)
                com.Parameters.AddWithValue("@wordname", oldword)
                dr = com.ExecuteReader()
                If dr.Read = True Then
                    txtkeyword.Text = dr.Item("wordname")
                    ' Null fields become empty text instead of being assigned directly.
                    If dr("appendtext").ToString <> vbNullString Then
                        txtappend.Text = dr.Item("appendtext")
                    Else
                        txtappend.Text = ""
                    End If
                    If dr.Item("Channel").ToString <> vbNullString Then
                        cmbchannel.Text = dr.Item("Channel")
                    Else
                        cmbchannel.Text = ""
                    End If
                    If dr.Item("keyword").ToString <> vbNullString Then
                        cmbkeyword.Text = dr.Item("keyword")
                    Else
                        cmbkeyword.Text = ""
                    End If
                    
                    ' Ticks each group whose quoted name appears in the stored list, matching the
                    ' format Save writes.
                    str = dr.Item("groupname")
                    For i = 0 To chkgroup.Items.Count - 1
                        If str.Contains("'" & chkgroup.Items(i) & "'") Then
                            chkgroup.SetItemChecked(i, True)
                        End If
                    Next
                    chksendreply.Checked = dr.Item("reply")
                End If
                dr.Close()
            Else
                ClearFields()
            End If
        End If
    End Sub
    Private Sub lsvforwarder_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lsvforwarder.KeyUp
        ' The Delete key deletes only when the Delete button is enabled, that is, in browse state.
        If e.KeyCode = Keys.Delete AndAlso deletetool1.Enabled Then
            DeleteRecord()
        End If
    End Sub
    Private Sub importtool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles importtool1.Click
        OpenFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        OpenFileDialog1.Filter = "Excel,CSV & Text (*.xls;*.xlsx;*.csv;*.txt)|*.xls;*.xlsx;*.csv;*.txt"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        str = OpenFileDialog1.FileName
        filename = str
        If str <> "" Then
            Try
                ' The type comes from the text after the last dot, compared in lowercase, so
                ' "List.XLSX" goes to ReadExcel; CSV and TXT both use ReadText.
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
                ' The list is refreshed even after an unsupported type or a partial import.
                FillList()
            Catch ex As Exception
                MsgBox(ex.ToString & vbNewLine & ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Skips the first line as a header and ignores blank lines. Each other line must split into at
    ''' least seven fields in the same order as the table. The groups text is stored as given, so it
    ''' needs the quoted, comma-separated form to tick groups later.
    ''' </summary>
    Private Sub ReadText()
        Dim objreader As New IO.StreamReader(filename)
        Try
        objreader.ReadLine()
        Do While objreader.EndOfStream = False
            str = objreader.ReadLine
            If str.Trim = "" Then Continue Do
            a = SplitCsvLine(str)
            com = New OleDb.OleDbCommand("insert into keyforwarder values(?,'" & Rep(a(1)) & "','" & Rep(a(2)) & "','" & Rep(a(3)) & "',?,?,?)", con)
            com.Parameters.AddWithValue("@wordname", a(0))
            com.Parameters.AddWithValue("@groupname", a(4))
            ' CBool fails on text such as "yes", which ends the import at that line.
            com.Parameters.AddWithValue("@active", CBool(a(5)))
            com.Parameters.AddWithValue("@reply", CBool(a(6)))
            com.ExecuteNonQuery()
        Loop
        Finally
            ' Closes the file whether or not an insert fails; rows inserted before a failure
            ' remain.
            objreader.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Reads worksheet "Sheet1" from row 2 onward, columns A to G (Chr 65 to 71), and stops at the
    ''' first row whose column A is empty. Row 2, for example, fills a from A2 through G2.
    ''' </summary>
    Private Sub ReadExcel()
        Dim app As New Microsoft.Office.Interop.Excel.Application
        Dim wb As Microsoft.Office.Interop.Excel.Workbook = app.Workbooks.Open(filename)
        Dim ws As Microsoft.Office.Interop.Excel.Worksheet = wb.Worksheets("Sheet1")
        k = 2
        Do While ws.Range("A" & k).Value <> Nothing
            j = 65
            For i = 1 To 7
                a(i - 1) = ws.Range(Chr(j) & k).Value
                j = j + 1
            Next
            k = k + 1
            com = New OleDb.OleDbCommand("insert into keyforwarder values(?,'" & Rep(a(1)) & "','" & Rep(a(2)) & "','" & Rep(a(3)) & "',?,?,?)", con)
            com.Parameters.AddWithValue("@wordname", a(0))
            ' An empty group cell comes back as Nothing and is stored as an empty string.
            com.Parameters.AddWithValue("@groupname", If(a(4), ""))
            com.Parameters.AddWithValue("@active", CBool(a(5)))
            com.Parameters.AddWithValue("@reply", CBool(a(6)))
            com.ExecuteNonQuery()
        Loop
        wb.Close()
        app.Quit()
        ws = Nothing
        wb = Nothing
        app = Nothing
    End Sub
    Private Sub cmbkeyword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbkeyword.TextChanged
        AutoCompleteCombo(sender)
    End Sub

    Private Sub cmbgroup_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        AutoCompleteCombo(sender)
    End Sub
    ''' <summary>
    ''' Sets every checked row active, matching rows by the word in subitem 1, then refreshes the
    ''' list.
    ''' </summary>
    Private Sub activetool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles activetool.Click
        Try
            Dim lic As ListView.CheckedListViewItemCollection = lsvforwarder.CheckedItems
            For Each li In lic
                oldword = li.SubItems(1).Text
                com = New OleDb.OleDbCommand("Update keyforwarder set active=True where wordname='" & Rep(oldword) & "' ", con)
                com.ExecuteNonQuery()
            Next
            FillList()
            ObjMDI.StatusStrip.Items(0).Text = "Checked Forwarders become Active."
            ' Unchecking chkall through its handler also unchecks every list row.
            chkall.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Private Sub inactivetool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inactivetool.Click
        Try
            Dim lic As ListView.CheckedListViewItemCollection = lsvforwarder.CheckedItems
            For Each li In lic
                oldword = li.SubItems(1).Text
                com = New OleDb.OleDbCommand("Update keyforwarder set active=False where wordname='" & Rep(oldword) & "' ", con)

                com.ExecuteNonQuery()
            Next
            FillList()
            ObjMDI.StatusStrip.Items(0).Text = "Checked Forwarders become InActive."
            chkall.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Checks or unchecks every row, which fires ItemChecked for each one.
    ''' </summary>
    Private Sub chkall_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkall.CheckedChanged
        If chkall.Checked = True Then
            For Each li In lsvforwarder.Items
                li.Checked = True
            Next
        Else
            For Each li In lsvforwarder.Items
                li.Checked = False
            Next
        End If
    End Sub
    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub

End Class
