Partial Class frmReadFromWeb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'chk4
        '
        Me.chk4.Name = "chk4"
        Me.chk4.Size = New System.Drawing.Size(15, 14)
        Me.chk4.TabIndex = 6
        Me.chk4.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.cmbpriority5)
        Me.Panel5.Controls.Add(Me.cmbchannel5)
        Me.Panel5.Controls.Add(Me.txtstatus5)
        Me.Panel5.Controls.Add(Me.txtmobid5)
        Me.Panel5.Controls.Add(Me.cmdlogin5)
        Me.Panel5.Controls.Add(Me.txtuser5)
        Me.Panel5.Controls.Add(Me.txtqdelay5)
        Me.Panel5.Controls.Add(Me.txtpass5)
        Me.Panel5.Controls.Add(Me.txtfetch5)
        Me.Panel5.Controls.Add(Me.txtwebdelay5)
        Me.Panel5.Controls.Add(Me.txtmaxqsize5)
        Me.Panel5.Location = New System.Drawing.Point(28, 183)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(802, 32)
        Me.Panel5.TabIndex = 9
        '
        'cmbpriority5
        '
        Me.cmbpriority5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpriority5.FormattingEnabled = True
        Me.cmbpriority5.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.cmbpriority5.Location = New System.Drawing.Point(565, 5)
        Me.cmbpriority5.Name = "cmbpriority5"
        Me.cmbpriority5.Size = New System.Drawing.Size(44, 22)
        Me.cmbpriority5.TabIndex = 12
        '
        'cmbchannel5
        '
        Me.cmbchannel5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbchannel5.FormattingEnabled = True
        Me.cmbchannel5.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel5.Location = New System.Drawing.Point(464, 5)
        Me.cmbchannel5.Name = "cmbchannel5"
        Me.cmbchannel5.Size = New System.Drawing.Size(99, 22)
        Me.cmbchannel5.TabIndex = 11
        '
        'txtstatus5
        '
        Me.txtstatus5.Enabled = False
        Me.txtstatus5.Location = New System.Drawing.Point(670, 5)
        Me.txtstatus5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtstatus5.Name = "txtstatus5"
        Me.txtstatus5.Size = New System.Drawing.Size(123, 22)
        Me.txtstatus5.TabIndex = 10
        '
        'txtmobid5
        '
        Me.txtmobid5.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid5.Name = "txtmobid5"
        Me.txtmobid5.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid5.TabIndex = 0
        '
        'cmdlogin5
        '
        Me.cmdlogin5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdlogin5.Location = New System.Drawing.Point(613, 2)
        Me.cmdlogin5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdlogin5.Name = "cmdlogin5"
        Me.cmdlogin5.Size = New System.Drawing.Size(53, 26)
        Me.cmdlogin5.TabIndex = 9
        Me.cmdlogin5.Text = "Login"
        Me.cmdlogin5.UseVisualStyleBackColor = True
        '
        'txtuser5
        '
        Me.txtuser5.Location = New System.Drawing.Point(130, 5)
        Me.txtuser5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser5.Name = "txtuser5"
        Me.txtuser5.Size = New System.Drawing.Size(74, 22)
        Me.txtuser5.TabIndex = 3
        '
        'txtqdelay5
        '
        Me.txtqdelay5.Location = New System.Drawing.Point(419, 5)
        Me.txtqdelay5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtqdelay5.Name = "txtqdelay5"
        Me.txtqdelay5.Size = New System.Drawing.Size(42, 22)
        Me.txtqdelay5.TabIndex = 8
        '
        'txtpass5
        '
        Me.txtpass5.Location = New System.Drawing.Point(207, 5)
        Me.txtpass5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass5.Name = "txtpass5"
        Me.txtpass5.Size = New System.Drawing.Size(74, 22)
        Me.txtpass5.TabIndex = 4
        '
        'txtfetch5
        '
        Me.txtfetch5.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch5.Name = "txtfetch5"
        Me.txtfetch5.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch5.TabIndex = 5
        '
        'txtwebdelay5
        '
        Me.txtwebdelay5.Location = New System.Drawing.Point(374, 5)
        Me.txtwebdelay5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtwebdelay5.Name = "txtwebdelay5"
        Me.txtwebdelay5.Size = New System.Drawing.Size(42, 22)
        Me.txtwebdelay5.TabIndex = 7
        '
        'txtmaxqsize5
        '
        Me.txtmaxqsize5.Location = New System.Drawing.Point(329, 5)
        Me.txtmaxqsize5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmaxqsize5.Name = "txtmaxqsize5"
        Me.txtmaxqsize5.Size = New System.Drawing.Size(42, 22)
        Me.txtmaxqsize5.TabIndex = 6
        '
        'chk5
        '
        Me.chk5.AutoSize = True
        Me.chk5.Location = New System.Drawing.Point(7, 192)
        Me.chk5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk5.Name = "chk5"
        Me.chk5.Size = New System.Drawing.Size(15, 14)
        Me.chk5.TabIndex = 8
        Me.chk5.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.cmbpriority6)
        Me.Panel6.Controls.Add(Me.cmbchannel6)
        Me.Panel6.Controls.Add(Me.txtstatus6)
        Me.Panel6.Controls.Add(Me.txtmobid6)
        Me.Panel6.Controls.Add(Me.cmdlogin6)
        Me.Panel6.Controls.Add(Me.txtuser6)
        Me.Panel6.Controls.Add(Me.txtqdelay6)
        Me.Panel6.Controls.Add(Me.txtpass6)
        Me.Panel6.Controls.Add(Me.txtfetch6)
        Me.Panel6.Controls.Add(Me.txtwebdelay6)
        Me.Panel6.Controls.Add(Me.txtmaxqsize6)
        Me.Panel6.Location = New System.Drawing.Point(28, 217)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(802, 32)
        Me.Panel6.TabIndex = 11
        '
        'cmbpriority6
        '
        Me.cmbpriority6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpriority6.FormattingEnabled = True
        Me.cmbpriority6.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.cmbpriority6.Location = New System.Drawing.Point(565, 5)
        Me.cmbpriority6.Name = "cmbpriority6"
        Me.cmbpriority6.Size = New System.Drawing.Size(44, 22)
        Me.cmbpriority6.TabIndex = 12
        '
        'cmbchannel6
        '
        Me.cmbchannel6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbchannel6.FormattingEnabled = True
        Me.cmbchannel6.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel6.Location = New System.Drawing.Point(464, 5)
        Me.cmbchannel6.Name = "cmbchannel6"
        Me.cmbchannel6.Size = New System.Drawing.Size(99, 22)
        Me.cmbchannel6.TabIndex = 11
        '
        'txtstatus6
        '
        Me.txtstatus6.Enabled = False
        Me.txtstatus6.Location = New System.Drawing.Point(670, 5)
        Me.txtstatus6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtstatus6.Name = "txtstatus6"
        Me.txtstatus6.Size = New System.Drawing.Size(123, 22)
        Me.txtstatus6.TabIndex = 10
        '
        'txtmobid6
        '
        Me.txtmobid6.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid6.Name = "txtmobid6"
        Me.txtmobid6.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid6.TabIndex = 0
        '
        'cmdlogin6
        '
        Me.cmdlogin6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdlogin6.Location = New System.Drawing.Point(613, 3)
        Me.cmdlogin6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdlogin6.Name = "cmdlogin6"
        Me.cmdlogin6.Size = New System.Drawing.Size(53, 26)
        Me.cmdlogin6.TabIndex = 9
        Me.cmdlogin6.Text = "Login"
        Me.cmdlogin6.UseVisualStyleBackColor = True
        '
        'txtuser6
        '
        Me.txtuser6.Location = New System.Drawing.Point(130, 5)
        Me.txtuser6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser6.Name = "txtuser6"
        Me.txtuser6.Size = New System.Drawing.Size(74, 22)
        Me.txtuser6.TabIndex = 3
        '
        'txtqdelay6
        '
        Me.txtqdelay6.Location = New System.Drawing.Point(419, 5)
        Me.txtqdelay6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtqdelay6.Name = "txtqdelay6"
        Me.txtqdelay6.Size = New System.Drawing.Size(42, 22)
        Me.txtqdelay6.TabIndex = 8
        '
        'txtpass6
        '
        Me.txtpass6.Location = New System.Drawing.Point(207, 5)
        Me.txtpass6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass6.Name = "txtpass6"
        Me.txtpass6.Size = New System.Drawing.Size(74, 22)
        Me.txtpass6.TabIndex = 4
        '
        'txtfetch6
        '
        Me.txtfetch6.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch6.Name = "txtfetch6"
        Me.txtfetch6.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch6.TabIndex = 5
        '
        'txtwebdelay6
        '
        Me.txtwebdelay6.Location = New System.Drawing.Point(374, 5)
        Me.txtwebdelay6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtwebdelay6.Name = "txtwebdelay6"
        Me.txtwebdelay6.Size = New System.Drawing.Size(42, 22)
        Me.txtwebdelay6.TabIndex = 7
        '
        'txtmaxqsize6
        '
        Me.txtmaxqsize6.Location = New System.Drawing.Point(329, 5)
        Me.txtmaxqsize6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmaxqsize6.Name = "txtmaxqsize6"
        Me.txtmaxqsize6.Size = New System.Drawing.Size(42, 22)
        Me.txtmaxqsize6.TabIndex = 6
        '
        'chk6
        '
        Me.chk6.AutoSize = True
        Me.chk6.Location = New System.Drawing.Point(7, 226)
        Me.chk6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk6.Name = "chk6"
        Me.chk6.Size = New System.Drawing.Size(15, 14)
        Me.chk6.TabIndex = 10
        Me.chk6.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.cmbpriority7)
        Me.Panel7.Controls.Add(Me.cmbchannel7)
        Me.Panel7.Controls.Add(Me.txtstatus7)
        Me.Panel7.Controls.Add(Me.txtmobid7)
        Me.Panel7.Controls.Add(Me.cmdlogin7)
        Me.Panel7.Controls.Add(Me.txtuser7)
        Me.Panel7.Controls.Add(Me.txtqdelay7)
        Me.Panel7.Controls.Add(Me.txtpass7)
        Me.Panel7.Controls.Add(Me.txtfetch7)
        Me.Panel7.Controls.Add(Me.txtwebdelay7)
        Me.Panel7.Controls.Add(Me.txtmaxqsize7)
        Me.Panel7.Location = New System.Drawing.Point(28, 251)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(802, 32)
        Me.Panel7.TabIndex = 13
        '
        'cmbpriority7
        '
        Me.cmbpriority7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpriority7.FormattingEnabled = True
        Me.cmbpriority7.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.cmbpriority7.Location = New System.Drawing.Point(565, 5)
        Me.cmbpriority7.Name = "cmbpriority7"
        Me.cmbpriority7.Size = New System.Drawing.Size(44, 22)
        Me.cmbpriority7.TabIndex = 12
        '
        'cmbchannel7
        '
        Me.cmbchannel7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbchannel7.FormattingEnabled = True
        Me.cmbchannel7.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel7.Location = New System.Drawing.Point(464, 5)
        Me.cmbchannel7.Name = "cmbchannel7"
        Me.cmbchannel7.Size = New System.Drawing.Size(99, 22)
        Me.cmbchannel7.TabIndex = 11
        '
        'txtstatus7
        '
        Me.txtstatus7.Enabled = False
        Me.txtstatus7.Location = New System.Drawing.Point(670, 5)
        Me.txtstatus7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtstatus7.Name = "txtstatus7"
        Me.txtstatus7.Size = New System.Drawing.Size(123, 22)
        Me.txtstatus7.TabIndex = 10
        '
        'txtmobid7
        '
        Me.txtmobid7.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid7.Name = "txtmobid7"
        Me.txtmobid7.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid7.TabIndex = 0
        '
        'cmdlogin7
        '
        Me.cmdlogin7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdlogin7.Location = New System.Drawing.Point(613, 3)
        Me.cmdlogin7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdlogin7.Name = "cmdlogin7"
        Me.cmdlogin7.Size = New System.Drawing.Size(53, 26)
        Me.cmdlogin7.TabIndex = 9
        Me.cmdlogin7.Text = "Login"
        Me.cmdlogin7.UseVisualStyleBackColor = True
        '
        'txtuser7
        '
        Me.txtuser7.Location = New System.Drawing.Point(130, 5)
        Me.txtuser7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser7.Name = "txtuser7"
        Me.txtuser7.Size = New System.Drawing.Size(74, 22)
        Me.txtuser7.TabIndex = 3
        '
        'txtqdelay7
        '
        Me.txtqdelay7.Location = New System.Drawing.Point(419, 5)
        Me.txtqdelay7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtqdelay7.Name = "txtqdelay7"
        Me.txtqdelay7.Size = New System.Drawing.Size(42, 22)
        Me.txtqdelay7.TabIndex = 8
        '
        'txtpass7
        '
        Me.txtpass7.Location = New System.Drawing.Point(207, 5)
        Me.txtpass7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass7.Name = "txtpass7"
        Me.txtpass7.Size = New System.Drawing.Size(74, 22)
        Me.txtpass7.TabIndex = 4
        '
        'txtfetch7
        '
        Me.txtfetch7.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch7.Name = "txtfetch7"
        Me.txtfetch7.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch7.TabIndex = 5
        '
        'txtwebdelay7
        '
        Me.txtwebdelay7.Location = New System.Drawing.Point(374, 5)
        Me.txtwebdelay7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtwebdelay7.Name = "txtwebdelay7"
        Me.txtwebdelay7.Size = New System.Drawing.Size(42, 22)
        Me.txtwebdelay7.TabIndex = 7
        '
        'txtmaxqsize7
        '
        Me.txtmaxqsize7.Location = New System.Drawing.Point(329, 5)
        Me.txtmaxqsize7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmaxqsize7.Name = "txtmaxqsize7"
        Me.txtmaxqsize7.Size = New System.Drawing.Size(42, 22)
        Me.txtmaxqsize7.TabIndex = 6
        '
        'chk7
        '
        Me.chk7.AutoSize = True
        Me.chk7.Location = New System.Drawing.Point(7, 260)
        Me.chk7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk7.Name = "chk7"
        Me.chk7.Size = New System.Drawing.Size(15, 14)
        Me.chk7.TabIndex = 12
        Me.chk7.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.cmbpriority8)
        Me.Panel8.Controls.Add(Me.cmbchannel8)
        Me.Panel8.Controls.Add(Me.txtstatus8)
        Me.Panel8.Controls.Add(Me.txtmobid8)
        Me.Panel8.Controls.Add(Me.cmdlogin8)
        Me.Panel8.Controls.Add(Me.txtuser8)
        Me.Panel8.Controls.Add(Me.txtqdelay8)
        Me.Panel8.Controls.Add(Me.txtpass8)
        Me.Panel8.Controls.Add(Me.txtfetch8)
        Me.Panel8.Controls.Add(Me.txtwebdelay8)
        Me.Panel8.Controls.Add(Me.txtmaxqsize8)
        Me.Panel8.Location = New System.Drawing.Point(28, 285)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(802, 32)
        Me.Panel8.TabIndex = 15
        '
        'cmbpriority8
        '
        Me.cmbpriority8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpriority8.FormattingEnabled = True
        Me.cmbpriority8.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.cmbpriority8.Location = New System.Drawing.Point(565, 5)
        Me.cmbpriority8.Name = "cmbpriority8"
        Me.cmbpriority8.Size = New System.Drawing.Size(44, 22)
        Me.cmbpriority8.TabIndex = 12
        '
        'cmbchannel8
        '
        Me.cmbchannel8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbchannel8.FormattingEnabled = True
        Me.cmbchannel8.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel8.Location = New System.Drawing.Point(464, 5)
        Me.cmbchannel8.Name = "cmbchannel8"
        Me.cmbchannel8.Size = New System.Drawing.Size(99, 22)
        Me.cmbchannel8.TabIndex = 11
        '
        'txtstatus8
        '
        Me.txtstatus8.Enabled = False
        Me.txtstatus8.Location = New System.Drawing.Point(670, 5)
        Me.txtstatus8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtstatus8.Name = "txtstatus8"
        Me.txtstatus8.Size = New System.Drawing.Size(123, 22)
        Me.txtstatus8.TabIndex = 10
        '
        'txtmobid8
        '
        Me.txtmobid8.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid8.Name = "txtmobid8"
        Me.txtmobid8.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid8.TabIndex = 0
        '
        'cmdlogin8
        '
        Me.cmdlogin8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdlogin8.Location = New System.Drawing.Point(613, 3)
        Me.cmdlogin8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdlogin8.Name = "cmdlogin8"
        Me.cmdlogin8.Size = New System.Drawing.Size(53, 26)
        Me.cmdlogin8.TabIndex = 9
        Me.cmdlogin8.Text = "Login"
        Me.cmdlogin8.UseVisualStyleBackColor = True
        '
        'txtuser8
        '
        Me.txtuser8.Location = New System.Drawing.Point(130, 5)
        Me.txtuser8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser8.Name = "txtuser8"
        Me.txtuser8.Size = New System.Drawing.Size(74, 22)
        Me.txtuser8.TabIndex = 3
        '
        'txtqdelay8
        '
        Me.txtqdelay8.Location = New System.Drawing.Point(419, 5)
        Me.txtqdelay8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtqdelay8.Name = "txtqdelay8"
        Me.txtqdelay8.Size = New System.Drawing.Size(42, 22)
        Me.txtqdelay8.TabIndex = 8
        '
        'txtpass8
        '
        Me.txtpass8.Location = New System.Drawing.Point(207, 5)
        Me.txtpass8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass8.Name = "txtpass8"
        Me.txtpass8.Size = New System.Drawing.Size(74, 22)
        Me.txtpass8.TabIndex = 4
        '
        'txtfetch8
        '
        Me.txtfetch8.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch8.Name = "txtfetch8"
        Me.txtfetch8.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch8.TabIndex = 5
        '
        'txtwebdelay8
        '
        Me.txtwebdelay8.Location = New System.Drawing.Point(374, 5)
        Me.txtwebdelay8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtwebdelay8.Name = "txtwebdelay8"
        Me.txtwebdelay8.Size = New System.Drawing.Size(42, 22)
        Me.txtwebdelay8.TabIndex = 7
        '
        'txtmaxqsize8
        '
        Me.txtmaxqsize8.Location = New System.Drawing.Point(329, 5)
        Me.txtmaxqsize8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmaxqsize8.Name = "txtmaxqsize8"
        Me.txtmaxqsize8.Size = New System.Drawing.Size(42, 22)
        Me.txtmaxqsize8.TabIndex = 6
        '
        'chk8
        '
        Me.chk8.AutoSize = True
        Me.chk8.Location = New System.Drawing.Point(7, 294)
        Me.chk8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk8.Name = "chk8"
        Me.chk8.Size = New System.Drawing.Size(15, 14)
        Me.chk8.TabIndex = 14
        Me.chk8.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.cmbpriority9)
        Me.Panel9.Controls.Add(Me.cmbchannel9)
        Me.Panel9.Controls.Add(Me.txtstatus9)
        Me.Panel9.Controls.Add(Me.txtmobid9)
        Me.Panel9.Controls.Add(Me.cmdlogin9)
        Me.Panel9.Controls.Add(Me.txtuser9)
        Me.Panel9.Controls.Add(Me.txtqdelay9)
        Me.Panel9.Controls.Add(Me.txtpass9)
        Me.Panel9.Controls.Add(Me.txtfetch9)
        Me.Panel9.Controls.Add(Me.txtwebdelay9)
        Me.Panel9.Controls.Add(Me.txtmaxqsize9)
        Me.Panel9.Location = New System.Drawing.Point(28, 319)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(802, 32)
        Me.Panel9.TabIndex = 17
        '
        'cmbpriority9
        '
        Me.cmbpriority9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpriority9.FormattingEnabled = True
        Me.cmbpriority9.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.cmbpriority9.Location = New System.Drawing.Point(565, 5)
        Me.cmbpriority9.Name = "cmbpriority9"
        Me.cmbpriority9.Size = New System.Drawing.Size(44, 22)
        Me.cmbpriority9.TabIndex = 12
        '
        'cmbchannel9
        '
        Me.cmbchannel9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbchannel9.FormattingEnabled = True
        Me.cmbchannel9.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel9.Location = New System.Drawing.Point(464, 5)
        Me.cmbchannel9.Name = "cmbchannel9"
        Me.cmbchannel9.Size = New System.Drawing.Size(99, 22)
        Me.cmbchannel9.TabIndex = 11
        '
        'txtstatus9
        '
        Me.txtstatus9.Enabled = False
        Me.txtstatus9.Location = New System.Drawing.Point(670, 5)
        Me.txtstatus9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtstatus9.Name = "txtstatus9"
        Me.txtstatus9.Size = New System.Drawing.Size(123, 22)
        Me.txtstatus9.TabIndex = 10
        '
        'txtmobid9
        '
        Me.txtmobid9.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid9.Name = "txtmobid9"
        Me.txtmobid9.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid9.TabIndex = 0
        '
        'cmdlogin9
        '
        Me.cmdlogin9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdlogin9.Location = New System.Drawing.Point(613, 2)
        Me.cmdlogin9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdlogin9.Name = "cmdlogin9"
        Me.cmdlogin9.Size = New System.Drawing.Size(53, 26)
        Me.cmdlogin9.TabIndex = 9
        Me.cmdlogin9.Text = "Login"
        Me.cmdlogin9.UseVisualStyleBackColor = True
        '
        'txtuser9
        '
        Me.txtuser9.Location = New System.Drawing.Point(130, 5)
        Me.txtuser9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser9.Name = "txtuser9"
        Me.txtuser9.Size = New System.Drawing.Size(74, 22)
        Me.txtuser9.TabIndex = 3
        '
        'txtqdelay9
        '
        Me.txtqdelay9.Location = New System.Drawing.Point(419, 5)
        Me.txtqdelay9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtqdelay9.Name = "txtqdelay9"
        Me.txtqdelay9.Size = New System.Drawing.Size(42, 22)
        Me.txtqdelay9.TabIndex = 8
        '
        'txtpass9
        '
        Me.txtpass9.Location = New System.Drawing.Point(207, 5)
        Me.txtpass9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass9.Name = "txtpass9"
        Me.txtpass9.Size = New System.Drawing.Size(74, 22)
        Me.txtpass9.TabIndex = 4
        '
        'txtfetch9
        '
        Me.txtfetch9.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch9.Name = "txtfetch9"
        Me.txtfetch9.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch9.TabIndex = 5
        '
        'txtwebdelay9
        '
        Me.txtwebdelay9.Location = New System.Drawing.Point(374, 5)
        Me.txtwebdelay9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtwebdelay9.Name = "txtwebdelay9"
        Me.txtwebdelay9.Size = New System.Drawing.Size(42, 22)
        Me.txtwebdelay9.TabIndex = 7
        '
        'txtmaxqsize9
        '
        Me.txtmaxqsize9.Location = New System.Drawing.Point(329, 5)
        Me.txtmaxqsize9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmaxqsize9.Name = "txtmaxqsize9"
        Me.txtmaxqsize9.Size = New System.Drawing.Size(42, 22)
        Me.txtmaxqsize9.TabIndex = 6
        '
        'chk9
        '
        Me.chk9.AutoSize = True
        Me.chk9.Location = New System.Drawing.Point(7, 328)
        Me.chk9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk9.Name = "chk9"
        Me.chk9.Size = New System.Drawing.Size(15, 14)
        Me.chk9.TabIndex = 16
        Me.chk9.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.cmbpriority10)
        Me.Panel10.Controls.Add(Me.cmbchannel10)
        Me.Panel10.Controls.Add(Me.txtstatus10)
        Me.Panel10.Controls.Add(Me.txtmobid10)
        Me.Panel10.Controls.Add(Me.cmdlogin10)
        Me.Panel10.Controls.Add(Me.txtuser10)
        Me.Panel10.Controls.Add(Me.txtqdelay10)
        Me.Panel10.Controls.Add(Me.txtpass10)
        Me.Panel10.Controls.Add(Me.txtfetch10)
        Me.Panel10.Controls.Add(Me.txtwebdelay10)
        Me.Panel10.Controls.Add(Me.txtmaxqsize10)
        Me.Panel10.Location = New System.Drawing.Point(28, 353)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(802, 32)
        Me.Panel10.TabIndex = 19
        '
        'cmbpriority10
        '
        Me.cmbpriority10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpriority10.FormattingEnabled = True
        Me.cmbpriority10.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.cmbpriority10.Location = New System.Drawing.Point(565, 5)
        Me.cmbpriority10.Name = "cmbpriority10"
        Me.cmbpriority10.Size = New System.Drawing.Size(44, 22)
        Me.cmbpriority10.TabIndex = 12
        '
        'cmbchannel10
        '
        Me.cmbchannel10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbchannel10.FormattingEnabled = True
        Me.cmbchannel10.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel10.Location = New System.Drawing.Point(464, 5)
        Me.cmbchannel10.Name = "cmbchannel10"
        Me.cmbchannel10.Size = New System.Drawing.Size(99, 22)
        Me.cmbchannel10.TabIndex = 11
        '
        'txtstatus10
        '
        Me.txtstatus10.Enabled = False
        Me.txtstatus10.Location = New System.Drawing.Point(670, 5)
        Me.txtstatus10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtstatus10.Name = "txtstatus10"
        Me.txtstatus10.Size = New System.Drawing.Size(123, 22)
        Me.txtstatus10.TabIndex = 10
        '
        'txtmobid10
        '
        Me.txtmobid10.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid10.Name = "txtmobid10"
        Me.txtmobid10.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid10.TabIndex = 0
        '
        'cmdlogin10
        '
        Me.cmdlogin10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdlogin10.Location = New System.Drawing.Point(613, 2)
        Me.cmdlogin10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdlogin10.Name = "cmdlogin10"
        Me.cmdlogin10.Size = New System.Drawing.Size(53, 26)
        Me.cmdlogin10.TabIndex = 9
        Me.cmdlogin10.Text = "Login"
        Me.cmdlogin10.UseVisualStyleBackColor = True
        '
        'txtuser10
        '
        Me.txtuser10.Location = New System.Drawing.Point(130, 5)
        Me.txtuser10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser10.Name = "txtuser10"
        Me.txtuser10.Size = New System.Drawing.Size(74, 22)
        Me.txtuser10.TabIndex = 3
        '
        'txtqdelay10
        '
        Me.txtqdelay10.Location = New System.Drawing.Point(419, 5)
        Me.txtqdelay10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtqdelay10.Name = "txtqdelay10"
        Me.txtqdelay10.Size = New System.Drawing.Size(42, 22)
        Me.txtqdelay10.TabIndex = 8
        '
        'txtpass10
        '
        Me.txtpass10.Location = New System.Drawing.Point(207, 5)
        Me.txtpass10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass10.Name = "txtpass10"
        Me.txtpass10.Size = New System.Drawing.Size(74, 22)
        Me.txtpass10.TabIndex = 4
        '
        'txtfetch10
        '
        Me.txtfetch10.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch10.Name = "txtfetch10"
        Me.txtfetch10.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch10.TabIndex = 5
        '
        'txtwebdelay10
        '
        Me.txtwebdelay10.Location = New System.Drawing.Point(374, 5)
        Me.txtwebdelay10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtwebdelay10.Name = "txtwebdelay10"
        Me.txtwebdelay10.Size = New System.Drawing.Size(42, 22)
        Me.txtwebdelay10.TabIndex = 7
        '
        'txtmaxqsize10
        '
        Me.txtmaxqsize10.Location = New System.Drawing.Point(329, 5)
        Me.txtmaxqsize10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmaxqsize10.Name = "txtmaxqsize10"
        Me.txtmaxqsize10.Size = New System.Drawing.Size(42, 22)
        Me.txtmaxqsize10.TabIndex = 6
        '
        'chk10
        '
        Me.chk10.AutoSize = True
        Me.chk10.Location = New System.Drawing.Point(7, 362)
        Me.chk10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk10.Name = "chk10"
        Me.chk10.Size = New System.Drawing.Size(15, 14)
        Me.chk10.TabIndex = 18
        Me.chk10.UseVisualStyleBackColor = True
        '
        'cmdclose
        '
        Me.cmdclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdclose.Location = New System.Drawing.Point(587, 740)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(75, 25)
        Me.cmdclose.TabIndex = 24
        Me.cmdclose.Text = "Close"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(590, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 15)
        Me.Label4.TabIndex = 115
        Me.Label4.Text = "Priority "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(513, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 15)
        Me.Label5.TabIndex = 114
        Me.Label5.Text = "Channel"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.ComboBox1)
        Me.Panel11.Controls.Add(Me.ComboBox2)
        Me.Panel11.Controls.Add(Me.TextBox1)
        Me.Panel11.Controls.Add(Me.txtmobid20)
        Me.Panel11.Controls.Add(Me.Button1)
        Me.Panel11.Controls.Add(Me.txtuser20)
        Me.Panel11.Controls.Add(Me.TextBox4)
        Me.Panel11.Controls.Add(Me.txtpass20)
        Me.Panel11.Controls.Add(Me.txtfetch20)
        Me.Panel11.Controls.Add(Me.TextBox7)
        Me.Panel11.Controls.Add(Me.TextBox8)
    End Sub

End Class
