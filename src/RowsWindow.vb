Imports System.Data.OleDb

''' <summary>
''' A window that lists the newest rows of a table (its AutoNo first) and deletes the checked
''' ones: the Sent window and the AutoReply Entries window.
''' </summary>
Public Class RowsWindow
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The table name is put straight into the SQL text that FillList and the Delete handler build.
    ''' </summary>
    Private ReadOnly Table As String
    ''' <summary>
    ''' The columns for the select, separated by commas. The first column must be AutoNo, because
    ''' Delete parses each item's first text as the row number.
    ''' </summary>
    Private ReadOnly Columns As String
    Friend WithEvents lsvrows As New ListView
    Friend WithEvents cmddelete As New Button, cmdclose As New Button

    ''' <summary>
    ''' Only builds the layout; no rows are read until the window is activated.
    ''' </summary>
    Public Sub New(ByVal title As String, ByVal table As String, ByVal columns As String)
        Me.Text = title
        Me.Table = table
        Me.Columns = columns
        Me.ClientSize = New Size(760, 420)
        lsvrows.View = View.Details
        lsvrows.CheckBoxes = True
        lsvrows.FullRowSelect = True
        lsvrows.SetBounds(12, 44, 736, 364)
        cmddelete.Text = "Delete"
        cmddelete.SetBounds(12, 12, 84, 26)
        cmdclose.Text = "Close"
        cmdclose.SetBounds(102, 12, 84, 26)
        Me.Controls.AddRange(New Control() {lsvrows, cmddelete, cmdclose})
    End Sub

    ''' <summary>The page size of the list (Settings).</summary>
    Protected Overridable ReadOnly Property Count() As Integer
        Get
            ' The getter is read on every FillList, so a changed SentCount applies the next time
            ' the list is filled.
            Return SentCount
        End Get
    End Property

    ''' <summary>
    ''' Activated fires each time the window regains focus, so the window is maximized again and the
    ''' list is re-read on every return to it.
    ''' </summary>
    Private Sub RowsWindow_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
        FillList()
    End Sub

    Sub FillList()
        ' Example: with Count 50, the Sent window builds "select top 50 AutoNo, MobileNo, ... from
        ' sent order by autono DESC", which returns the 50 newest rows.
        TableWindow.ShowRows(lsvrows, "select top " & Count & " " & Columns & " from " & Table & " order by autono DESC")
    End Sub

    Private Sub cmddelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmddelete.Click
        ' Each checked row is deleted with its own command, and the list is re-read once after all
        ' of them.
        For Each li As ListViewItem In lsvrows.CheckedItems
            com = New OleDbCommand("delete from " & Table & " where autono=?", con)
            ' CInt throws if an item's first text is not a number.
            com.Parameters.AddWithValue("@autono", CInt(li.Text))
            com.ExecuteNonQuery()
        Next
        FillList()
        RefreshCaption()
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class

Public Class frmSent
    Inherits RowsWindow
    Public Sub New()
        MyBase.New("Sent", "sent", "AutoNo, MobileNo, Message, CreatedDtTime, Channel, SentDtTime")
    End Sub
End Class

Public Class frmAutoreply
    Inherits RowsWindow
    Public Sub New()
        MyBase.New("AutoReply Entries", "AutoreplyDetails", "AutoNo, MobileNo, Message, Reply, CreatedDtTime, Channel")
    End Sub

    ''' <summary>
    ''' The AutoReply list is sized by InCount instead of SentCount.
    ''' </summary>
    Protected Overrides ReadOnly Property Count() As Integer
        Get
            Return InCount
        End Get
    End Property
End Class
