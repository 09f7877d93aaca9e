' Lets the user set up web reading per numbered slot, where one number is both the webinbox autono
' and the suffix of every control name in that slot. Ticking a slot's box looks up the device id
' for that channel in portsetting and, only if a row exists, shows the slot's panel and fills it
' from the saved webinbox row. A slot's login button shows the result of LoginStatus and then
' saves the slot's nine fields back to webinbox, by update or insert. The stop button clears every
' readfromweb flag in autostart and resets the form-level read flags. All handlers share the
' form-level connection con and the fields com, com1, dr and dr1, and each handler closes the
' readers it opens.
Partial Public Class frmReadFromWeb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Slot 2 handler. It shows the login result, then saves the slot's settings to the webinbox
    ''' row with autono 2. The save happens whatever text LoginStatus returned, because that text is
    ''' only displayed and never checked.
    ''' </summary>
    Private Sub cmdlogin2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlogin2.Click
        txtstatus2.Text = LoginStatus(txtuser2.Text, txtpass2.Text, txtmobid2.Text)

        ' Existence check for slot 2. Only the presence of a row with autono 2 is used, to choose
        ' update or insert, so repeated clicks rewrite one row rather than adding another.
        com1 = New OleDb.OleDbCommand("Select * from webinbox where autono=2", con)
        dr1 = com1.ExecuteReader
        Try

        ' Read returns True when at least one row matched. None of the row's values are used here.
        If dr1.Read = True Then
            com = New OleDb.OleDbCommand("update webinbox set imeino=?,username=?,[password]=?,fetchsize=?,queuesize=?," & _
            "webdelay=?,queuedelay=?,channel=?,priority=? where autono = 2 ", con)
        Else
            ' The insert has no column list, so values go in the table's column order: autono
            ' first, then the nine parameters. The table's columns must line up with that order.
            com = New OleDb.OleDbCommand("insert into webinbox values (2,?,?,?,?,?,?,?,?,? ) ", con)

        End If

        ' OleDb binds ? placeholders by position and ignores these names, so the nine AddWithValue
        ' calls must stay in the same order as the ? marks. That one order serves both the update
        ' and the insert. Every value is passed as the control's Text string.
        com.Parameters.AddWithValue("@imeino", txtmobid2.Text)
        com.Parameters.AddWithValue("@username", txtuser2.Text)
        com.Parameters.AddWithValue("@password", txtpass2.Text)
        com.Parameters.AddWithValue("@fetchsize", txtfetch2.Text)
        com.Parameters.AddWithValue("@queuesize", txtmaxqsize2.Text)
        com.Parameters.AddWithValue("@webdelay", txtwebdelay2.Text)
        com.Parameters.AddWithValue("@queuedelay", txtqdelay2.Text)
        com.Parameters.AddWithValue("@channel", cmbchannel2.Text)
        com.Parameters.AddWithValue("@priority", cmbpriority2.Text)

        ' Writes the row. If this throws, the Finally below still runs before the exception leaves
        ' the handler.
        com.ExecuteNonQuery()

        Finally
            ' Runs on success or error, so the reader from the existence check is not left open on
            ' the shared connection.
            dr1.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Same flow as slot 2, for autono 3 and the slot 3 controls. A change to the column list or
    ''' parameter order must be repeated in every slot's copy.
    ''' </summary>
    Private Sub cmdlogin3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlogin3.Click
        txtstatus3.Text = LoginStatus(txtuser3.Text, txtpass3.Text, txtmobid3.Text)

        com1 = New OleDb.OleDbCommand("Select * from webinbox where autono=3", con)
        dr1 = com1.ExecuteReader
        Try

        If dr1.Read = True Then
            com = New OleDb.OleDbCommand("update webinbox set imeino=?,username=?,[password]=?,fetchsize=?,queuesize=?," & _
            "webdelay=?,queuedelay=?,channel=?,priority=? where autono = 3 ", con)
        Else
            com = New OleDb.OleDbCommand("insert into webinbox values (3,?,?,?,?,?,?,?,?,? ) ", con)

        End If

        com.Parameters.AddWithValue("@imeino", txtmobid3.Text)
        com.Parameters.AddWithValue("@username", txtuser3.Text)
        com.Parameters.AddWithValue("@password", txtpass3.Text)
        com.Parameters.AddWithValue("@fetchsize", txtfetch3.Text)
        com.Parameters.AddWithValue("@queuesize", txtmaxqsize3.Text)
        com.Parameters.AddWithValue("@webdelay", txtwebdelay3.Text)
        com.Parameters.AddWithValue("@queuedelay", txtqdelay3.Text)
        com.Parameters.AddWithValue("@channel", cmbchannel3.Text)
        com.Parameters.AddWithValue("@priority", cmbpriority3.Text)

        com.ExecuteNonQuery()

        Finally
            dr1.Close()
        End Try

    End Sub

   
    ''' <summary>
    ''' Stops web reading for all ten slots at once, whether or not their boxes are ticked.
    ''' </summary>
    Private Sub cmdstopread_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstopread.Click

        ' With no WHERE clause, each statement sets its flag to False in every row of autostart.
        ' There is one statement per column, readfromweb1 through readfromweb10.
        com1 = New OleDb.OleDbCommand("update autostart set readfromweb1=False", con)
        com1.ExecuteNonQuery()


        com1 = New OleDb.OleDbCommand("update autostart set readfromweb2=False", con)
        com1.ExecuteNonQuery()

        com1 = New OleDb.OleDbCommand("update autostart set readfromweb3=False", con)
        com1.ExecuteNonQuery()

        com1 = New OleDb.OleDbCommand("update autostart set readfromweb4=False", con)
        com1.ExecuteNonQuery()

        com1 = New OleDb.OleDbCommand("update autostart set readfromweb5=False", con)
        com1.ExecuteNonQuery()

        com1 = New OleDb.OleDbCommand("update autostart set readfromweb6=False", con)
        com1.ExecuteNonQuery()

        com1 = New OleDb.OleDbCommand("update autostart set readfromweb7=False", con)
        com1.ExecuteNonQuery()

        com1 = New OleDb.OleDbCommand("update autostart set readfromweb8=False", con)
        com1.ExecuteNonQuery()

        com1 = New OleDb.OleDbCommand("update autostart set readfromweb9=False", con)
        com1.ExecuteNonQuery()

        com1 = New OleDb.OleDbCommand("update autostart set readfromweb10=False", con)
        com1.ExecuteNonQuery()

        ' The form-level flags are reset only after all ten updates succeed. If one update throws,
        ' these flags and the button states stay as they were.
        StartReadWeb = False
        WebReadFlag = True

        ' Leaves Start as the only one of the pair that is enabled, so a new read can be started.
        cmdstartread.Enabled = True
        cmdstopread.Enabled = False


    End Sub


    ''' <summary>
    ''' Slot 4 checkbox. The panel is shown only when portsetting has a row for Channel4. The device
    ''' id comes from that row, and the other fields come from webinbox autono 4.
    ''' </summary>
    Private Sub chk4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk4.CheckedChanged

        If chk4.Checked = True Then
            ' Only the first matching row is read. If several rows name Channel4, the first one
            ' returned supplies imeino.
            com1 = New OleDb.OleDbCommand("select * from portsetting where channel='Channel4' ", con)
            dr1 = com1.ExecuteReader

            ' Read returns False when no portsetting row names this channel, which is how a
            ' missing device is detected.
            If dr1.Read = True Then
                txtmobid4.Text = dr1.Item("imeino")

                ' dr1 is closed before the second reader opens, so only one reader from this
                ' handler is open on con at a time.
                dr1.Close()
                Panel4.Show()

                ' If no webinbox row exists for slot 4 yet, the panel's fields keep whatever text
                ' they already had.
                com = New OleDb.OleDbCommand("select * from webinbox where autono=4", con)
                dr = com.ExecuteReader
                If dr.Read = True Then
                    ' Each control is found by Name in Panel4's own collection, so it must be a
                    ' direct child of Panel4. A name that is not found yields Nothing.
                    Panel4.Controls("txtuser4").Text = dr.Item("username")
                    Panel4.Controls("txtpass4").Text = dr.Item("password")
                    Panel4.Controls("txtfetch4").Text = dr.Item("fetchsize")
                    Panel4.Controls("txtmaxqsize4").Text = dr.Item("queuesize")
                    Panel4.Controls("txtwebdelay4").Text = dr.Item("webdelay")
                    Panel4.Controls("txtqdelay4").Text = dr.Item("queuedelay")
                    Panel4.Controls("cmbchannel4").Text = dr.Item("channel")
                    Panel4.Controls("cmbpriority4").Text = dr.Item("priority")

                End If

                dr.Close()
            Else
                ' No device on this channel. The reader is closed before the message box, so it is
                ' not held open while the dialog waits.
                dr1.Close()
                MsgBox("No Device Connected at Channel4", MsgBoxStyle.OkOnly, "No Device")
                Panel4.Hide()
                ' Setting Checked to False raises CheckedChanged again, and that call takes the
                ' Else branch. Example: the user ticks chk4 with no Channel4 row, sees the
                ' message, Checked becomes False, the handler re-enters and hides Panel4 a second
                ' time.
                chk4.Checked = False
            End If



        Else
            ' Unticking only hides the panel. The saved webinbox row and the field texts are kept
            ' for when the box is ticked again.
            Panel4.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Same as chk4, for slot 5, reading the Channel5 row from portsetting and autono 5 from
    ''' webinbox.
    ''' </summary>
    Private Sub chk5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk5.CheckedChanged

        If chk5.Checked = True Then
            com1 = New OleDb.OleDbCommand("select * from portsetting where channel='Channel5' ", con)
            dr1 = com1.ExecuteReader

            If dr1.Read = True Then
                txtmobid5.Text = dr1.Item("imeino")

                dr1.Close()
                Panel5.Show()

                com = New OleDb.OleDbCommand("select * from webinbox where autono=5", con)
                dr = com.ExecuteReader
                If dr.Read = True Then
                    Panel5.Controls("txtuser5").Text = dr.Item("username")
                    Panel5.Controls("txtpass5").Text = dr.Item("password")
                    Panel5.Controls("txtfetch5").Text = dr.Item("fetchsize")
                    Panel5.Controls("txtmaxqsize5").Text = dr.Item("queuesize")
                    Panel5.Controls("txtwebdelay5").Text = dr.Item("webdelay")
                    Panel5.Controls("txtqdelay5").Text = dr.Item("queuedelay")
                    Panel5.Controls("cmbchannel5").Text = dr.Item("channel")
                    Panel5.Controls("cmbpriority5").Text = dr.Item("priority")
                End If

                dr.Close()
            Else
                dr1.Close()
                MsgBox("No Device Connected at Channel5", MsgBoxStyle.OkOnly, "No Device")
                Panel5.Hide()
                chk5.Checked = False
            End If

        Else
            Panel5.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Same as chk4, for slot 6, reading Channel6 and autono 6. A missing device unticks chk6,
    ''' which re-enters this handler and hides Panel6.
    ''' </summary>
    Private Sub chk6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk6.CheckedChanged
        If chk6.Checked = True Then
            com1 = New OleDb.OleDbCommand("select * from portsetting where channel='Channel6' ", con)
            dr1 = com1.ExecuteReader

            If dr1.Read = True Then
                txtmobid6.Text = dr1.Item("imeino")

                dr1.Close()
                Panel6.Show()

                com = New OleDb.OleDbCommand("select * from webinbox where autono=6", con)
                dr = com.ExecuteReader
                If dr.Read = True Then
                    Panel6.Controls("txtuser6").Text = dr.Item("username")
                    Panel6.Controls("txtpass6").Text = dr.Item("password")
                    Panel6.Controls("txtfetch6").Text = dr.Item("fetchsize")
                    Panel6.Controls("txtmaxqsize6").Text = dr.Item("queuesize")
                    Panel6.Controls("txtwebdelay6").Text = dr.Item("webdelay")
                    Panel6.Controls("txtqdelay6").Text = dr.Item("queuedelay")
                    Panel6.Controls("cmbchannel6").Text = dr.Item("channel")
                    Panel6.Controls("cmbpriority6").Text = dr.Item("priority")

                End If

                dr.Close()
            Else
                dr1.Close()
                MsgBox("No Device Connected at Channel6", MsgBoxStyle.OkOnly, "No Device")
                Panel6.Hide()
                chk6.Checked = False
            End If
        Else
            Panel6.Hide()
        End If



    End Sub

    ''' <summary>
    ''' Same as chk4, for slot 7, reading Channel7 and autono 7.
    ''' </summary>
    Private Sub chk7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk7.CheckedChanged
        If chk7.Checked = True Then
            com1 = New OleDb.OleDbCommand("select * from portsetting where channel='Channel7' ", con)
            dr1 = com1.ExecuteReader

            If dr1.Read = True Then
                txtmobid7.Text = dr1.Item("imeino")

                dr1.Close()
                Panel7.Show()

                com = New OleDb.OleDbCommand("select * from webinbox where autono=7", con)
                dr = com.ExecuteReader
                If dr.Read = True Then
                    Panel7.Controls("txtuser7").Text = dr.Item("username")
                    Panel7.Controls("txtpass7").Text = dr.Item("password")
                    Panel7.Controls("txtfetch7").Text = dr.Item("fetchsize")
                    Panel7.Controls("txtmaxqsize7").Text = dr.Item("queuesize")
                    Panel7.Controls("txtwebdelay7").Text = dr.Item("webdelay")
                    Panel7.Controls("txtqdelay7").Text = dr.Item("queuedelay")
                    Panel7.Controls("cmbchannel7").Text = dr.Item("channel")
                    Panel7.Controls("cmbpriority7").Text = dr.Item("priority")

                End If

                dr.Close()
            Else
                dr1.Close()
                MsgBox("No Device Connected at Channel7", MsgBoxStyle.OkOnly, "No Device")
                Panel7.Hide()
                chk7.Checked = False
            End If
        Else
            Panel7.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Same as chk4, for slot 8, reading Channel8 and autono 8.
    ''' </summary>
    Private Sub chk8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk8.CheckedChanged
        If chk8.Checked = True Then
            com1 = New OleDb.OleDbCommand("select * from portsetting where channel='Channel8' ", con)
            dr1 = com1.ExecuteReader

            If dr1.Read = True Then
                txtmobid8.Text = dr1.Item("imeino")

                dr1.Close()
                Panel8.Show()

                com = New OleDb.OleDbCommand("select * from webinbox where autono=8", con)
                dr = com.ExecuteReader
                If dr.Read = True Then
                    Panel8.Controls("txtuser8").Text = dr.Item("username")
                    Panel8.Controls("txtpass8").Text = dr.Item("password")
                    Panel8.Controls("txtfetch8").Text = dr.Item("fetchsize")
                    Panel8.Controls("txtmaxqsize8").Text = dr.Item("queuesize")
                    Panel8.Controls("txtwebdelay8").Text = dr.Item("webdelay")
                    Panel8.Controls("txtqdelay8").Text = dr.Item("queuedelay")
                    Panel8.Controls("cmbchannel8").Text = dr.Item("channel")
                    Panel8.Controls("cmbpriority8").Text = dr.Item("priority")

                End If

                dr.Close()
            Else
                dr1.Close()
                MsgBox("No Device Connected at Channel8", MsgBoxStyle.OkOnly, "No Device")
                Panel8.Hide()
                chk8.Checked = False
            End If
        Else
            Panel8.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Same as chk4, for slot 9, reading Channel9 and autono 9.
    ''' </summary>
    Private Sub chk9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk9.CheckedChanged
        If chk9.Checked = True Then
            com1 = New OleDb.OleDbCommand("select * from portsetting where channel='Channel9' ", con)
            dr1 = com1.ExecuteReader

            If dr1.Read = True Then
                txtmobid9.Text = dr1.Item("imeino")

                dr1.Close()
                Panel9.Show()

                com = New OleDb.OleDbCommand("select * from webinbox where autono=9", con)
                dr = com.ExecuteReader
                If dr.Read = True Then
                    Panel9.Controls("txtuser9").Text = dr.Item("username")
                    Panel9.Controls("txtpass9").Text = dr.Item("password")
                    Panel9.Controls("txtfetch9").Text = dr.Item("fetchsize")
                    Panel9.Controls("txtmaxqsize9").Text = dr.Item("queuesize")
                    Panel9.Controls("txtwebdelay9").Text = dr.Item("webdelay")
                    Panel9.Controls("txtqdelay9").Text = dr.Item("queuedelay")
                    Panel9.Controls("cmbchannel9").Text = dr.Item("channel")
                    Panel9.Controls("cmbpriority9").Text = dr.Item("priority")

                End If

                dr.Close()
            Else
                dr1.Close()
                MsgBox("No Device Connected at Channel9", MsgBoxStyle.OkOnly, "No Device")
                Panel9.Hide()
                chk9.Checked = False
            End If
        Else
            Panel9.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Same as chk4, for slot 10. The filter compares the whole string 'Channel10' with =, so it
    ''' does not also match a Channel1 row.
    ''' </summary>
    Private Sub chk10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk10.CheckedChanged
        If chk10.Checked = True Then
            com1 = New OleDb.OleDbCommand("select * from portsetting where channel='Channel10' ", con)
            dr1 = com1.ExecuteReader

            If dr1.Read = True Then
                txtmobid10.Text = dr1.Item("imeino")

                dr1.Close()
                Panel10.Show()

                com = New OleDb.OleDbCommand("select * from webinbox where autono=10", con)
                dr = com.ExecuteReader
                If dr.Read = True Then
                    Panel10.Controls("txtuser10").Text = dr.Item("username")
                    Panel10.Controls("txtpass10").Text = dr.Item("password")
                    Panel10.Controls("txtfetch10").Text = dr.Item("fetchsize")
                    Panel10.Controls("txtmaxqsize10").Text = dr.Item("queuesize")
                    Panel10.Controls("txtwebdelay10").Text = dr.Item("webdelay")
                    Panel10.Controls("txtqdelay10").Text = dr.Item("queuedelay")
                    Panel10.Controls("cmbchannel10").Text = dr.Item("channel")
                    Panel10.Controls("cmbpriority10").Text = dr.Item("priority")

                End If

                dr.Close()
            Else
                dr1.Close()
                MsgBox("No Device Connected at Channel10", MsgBoxStyle.OkOnly, "No Device")
                Panel10.Hide()
                chk10.Checked = False
            End If
        Else
            Panel10.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Slot 4 login and save, same flow as slot 2, keyed by autono 4. txtmobid4 is filled by chk4,
    ''' so clicking here before ticking chk4 saves whatever text that box held.
    ''' </summary>
    Private Sub cmdlogin4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlogin4.Click
        txtstatus4.Text = LoginStatus(txtuser4.Text, txtpass4.Text, txtmobid4.Text)

        com1 = New OleDb.OleDbCommand("Select * from webinbox where autono=4", con)
        dr1 = com1.ExecuteReader
        Try

        If dr1.Read = True Then
            com = New OleDb.OleDbCommand("update webinbox set imeino=?,username=?,[password]=?,fetchsize=?,queuesize=?," & _
            "webdelay=?,queuedelay=?,channel=?,priority=? where autono = 4 ", con)
        Else
            com = New OleDb.OleDbCommand("insert into webinbox values (4,?,?,?,?,?,?,?,?,? ) ", con)

        End If

        com.Parameters.AddWithValue("@imeino", txtmobid4.Text)
        com.Parameters.AddWithValue("@username", txtuser4.Text)
        com.Parameters.AddWithValue("@password", txtpass4.Text)
        com.Parameters.AddWithValue("@fetchsize", txtfetch4.Text)
        com.Parameters.AddWithValue("@queuesize", txtmaxqsize4.Text)
        com.Parameters.AddWithValue("@webdelay", txtwebdelay4.Text)
        com.Parameters.AddWithValue("@queuedelay", txtqdelay4.Text)
        com.Parameters.AddWithValue("@channel", cmbchannel4.Text)
        com.Parameters.AddWithValue("@priority", cmbpriority4.Text)

        com.ExecuteNonQuery()

        Finally
            dr1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Slot 5 login and save, same flow as slot 2, keyed by autono 5 and using the slot 5 controls
    ''' in the same parameter order.
    ''' </summary>
    Private Sub cmdlogin5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlogin5.Click
        txtstatus5.Text = LoginStatus(txtuser5.Text, txtpass5.Text, txtmobid5.Text)

        com1 = New OleDb.OleDbCommand("Select * from webinbox where autono=5", con)
        dr1 = com1.ExecuteReader
        Try

        If dr1.Read = True Then
            com = New OleDb.OleDbCommand("update webinbox set imeino=?,username=?,[password]=?,fetchsize=?,queuesize=?," & _
            "webdelay=?,queuedelay=?,channel=?,priority=? where autono = 5 ", con)
        Else
            com = New OleDb.OleDbCommand("insert into webinbox values (5,?,?,?,?,?,?,?,?,? ) ", con)

        End If

        com.Parameters.AddWithValue("@imeino", txtmobid5.Text)
        com.Parameters.AddWithValue("@username", txtuser5.Text)
        com.Parameters.AddWithValue("@password", txtpass5.Text)
        com.Parameters.AddWithValue("@fetchsize", txtfetch5.Text)
        com.Parameters.AddWithValue("@queuesize", txtmaxqsize5.Text)
        com.Parameters.AddWithValue("@webdelay", txtwebdelay5.Text)
        com.Parameters.AddWithValue("@queuedelay", txtqdelay5.Text)
        com.Parameters.AddWithValue("@channel", cmbchannel5.Text)
        com.Parameters.AddWithValue("@priority", cmbpriority5.Text)

        com.ExecuteNonQuery()

        Finally
            dr1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Slot 6 login and save, same flow as slot 2, keyed by autono 6. As in every slot, dr1 is
    ''' closed in Finally even if the write fails.
    ''' </summary>
    Private Sub cmdlogin6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlogin6.Click
        txtstatus6.Text = LoginStatus(txtuser6.Text, txtpass6.Text, txtmobid6.Text)

        com1 = New OleDb.OleDbCommand("Select * from webinbox where autono=6", con)
        dr1 = com1.ExecuteReader
        Try

        If dr1.Read = True Then
            com = New OleDb.OleDbCommand("update webinbox set imeino=?,username=?,[password]=?,fetchsize=?,queuesize=?," & _
            "webdelay=?,queuedelay=?,channel=?,priority=? where autono = 6 ", con)
        Else
            com = New OleDb.OleDbCommand("insert into webinbox values (6,?,?,?,?,?,?,?,?,? ) ", con)

        End If

        com.Parameters.AddWithValue("@imeino", txtmobid6.Text)
        com.Parameters.AddWithValue("@username", txtuser6.Text)
        com.Parameters.AddWithValue("@password", txtpass6.Text)
        com.Parameters.AddWithValue("@fetchsize", txtfetch6.Text)
        com.Parameters.AddWithValue("@queuesize", txtmaxqsize6.Text)
        com.Parameters.AddWithValue("@webdelay", txtwebdelay6.Text)
        com.Parameters.AddWithValue("@queuedelay", txtqdelay6.Text)
        com.Parameters.AddWithValue("@channel", cmbchannel6.Text)
        com.Parameters.AddWithValue("@priority", cmbpriority6.Text)

        com.ExecuteNonQuery()

        Finally
            dr1.Close()
        End Try
    End Sub

End Class
