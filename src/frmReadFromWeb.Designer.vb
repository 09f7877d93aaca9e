Partial Class frmReadFromWeb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chk1 = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmbchannel1 = New System.Windows.Forms.ComboBox
        Me.cmbpriority1 = New System.Windows.Forms.ComboBox
        Me.txtstatus1 = New System.Windows.Forms.TextBox
        Me.txtmobid1 = New System.Windows.Forms.TextBox
        Me.cmdlogin1 = New System.Windows.Forms.Button
        Me.txtuser1 = New System.Windows.Forms.TextBox
        Me.txtqdelay1 = New System.Windows.Forms.TextBox
        Me.txtpass1 = New System.Windows.Forms.TextBox
        Me.txtfetch1 = New System.Windows.Forms.TextBox
        Me.txtwebdelay1 = New System.Windows.Forms.TextBox
        Me.txtmaxqsize1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmdstartread = New System.Windows.Forms.Button
        Me.cmdstopread = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmbpriority2 = New System.Windows.Forms.ComboBox
        Me.cmbchannel2 = New System.Windows.Forms.ComboBox
        Me.txtstatus2 = New System.Windows.Forms.TextBox
        Me.txtmobid2 = New System.Windows.Forms.TextBox
        Me.cmdlogin2 = New System.Windows.Forms.Button
        Me.txtuser2 = New System.Windows.Forms.TextBox
        Me.txtqdelay2 = New System.Windows.Forms.TextBox
        Me.txtpass2 = New System.Windows.Forms.TextBox
        Me.txtfetch2 = New System.Windows.Forms.TextBox
        Me.txtwebdelay2 = New System.Windows.Forms.TextBox
        Me.txtmaxqsize2 = New System.Windows.Forms.TextBox
        Me.chk2 = New System.Windows.Forms.CheckBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.cmbpriority3 = New System.Windows.Forms.ComboBox
        Me.cmbchannel3 = New System.Windows.Forms.ComboBox
        Me.txtstatus3 = New System.Windows.Forms.TextBox
        Me.txtmobid3 = New System.Windows.Forms.TextBox
        Me.cmdlogin3 = New System.Windows.Forms.Button
        Me.txtuser3 = New System.Windows.Forms.TextBox
        Me.txtqdelay3 = New System.Windows.Forms.TextBox
        Me.txtpass3 = New System.Windows.Forms.TextBox
        Me.txtfetch3 = New System.Windows.Forms.TextBox
        Me.txtwebdelay3 = New System.Windows.Forms.TextBox
        Me.txtmaxqsize3 = New System.Windows.Forms.TextBox
        Me.chk3 = New System.Windows.Forms.CheckBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.cmbpriority4 = New System.Windows.Forms.ComboBox
        Me.cmbchannel4 = New System.Windows.Forms.ComboBox
        Me.txtstatus4 = New System.Windows.Forms.TextBox
        Me.txtmobid4 = New System.Windows.Forms.TextBox
        Me.cmdlogin4 = New System.Windows.Forms.Button
        Me.txtuser4 = New System.Windows.Forms.TextBox
        Me.txtqdelay4 = New System.Windows.Forms.TextBox
        Me.txtpass4 = New System.Windows.Forms.TextBox
        Me.txtfetch4 = New System.Windows.Forms.TextBox
        Me.txtwebdelay4 = New System.Windows.Forms.TextBox
        Me.txtmaxqsize4 = New System.Windows.Forms.TextBox
        Me.chk4 = New System.Windows.Forms.CheckBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.cmbpriority5 = New System.Windows.Forms.ComboBox
        Me.cmbchannel5 = New System.Windows.Forms.ComboBox
        Me.txtstatus5 = New System.Windows.Forms.TextBox
        Me.txtmobid5 = New System.Windows.Forms.TextBox
        Me.cmdlogin5 = New System.Windows.Forms.Button
        Me.txtuser5 = New System.Windows.Forms.TextBox
        Me.txtqdelay5 = New System.Windows.Forms.TextBox
        Me.txtpass5 = New System.Windows.Forms.TextBox
        Me.txtfetch5 = New System.Windows.Forms.TextBox
        Me.txtwebdelay5 = New System.Windows.Forms.TextBox
        Me.txtmaxqsize5 = New System.Windows.Forms.TextBox
        Me.chk5 = New System.Windows.Forms.CheckBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.cmbpriority6 = New System.Windows.Forms.ComboBox
        Me.cmbchannel6 = New System.Windows.Forms.ComboBox
        Me.txtstatus6 = New System.Windows.Forms.TextBox
        Me.txtmobid6 = New System.Windows.Forms.TextBox
        Me.cmdlogin6 = New System.Windows.Forms.Button
        Me.txtuser6 = New System.Windows.Forms.TextBox
        Me.txtqdelay6 = New System.Windows.Forms.TextBox
        Me.txtpass6 = New System.Windows.Forms.TextBox
        Me.txtfetch6 = New System.Windows.Forms.TextBox
        Me.txtwebdelay6 = New System.Windows.Forms.TextBox
        Me.txtmaxqsize6 = New System.Windows.Forms.TextBox
        Me.chk6 = New System.Windows.Forms.CheckBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.cmbpriority7 = New System.Windows.Forms.ComboBox
        Me.cmbchannel7 = New System.Windows.Forms.ComboBox
        Me.txtstatus7 = New System.Windows.Forms.TextBox
        Me.txtmobid7 = New System.Windows.Forms.TextBox
        Me.cmdlogin7 = New System.Windows.Forms.Button
        Me.txtuser7 = New System.Windows.Forms.TextBox
        Me.txtqdelay7 = New System.Windows.Forms.TextBox
        Me.txtpass7 = New System.Windows.Forms.TextBox
        Me.txtfetch7 = New System.Windows.Forms.TextBox
        Me.txtwebdelay7 = New System.Windows.Forms.TextBox
        Me.txtmaxqsize7 = New System.Windows.Forms.TextBox
        Me.chk7 = New System.Windows.Forms.CheckBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.cmbpriority8 = New System.Windows.Forms.ComboBox
        Me.cmbchannel8 = New System.Windows.Forms.ComboBox
        Me.txtstatus8 = New System.Windows.Forms.TextBox
        Me.txtmobid8 = New System.Windows.Forms.TextBox
        Me.cmdlogin8 = New System.Windows.Forms.Button
        Me.txtuser8 = New System.Windows.Forms.TextBox
        Me.txtqdelay8 = New System.Windows.Forms.TextBox
        Me.txtpass8 = New System.Windows.Forms.TextBox
        Me.txtfetch8 = New System.Windows.Forms.TextBox
        Me.txtwebdelay8 = New System.Windows.Forms.TextBox
        Me.txtmaxqsize8 = New System.Windows.Forms.TextBox
        Me.chk8 = New System.Windows.Forms.CheckBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.cmbpriority9 = New System.Windows.Forms.ComboBox
        Me.cmbchannel9 = New System.Windows.Forms.ComboBox
        Me.txtstatus9 = New System.Windows.Forms.TextBox
        Me.txtmobid9 = New System.Windows.Forms.TextBox
        Me.cmdlogin9 = New System.Windows.Forms.Button
        Me.txtuser9 = New System.Windows.Forms.TextBox
        Me.txtqdelay9 = New System.Windows.Forms.TextBox
        Me.txtpass9 = New System.Windows.Forms.TextBox
        Me.txtfetch9 = New System.Windows.Forms.TextBox
        Me.txtwebdelay9 = New System.Windows.Forms.TextBox
        Me.txtmaxqsize9 = New System.Windows.Forms.TextBox
        Me.chk9 = New System.Windows.Forms.CheckBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.cmbpriority10 = New System.Windows.Forms.ComboBox
        Me.cmbchannel10 = New System.Windows.Forms.ComboBox
        Me.txtstatus10 = New System.Windows.Forms.TextBox
        Me.txtmobid10 = New System.Windows.Forms.TextBox
        Me.cmdlogin10 = New System.Windows.Forms.Button
        Me.txtuser10 = New System.Windows.Forms.TextBox
        Me.txtqdelay10 = New System.Windows.Forms.TextBox
        Me.txtpass10 = New System.Windows.Forms.TextBox
        Me.txtfetch10 = New System.Windows.Forms.TextBox
        Me.txtwebdelay10 = New System.Windows.Forms.TextBox
        Me.txtmaxqsize10 = New System.Windows.Forms.TextBox
        Me.chk10 = New System.Windows.Forms.CheckBox
        Me.cmdclose = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.txtmobid20 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtuser20 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.txtpass20 = New System.Windows.Forms.TextBox
        Me.txtfetch20 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.chk20 = New System.Windows.Forms.CheckBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.txtmobid19 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.txtuser19 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.txtpass19 = New System.Windows.Forms.TextBox
        Me.txtfetch19 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.chk19 = New System.Windows.Forms.CheckBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.txtmobid18 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.txtuser18 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.txtpass18 = New System.Windows.Forms.TextBox
        Me.txtfetch18 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.chk18 = New System.Windows.Forms.CheckBox
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.txtmobid17 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.txtuser17 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.txtpass17 = New System.Windows.Forms.TextBox
        Me.txtfetch17 = New System.Windows.Forms.TextBox
        Me.txtmaxqsize17 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.chk17 = New System.Windows.Forms.CheckBox
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.txtmobid16 = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.txtuser16 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.txtpass16 = New System.Windows.Forms.TextBox
        Me.txtfetch16 = New System.Windows.Forms.TextBox
        Me.txtmaxqsize16 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.chk16 = New System.Windows.Forms.CheckBox
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.txtmobid15 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.txtuser15 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.txtpass15 = New System.Windows.Forms.TextBox
        Me.txtfetch15 = New System.Windows.Forms.TextBox
        Me.txtmaxqsize15 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.chk15 = New System.Windows.Forms.CheckBox
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.txtmobid14 = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.txtuser14 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.txtpass14 = New System.Windows.Forms.TextBox
        Me.txtfetch14 = New System.Windows.Forms.TextBox
        Me.txtmaxqsize14 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.chk14 = New System.Windows.Forms.CheckBox
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.txtmobid13 = New System.Windows.Forms.TextBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.txtuser13 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.txtpass13 = New System.Windows.Forms.TextBox
        Me.txtfetch13 = New System.Windows.Forms.TextBox
        Me.txtmaxqsize13 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.chk13 = New System.Windows.Forms.CheckBox
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.txtmobid12 = New System.Windows.Forms.TextBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.txtuser12 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.txtpass12 = New System.Windows.Forms.TextBox
        Me.txtfetch12 = New System.Windows.Forms.TextBox
        Me.txtmaxqsize12 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.chk12 = New System.Windows.Forms.CheckBox
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.ComboBox19 = New System.Windows.Forms.ComboBox
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.txtmobid11 = New System.Windows.Forms.TextBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.txtuser11 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.txtpass11 = New System.Windows.Forms.TextBox
        Me.txtfetch11 = New System.Windows.Forms.TextBox
        Me.txtmaxqsize11 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.chk11 = New System.Windows.Forms.CheckBox
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.SuspendLayout()
        '
        'chk1
        '
        Me.chk1.AutoSize = True
        Me.chk1.Location = New System.Drawing.Point(7, 56)
        Me.chk1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk1.Name = "chk1"
        Me.chk1.Size = New System.Drawing.Size(15, 14)
        Me.chk1.TabIndex = 0
        Me.chk1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cmbchannel1)
        Me.Panel1.Controls.Add(Me.cmbpriority1)
        Me.Panel1.Controls.Add(Me.txtstatus1)
        Me.Panel1.Controls.Add(Me.txtmobid1)
        Me.Panel1.Controls.Add(Me.cmdlogin1)
        Me.Panel1.Controls.Add(Me.txtuser1)
        Me.Panel1.Controls.Add(Me.txtqdelay1)
        Me.Panel1.Controls.Add(Me.txtpass1)
        Me.Panel1.Controls.Add(Me.txtfetch1)
        Me.Panel1.Controls.Add(Me.txtwebdelay1)
        Me.Panel1.Controls.Add(Me.txtmaxqsize1)
        Me.Panel1.Location = New System.Drawing.Point(28, 47)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(802, 32)
        Me.Panel1.TabIndex = 1
        '
        'cmbchannel1
        '
        Me.cmbchannel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbchannel1.FormattingEnabled = True
        Me.cmbchannel1.Items.AddRange(New Object() {"Channe1"})
        Me.cmbchannel1.Location = New System.Drawing.Point(464, 5)
        Me.cmbchannel1.Name = "cmbchannel1"
        Me.cmbchannel1.Size = New System.Drawing.Size(99, 22)
        Me.cmbchannel1.TabIndex = 11
        '
        'cmbpriority1
        '
        Me.cmbpriority1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpriority1.FormattingEnabled = True
        Me.cmbpriority1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.cmbpriority1.Location = New System.Drawing.Point(565, 5)
        Me.cmbpriority1.Name = "cmbpriority1"
        Me.cmbpriority1.Size = New System.Drawing.Size(44, 22)
        Me.cmbpriority1.TabIndex = 12
        '
        'txtstatus1
        '
        Me.txtstatus1.Enabled = False
        Me.txtstatus1.Location = New System.Drawing.Point(670, 5)
        Me.txtstatus1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtstatus1.Name = "txtstatus1"
        Me.txtstatus1.Size = New System.Drawing.Size(123, 22)
        Me.txtstatus1.TabIndex = 10
        '
        'txtmobid1
        '
        Me.txtmobid1.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid1.Name = "txtmobid1"
        Me.txtmobid1.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid1.TabIndex = 0
        '
        'cmdlogin1
        '
        Me.cmdlogin1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdlogin1.Location = New System.Drawing.Point(613, 2)
        Me.cmdlogin1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdlogin1.Name = "cmdlogin1"
        Me.cmdlogin1.Size = New System.Drawing.Size(53, 26)
        Me.cmdlogin1.TabIndex = 9
        Me.cmdlogin1.Text = "Login"
        Me.cmdlogin1.UseVisualStyleBackColor = True
        '
        'txtuser1
        '
        Me.txtuser1.Location = New System.Drawing.Point(130, 5)
        Me.txtuser1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser1.Name = "txtuser1"
        Me.txtuser1.Size = New System.Drawing.Size(74, 22)
        Me.txtuser1.TabIndex = 3
        '
        'txtqdelay1
        '
        Me.txtqdelay1.Location = New System.Drawing.Point(419, 5)
        Me.txtqdelay1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtqdelay1.Name = "txtqdelay1"
        Me.txtqdelay1.Size = New System.Drawing.Size(42, 22)
        Me.txtqdelay1.TabIndex = 8
        '
        'txtpass1
        '
        Me.txtpass1.Location = New System.Drawing.Point(207, 5)
        Me.txtpass1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass1.Name = "txtpass1"
        Me.txtpass1.Size = New System.Drawing.Size(74, 22)
        Me.txtpass1.TabIndex = 4
        '
        'txtfetch1
        '
        Me.txtfetch1.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch1.Name = "txtfetch1"
        Me.txtfetch1.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch1.TabIndex = 5
        '
        'txtwebdelay1
        '
        Me.txtwebdelay1.Location = New System.Drawing.Point(374, 5)
        Me.txtwebdelay1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtwebdelay1.Name = "txtwebdelay1"
        Me.txtwebdelay1.Size = New System.Drawing.Size(42, 22)
        Me.txtwebdelay1.TabIndex = 7
        '
        'txtmaxqsize1
        '
        Me.txtmaxqsize1.Location = New System.Drawing.Point(329, 5)
        Me.txtmaxqsize1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmaxqsize1.Name = "txtmaxqsize1"
        Me.txtmaxqsize1.Size = New System.Drawing.Size(42, 22)
        Me.txtmaxqsize1.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(306, 5)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 31)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Fetch Size"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(238, 16)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Password"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(157, 16)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "User Name"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(25, 16)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 16)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "IMEI No"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(710, 16)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 16)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Status"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(352, 5)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 30)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Queue Size"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(398, 6)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 33)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Web Delay"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(444, 6)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 33)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Queue Delay"
        '
        'cmdstartread
        '
        Me.cmdstartread.Location = New System.Drawing.Point(278, 740)
        Me.cmdstartread.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdstartread.Name = "cmdstartread"
        Me.cmdstartread.Size = New System.Drawing.Size(100, 25)
        Me.cmdstartread.TabIndex = 20
        Me.cmdstartread.Text = "Start Read"
        Me.cmdstartread.UseVisualStyleBackColor = False
        '
        'cmdstopread
        '
        Me.cmdstopread.Location = New System.Drawing.Point(412, 740)
        Me.cmdstopread.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdstopread.Name = "cmdstopread"
        Me.cmdstopread.Size = New System.Drawing.Size(100, 25)
        Me.cmdstopread.TabIndex = 21
        Me.cmdstopread.Text = "Stop Read"
        Me.cmdstopread.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(415, 33)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 11)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "MiliSecond"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cmbpriority2)
        Me.Panel2.Controls.Add(Me.cmbchannel2)
        Me.Panel2.Controls.Add(Me.txtstatus2)
        Me.Panel2.Controls.Add(Me.txtmobid2)
        Me.Panel2.Controls.Add(Me.cmdlogin2)
        Me.Panel2.Controls.Add(Me.txtuser2)
        Me.Panel2.Controls.Add(Me.txtqdelay2)
        Me.Panel2.Controls.Add(Me.txtpass2)
        Me.Panel2.Controls.Add(Me.txtfetch2)
        Me.Panel2.Controls.Add(Me.txtwebdelay2)
        Me.Panel2.Controls.Add(Me.txtmaxqsize2)
        Me.Panel2.Location = New System.Drawing.Point(28, 81)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(802, 32)
        Me.Panel2.TabIndex = 3
        '
        'cmbpriority2
        '
        Me.cmbpriority2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpriority2.FormattingEnabled = True
        Me.cmbpriority2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.cmbpriority2.Location = New System.Drawing.Point(565, 5)
        Me.cmbpriority2.Name = "cmbpriority2"
        Me.cmbpriority2.Size = New System.Drawing.Size(44, 22)
        Me.cmbpriority2.TabIndex = 12
        '
        'cmbchannel2
        '
        Me.cmbchannel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbchannel2.FormattingEnabled = True
        Me.cmbchannel2.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel2.Location = New System.Drawing.Point(464, 5)
        Me.cmbchannel2.Name = "cmbchannel2"
        Me.cmbchannel2.Size = New System.Drawing.Size(99, 22)
        Me.cmbchannel2.TabIndex = 11
        '
        'txtstatus2
        '
        Me.txtstatus2.Enabled = False
        Me.txtstatus2.Location = New System.Drawing.Point(670, 6)
        Me.txtstatus2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtstatus2.Name = "txtstatus2"
        Me.txtstatus2.Size = New System.Drawing.Size(123, 22)
        Me.txtstatus2.TabIndex = 10
        '
        'txtmobid2
        '
        Me.txtmobid2.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid2.Name = "txtmobid2"
        Me.txtmobid2.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid2.TabIndex = 0
        '
        'cmdlogin2
        '
        Me.cmdlogin2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdlogin2.Location = New System.Drawing.Point(613, 1)
        Me.cmdlogin2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdlogin2.Name = "cmdlogin2"
        Me.cmdlogin2.Size = New System.Drawing.Size(53, 26)
        Me.cmdlogin2.TabIndex = 9
        Me.cmdlogin2.Text = "Login"
        Me.cmdlogin2.UseVisualStyleBackColor = True
        '
        'txtuser2
        '
        Me.txtuser2.Location = New System.Drawing.Point(130, 5)
        Me.txtuser2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser2.Name = "txtuser2"
        Me.txtuser2.Size = New System.Drawing.Size(74, 22)
        Me.txtuser2.TabIndex = 3
        '
        'txtqdelay2
        '
        Me.txtqdelay2.Location = New System.Drawing.Point(419, 5)
        Me.txtqdelay2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtqdelay2.Name = "txtqdelay2"
        Me.txtqdelay2.Size = New System.Drawing.Size(42, 22)
        Me.txtqdelay2.TabIndex = 8
        '
        'txtpass2
        '
        Me.txtpass2.Location = New System.Drawing.Point(207, 5)
        Me.txtpass2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass2.Name = "txtpass2"
        Me.txtpass2.Size = New System.Drawing.Size(74, 22)
        Me.txtpass2.TabIndex = 4
        '
        'txtfetch2
        '
        Me.txtfetch2.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch2.Name = "txtfetch2"
        Me.txtfetch2.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch2.TabIndex = 5
        '
        'txtwebdelay2
        '
        Me.txtwebdelay2.Location = New System.Drawing.Point(374, 5)
        Me.txtwebdelay2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtwebdelay2.Name = "txtwebdelay2"
        Me.txtwebdelay2.Size = New System.Drawing.Size(42, 22)
        Me.txtwebdelay2.TabIndex = 7
        '
        'txtmaxqsize2
        '
        Me.txtmaxqsize2.Location = New System.Drawing.Point(329, 5)
        Me.txtmaxqsize2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmaxqsize2.Name = "txtmaxqsize2"
        Me.txtmaxqsize2.Size = New System.Drawing.Size(42, 22)
        Me.txtmaxqsize2.TabIndex = 6
        '
        'chk2
        '
        Me.chk2.AutoSize = True
        Me.chk2.Location = New System.Drawing.Point(7, 90)
        Me.chk2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk2.Name = "chk2"
        Me.chk2.Size = New System.Drawing.Size(15, 14)
        Me.chk2.TabIndex = 2
        Me.chk2.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.cmbpriority3)
        Me.Panel3.Controls.Add(Me.cmbchannel3)
        Me.Panel3.Controls.Add(Me.txtstatus3)
        Me.Panel3.Controls.Add(Me.txtmobid3)
        Me.Panel3.Controls.Add(Me.cmdlogin3)
        Me.Panel3.Controls.Add(Me.txtuser3)
        Me.Panel3.Controls.Add(Me.txtqdelay3)
        Me.Panel3.Controls.Add(Me.txtpass3)
        Me.Panel3.Controls.Add(Me.txtfetch3)
        Me.Panel3.Controls.Add(Me.txtwebdelay3)
        Me.Panel3.Controls.Add(Me.txtmaxqsize3)
        Me.Panel3.Location = New System.Drawing.Point(28, 115)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(802, 32)
        Me.Panel3.TabIndex = 5
        '
        'cmbpriority3
        '
        Me.cmbpriority3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpriority3.FormattingEnabled = True
        Me.cmbpriority3.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.cmbpriority3.Location = New System.Drawing.Point(565, 4)
        Me.cmbpriority3.Name = "cmbpriority3"
        Me.cmbpriority3.Size = New System.Drawing.Size(44, 22)
        Me.cmbpriority3.TabIndex = 12
        '
        'cmbchannel3
        '
        Me.cmbchannel3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbchannel3.FormattingEnabled = True
        Me.cmbchannel3.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel3.Location = New System.Drawing.Point(464, 5)
        Me.cmbchannel3.Name = "cmbchannel3"
        Me.cmbchannel3.Size = New System.Drawing.Size(99, 22)
        Me.cmbchannel3.TabIndex = 11
        '
        'txtstatus3
        '
        Me.txtstatus3.Enabled = False
        Me.txtstatus3.Location = New System.Drawing.Point(670, 5)
        Me.txtstatus3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtstatus3.Name = "txtstatus3"
        Me.txtstatus3.Size = New System.Drawing.Size(123, 22)
        Me.txtstatus3.TabIndex = 10
        '
        'txtmobid3
        '
        Me.txtmobid3.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid3.Name = "txtmobid3"
        Me.txtmobid3.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid3.TabIndex = 0
        '
        'cmdlogin3
        '
        Me.cmdlogin3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdlogin3.Location = New System.Drawing.Point(613, 3)
        Me.cmdlogin3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdlogin3.Name = "cmdlogin3"
        Me.cmdlogin3.Size = New System.Drawing.Size(53, 26)
        Me.cmdlogin3.TabIndex = 9
        Me.cmdlogin3.Text = "Login"
        Me.cmdlogin3.UseVisualStyleBackColor = True
        '
        'txtuser3
        '
        Me.txtuser3.Location = New System.Drawing.Point(130, 5)
        Me.txtuser3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser3.Name = "txtuser3"
        Me.txtuser3.Size = New System.Drawing.Size(74, 22)
        Me.txtuser3.TabIndex = 3
        '
        'txtqdelay3
        '
        Me.txtqdelay3.Location = New System.Drawing.Point(419, 5)
        Me.txtqdelay3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtqdelay3.Name = "txtqdelay3"
        Me.txtqdelay3.Size = New System.Drawing.Size(42, 22)
        Me.txtqdelay3.TabIndex = 8
        '
        'txtpass3
        '
        Me.txtpass3.Location = New System.Drawing.Point(207, 5)
        Me.txtpass3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass3.Name = "txtpass3"
        Me.txtpass3.Size = New System.Drawing.Size(74, 22)
        Me.txtpass3.TabIndex = 4
        '
        'txtfetch3
        '
        Me.txtfetch3.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch3.Name = "txtfetch3"
        Me.txtfetch3.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch3.TabIndex = 5
        '
        'txtwebdelay3
        '
        Me.txtwebdelay3.Location = New System.Drawing.Point(374, 5)
        Me.txtwebdelay3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtwebdelay3.Name = "txtwebdelay3"
        Me.txtwebdelay3.Size = New System.Drawing.Size(42, 22)
        Me.txtwebdelay3.TabIndex = 7
        '
        'txtmaxqsize3
        '
        Me.txtmaxqsize3.Location = New System.Drawing.Point(329, 5)
        Me.txtmaxqsize3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmaxqsize3.Name = "txtmaxqsize3"
        Me.txtmaxqsize3.Size = New System.Drawing.Size(42, 22)
        Me.txtmaxqsize3.TabIndex = 6
        '
        'chk3
        '
        Me.chk3.AutoSize = True
        Me.chk3.Location = New System.Drawing.Point(7, 124)
        Me.chk3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk3.Name = "chk3"
        Me.chk3.Size = New System.Drawing.Size(15, 14)
        Me.chk3.TabIndex = 4
        Me.chk3.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.cmbpriority4)
        Me.Panel4.Controls.Add(Me.cmbchannel4)
        Me.Panel4.Controls.Add(Me.txtstatus4)
        Me.Panel4.Controls.Add(Me.txtmobid4)
        Me.Panel4.Controls.Add(Me.cmdlogin4)
        Me.Panel4.Controls.Add(Me.txtuser4)
        Me.Panel4.Controls.Add(Me.txtqdelay4)
        Me.Panel4.Controls.Add(Me.txtpass4)
        Me.Panel4.Controls.Add(Me.txtfetch4)
        Me.Panel4.Controls.Add(Me.txtwebdelay4)
        Me.Panel4.Controls.Add(Me.txtmaxqsize4)
        Me.Panel4.Location = New System.Drawing.Point(28, 149)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(802, 32)
        Me.Panel4.TabIndex = 7
        '
        'cmbpriority4
        '
        Me.cmbpriority4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpriority4.FormattingEnabled = True
        Me.cmbpriority4.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.cmbpriority4.Location = New System.Drawing.Point(565, 5)
        Me.cmbpriority4.Name = "cmbpriority4"
        Me.cmbpriority4.Size = New System.Drawing.Size(44, 22)
        Me.cmbpriority4.TabIndex = 12
        '
        'cmbchannel4
        '
        Me.cmbchannel4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbchannel4.FormattingEnabled = True
        Me.cmbchannel4.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel4.Location = New System.Drawing.Point(464, 5)
        Me.cmbchannel4.Name = "cmbchannel4"
        Me.cmbchannel4.Size = New System.Drawing.Size(99, 22)
        Me.cmbchannel4.TabIndex = 11
        '
        'txtstatus4
        '
        Me.txtstatus4.Enabled = False
        Me.txtstatus4.Location = New System.Drawing.Point(670, 5)
        Me.txtstatus4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtstatus4.Name = "txtstatus4"
        Me.txtstatus4.Size = New System.Drawing.Size(123, 22)
        Me.txtstatus4.TabIndex = 10
        '
        'txtmobid4
        '
        Me.txtmobid4.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid4.Name = "txtmobid4"
        Me.txtmobid4.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid4.TabIndex = 0
        '
        'cmdlogin4
        '
        Me.cmdlogin4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdlogin4.Location = New System.Drawing.Point(613, 2)
        Me.cmdlogin4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdlogin4.Name = "cmdlogin4"
        Me.cmdlogin4.Size = New System.Drawing.Size(53, 26)
        Me.cmdlogin4.TabIndex = 9
        Me.cmdlogin4.Text = "Login"
        Me.cmdlogin4.UseVisualStyleBackColor = True
        '
        'txtuser4
        '
        Me.txtuser4.Location = New System.Drawing.Point(130, 5)
        Me.txtuser4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser4.Name = "txtuser4"
        Me.txtuser4.Size = New System.Drawing.Size(74, 22)
        Me.txtuser4.TabIndex = 3
        '
        'txtqdelay4
        '
        Me.txtqdelay4.Location = New System.Drawing.Point(419, 5)
        Me.txtqdelay4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtqdelay4.Name = "txtqdelay4"
        Me.txtqdelay4.Size = New System.Drawing.Size(42, 22)
        Me.txtqdelay4.TabIndex = 8
        '
        'txtpass4
        '
        Me.txtpass4.Location = New System.Drawing.Point(207, 5)
        Me.txtpass4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass4.Name = "txtpass4"
        Me.txtpass4.Size = New System.Drawing.Size(74, 22)
        Me.txtpass4.TabIndex = 4
        '
        'txtfetch4
        '
        Me.txtfetch4.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch4.Name = "txtfetch4"
        Me.txtfetch4.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch4.TabIndex = 5
        '
        'txtwebdelay4
        '
        Me.txtwebdelay4.Location = New System.Drawing.Point(374, 5)
        Me.txtwebdelay4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtwebdelay4.Name = "txtwebdelay4"
        Me.txtwebdelay4.Size = New System.Drawing.Size(42, 22)
        Me.txtwebdelay4.TabIndex = 7
        '
        'txtmaxqsize4
        '
        Me.txtmaxqsize4.Location = New System.Drawing.Point(329, 5)
        Me.txtmaxqsize4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmaxqsize4.Name = "txtmaxqsize4"
        Me.txtmaxqsize4.Size = New System.Drawing.Size(42, 22)
        Me.txtmaxqsize4.TabIndex = 6
        '
        'chk4
        '
        Me.chk4.AutoSize = True
        Me.chk4.Location = New System.Drawing.Point(7, 158)
        Me.chk4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        End Sub
    End Class
