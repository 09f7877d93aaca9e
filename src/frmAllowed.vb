''' <summary>
''' Maintains the allowedusers table of client names and mobile numbers through a list view, two
''' text boxes and a toolbar. The form switches between a browse state and an editing state. The
''' context field tells Save whether to insert or update. Save checks input and uses CheckAlready to
''' reject a name and number pair that is already stored. It then writes through the shared com, dr
''' and con objects, restores browse state and reloads the list with FillList. A record is
''' identified only by its pair of name and mobile number.
''' </summary>
Public Class frmAllowed
    Dim i, j, k, count, rec As Integer
    Dim col As ColumnHeader
    Dim li As ListViewItem
    ''' <summary>
    ''' context holds "Add", "Edit" or empty. oldfname and oldmobno keep the pair as it was when
    ''' Edit was pressed, so the update can still find the row after the text boxes change.
    ''' </summary>
    Dim context, oldfname, oldmobno As String
    ''' <summary>
    ''' exist is only ever set True by CheckAlready, so callers reset it first. first is True while
    ''' col still points at the last header built by FillList rather than a sorted header.
    ''' </summary>
    Dim exist, first As Boolean
    ''' <summary>
    ''' Sets browse state: Save and Cancel are off. lsvallowed_Click relies on savetool1 being
    ''' disabled to know it may load a row.
    ''' </summary>
    Private Sub EnableButton()
        addtool1.Enabled = True
        edittool1.Enabled = True
        savetool1.Enabled = False
        deletetool1.Enabled = True
        canceltool1.Enabled = False
    End Sub
    ''' <summary>
    ''' Sets editing state, the exact inverse of EnableButton, so only Save or Cancel can end the
    ''' edit.
    ''' </summary>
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
    ''' Rebuilds the list from scratch. Clear removes both columns and items, and one header is made
    ''' per reader field, so the columns follow the table's own field order and names. Field 0
    ''' becomes the item text and the rest become subitems.
    ''' </summary>
    Private Sub FillList()
        Try
            first = True
            lsvallowed.View = View.Details
            lsvallowed.Clear()
            com = New OleDb.OleDbCommand("select * from allowedusers order by clientname", con)
            dr = com.ExecuteReader
            For i = 0 To dr.FieldCount - 1
                Me.col = New ColumnHeader
                col.Text = dr.GetName(i)
                col.Width = 200
                col.TextAlign = HorizontalAlignment.Left
                lsvallowed.Columns.Add(col)
            Next
            Do While dr.Read
                li = New ListViewItem
                li.Text = dr.Item(0)
                For i = 1 To dr.FieldCount - 1
                    ' Comparing a String with Nothing treats Nothing as an empty string. A DBNull
                    ' field gives an empty ToString, so it is shown as a single space.
                    If dr.Item(i).ToString <> Nothing Then
                        li.SubItems.Add(dr.Item(i))
                    Else
                        li.SubItems.Add(" ")
                    End If
                Next
                lsvallowed.Items.Add(li)
            Loop
            dr.Close()
        Catch ex As Exception
            ' The reader must be closed before any later command runs on the shared connection.
            If dr IsNot Nothing AndAlso Not dr.IsClosed Then dr.Close()
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub
    Private Sub frmAllowed_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
    End Sub
    Private Sub frmAllowed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            EnableButton()
            DisableText()
            ClearFields()
            FillList()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub
    Private Sub txtname_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtname.Validated
        ' Proper-cases the name on leaving the box, for example "ram kumar" becomes "Ram Kumar".
        ' It does this before Save compares or stores it.
        txtname.Text = StrConv(Me.txtname.Text, vbProperCase)
    End Sub
    Private Sub addtool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addtool1.Click
        EnableText()
        DisableButton()
        ClearFields()
        txtname.Focus()
        ' Save treats any context other than "Edit" as an insert.
        context = "Add"
    End Sub
    ''' <summary>
    ''' Looks for a row matching both the typed name and the typed number. OleDb binds ?
    ''' placeholders by position, not by parameter name, so the AddWithValue order must match the
    ''' query.
    ''' </summary>
    Private Sub CheckAlready()
        com = New OleDb.OleDbCommand("select * from allowedusers where clientname=? and mobileno=? ", con)
        com.Parameters.AddWithValue("@clientname", txtname.Text)
        com.Parameters.AddWithValue("@mobileno", txtmobileno.Text)
        dr = com.ExecuteReader
        If dr.Read Then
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
            End If
            If txtmobileno.Text = "" Then
                MsgBox("Please Enter Mobile No.", MsgBoxStyle.Information, "Cann't Empty")
                txtmobileno.Focus()
                Exit Sub
            End If
            If context <> "Edit" Then
                exist = False
                CheckAlready()
                If Not exist Then
                    ' The insert lists no columns, so it depends on the table having exactly these
                    ' two fields in name, then number, order.
                    com = New OleDb.OleDbCommand("insert into allowedusers values(?,?)", con)
                    com.Parameters.AddWithValue("@clientname", txtname.Text)
                    com.Parameters.AddWithValue("@mobileno", txtmobileno.Text)
                    com.ExecuteNonQuery()
                Else
                    txtname.Focus()
                    Exit Sub
                End If
            Else
                ' The duplicate check runs only when the pair changed. Otherwise the unchanged
                ' record would match itself and block the save.
                If txtname.Text <> oldfname Or txtmobileno.Text <> oldmobno Then
                    exist = False
                    CheckAlready()
                    If exist = True Then
                        txtname.Focus()
                        Exit Sub
                    End If
                End If
                ' The WHERE uses the old pair captured in edittool1_Click, and the SET uses the
                ' new one.
                com = New OleDb.OleDbCommand("update allowedusers set clientname=?,mobileno=? where clientname=? and mobileno=? ", con)
                com.Parameters.AddWithValue("@clientname", txtname.Text)
                com.Parameters.AddWithValue("@mobileno", txtmobileno.Text)
                com.Parameters.AddWithValue("@oldclientname", oldfname)
                com.Parameters.AddWithValue("@oldmobileno", oldmobno)
                com.ExecuteNonQuery()
            End If
            context = ""
            ClearFields()
            EnableButton()
            DisableText()
            FillList()
            ToolStrip1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub
    Private Sub edittool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edittool1.Click
        ' Edit needs a record already loaded into the text boxes from the list.
        If txtname.Text <> "" Then
            context = "Edit"
            DisableButton()
            EnableText()
            oldfname = txtname.Text
            oldmobno = txtmobileno.Text
            txtname.Focus()
        End If
    End Sub
    Private Sub deletetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletetool1.Click
        DeleteRecord()
    End Sub
    Private Sub DeleteRecord()
        Try
            ' Deletes every row matching the name and number currently in the text boxes, after a
            ' Yes/No confirmation.
            If txtname.Text <> "" Then
                Dim result As String
                result = MessageBox.Show("Really  want to Delete This Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = DialogResult.Yes Then
                    com = New OleDb.OleDbCommand("delete from allowedusers where clientname=? and mobileno=? ", con)
                    com.Parameters.AddWithValue("@clientname", txtname.Text)
                    com.Parameters.AddWithValue("@mobileno", txtmobileno.Text)
                    com.ExecuteNonQuery()
                    ClearFields()
                    FillList()
                    ' Reports success on the first status strip item of the ObjMDI form.
                    ObjMDI.StatusStrip.Items(0).Text = "Record Deleted Successfully."
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Discards any typing and returns to browse state, reloading the list.
    ''' </summary>
    Private Sub canceltool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canceltool1.Click
        ClearFields()
        DisableText()
        EnableButton()
        FillList()
        Label2.Focus()
    End Sub
    Private Sub lsvallowed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvallowed.Click
        ' Rows load only in browse state. The second column is taken as the mobile number.
        If savetool1.Enabled = False Then
            txtname.Text = lsvallowed.SelectedItems(0).Text
            txtmobileno.Text = lsvallowed.SelectedItems(0).SubItems(1).Text
        End If
    End Sub
    ''' <summary>
    ''' Clicking the header that is sorted ascending (arrow-up image) switches it to descending. Any
    ''' other click sorts ascending. For example, clicking the name column twice gives ascending,
    ''' then descending. The previous header's arrow is cleared unless it is still the header left
    ''' by FillList.
    ''' </summary>
    Private Sub SortRecord(ByVal column_number As Integer)
        Dim clicked_col As ColumnHeader = lsvallowed.Columns(column_number)
        Dim new_sort_order As SortOrder
        If Me.col Is Nothing Then
            new_sort_order = SortOrder.Ascending
        Else
            If clicked_col.Equals(Me.col) Then
                If Me.col.ImageKey = "arrow-up.gif" Then
                    new_sort_order = SortOrder.Descending
                Else
                    new_sort_order = SortOrder.Ascending
                End If
            Else
                new_sort_order = SortOrder.Ascending
            End If
            If Not first Then
                Me.col.ImageKey = ""
            Else
                first = False
            End If
        End If
        Me.col = clicked_col
        If new_sort_order = SortOrder.Ascending Then
            col.ImageKey = "arrow-up.gif"
        Else
            col.ImageKey = "arrow-down.gif"
        End If
        ' ListViewComparer receives the column index and direction, and Sort applies it at once.
        lsvallowed.ListViewItemSorter = New ListViewComparer(column_number, new_sort_order)
        lsvallowed.Sort()
    End Sub
    Private Sub lsvallowed_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lsvallowed.ColumnClick
        SortRecord(e.Column)
    End Sub
    Private Sub lsvallowed_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lsvallowed.KeyUp
        ' The Delete key acts only in browse state, matching the toolbar button.
        If e.KeyCode = Keys.Delete AndAlso deletetool1.Enabled Then
            DeleteRecord()
        End If
    End Sub
    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
