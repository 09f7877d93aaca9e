Imports System.Data.OleDb

''' <summary>
''' A window that keeps the rows of one table, in the manner of the Allowed Users window: the rows
''' listed by their first column, and Add, Edit, Delete and Save. The key column may be neither
''' empty nor repeated.
''' </summary>
Public Class TableWindow
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The table name is spliced into every statement this window builds.
    ''' </summary>
    Private ReadOnly Table As String
    ''' <summary>
    ''' Two parallel arrays with one entry per constructor field: the column names in order, and the
    ''' labels also used in the empty-key prompt.
    ''' </summary>
    Private ReadOnly Columns(), Captions() As String
    ''' <summary>
    ''' The index into Columns of the field that Save requires to be non-empty and unique.
    ''' </summary>
    Private ReadOnly Key As Integer
    ''' <summary>
    ''' Holds "Add" or "Edit" while the inputs are open and "" otherwise; Save uses it to choose
    ''' between update and insert.
    ''' </summary>
    Private context As String = ""
    ''' <summary>
    ''' The selected row's values at the moment Edit was pressed. Save binds them to find the row
    ''' and compares its key against them.
    ''' </summary>
    Private old() As String
    ''' <summary>
    ''' One ComboBox per field, in column order, so index i means the same field in Inputs, Columns
    ''' and Captions.
    ''' </summary>
    Friend ReadOnly Inputs As New List(Of ComboBox)
    Friend WithEvents lsvrows As New ListView
    Friend WithEvents cmdadd As New Button, cmdedit As New Button, cmddelete As New Button, cmdsave As New Button, cmdclose As New Button

    ''' <param name="fields">"column|Label", or "column|Label|select ..." for a column chosen from a list.</param>
    Public Sub New(ByVal title As String, ByVal table As String, ByVal key As Integer, ByVal ParamArray fields() As String)
        Dim lbl As Label
        Dim y As Integer = 12
        Me.Text = title
        Me.Table = table
        Me.Key = key
        Me.ClientSize = New Size(640, 420)
        ReDim Columns(fields.Length - 1), Captions(fields.Length - 1)
        For i As Integer = 0 To fields.Length - 1
            ' Example: "groupname|Group|select groupname ..." splits into a column, a caption and
            ' a list query; a field with two parts has no query.
            Dim part() As String = fields(i).Split("|"c)
            Columns(i) = part(0)
            Captions(i) = part(1)
            lbl = New Label With {.Text = part(1) & " :"}
            lbl.SetBounds(12, y + 3, 100, 20)
            ' The query waits in Tag until OpenInputs runs it, and every input stays disabled
            ' until Add or Edit.
            Dim input As New ComboBox With {.Tag = If(part.Length > 2, part(2), Nothing), .Enabled = False}
            ' A field without a query gets a Simple combo, which works like a text box; a field
            ' with a query keeps the drop-down.
            If part.Length = 2 Then input.DropDownStyle = ComboBoxStyle.Simple
            input.SetBounds(116, y, 300, 22)
            Me.Controls.AddRange(New Control() {lbl, input})
            Inputs.Add(input)
            ' Each field takes 30 pixels, so the buttons and the list start below the last input.
            y += 30
        Next
        lsvrows.View = View.Details
        lsvrows.FullRowSelect = True
        ' The list takes the height left under the buttons. For one field y is 42, giving a top of
        ' 82 and a height of 326.
        lsvrows.SetBounds(12, y + 40, 616, 408 - y - 40)
        Dim x As Integer = 12
        For Each b As Button In New Button() {cmdadd, cmdedit, cmddelete, cmdsave, cmdclose}
            b.SetBounds(x, y + 6, 84, 26)
            ' The buttons step 90 pixels apart: 12, 102, 192, 282 and 372.
            x += 90
        Next
        cmdadd.Text = "Add" : cmdedit.Text = "Edit" : cmddelete.Text = "Delete" : cmdsave.Text = "Save" : cmdclose.Text = "Close"
        cmdsave.Enabled = False
        Me.Controls.AddRange(New Control() {lsvrows, cmdadd, cmdedit, cmddelete, cmdsave, cmdclose})
    End Sub

    Private Sub TableWindow_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Rows are read once when the window loads; after that only Save and Delete refill the
        ' list.
        FillList()
    End Sub

    Private Sub FillList()
        ' Rows are ordered by the first column, which is also each list item's text.
        ShowRows(lsvrows, "select " & Join(Columns, ",") & " from " & Table & " order by " & Columns(0))
    End Sub

    ''' <summary>Lists the rows of a query in a ListView, headed by its field names.</summary>
    Shared Sub ShowRows(ByVal lsv As ListView, ByVal sql As String)
        Dim li As ListViewItem
        ' Clear removes the columns as well as the items, so the headers are rebuilt from each
        ' query; RowsWindow relies on this too.
        lsv.Clear()
        ' Uses the shared com and dr, and leaves them holding this query and a closed reader.
        com = New OleDbCommand(sql, con)
        dr = com.ExecuteReader
        For i As Integer = 0 To dr.FieldCount - 1
            lsv.Columns.Add(dr.GetName(i), 160)
        Next
        While dr.Read
            ' The first field becomes the item text and the rest become subitems, so SubItems(i)
            ' matches Columns(i) when Edit and Delete read them back.
            li = New ListViewItem(dr(0).ToString())
            For i As Integer = 1 To dr.FieldCount - 1
                li.SubItems.Add(dr(i).ToString())
            Next
            lsv.Items.Add(li)
        End While
        dr.Close()
    End Sub

    ''' <summary>Fills the list inputs (such as the groups) and opens the inputs for typing.</summary>
    Private Sub OpenInputs()
        For Each input As ComboBox In Inputs
            input.Enabled = True
            ' Only fields that have a query are refilled, and this happens on every Add or Edit,
            ' so newly added groups appear without reopening the window.
            If input.Tag IsNot Nothing Then
                input.Items.Clear()
                com = New OleDbCommand(input.Tag, con)
                dr = com.ExecuteReader
                While dr.Read
                    input.Items.Add(dr(0).ToString())
                End While
                dr.Close()
            End If
        Next
        cmdsave.Enabled = True
        Inputs(0).Focus()
    End Sub

    Private Sub cmdadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdadd.Click
        context = "Add"
        OpenInputs()
        For Each input As ComboBox In Inputs
            ' The texts are cleared after OpenInputs has refilled the lists, so a new row starts
            ' blank.
            input.Text = ""
        Next
    End Sub

    Private Sub cmdedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdedit.Click
        ' Only the first selected row is edited.
        If lsvrows.SelectedItems.Count = 0 Then
            MsgBox("Select a Record to Edit.", , "Edit")
            Exit Sub
        End If
        context = "Edit"
        OpenInputs()
        ' This snapshot serves both as the WHERE values of the update and as the key that is
        ' allowed to stay unchanged.
        ReDim old(Columns.Length - 1)
        For i As Integer = 0 To Columns.Length - 1
            old(i) = lsvrows.SelectedItems(0).SubItems(i).Text
            Inputs(i).Text = old(i)
        Next
    End Sub

    ''' <summary>The WHERE that finds a row by all its values.</summary>
    Private Function RowFilter() As String
        ' Example: for keyword and reply this gives " where keyword=? and reply=?".
        Return " where " & Join(Columns, "=? and ") & "=?"
    End Function

    Private Sub Bind(ByVal c As OleDbCommand, ByVal values() As String)
        For i As Integer = 0 To Columns.Length - 1
            ' OleDb binds ? placeholders by position, not by name, so the calls must follow the
            ' order of the ? marks in the SQL.
            c.Parameters.AddWithValue("@" & Columns(i), values(i))
        Next
    End Sub

    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click
        Dim values(Columns.Length - 1) As String
        Dim c As OleDbCommand
        For i As Integer = 0 To Columns.Length - 1
            values(i) = Trim(Inputs(i).Text)
        Next
        ' A key that is blank after trimming is refused before the database is queried.
        If values(Key) = "" Then
            MsgBox("Please Enter " & Captions(Key) & ".", MsgBoxStyle.Information, "Cann't Empty")
            Exit Sub
        End If
        c = New OleDbCommand("select count(*) from " & Table & " where " & Columns(Key) & "=?", con)
        c.Parameters.AddWithValue("@key", values(Key))
        ' Any existing row with this key blocks the save, except during Edit when the key equals
        ' the old one ignoring case; so editing Friends to friends is allowed.
        If CInt(c.ExecuteScalar()) > 0 And Not (context = "Edit" AndAlso String.Equals(old(Key), values(Key), StringComparison.OrdinalIgnoreCase)) Then
            MsgBox(values(Key) & " already Exist.", , "Exist")
            Exit Sub
        End If
        If context = "Edit" Then
            ' Example for GroupMaster: "update GroupMaster set groupname=? where groupname=?". The
            ' new values are bound first and the old ones after, matching the order of the ?
            ' marks.
            c = New OleDbCommand("update " & Table & " set " & Join(Columns, "=?,") & "=?" & RowFilter(), con)
            Bind(c, values)
            Bind(c, old)
        Else
            ' Space(3) gives three spaces, Replace turns them into ",?,?,?", and Mid from 2 drops
            ' the leading comma to leave "?,?,?".
            c = New OleDbCommand("insert into " & Table & "(" & Join(Columns, ",") & ") values(" & Mid(Replace(Space(Columns.Length), " ", ",?"), 2) & ")", con)
            Bind(c, values)
        End If
        c.ExecuteNonQuery()
        ' Disabling the inputs and clearing context ends the Add or Edit; Save stays off until the
        ' next one.
        For Each input As ComboBox In Inputs
            input.Enabled = False
        Next
        cmdsave.Enabled = False
        context = ""
        FillList()
    End Sub

    Private Sub cmddelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmddelete.Click
        Dim values(Columns.Length - 1) As String
        Dim c As OleDbCommand
        If lsvrows.SelectedItems.Count = 0 Then
            MsgBox("Select a Record to Delete.", , "Delete")
            Exit Sub
        End If
        For i As Integer = 0 To Columns.Length - 1
            values(i) = lsvrows.SelectedItems(0).SubItems(i).Text
        Next
        ' The row is matched on all its listed values, not just the key, so every row with the
        ' same values is deleted.
        c = New OleDbCommand("delete from " & Table & RowFilter(), con)
        Bind(c, values)
        c.ExecuteNonQuery()
        FillList()
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class

Public Class frmContacts
    Inherits TableWindow
    Public Sub New()
        ' Key 1 makes mobileno the field that must be unique; the Group list is read from
        ' GroupMaster each time Add or Edit opens the inputs.
        MyBase.New("Contacts", "contacts", 1, "contactname|Name", "mobileno|Mobile No", "groupname|Group|select groupname from GroupMaster order by groupname")
    End Sub
End Class

Public Class frmGroups
    Inherits TableWindow
    Public Sub New()
        MyBase.New("Groups", "GroupMaster", 0, "groupname|Group Name")
    End Sub
End Class

Public Class frmKeywords
    Inherits TableWindow
    Public Sub New()
        MyBase.New("Keywords", "keywords", 0, "keyword|Keyword", "reply|Reply")
    End Sub
End Class
