Imports System.Data.OleDb
Imports System.Web.HttpUtility
Imports Microsoft.Office.Interop
Public Class frmIMEIDetail
    Dim i, j, k As Integer, count, rec As Integer
    Dim col As ColumnHeader, li As ListViewItem, context As String, exist, first, flag As Boolean, a(10) As String
    ''' <summary>
    ''' query always begins "select * from portsuccount" and may end in " order by curdate,imeino";
    ''' other handlers rely on that exact text when they splice in their own commands.
    ''' </summary>
    Dim query, cquery, str, filename, strkey As String
    Dim f(50) As String
    ''' <summary>
    ''' Reloads the IMEI combo from the distinct values now in the table, clearing it first so
    ''' repeated calls do not add duplicates.
    ''' </summary>
    Private Sub FillIMEI()
        cmbimei.Items.Clear()
        com = New OleDbCommand("select distinct(imeino) from portsuccount order by imeino", con)
        dr = com.ExecuteReader
        While dr.Read
            cmbimei.Items.Add(dr.Item(0))
        End While
        dr.Close()
    End Sub
    Private Sub FillList()
        Try
            first = True
            lsvimei.View = View.Details
            lsvimei.Clear()

            com = New OleDbCommand(query, con)
            dr = com.ExecuteReader
            ' The loop runs FieldCount + 1 times: index 0 adds a blank 25-wide column for the
            ' checkbox, and index i shows field i - 1. With 4 fields there are 5 columns: the
            ' first two data columns are 150 wide and the rest 100.
            For i = 0 To dr.FieldCount
                If i = 0 Then
                    col = New ColumnHeader()
                    col.Text = ""
                    col.Width = 25
                    lsvimei.Columns.Add(col)
                ElseIf i < 3 Then
                    col = New ColumnHeader()
                    col.Text = dr.GetName(i - 1)
                    col.Width = 150
                    col.TextAlign = HorizontalAlignment.Left
                    lsvimei.Columns.Add(col)
                Else
                    col = New ColumnHeader()
                    col.Text = dr.GetName(i - 1)
                    col.Width = 100
                    col.TextAlign = HorizontalAlignment.Left
                    lsvimei.Columns.Add(col)
                End If
            Next
            While dr.Read
                li = New ListViewItem
                li.Checked = False
                ' Index 0 leaves the item's own text empty, so SubItems(k) holds field k - 1.
                ' SubItems(2) is the second field, which the delete, reset and edit handlers read
                ' as the IMEI.
                For i = 0 To dr.FieldCount
                    If i = 0 Then

                    Else
                        ' A null field gives an empty string, which equals Nothing here, so it
                        ' gets a single space and the columns stay aligned.
                        If Not dr.Item(i - 1).ToString() = Nothing Then
                            li.SubItems.Add(dr(i - 1))
                        Else
                            li.SubItems.Add(" ")
                        End If
                    End If
                Next
                lsvimei.Items.Add(li)
            End While
            dr.Close()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Refilling on every activation picks up IMEIs added while the form was in the background.
    ''' </summary>
    Private Sub frmIMEIDetail_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
        Call FillIMEI()
    End Sub
    Private Sub frmIMEIDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The default query shows all rows, oldest date first, then by IMEI.
            query = "select * from portsuccount order by curdate,imeino"
            Panel2.Hide()
            PnlEditCounter.Hide()
            Call FillIMEI()
            Call FillList()
            Call ClearFields()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub
    Private Sub cmddeleteall_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmddeleteall.Click
        Try
            Dim ans As String = MessageBox.Show("Really  want to Delete All Records?", "Delete All", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ans = vbYes Then
                ' Deletes every row whatever the current filter, then resets the list to the
                ' unfiltered query.
                com = New OleDbCommand("delete from portsuccount ", con)
                com.ExecuteNonQuery()
                Call ClearFields()
                query = "select * from portsuccount order by curdate,imeino"
                Call FillList()
                ObjMDI.StatusStrip.Items(0).Text = "Record Deleted Successfully."

            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub
    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
    Private Sub ClearFields()
        ' Clearing the text boxes removes the date filter, because the search reads txtfrom and
        ' txtto rather than the pickers.
        txtfrom.Clear()
        txtto.Clear()
        dtpfrom.Text = Now.Date.ToShortDateString
        dtpto.Text = Now.Date.ToShortDateString
        cmbimei.Text = ""
    End Sub
    Private Sub cmdclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclear.Click
        Call ClearFields()
    End Sub
    Private Sub cmbsearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbsearch.Click
        ' flag records whether a condition is already in the where clause, so " and " goes only
        ' between conditions.
        flag = False : query = "select * from portsuccount where "
        ' Both dates are needed; one alone is ignored. With both dates and IMEI X the result is
        ' "where curdate>=#..# and curdate<=#..#  and imeino='X' order by curdate,imeino".
        If txtfrom.Text <> "" And txtto.Text <> "" Then
            If flag Then
                query = query & " and "
            End If
            flag = True
            query = query & "curdate>=#" & JetDate(CDate(txtfrom.Text)) & "# and curdate<=#" & JetDate(CDate(txtto.Text)) & "# "
        End If
        If cmbimei.Text <> "" Then

            If flag Then
                query = query & " and "
            End If
            flag = True
            ' Doubling single quotes keeps the typed IMEI inside the string literal.
            query = query & "imeino='" & cmbimei.Text.Replace("'", "''") & "'"
        End If
        ' With no condition the query falls back to the unfiltered one, so no bare "where" is
        ' left.
        If flag = False Then
            query = "select * from portsuccount order by curdate,imeino"
        Else
            query = query & " order by curdate,imeino"
        End If
        Call FillList()

    End Sub
   
    ''' <summary>
    ''' The pickers feed the search only by copying their text into the boxes when a calendar
    ''' closes.
    ''' </summary>
    Private Sub dtpfrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        txtfrom.Text = dtpfrom.Text
    End Sub
    Private Sub dtpto_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        txtto.Text = dtpto.Text
    End Sub
    Private Sub cmddelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmddelete.Click
        Try
            Dim ques As String = MessageBox.Show("Are You Sure Want To Delete all Searched Entries?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ques = vbNo Then
                Exit Sub
            End If
            ' With nothing checked, the delete reuses the current filter. "select * from
            ' portsuccount where imeino='X' order by curdate,imeino" becomes "Delete * from
            ' portsuccount where imeino='X' ".
            If lsvimei.CheckedItems.Count = 0 Then
                Dim str As String = query
                If str.Contains("where") Then
                    str = str.Substring(str.IndexOf("where"))
                    str = str.Replace("order by curdate,imeino", "")
                    context = "Delete * from portsuccount " & str
                Else
                    context = "Delete from portsuccount"
                End If
                com = New OleDbCommand(context, con)
                com.ExecuteNonQuery()
                MsgBox("Records Deleted", , "Delete Finish")
                query = "select * from portsuccount order by curdate,imeino"
                Call FillList()
            Else
                ' Each checked row deletes by its IMEI, so every row with that IMEI goes, not just
                ' the checked one. query is kept, so the list reloads with the same filter.
                For Each li In lsvimei.CheckedItems
                    context = li.SubItems(2).Text
                    com = New OleDbCommand("Delete from PortSucCount where IMEINo=? ", con)
                    com.Parameters.AddWithValue("?", context)
                    com.ExecuteNonQuery()
                Next
                Call FillList()
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adds one left-aligned column to the count list.
    ''' </summary>
    Private Sub CreateColumn111(ByVal s As String, ByVal w As Integer)
        col = New ColumnHeader()
        col.Text = s
        col.Width = w
        col.TextAlign = HorizontalAlignment.Left
        lsvcount.Columns.Add(col)
    End Sub
    Private Sub cmdcount_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdcount.Click
        Panel2.Show()
        lsvcount.View = View.Details
        lsvcount.Clear()
        CreateColumn111("IMEINo", 200)
        CreateColumn111("Total Count", 100)

        ' The filter's order by is swapped for "group by imeino", so "where imeino='X' order by
        ' curdate,imeino" gives one row with X and the sum of its succount. An unfiltered query
        ' sums over all rows.
        Dim str As String = query
        If str.Contains("where") Then
            str = str.Substring(str.IndexOf("where"))
            str = str.Replace("order by curdate,imeino", "group by imeino")
            cquery = "select imeino,sum(succount) from portsuccount " & str
        Else
            cquery = "select imeino,sum(succount) from portsuccount group by imeino "
        End If
        com = New OleDbCommand(cquery, con)
        dr = com.ExecuteReader
        While dr.Read
            li = New ListViewItem
            ' Field 0, the IMEI, becomes the item text, and the fields from index 1 become
            ' subitems. Here that is only the sum.
            li.Text = dr(0)
            For i = 1 To dr.FieldCount - 1
                If Not dr.Item(i).ToString() = Nothing Then
                    li.SubItems.Add(dr(i))
                Else
                    li.SubItems.Add(" ")
                End If
            Next
            lsvcount.Items.Add(li)
        End While
        dr.Close()
    End Sub
    Private Sub cmdok_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdok.Click
        Panel2.Hide()
    End Sub
    Private Sub cmdreset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdreset.Click
        Try
            Dim ques As String = MessageBox.Show("Are You Sure Want To Reset Counter of all Searched Entries?", "Reset Counter", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ques = vbNo Then
                Exit Sub
            End If
            ' Works like the delete: no checked rows zeroes succount across the current filter,
            ' while checked rows zero every row sharing each checked IMEI.
            If lsvimei.CheckedItems.Count = 0 Then
                Dim str As String = query
                If str.Contains("where") Then
                    str = str.Substring(str.IndexOf("where"))
                    str = str.Replace("order by curdate,imeino", "")
                    context = "Update portsuccount set succount = 0 " & str
                Else
                    context = "Update portsuccount set succount = 0"
                End If
                com = New OleDbCommand(context, con)
                com.ExecuteNonQuery()
                MsgBox("Records Updated", , "Update Finish")
                query = "select * from portsuccount order by curdate,imeino"
                Call FillList()
            Else
                For Each li In lsvimei.CheckedItems
                    context = li.SubItems(2).Text
                    com = New OleDbCommand("Update portsuccount set succount = 0 where IMEINo=?", con)
                    com.Parameters.AddWithValue("?", context)
                    com.ExecuteNonQuery()
                Next
                Call FillList()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EditMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditMenuItem.Click
        ' Exactly one checked row is required. DailyCount is the limit, the row's third field
        ' (SubItems(3)) is the sent count, and its second field is the IMEI.
        If lsvimei.CheckedItems.Count = 1 Then
            txtSMSCounter.Text = DailyCount
            txtSMSSent.Text = lsvimei.CheckedItems.Item(0).SubItems(3).Text
            lblimei.Text = lsvimei.CheckedItems.Item(0).SubItems(2).Text
            PnlEditCounter.Show()
        Else
            MsgBox("Only one record at a time can be edited...")
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' Rejects a sent count below zero or above DailyCount before anything is written.
            If Val(txtSMSSent.Text) < 0 Or txtSMSSent.Text > DailyCount Then
                MsgBox("You can not set sent counter more than defined sms send counter in settings")
                Exit Sub
            End If
            ' The update matches on IMEI, so all rows with that IMEI get the new count, not only
            ' the row chosen for editing.
            com = New OleDbCommand("Update PortSucCount set Succount=" & Val(txtSMSSent.Text) & " where IMEINo=?", con)
            com.Parameters.AddWithValue("?", lblimei.Text)
            com.ExecuteNonQuery()
            PnlEditCounter.Hide()
            Call ClearEditpnlCounters()
            Call FillList()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtSMSSent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSMSSent.TextChanged
        Try
            ' Remaining is the counter minus sent; with counter 100 and sent 30 it shows 70.
            txtSMSRemaining.Text = Val(txtSMSCounter.Text) - Val(txtSMSSent.Text)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        PnlEditCounter.Hide()
        Call ClearEditpnlCounters()
    End Sub
    ''' <summary>
    ''' Blanks the edit panel so the next edit starts from fresh values.
    ''' </summary>
    Public Sub ClearEditpnlCounters()
        lblimei.Text = ""
        txtSMSCounter.Text = ""
        txtSMSSent.Text = ""
        txtSMSRemaining.Text = ""
    End Sub

    
    Private Sub txtSMSRemaining_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSMSRemaining.TextChanged
        Try
            ' The reverse of the sent handler: with counter 100 and remaining 70, sent becomes 30.
            ' So editing either box keeps the pair consistent with the counter.
            txtSMSSent.Text = Val(txtSMSCounter.Text) - Val(txtSMSRemaining.Text)
        Catch ex As Exception

        End Try
    End Sub
End Class
