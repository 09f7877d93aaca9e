' Keeps up to twenty numbered rows, each pairing a channel with a directory path, in sync with the
' Inboxtodir table, and handles the stop button. Ticking row N shows panel N and fills its combo
' and textbox from the Inboxtodir record whose autono is N. The save handler passes each ticked,
' complete row to MakeEntry with that same N, so checkbox, panel, controls and autono N all refer
' to one row. All handlers share the class-level fields con, com1, com2 and dr2, and con must be
' open before any of them runs. The stop handler clears inboxtodir in autostart and then resets
' shared flags and buttons.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Public Class frmInboxToDirectory
    Inherits System.Windows.Forms.Form
#Region "Save Button Code "
    ''' <summary>
    ''' Walks rows 1 to 20 in order and guards each one on its own: a ticked row with both fields
    ''' filled goes to MakeEntry, a ticked row missing either field shows the warning, and an
    ''' unticked row is skipped without a message. A failing row does not stop later rows. For
    ''' example, ticking rows 2 and 5 with row 2 blank shows one message for row 2 and then calls
    ''' MakeEntry for row 5. Nothing is summarised when the walk ends.
    ''' </summary>
    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click
        If chk1.Checked = True Then
            ' Both fields must be non-empty. The plain And evaluates both comparisons, which does
            ' no harm here because neither has side effects. Text made only of spaces counts as
            ' filled, because it is compared to the empty string without trimming.
            If cmbchannel1.Text <> "" And txtpath1.Text <> "" Then
                ' The first argument is the row number, the same value the chk1 handler uses as
                ' autono when it reads Inboxtodir. The two must stay in step if rows are added or
                ' renumbered.
                Call MakeEntry(1, cmbchannel1.Text, txtpath1.Text)
            Else
                ' Appears once for each incomplete ticked row and carries no row number. Three
                ' failing rows therefore produce three identical boxes in a row.
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        ' Rows 2 to 20 repeat the row 1 block, changing only the control suffix and the numeric
        ' argument. A new row needs its checkbox, combo, textbox and number all to match.
        If chk2.Checked = True Then
            If cmbchannel2.Text <> "" And txtpath2.Text <> "" Then
                Call MakeEntry(2, cmbchannel2.Text, txtpath2.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk3.Checked = True Then
            If cmbchannel3.Text <> "" And txtpath3.Text <> "" Then
                Call MakeEntry(3, cmbchannel3.Text, txtpath3.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk4.Checked = True Then
            If cmbchannel4.Text <> "" And txtpath4.Text <> "" Then
                Call MakeEntry(4, cmbchannel4.Text, txtpath4.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk5.Checked = True Then
            If cmbchannel5.Text <> "" And txtpath5.Text <> "" Then
                Call MakeEntry(5, cmbchannel5.Text, txtpath5.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk6.Checked = True Then
            If cmbchannel6.Text <> "" And txtpath6.Text <> "" Then
                Call MakeEntry(6, cmbchannel6.Text, txtpath6.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk7.Checked = True Then
            If cmbchannel7.Text <> "" And txtpath7.Text <> "" Then
                Call MakeEntry(7, cmbchannel7.Text, txtpath7.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk8.Checked = True Then
            If cmbchannel8.Text <> "" And txtpath8.Text <> "" Then
                Call MakeEntry(8, cmbchannel8.Text, txtpath8.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk9.Checked = True Then
            If cmbchannel9.Text <> "" And txtpath9.Text <> "" Then
                Call MakeEntry(9, cmbchannel9.Text, txtpath9.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk10.Checked = True Then
            If cmbchannel10.Text <> "" And txtpath10.Text <> "" Then
                Call MakeEntry(10, cmbchannel10.Text, txtpath10.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk11.Checked = True Then
            If cmbchannel11.Text <> "" And txtpath11.Text <> "" Then
                Call MakeEntry(11, cmbchannel11.Text, txtpath11.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk12.Checked = True Then
            If cmbchannel12.Text <> "" And txtpath12.Text <> "" Then
                Call MakeEntry(12, cmbchannel12.Text, txtpath12.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk13.Checked = True Then
            If cmbchannel13.Text <> "" And txtpath13.Text <> "" Then
                Call MakeEntry(13, cmbchannel13.Text, txtpath13.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk14.Checked = True Then
            If cmbchannel14.Text <> "" And txtpath14.Text <> "" Then
                Call MakeEntry(14, cmbchannel14.Text, txtpath14.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk15.Checked = True Then
            If cmbchannel15.Text <> "" And txtpath15.Text <> "" Then
                Call MakeEntry(15, cmbchannel15.Text, txtpath15.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk16.Checked = True Then
            If cmbchannel16.Text <> "" And txtpath16.Text <> "" Then
                Call MakeEntry(16, cmbchannel16.Text, txtpath16.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk17.Checked = True Then
            If cmbchannel17.Text <> "" And txtpath17.Text <> "" Then
                Call MakeEntry(17, cmbchannel17.Text, txtpath17.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk18.Checked = True Then
            If cmbchannel18.Text <> "" And txtpath18.Text <> "" Then
                Call MakeEntry(18, cmbchannel18.Text, txtpath18.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk19.Checked = True Then
            If cmbchannel19.Text <> "" And txtpath19.Text <> "" Then
                Call MakeEntry(19, cmbchannel19.Text, txtpath19.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If
        If chk20.Checked = True Then
            If cmbchannel20.Text <> "" And txtpath20.Text <> "" Then
                ' Row 20 is the last block. A 21st row would also need its own block here, plus a
                ' CheckedChanged handler and a panel.
                Call MakeEntry(20, cmbchannel20.Text, txtpath20.Text)
            Else
                MsgBox("Please Select Channel or Select Path.", MsgBoxStyle.OkOnly, "InComplete Data")
            End If
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Writes the database change first, then resets the shared flags and swaps which button is
    ''' enabled. If ExecuteNonQuery throws, none of the later steps run, so the flags and buttons
    ''' keep their previous state.
    ''' </summary>
    Private Sub cmdstopread_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstopread.Click
        ' The update has no WHERE clause, so inboxtodir becomes false on every row of autostart.
        ' An OleDbCommand does not open its connection, so con must already be open.
        com1 = New OleDbCommand("update autostart set inboxtodir=false", con)
        com1.ExecuteNonQuery()
        StartInboxDir = False
        InboxDirFlag = True
        ' Only the start button is left enabled afterwards. The stop update cannot run again until
        ' the start button has been used.
        cmdstartread.Enabled = True
        cmdstopread.Enabled = False
        ' Setting the field to Nothing only drops this reference. It does not by itself stop or
        ' dispose the object it pointed to.
        objInboxDir = Nothing
    End Sub

    ''' <summary>
    ''' Ticking row 1 shows its panel and reloads its values from the database every time, which
    ''' overwrites any unsaved edits in cmbchannel1 and txtpath1. Unticking only hides the panel and
    ''' leaves both the controls and the stored record alone. WinForms also raises this event when
    ''' code sets Checked, so setting it during loading triggers the same read.
    ''' </summary>
    Private Sub chk1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk1.CheckedChanged
        If chk1.Checked = True Then
            Panel1.Show()
            ' The record is chosen by autono equal to the row number. com2 and dr2 are class-level
            ' fields reused by every row handler, so each call replaces the previous command and
            ' reader.
            com2 = New OleDbCommand("select * from Inboxtodir where autono=1", con)
            dr2 = com2.ExecuteReader
            ' Only the first matching record is read. If no record has autono 1, Read returns
            ' False and both controls keep whatever text they already held.
            If dr2.Read Then
                ' Option Strict Off lets the Object returned by Item be assigned to Text without a
                ' cast. A DBNull in channel or dirpath fails that conversion with an
                ' InvalidCastException.
                cmbchannel1.Text = dr2.Item("channel")
                txtpath1.Text = dr2.Item("dirpath")
            End If
            ' The reader must be closed before the handler ends, because dr2 is shared and the
            ' next row handler assigns a new reader to it. An unclosed reader would stay open on
            ' con.
            dr2.Close()
        Else
            ' Hiding does not clear the controls. Because chk1 is now unticked, the save handler
            ' skips row 1 whatever the controls contain.
            Panel1.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern as row 1: it reads autono 2 into cmbchannel2 and txtpath2 and shows
    ''' or hides Panel2.
    ''' </summary>
    Private Sub chk2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk2.CheckedChanged
        If chk2.Checked = True Then
            Panel2.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=2", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel2.Text = dr2.Item("channel")
                txtpath2.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel2.Hide()
        End If
    End Sub
    Private Sub chk3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk3.CheckedChanged
        If chk3.Checked = True Then
            Panel3.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=3", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel3.Text = dr2.Item("channel")
                txtpath3.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel3.Hide()
        End If
    End Sub
    Private Sub chk4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk4.CheckedChanged
        If chk4.Checked = True Then
            Panel4.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=4", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel4.Text = dr2.Item("channel")
                txtpath4.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel4.Hide()
        End If
    End Sub
    Private Sub chk5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk5.CheckedChanged
        If chk5.Checked = True Then
            Panel5.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=5", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel5.Text = dr2.Item("channel")
                txtpath5.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel5.Hide()
        End If
    End Sub
    Private Sub chk6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk6.CheckedChanged
        If chk6.Checked = True Then
            Panel6.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=6", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel6.Text = dr2.Item("channel")
                txtpath6.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel6.Hide()
        End If
    End Sub
    Private Sub chk7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk7.CheckedChanged
        If chk7.Checked = True Then
            Panel7.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=7", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel7.Text = dr2.Item("channel")
                txtpath7.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel7.Hide()
        End If
    End Sub
    Private Sub chk8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk8.CheckedChanged
        If chk8.Checked = True Then
            Panel8.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=8", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel8.Text = dr2.Item("channel")
                txtpath8.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel8.Hide()
        End If
    End Sub
    Private Sub chk9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk9.CheckedChanged
        If chk9.Checked = True Then
            Panel9.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=9", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel9.Text = dr2.Item("channel")
                txtpath9.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel9.Hide()
        End If
    End Sub
    Private Sub chk10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk10.CheckedChanged
        If chk10.Checked = True Then
            Panel10.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=10", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel10.Text = dr2.Item("channel")
                txtpath10.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel10.Hide()
        End If
    End Sub
    Private Sub chk11_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk11.CheckedChanged
        If chk11.Checked = True Then
            Panel11.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=11", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel11.Text = dr2.Item("channel")
                txtpath11.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel11.Hide()
        End If
    End Sub
    Private Sub chk12_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk12.CheckedChanged
        If chk12.Checked = True Then
            Panel12.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=12", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel12.Text = dr2.Item("channel")
                txtpath12.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel12.Hide()
        End If
    End Sub
    Private Sub chk13_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk13.CheckedChanged
        If chk13.Checked = True Then
            Panel13.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=13", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel13.Text = dr2.Item("channel")
                txtpath13.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel13.Hide()
        End If
    End Sub
    Private Sub chk14_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk14.CheckedChanged
        If chk14.Checked = True Then
            Panel14.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=14", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel14.Text = dr2.Item("channel")
                txtpath14.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel14.Hide()
        End If
    End Sub
    Private Sub chk15_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk15.CheckedChanged
        If chk15.Checked = True Then
            Panel15.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=15", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel15.Text = dr2.Item("channel")
                txtpath15.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel15.Hide()
        End If
    End Sub
    Private Sub chk16_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk16.CheckedChanged
        If chk16.Checked = True Then
            Panel16.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=16", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel16.Text = dr2.Item("channel")
                txtpath16.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel16.Hide()
        End If
    End Sub
    Private Sub chk17_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk17.CheckedChanged
        If chk17.Checked = True Then
            Panel17.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=17", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel17.Text = dr2.Item("channel")
                txtpath17.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel17.Hide()
        End If
    End Sub
    Private Sub chk18_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk18.CheckedChanged
        If chk18.Checked = True Then
            Panel18.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=18", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel18.Text = dr2.Item("channel")
                txtpath18.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel18.Hide()
        End If
    End Sub
    Private Sub chk19_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk19.CheckedChanged
        If chk19.Checked = True Then
            Panel19.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=19", con)
            dr2 = com2.ExecuteReader
            If dr2.Read Then
                cmbchannel19.Text = dr2.Item("channel")
                txtpath19.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel19.Hide()
        End If
    End Sub
    ''' <summary>
    ''' This is the last row handler. Its autono of 20 matches the highest row number the save
    ''' handler passes to MakeEntry.
    ''' </summary>
    Private Sub chk20_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk20.CheckedChanged
        If chk20.Checked = True Then
            Panel20.Show()
            com2 = New OleDbCommand("select * from Inboxtodir where autono=20", con)
            dr2 = com2.ExecuteReader
            ' As in every other row, a missing record leaves row 20's controls unchanged. Their
            ' previous text is then what the save handler would check and pass on.
            If dr2.Read Then
                cmbchannel20.Text = dr2.Item("channel")
                txtpath20.Text = dr2.Item("dirpath")
            End If
            dr2.Close()
        Else
            Panel20.Hide()
        End If
    End Sub
End Class
