Imports System.Math
Imports System.IO
Imports System.Web
Imports System.Text
Imports System.Net
Imports System.Security.Cryptography
Imports System.Data.OleDb

Partial Public Class frmReadFromWeb

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prepares the ten web-inbox slots. It fills the channel lists, sets the start and stop
    ''' buttons from StartReadWeb, and unticks and hides every slot. Then, for each autono from 1 to
    ''' 10, it loads the saved webinbox row. A slot with a row is ticked, shown and filled; a slot
    ''' without one stays hidden and untouched.
    ''' </summary>
    Private Sub frmReadFromWeb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' FillChannel clears and refills the combo items, so it runs before the saved channel
        ' values are written into the combo boxes below.
        FillChannel()
        ' Exactly one of the two buttons is enabled: start while web reading is off, stop while it
        ' is on.
        If StartReadWeb = False Then
            cmdstartread.Enabled = True
            cmdstopread.Enabled = False
        Else
            cmdstartread.Enabled = False
            cmdstopread.Enabled = True
        End If
        ' Unticking raises CheckedChanged only for a box that was ticked, and that handler's Else
        ' branch just hides the panel. Ticking a box later in this method runs the handler's
        ' device lookup instead.
        chk1.Checked = False
        chk2.Checked = False
        chk3.Checked = False
        chk4.Checked = False
        chk5.Checked = False
        chk6.Checked = False
        chk7.Checked = False
        chk8.Checked = False
        chk9.Checked = False
        chk10.Checked = False

        ' All panels start hidden; only slots with a saved row are shown again below.
        Panel1.Hide()
        Panel2.Hide()
        Panel3.Hide()
        Panel4.Hide()
        Panel5.Hide()
        Panel6.Hide()
        Panel7.Hide()
        Panel8.Hide()
        Panel9.Hide()
        Panel10.Hide()



        ' Slot 1 reads through dr2, which chk1_CheckedChanged does not assign, so this reader
        ' stays valid when ticking chk1 raises that handler.
        com2 = New OleDbCommand("select * from webinbox where autono=1", con)
        dr2 = com2.ExecuteReader
        If dr2.Read Then
            ' Ticking raises chk1_CheckedChanged, which looks for a Channel1 device in
            ' portsetting. If none is found, it warns, hides Panel1 and unticks chk1, so the next
            ' test leaves the panel hidden although the fields below are still filled.
            chk1.Checked = True
            If chk1.Checked Then Panel1.Show()
            ' These assignments run after the handler, so the webinbox values, including imeino,
            ' replace what the handler loaded.
            txtmobid1.Text = dr2("imeino")
            txtuser1.Text = dr2("username")
            txtpass1.Text = dr2("password")
            txtfetch1.Text = dr2("fetchsize")
            txtmaxqsize1.Text = dr2("queuesize")
            txtwebdelay1.Text = dr2("webdelay")
            txtqdelay1.Text = dr2("queuedelay")
            cmbchannel1.Text = dr2("channel")
            cmbpriority1.Text = dr2("priority")
        End If
        dr2.Close()

        ' Even slots read through the shared reader field dr, which the checkbox handlers also
        ' assign and close.
        com = New OleDbCommand("select * from webinbox where autono=2", con)
        dr = com.ExecuteReader
        If dr.Read Then
            ' Ticking chk2 runs chk2_CheckedChanged, which reassigns the field dr to its own
            ' reader. The local copy puts this query's reader back, so the reads below use the
            ' autono=2 result.
            Dim saved As OleDbDataReader = dr
            chk2.Checked = True
            dr = saved
            If chk2.Checked Then Panel2.Show()
            txtmobid2.Text = dr("imeino")
            txtuser2.Text = dr("username")
            txtpass2.Text = dr("password")
            txtfetch2.Text = dr("fetchsize")
            txtmaxqsize2.Text = dr("queuesize")
            txtwebdelay2.Text = dr("webdelay")
            txtqdelay2.Text = dr("queuedelay")
            cmbchannel2.Text = dr("channel")
            cmbpriority2.Text = dr("priority")

        End If
        dr.Close()

        ' Odd slots follow slot 1 and read through dr2.
        com2 = New OleDbCommand("select * from webinbox where autono=3", con)
        dr2 = com2.ExecuteReader
        If dr2.Read Then
            chk3.Checked = True
            If chk3.Checked Then Panel3.Show()
            txtmobid3.Text = dr2("imeino")
            txtuser3.Text = dr2("username")
            txtpass3.Text = dr2("password")
            txtfetch3.Text = dr2("fetchsize")
            txtmaxqsize3.Text = dr2("queuesize")
            txtwebdelay3.Text = dr2("webdelay")
            txtqdelay3.Text = dr2("queuedelay")
            cmbchannel3.Text = dr2("channel")
            cmbpriority3.Text = dr2("priority")

        End If
        dr2.Close()

        ' Same pattern as slot 2: the reader is held in a local while chk4 is ticked and restored
        ' afterwards.
        com = New OleDbCommand("select * from webinbox where autono=4", con)
        dr = com.ExecuteReader
        If dr.Read Then
            Dim saved As OleDbDataReader = dr
            chk4.Checked = True
            dr = saved
            If chk4.Checked Then Panel4.Show()
            txtmobid4.Text = dr("imeino")
            txtuser4.Text = dr("username")
            txtpass4.Text = dr("password")
            txtfetch4.Text = dr("fetchsize")
            txtmaxqsize4.Text = dr("queuesize")
            txtwebdelay4.Text = dr("webdelay")
            txtqdelay4.Text = dr("queuedelay")
            cmbchannel4.Text = dr("channel")
            cmbpriority4.Text = dr("priority")

        End If
        dr.Close()

        com2 = New OleDbCommand("select * from webinbox where autono=5", con)
        dr2 = com2.ExecuteReader
        If dr2.Read Then
            chk5.Checked = True
            If chk5.Checked Then Panel5.Show()
            txtmobid5.Text = dr2("imeino")
            txtuser5.Text = dr2("username")
            txtpass5.Text = dr2("password")
            txtfetch5.Text = dr2("fetchsize")
            txtmaxqsize5.Text = dr2("queuesize")
            txtwebdelay5.Text = dr2("webdelay")
            txtqdelay5.Text = dr2("queuedelay")
            cmbchannel5.Text = dr2("channel")
            cmbpriority5.Text = dr2("priority")

        End If
        dr2.Close()

        com = New OleDbCommand("select * from webinbox where autono=6", con)
        dr = com.ExecuteReader
        If dr.Read Then
            Dim saved As OleDbDataReader = dr
            chk6.Checked = True
            dr = saved
            If chk6.Checked Then Panel6.Show()
            txtmobid6.Text = dr("imeino")
            txtuser6.Text = dr("username")
            txtpass6.Text = dr("password")
            txtfetch6.Text = dr("fetchsize")
            txtmaxqsize6.Text = dr("queuesize")
            txtwebdelay6.Text = dr("webdelay")
            txtqdelay6.Text = dr("queuedelay")
            cmbchannel6.Text = dr("channel")
            cmbpriority6.Text = dr("priority")

        End If
        dr.Close()

        com2 = New OleDbCommand("select * from webinbox where autono=7", con)
        dr2 = com2.ExecuteReader
        If dr2.Read Then
            chk7.Checked = True
            If chk7.Checked Then Panel7.Show()
            txtmobid7.Text = dr2("imeino")
            txtuser7.Text = dr2("username")
            txtpass7.Text = dr2("password")
            txtfetch7.Text = dr2("fetchsize")
            txtmaxqsize7.Text = dr2("queuesize")
            txtwebdelay7.Text = dr2("webdelay")
            txtqdelay7.Text = dr2("queuedelay")
            cmbchannel7.Text = dr2("channel")
            cmbpriority7.Text = dr2("priority")

        End If
        dr2.Close()

        com = New OleDbCommand("select * from webinbox where autono=8", con)
        dr = com.ExecuteReader
        If dr.Read Then
            Dim saved As OleDbDataReader = dr
            chk8.Checked = True
            dr = saved
            If chk8.Checked Then Panel8.Show()
            txtmobid8.Text = dr("imeino")
            txtuser8.Text = dr("username")
            txtpass8.Text = dr("password")
            txtfetch8.Text = dr("fetchsize")
            txtmaxqsize8.Text = dr("queuesize")
            txtwebdelay8.Text = dr("webdelay")
            txtqdelay8.Text = dr("queuedelay")
            cmbchannel8.Text = dr("channel")
            cmbpriority8.Text = dr("priority")
        End If
        dr.Close()

        com2 = New OleDbCommand("select * from webinbox where autono=9", con)
        dr2 = com2.ExecuteReader
        If dr2.Read Then
            chk9.Checked = True
            If chk9.Checked Then Panel9.Show()
            txtmobid9.Text = dr2("imeino")
            txtuser9.Text = dr2("username")
            txtpass9.Text = dr2("password")
            txtfetch9.Text = dr2("fetchsize")
            txtmaxqsize9.Text = dr2("queuesize")
            txtwebdelay9.Text = dr2("webdelay")
            txtqdelay9.Text = dr2("queuedelay")
            cmbchannel9.Text = dr2("channel")
            cmbpriority9.Text = dr2("priority")

        End If
        dr2.Close()

        com = New OleDbCommand("select * from webinbox where autono=10", con)
        dr = com.ExecuteReader
        If dr.Read Then
            Dim saved As OleDbDataReader = dr
            chk10.Checked = True
            dr = saved
            If chk10.Checked Then Panel10.Show()
            txtmobid10.Text = dr("imeino")
            txtuser10.Text = dr("username")
            txtpass10.Text = dr("password")
            txtfetch10.Text = dr("fetchsize")
            txtmaxqsize10.Text = dr("queuesize")
            txtwebdelay10.Text = dr("webdelay")
            txtqdelay10.Text = dr("queuedelay")
            cmbchannel10.Text = dr("channel")
            cmbpriority10.Text = dr("priority")

        End If
        dr.Close()

    End Sub

    ''' <summary>
    ''' Rebuilds all ten channel combo boxes with the same list: "Any" first, then each
    ''' comma-separated entry of ChannelStr in order. For example, ChannelStr "Channel1,Channel2"
    ''' gives Any, Channel1, Channel2 in every box.
    ''' </summary>
    Private Sub FillChannel()
        ' Clearing first stops the lists from collecting duplicates when FillChannel runs again.
        cmbchannel1.Items.Clear()
        cmbchannel2.Items.Clear()
        cmbchannel3.Items.Clear()
        cmbchannel4.Items.Clear()
        cmbchannel5.Items.Clear()
        cmbchannel6.Items.Clear()
        cmbchannel7.Items.Clear()
        cmbchannel8.Items.Clear()
        cmbchannel9.Items.Clear()
        cmbchannel10.Items.Clear()

        cmbchannel1.Items.Add("Any")
        cmbchannel2.Items.Add("Any")
        cmbchannel3.Items.Add("Any")
        cmbchannel4.Items.Add("Any")
        cmbchannel5.Items.Add("Any")
        cmbchannel6.Items.Add("Any")
        cmbchannel7.Items.Add("Any")
        cmbchannel8.Items.Add("Any")
        cmbchannel9.Items.Add("Any")
        cmbchannel10.Items.Add("Any")

        ' UBound gives the last index, so a string of n comma-separated parts yields indexes 0 to
        ' n-1 and adds n items to each box.
        f = ChannelStr.Split(",")
        For i = 0 To UBound(f)
            cmbchannel1.Items.Add(f(i))
            cmbchannel2.Items.Add(f(i))
            cmbchannel3.Items.Add(f(i))
            cmbchannel4.Items.Add(f(i))
            cmbchannel5.Items.Add(f(i))
            cmbchannel6.Items.Add(f(i))
            cmbchannel7.Items.Add(f(i))
            cmbchannel8.Items.Add(f(i))
            cmbchannel9.Items.Add(f(i))
            cmbchannel10.Items.Add(f(i))
        Next i
    End Sub

    ''' <summary>
    ''' Ticking enables slot 1 only when portsetting holds a device row for Channel1. That device's
    ''' imeino becomes the mobile id, and any saved webinbox row 1 fills the panel. Unticking only
    ''' hides the panel and keeps the field values.
    ''' </summary>
    Private Sub chk1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk1.CheckedChanged
        If chk1.Checked = True Then
            com1 = New OleDbCommand("select * from portsetting where channel='Channel1' ", con)
            dr1 = com1.ExecuteReader
            If dr1.Read Then
                txtmobid1.Text = dr1("imeino")
                ' dr1 is closed before the webinbox query opens another reader on the same
                ' connection.
                dr1.Close()
                Panel1.Show()
                com = New OleDbCommand("select * from webinbox where autono=1", con)
                dr = com.ExecuteReader
                If dr.Read Then
                    ' Controls looks a control up by name among Panel1's child controls, so these
                    ' controls must sit directly in Panel1 under exactly these names. A missing
                    ' name returns Nothing, and setting its Text throws. imeino is not read here,
                    ' so the mobile id stays the one from portsetting.
                    Panel1.Controls("txtuser1").Text = dr("username")
                    Panel1.Controls("txtpass1").Text = dr("password")
                    Panel1.Controls("txtfetch1").Text = dr("fetchsize")
                    Panel1.Controls("txtmaxqsize1").Text = dr("queuesize")
                    Panel1.Controls("txtwebdelay1").Text = dr("webdelay")
                    Panel1.Controls("txtqdelay1").Text = dr("queuedelay")
                    Panel1.Controls("cmbchannel1").Text = dr("channel")
                    Panel1.Controls("cmbpriority1").Text = dr("priority")
                End If
                dr.Close()
            Else
                dr1.Close()
                ' With no device row the tick is undone. Setting Checked to False raises this
                ' handler again, which takes the Else branch and hides the panel once more.
                MsgBox("No Device Connected at Channel1", MsgBoxStyle.OkOnly, "No Device")
                Panel1.Hide()
                chk1.Checked = False
            End If

        Else
            Panel1.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Checks the login against the web service and shows the result, then stores slot 1's settings
    ''' in webinbox whether or not the login succeeded.
    ''' </summary>
    Private Sub cmdlogin1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlogin1.Click

        txtstatus1.Text = LoginStatus(txtuser1.Text, txtpass1.Text, txtmobid1.Text)
        ' Whether row autono 1 exists decides between updating it and inserting it.
        com1 = New OleDbCommand("Select * from webinbox where autono=1", con)
        dr1 = com1.ExecuteReader
        Try
        ' The Finally closes dr1 even if Read throws, before com is executed on the same
        ' connection.
        If dr1.Read Then
            ' OleDb placeholders are matched by position, so the nine parameters below must be
            ' added in the order of the question marks. Their "@" names play no part in the
            ' matching.
            com = New OleDbCommand("update webinbox set imeino=?,username=?,[password]=?,fetchsize=?,queuesize=?,webdelay=?,queuedelay=?,channel=?,priority=? where autono = 1 ", con)
        Else
            ' The insert names no columns, so it depends on the table's column order: autono
            ' first, then the nine values in the order the parameters are added.
            com = New OleDbCommand("insert into webinbox values (1,?,?,?,?,?,?,?,?,?) ", con)
        End If
        Finally
            dr1.Close()
        End Try
        ' Every value is passed as control text; converting it to the column types is left to the
        ' provider.
        com.Parameters.AddWithValue("@imeino", txtmobid1.Text)
        com.Parameters.AddWithValue("@username", txtuser1.Text)
        com.Parameters.AddWithValue("@password", txtpass1.Text)
        com.Parameters.AddWithValue("@fetchsize", txtfetch1.Text)
        com.Parameters.AddWithValue("@queuesize", txtmaxqsize1.Text)
        com.Parameters.AddWithValue("@webdelay", txtwebdelay1.Text)
        com.Parameters.AddWithValue("@queuedelay", txtqdelay1.Text)
        com.Parameters.AddWithValue("@channel", cmbchannel1.Text)
        com.Parameters.AddWithValue("@priority", cmbpriority1.Text)
        com.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Posts the username, password and mobile id as a form and returns "Successful" only when the
    ''' response has a header named success with the value "success"; the body is ignored. Any
    ''' exception, such as a failed connection or an error status, shows the exception in a message
    ''' box and returns "UnSuccessful".
    ''' </summary>
    Public Function LoginStatus(ByVal username, ByVal password, ByVal mobileid) As String
        newurl = "http://www.sms-gateway.example:8080/BlackBerryWebSMS/Mobilelogin.jsp"
        ' Each value is percent-escaped so characters such as & or = cannot split the form into
        ' extra fields. For example, the password a&b is sent as a%26b.
        logindata = "username=" + Uri.EscapeDataString(username) + "&password=" + Uri.EscapeDataString(password) + "&pinid=" + Uri.EscapeDataString(mobileid)
        'Convert logindata string into bytes array
        Dim byteArray() As Byte
        ' After escaping, the body holds only ASCII characters, so ASCII encoding loses nothing.
        Dim encoding As New System.Text.ASCIIEncoding
        byteArray = encoding.GetBytes(logindata)
        ' Default result, replaced only when the success header matches.
        returnstr = "UnSuccessful"
        Try

            webreq = HttpWebRequest.Create(newurl)
            webreq.Method = "POST"
            'ContentType
            webreq.ContentType = "application/x-www-form-urlencoded"
            ' The declared length must equal the bytes written, so it is taken from the encoded
            ' array rather than from the string.
            webreq.ContentLength = byteArray.Length
            Dim writer As Stream = webreq.GetRequestStream()
            writer.Write(byteArray, 0, byteArray.Length)
            ' Closing the stream completes the body before GetResponse waits for the reply.
            writer.Close()
            response = webreq.GetResponse

            ' A missing header leaves answer different from "success", so the result stays
            ' "UnSuccessful".
            answer = response.GetResponseHeader("success")
            response.Close()
            If answer = "success" Then
                returnstr = "Successful"
            End If
            LoginStatus = returnstr
        Catch e As Exception
            LoginStatus = "UnSuccessful"
            MsgBox(e.ToString + e.StackTrace)
        End Try

    End Function

    ''' <summary>
    ''' Same steps as chk1_CheckedChanged, for Channel2 and webinbox row 2. It reassigns the shared
    ''' reader fields dr1 and dr, which is why frmReadFromWeb_Load keeps slot 2's reader in a local.
    ''' </summary>
    Private Sub chk2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk2.CheckedChanged
        If chk2.Checked = True Then
            com1 = New OleDbCommand("select * from portsetting where channel='Channel2' ", con)
            dr1 = com1.ExecuteReader
            If dr1.Read Then
                txtmobid2.Text = dr1("imeino")
                dr1.Close()
                Panel2.Show()
                com = New OleDbCommand("select * from webinbox where autono=2", con)
                dr = com.ExecuteReader
                If dr.Read Then
                    Panel2.Controls("txtuser2").Text = dr("username")
                    Panel2.Controls("txtpass2").Text = dr("password")
                    Panel2.Controls("txtfetch2").Text = dr("fetchsize")
                    Panel2.Controls("txtmaxqsize2").Text = dr("queuesize")
                    Panel2.Controls("txtwebdelay2").Text = dr("webdelay")
                    Panel2.Controls("txtqdelay2").Text = dr("queuedelay")
                    Panel2.Controls("cmbchannel2").Text = dr("channel")
                    Panel2.Controls("cmbpriority2").Text = dr("priority")
                End If
                dr.Close()
            Else
                dr1.Close()
                MsgBox("No Device Connected at Channel2", MsgBoxStyle.OkOnly, "No Device")
                Panel2.Hide()
                ' Unticking re-enters this handler through its Else branch, which hides the panel
                ' again.
                chk2.Checked = False
            End If


        Else
            Panel2.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as for slot 1, using Channel3 and webinbox row 3. It assigns dr1 and dr but not
    ''' dr2, through which frmReadFromWeb_Load reads slot 3.
    ''' </summary>
    Private Sub chk3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk3.CheckedChanged
        If chk3.Checked = True Then
            com1 = New OleDbCommand("select * from portsetting where channel='Channel3' ", con)
            dr1 = com1.ExecuteReader
            If dr1.Read Then
                txtmobid3.Text = dr1("imeino")
                dr1.Close()
                Panel3.Show()
                com = New OleDbCommand("select * from webinbox where autono=3", con)
                dr = com.ExecuteReader
                If dr.Read Then
                    Panel3.Controls("txtuser3").Text = dr("username")
                    Panel3.Controls("txtpass3").Text = dr("password")
                    Panel3.Controls("txtfetch3").Text = dr("fetchsize")
                    Panel3.Controls("txtmaxqsize3").Text = dr("queuesize")
                    Panel3.Controls("txtwebdelay3").Text = dr("webdelay")
                    Panel3.Controls("txtqdelay3").Text = dr("queuedelay")
                    Panel3.Controls("cmbchannel3").Text = dr("channel")
                    Panel3.Controls("cmbpriority3").Text = dr("priority")
                End If
                dr.Close()
            Else
                dr1.Close()
                MsgBox("No Device Connected at Channel3", MsgBoxStyle.OkOnly, "No Device")
                Panel3.Hide()
                chk3.Checked = False
            End If

        Else
            Panel3.Hide()
        End If
    End Sub


End Class
