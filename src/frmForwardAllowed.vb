' Maintains the forwardallowed table of client names and mobile numbers through a list view and
' two text boxes, using the shared OleDb command, reader and connection. The form switches between
' browse mode (add, edit and delete enabled, text boxes locked) and entry mode (save and cancel
' enabled). Add or Edit sets context, and Save reads it to choose an insert or an update, then
' returns to browse mode and reloads the list with FillList. Clicking a row copies it into the
' text boxes, which Edit and Delete then act on. Column clicks sort the list, and the arrow image
' on the sorted header records the direction.
Imports System.Data.OleDb
Public Class frmForwardAllowed
    Dim i, j, k, count, rec As Integer
    ''' <summary>
    ''' FillList uses this for each new header, and SortRecord uses it as the header last sorted on,
    ''' so after a reload it points at the last header built.
    ''' </summary>
    Dim col As ColumnHeader
    Dim li As ListViewItem
    ''' <summary>
    ''' Set to "Add" or "Edit" by the toolbar buttons and cleared after a save; savetool1_Click
    ''' treats anything other than "Edit" as an insert.
    ''' </summary>
    Dim context As String
    ''' <summary>
    ''' Name and mobile number as they were when Edit was clicked; the update uses them to find the
    ''' row being changed.
    ''' </summary>
    Dim oldfname As String
    Dim oldmobno As String
    ''' <summary>
    ''' CheckAlready only ever sets this True, so callers reset it to False before each check.
    ''' </summary>
    Dim exist As Boolean
    ''' <summary>
    ''' Browse mode; DisableButton is the exact inverse for entry mode.
    ''' </summary>
    Private Sub EnableButton()
        addtool1.Enabled = True
        edittool1.Enabled = True
        savetool1.Enabled = False
        deletetool1.Enabled = True
        canceltool1.Enabled = False
    End Sub
    Private Sub DisableButton()
        addtool1.Enabled = False
        edittool1.Enabled = False
        savetool1.Enabled = True
        deletetool1.Enabled = False
        canceltool1.Enabled = True
    End Sub
    Private Sub EnableText()
        txtname.Enabled = True
        txtmobileno.Enabled = True
    End Sub
    Private Sub DisableText()
        txtname.Enabled = False
        txtmobileno.Enabled = False
    End Sub
    Private Sub ClearFields()
        txtname.Clear()
        txtmobileno.Clear()
    End Sub
    ''' <summary>
    ''' Rebuilds the list with one column per field in reader order, so the first field becomes the
    ''' item text and the rest become subitems.
    ''' </summary>
    Private Sub FillList()
        Try
            first = True
            lsvallowed.View = View.Details
            ' Clear removes the columns as well as the items, so headers are not duplicated on
            ' reload.
            lsvallowed.Clear()
            com = New OleDbCommand("select * from forwardallowed order by clientname", con)

            dr = com.ExecuteReader
            For i = 0 To dr.FieldCount - 1
                col = New ColumnHeader
                col.Text = dr.GetName(i)
                col.Width = 200
                col.TextAlign = HorizontalAlignment.Left
                lsvallowed.Columns.Add(col)
            Next i
            While dr.Read
                li = New ListViewItem
                li.Text = dr(0)
                For i = 1 To dr.FieldCount - 1
                    ' A DBNull field gives an empty string from ToString, which equals Nothing in
                    ' a Visual Basic string comparison, so null and empty fields both become a
                    ' single space.
                    If Not dr(i).ToString = Nothing Then
                        li.SubItems.Add(dr(i))
                    Else
                        li.SubItems.Add(" ")
                    End If
                Next
                lsvallowed.Items.Add(li)
            End While

            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        Finally
            ' Closes the reader if an exception left it open, so later commands on the same
            ' connection are not blocked.
            If dr IsNot Nothing AndAlso Not dr.IsClosed Then dr.Close()
        End Try
    End Sub
    Private Sub frmForwardAllowed_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub frmForwardAllowed_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Call EnableButton()
            Call DisableText()
            Call ClearFields()
            Call FillList()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub

    Private Sub txtname_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtname.Validated
        ' Runs when focus leaves the name box, so the name that is checked and saved is already in
        ' proper case, e.g. "new client" becomes "New Client".
        txtname.Text = StrConv(txtname.Text, VbStrConv.ProperCase)
    End Sub

    Private Sub addtool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addtool1.Click
        Call EnableText()
        Call DisableButton()
        Call ClearFields()
        txtname.Focus()
        context = "Add"
    End Sub
    ''' <summary>
    ''' Matches on the name and mobile number together, so one name with a different number is not
    ''' treated as a duplicate.
    ''' </summary>
    Private Sub CheckAlready()
        com = New OleDbCommand("select * from forwardallowed where clientname=? and mobileno=? ", con)
        ' OleDb parameters are positional, so they must be added in the same order as the
        ' placeholders.
        com.Parameters.AddWithValue("?", txtname.Text)
        com.Parameters.AddWithValue("?", txtmobileno.Text)
        dr = com.ExecuteReader
        If dr.Read = True Then
            MsgBox("Person with Mobileno already Exist.", , "Exist")
            exist = True
        End If
        dr.Close()
    End Sub
    Private Sub savetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savetool1.Click
        Try
            If txtname.Text = "" Then
                MsgBox("Please Enter Client Name.", MsgBoxStyle.Information, "Cann't Empty")
                txtname.Focus()
                Exit Sub
            ElseIf txtmobileno.Text = "" Then
                MsgBox("Please Enter Mobile No.", MsgBoxStyle.Information, "Cann't Empty")
                txtmobileno.Focus()
                Exit Sub
            End If
            If context <> "Edit" Then
                exist = False
                Call CheckAlready()
                If exist = False Then
                    ' The insert names no columns, so it relies on the table having exactly these
                    ' two fields in name, then mobile number, order.
                    com = New OleDbCommand("insert into forwardallowed values(?,?)", con)
                    com.Parameters.AddWithValue("?", txtname.Text)
                    com.Parameters.AddWithValue("?", txtmobileno.Text)
                    com.ExecuteNonQuery()
                Else
                    txtname.Focus()
                    Exit Sub
                End If
            Else
                ' The duplicate check runs only when a value changed; with both unchanged, the row
                ' would match itself and the save would be refused.
                If txtname.Text <> oldfname Or txtmobileno.Text <> oldmobno Then
                    exist = False
                    CheckAlready()
                    If exist = True Then
                        txtname.Focus()
                        Exit Sub
                    End If
                End If
                ' The row is found by the values captured when Edit was clicked.
                com = New OleDbCommand("update forwardallowed set clientname=?,mobileno=? where clientname=? and mobileno=? ", con)
                com.Parameters.AddWithValue("?", txtname.Text)
                com.Parameters.AddWithValue("?", txtmobileno.Text)
                com.Parameters.AddWithValue("?", oldfname)
                com.Parameters.AddWithValue("?", oldmobno)
                com.ExecuteNonQuery()
            End If
            ' Clearing context returns the form to browse mode before the list is reloaded to show
            ' the change.
            context = ""
            Call ClearFields()
            Call EnableButton()
            Call DisableText()
            Call FillList()
            ToolStrip1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when a record is loaded in the text boxes, and keeps its values so the update can
    ''' still find the row after the user changes them.
    ''' </summary>
    Private Sub edittool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edittool1.Click
        If txtname.Text <> "" Then
            context = "Edit"
            Call DisableButton()
            Call EnableText()
            oldfname = txtname.Text
            oldmobno = txtmobileno.Text
            txtname.Focus()
        End If
    End Sub

    Private Sub deletetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletetool1.Click
        Call DeleteRecord()
    End Sub
    ''' <summary>
    ''' Deletes the row that matches both text boxes after confirmation, then reloads the list; the
    ''' button and text box states are left unchanged.
    ''' </summary>
    Private Sub DeleteRecord()
        Dim res As String
        Try
            If txtname.Text <> "" Then
                res = MessageBox.Show("Really  want to Delete This Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If res = vbYes Then
                    com = New OleDbCommand("delete from forwardallowed where clientname=? and mobileno=? ", con)
                    com.Parameters.AddWithValue("?", txtname.Text)
                    com.Parameters.AddWithValue("?", txtmobileno.Text)
                    com.ExecuteNonQuery()
                    Call ClearFields()
                    Call FillList()
                    ObjMDI.StatusStrip.Items(0).Text = "Record Deleted Successfully."
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub

    Private Sub canceltool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canceltool1.Click
        Call ClearFields()
        Call DisableText()
        Call EnableButton()
        Call FillList()
        Label2.Focus()
    End Sub

    Private Sub lsvallowed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsvallowed.Click
        ' Rows are copied only in browse mode, so clicking the list during add or edit does not
        ' overwrite typed values.
        If savetool1.Enabled = False Then
            txtname.Text = lsvallowed.SelectedItems(0).Text
            txtmobileno.Text = lsvallowed.SelectedItems(0).SubItems(1).Text
        End If
    End Sub
    ''' <summary>
    ''' True right after FillList, when col holds a header from the freshly built list rather than a
    ''' sorted one, so its image key must not be cleared.
    ''' </summary>
    Dim first As Boolean
    ''' <summary>
    ''' Toggles direction when the same column is clicked again, using the header's image key as the
    ''' record of the current direction: a second click on a header showing arrow-up sorts
    ''' descending and switches it to arrow-down. A different column starts ascending.
    ''' </summary>
    Private Sub SortRecord(ByVal c As Integer)
        Dim clmn As ColumnHeader = lsvallowed.Columns(c)
        Dim new_sort_order As SortOrder
        If col Is Nothing Then
            new_sort_order = SortOrder.Ascending
        Else
            If clmn.Equals(col) Then
                If col.ImageKey = "arrow-up.gif" Then
                    new_sort_order = SortOrder.Descending
                Else
                    new_sort_order = SortOrder.Ascending
                End If
            Else
                new_sort_order = SortOrder.Ascending
            End If
            ' Removes the arrow from the previously sorted header, except on the first sort after
            ' a reload.
            If Not first Then
                col.ImageKey = ""
            End If
            first = False
        End If
        col = clmn
        If new_sort_order = Windows.Forms.SortOrder.Ascending Then
            col.ImageKey = "arrow-up.gif"
        Else
            col.ImageKey = "arrow-down.gif"
        End If
        ' A new comparer is set on each click so the chosen column and order take effect when Sort
        ' runs.
        lsvallowed.ListViewItemSorter = New ListViewComparer(c, new_sort_order)
        lsvallowed.Sort()
    End Sub
    Private Sub lsvallowed_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lsvallowed.ColumnClick
        SortRecord(e.Column)
    End Sub

    Private Sub lsvallowed_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lsvallowed.KeyUp
        ' Uses the same gate as the toolbar, so the Delete key is ignored while adding or editing.
        If e.KeyCode = Keys.Delete AndAlso deletetool1.Enabled Then
            Call DeleteRecord()
        End If
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
