' Keeps the notallowedusers table, pairs of client name and mobile number, in step with a list
' view and two text boxes. The form switches between a browse mode (EnableButton, DisableText) and
' an entry mode (DisableButton, EnableText), and the context field tells the save handler whether
' to insert or update. The name and number pair, not a separate key, identifies a row in every
' duplicate check, update and delete. Every change ends by calling FillList, which rebuilds the
' list and resets the column-sort state that SortRecord relies on.
Imports System.Data.OleDb
Public Class frmNotAllowed
    ''' <summary>
    ''' The sort code shares col with FillList, which leaves it pointing at the last header it
    ''' built; first marks that no sort has run since that rebuild.
    ''' </summary>
    Dim i, j, k, count, rec As Integer
    Dim col As ColumnHeader
    Dim li As ListViewItem
    Dim context, oldfname, oldmobno As String
    Dim exist, first As Boolean
    ''' <summary>
    ''' Browse mode: Save and Cancel are off. The list click handler and the Delete key both test
    ''' these Enabled states to know which mode is active.
    ''' </summary>
    Private Sub EnableButton()
        addtool1.Enabled = True
        edittool1.Enabled = True
        savetool1.Enabled = False
        deletetool1.Enabled = True

        canceltool1.Enabled = False

    End Sub
    ''' <summary>
    ''' Entry mode: only Save and Cancel are usable until one of them restores browse mode.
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
    ''' Clear() drops both columns and items, so the headers are rebuilt from the query's field
    ''' names on every reload.
    ''' </summary>
    Private Sub FillList()
        Try
            ' A rebuild leaves col on a fresh header with no arrow, so the next sort must not
            ' clear the key of a stale header.
            first = True
            lsvnotallowed.View = View.Details
            lsvnotallowed.Clear()
            com = New OleDbCommand("select * from notallowedusers order by clientname", con)
            dr = com.ExecuteReader
            For i = 0 To dr.FieldCount - 1
                col = New ColumnHeader
                col.Text = dr.GetName(i)
                col.Width = 200
                col.TextAlign = HorizontalAlignment.Left
                lsvnotallowed.Columns.Add(col)
            Next
            While dr.Read
                li = New ListViewItem
                li.Text = dr.Item(0)
                For i = 1 To dr.FieldCount - 1
                    ' In VB a string compared with Nothing is treated as "", so empty or null
                    ' values, whose ToString is "", are shown as a single space.
                    If dr.Item(i).ToString <> Nothing Then
                        li.SubItems.Add(dr.Item(i))
                    Else
                        li.SubItems.Add(" ")
                    End If
                Next
                lsvnotallowed.Items.Add(li)
            End While
            dr.Close()
        Catch ex As Exception
            If dr IsNot Nothing AndAlso Not dr.IsClosed Then dr.Close()
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub

    Private Sub frmNotAllowed_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub frmNotAllowed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            EnableButton()
            DisableText()
            ClearFields()
            FillList()

        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub

    Private Sub txtname_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtname.Validated
        ' Proper-cases the name, so "john smith" becomes "John Smith" before it is checked for
        ' duplicates or saved.
        txtname.Text = StrConv(txtname.Text, vbProperCase)
    End Sub

    Private Sub txtmobileno_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmobileno.KeyPress

    End Sub

    Private Sub addtool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addtool1.Click
        EnableText()
        DisableButton()
        ClearFields()
        txtname.Focus()
        context = "Add"
    End Sub
    ''' <summary>
    ''' Sets exist only when a row matches both name and number. Callers must reset exist to False
    ''' first, because this method never clears it.
    ''' </summary>
    Private Sub CheckAlready()
        com = New OleDbCommand("select * from notallowedusers where clientname=? and mobileno=? ", con)
        com.Parameters.AddWithValue("@clientname", txtname.Text)
        com.Parameters.AddWithValue("@mobileno", txtmobileno.Text)
        dr = com.ExecuteReader
        If dr.Read Then
            MsgBox("Person with Mobileno already Exist.", MsgBoxStyle.OkOnly, "Exist")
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
            ' An empty or "Add" context means insert. The positional insert fills the table's two
            ' columns in order.
            If context <> "Edit" Then
                exist = False
                CheckAlready()
                If exist = False Then
                    com = New OleDbCommand("insert into notallowedusers values(?,?)", con)
                    com.Parameters.AddWithValue("@clientname", txtname.Text)
                    com.Parameters.AddWithValue("@mobileno", txtmobileno.Text)
                    com.ExecuteNonQuery()
                Else
                    txtname.Focus()

                    Exit Sub
                End If
            Else
                ' An unchanged pair would match its own row, so the duplicate check runs only if
                ' the name or number was changed.
                If txtname.Text <> oldfname Or txtmobileno.Text <> oldmobno Then
                    exist = False
                    CheckAlready()
                    If exist = True Then
                        txtname.Focus()
                        Exit Sub
                    End If
                End If
                ' The stored old values, not the edited text, pick the row to update.
                com = New OleDbCommand("update notallowedusers set clientname=?,mobileno=? where clientname=? and mobileno=? ", con)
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
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub

    Private Sub edittool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edittool1.Click
        ' An empty name means no row has been loaded from the list, so edit mode is not entered.
        If txtname.Text <> "" Then
            context = "Edit"
            DisableButton()

            EnableText()
            ' These two values are the key used later by the update in the save handler.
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
            ' Deletes every row matching the loaded name and number, but only after the user
            ' confirms.
            If txtname.Text <> "" Then

                Dim s As String
                s = MessageBox.Show("Really  want to Delete This Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If s = vbYes Then
                    com = New OleDbCommand("delete from notallowedusers where clientname=? and mobileno=? ", con)
                    com.Parameters.AddWithValue("@clientname", txtname.Text)
                    com.Parameters.AddWithValue("@mobileno", txtmobileno.Text)
                    com.ExecuteNonQuery()


                    ClearFields()

                    FillList()
                    ' The first item of the status strip on ObjMDI carries the confirmation
                    ' message.
                    ObjMDI.StatusStrip.Items(0).Text = "Record Deleted Successfully."

                Else
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub

    Private Sub canceltool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canceltool1.Click
        ClearFields()
        DisableText()
        EnableButton()
        ' Reloading discards any half-entered values and resets the sort state.
        FillList()
        Label2.Focus()

    End Sub

    Private Sub lsvnotallowed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvnotallowed.Click
        ' While Save is enabled the user is adding or editing, so clicks must not overwrite the
        ' text boxes. SubItems(1) takes the second query column as the mobile number.
        If savetool1.Enabled = True Then Exit Sub
        txtname.Text = lsvnotallowed.SelectedItems(0).Text
        txtmobileno.Text = lsvnotallowed.SelectedItems(0).SubItems(1).Text
    End Sub
    Private Sub SortRecord(ByVal column As Integer)
        Dim new_sorting_column As ColumnHeader
        Dim sort_order As System.Windows.Forms.SortOrder

        new_sorting_column = lsvnotallowed.Columns(column)


        ' col is Nothing only if FillList has never built a header, so the first sort is
        ' ascending.
        If col Is Nothing Then

            sort_order = SortOrder.Ascending
        Else
            ' Clicking the same column again flips the order according to its arrow key. For
            ' example, clicking column 0 three times sorts ascending, then descending, then
            ' ascending, and any other column always starts ascending.
            If new_sorting_column.Equals(col) Then


                If col.ImageKey = "arrow-up.gif" Then
                    sort_order = SortOrder.Descending
                Else
                    sort_order = SortOrder.Ascending
                End If
            Else
                sort_order = SortOrder.Ascending

            End If


            ' This clears the arrow on the previously sorted header. It is skipped on the first
            ' sort after a rebuild, when col is only FillList's last header.
            If Not first Then
                col.ImageKey = ""
            End If
            first = False
        End If


        col = new_sorting_column


        If sort_order = SortOrder.Ascending Then
            col.ImageKey = "arrow-up.gif"
        Else
            col.ImageKey = "arrow-down.gif"
        End If


        lsvnotallowed.ListViewItemSorter = New ListViewComparer(column, sort_order)
        lsvnotallowed.Sort()
    End Sub

    Private Sub lsvnotallowed_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lsvnotallowed.ColumnClick
        SortRecord(e.Column)
    End Sub

    Private Sub lsvnotallowed_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lsvnotallowed.KeyUp
        ' The Delete key works only in browse mode, the same rule that applies to the Delete
        ' button.
        If e.KeyCode = Keys.Delete AndAlso deletetool1.Enabled Then
            DeleteRecord()
        End If
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Close()
    End Sub
End Class
