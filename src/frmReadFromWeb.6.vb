' Saves the web-inbox login settings for slots 7 to 10 of the form: each slot's login button shows
' a status from LoginStatus, then writes that slot's row in the webinbox table, keyed by the slot
' number in autono. Each handler first reads the row through the shared com1 and dr1 to choose
' between an update and an insert, then builds the shared com and fills its placeholders through
' AddWebInboxParameters. The save runs whatever status LoginStatus reports.
Imports System.Data.OleDb

Partial Public Class frmReadFromWeb
    Inherits System.Windows.Forms.Form

#Region "web in Controls"


    ''' <summary>
    ''' The reader in dr1 is still open while com runs against the same connection, and is closed
    ''' only in the Finally.
    ''' </summary>
    Private Sub cmdlogin7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlogin7.Click
        ' The status box is set before any database work, so it still shows the login result even
        ' if the save below throws.
        txtstatus7.Text = LoginStatus(txtuser7.Text, txtpass7.Text, txtmobid7.Text)

        com1 = New OleDbCommand("Select * from webinbox where autono=7", con)
        dr1 = com1.ExecuteReader()
        Try

        ' A row found for autono 7 is updated in place; with none, a new row is inserted, so
        ' clicking again leaves one row for the slot.
        If (dr1.Read) = True Then
            ' The username is joined into the SQL text after passing through Rep rather than
            ' bound, so the parameters start at imeino.
            com = New OleDbCommand("update webinbox set imeino=?,username='" & Rep(txtuser7.Text) & "',[password]=?,fetchsize=?,queuesize=?,webdelay=?,queuedelay=?,channel=?,priority=? where autono = 7 ", con)
        Else
            ' With no column list, the values follow the table's own column order: 7 fills autono,
            ' then imeino, username, password and the remaining settings.
            com = New OleDbCommand("insert into webinbox values (7,?,'" & Rep(txtuser7.Text) & "',?,?,?,?,?,?,? ) ", con)
        End If
        ' This must run after com is assigned and before it executes, since it adds to whichever
        ' command com holds then.
        AddWebInboxParameters(txtmobid7.Text, txtpass7.Text, txtfetch7.Text, txtmaxqsize7.Text, txtwebdelay7.Text, txtqdelay7.Text, cmbchannel7.Text, cmbpriority7.Text)
        com.ExecuteNonQuery()
        Finally
            dr1.Close()
        End Try
    End Sub

    Private Sub cmdlogin8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlogin8.Click
        txtstatus8.Text = LoginStatus(txtuser8.Text, txtpass8.Text, txtmobid8.Text)

        com1 = New OleDbCommand("Select * from webinbox where autono=8", con)
        dr1 = com1.ExecuteReader()
        Try
        If (dr1.Read) = True Then
            com = New OleDbCommand("update webinbox set imeino=?,username='" & Rep(txtuser8.Text) & "',[password]=?,fetchsize=?,queuesize=?,webdelay=?,queuedelay=?,channel=?,priority=? where autono = 8 ", con)
        Else
            com = New OleDbCommand("insert into webinbox values (8,?,'" & Rep(txtuser8.Text) & "',?,?,?,?,?,?,? ) ", con)
        End If
        AddWebInboxParameters(txtmobid8.Text, txtpass8.Text, txtfetch8.Text, txtmaxqsize8.Text, txtwebdelay8.Text, txtqdelay8.Text, cmbchannel8.Text, cmbpriority8.Text)
        com.ExecuteNonQuery()
        Finally
            dr1.Close()
        End Try
    End Sub

    Private Sub cmdlogin9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlogin9.Click
        txtstatus9.Text = LoginStatus(txtuser9.Text, txtpass9.Text, txtmobid9.Text)

        com1 = New OleDbCommand("Select * from webinbox where autono=9", con)
        dr1 = com1.ExecuteReader()
        Try
        If (dr1.Read) = True Then
            com = New OleDbCommand("update webinbox set imeino=?,username='" & Rep(txtuser9.Text) & "',[password]=?,fetchsize=?,queuesize=?,webdelay=?,queuedelay=?,channel=?,priority=? where autono = 9 ", con)
        Else
            com = New OleDbCommand("insert into webinbox values (9,?,'" & Rep(txtuser9.Text) & "',?,?,?,?,?,?,? ) ", con)
        End If
        AddWebInboxParameters(txtmobid9.Text, txtpass9.Text, txtfetch9.Text, txtmaxqsize9.Text, txtwebdelay9.Text, txtqdelay9.Text, cmbchannel9.Text, cmbpriority9.Text)
        com.ExecuteNonQuery()
        Finally
            dr1.Close()
        End Try
    End Sub

    Private Sub cmdlogin10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlogin10.Click
        txtstatus10.Text = LoginStatus(txtuser10.Text, txtpass10.Text, txtmobid10.Text)
        com1 = New OleDbCommand("Select * from webinbox where autono=10", con)
        dr1 = com1.ExecuteReader()
        Try
        If (dr1.Read) = True Then
            com = New OleDbCommand("update webinbox set imeino=?,username='" & Rep(txtuser10.Text) & "',[password]=?,fetchsize=?,queuesize=?,webdelay=?,queuedelay=?,channel=?,priority=? where autono = 10 ", con)
        Else
            com = New OleDbCommand("insert into webinbox values (10,?,'" & Rep(txtuser10.Text) & "',?,?,?,?,?,?,? ) ", con)
        End If
        AddWebInboxParameters(txtmobid10.Text, txtpass10.Text, txtfetch10.Text, txtmaxqsize10.Text, txtwebdelay10.Text, txtqdelay10.Text, cmbchannel10.Text, cmbpriority10.Text)
        com.ExecuteNonQuery()
        Finally
            dr1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' OleDb binds "?" placeholders by position, not by name, so these adds must keep the order
    ''' imeino, password, fetchsize, queuesize, webdelay, queuedelay, channel, priority. This
    ''' matches both the update and insert texts. Every value is passed as text, and the provider
    ''' converts it to the column type.
    ''' </summary>
    Private Sub AddWebInboxParameters(ByVal imeiNo As String, ByVal password As String, ByVal fetchSize As String, ByVal queueSize As String, ByVal webDelay As String, ByVal queueDelay As String, ByVal channel As String, ByVal priority As String)
        com.Parameters.AddWithValue("@imeino", imeiNo)
        com.Parameters.AddWithValue("@password", password)
        com.Parameters.AddWithValue("@fetchsize", fetchSize)
        com.Parameters.AddWithValue("@queuesize", queueSize)
        com.Parameters.AddWithValue("@webdelay", webDelay)
        com.Parameters.AddWithValue("@queuedelay", queueDelay)
        com.Parameters.AddWithValue("@channel", channel)
        com.Parameters.AddWithValue("@priority", priority)
    End Sub

#End Region

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
