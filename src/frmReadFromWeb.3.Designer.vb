Partial Class frmReadFromWeb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Panel11.Location = New System.Drawing.Point(28, 694)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(802, 32)
        Me.Panel11.TabIndex = 135
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox1.Location = New System.Drawing.Point(565, 5)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(44, 22)
        Me.ComboBox1.TabIndex = 12
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.ComboBox2.Location = New System.Drawing.Point(464, 5)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(99, 22)
        Me.ComboBox2.TabIndex = 11
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(670, 5)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(123, 22)
        Me.TextBox1.TabIndex = 10
        '
        'txtmobid20
        '
        Me.txtmobid20.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid20.Name = "txtmobid20"
        Me.txtmobid20.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid20.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(613, 2)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(53, 26)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Login"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtuser20
        '
        Me.txtuser20.Location = New System.Drawing.Point(130, 5)
        Me.txtuser20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser20.Name = "txtuser20"
        Me.txtuser20.Size = New System.Drawing.Size(74, 22)
        Me.txtuser20.TabIndex = 3
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(419, 5)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(42, 22)
        Me.TextBox4.TabIndex = 8
        '
        'txtpass20
        '
        Me.txtpass20.Location = New System.Drawing.Point(207, 5)
        Me.txtpass20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass20.Name = "txtpass20"
        Me.txtpass20.Size = New System.Drawing.Size(74, 22)
        Me.txtpass20.TabIndex = 4
        '
        'txtfetch20
        '
        Me.txtfetch20.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch20.Name = "txtfetch20"
        Me.txtfetch20.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch20.TabIndex = 5
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(374, 5)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(42, 22)
        Me.TextBox7.TabIndex = 7
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(329, 5)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(42, 22)
        Me.TextBox8.TabIndex = 6
        '
        'chk20
        '
        Me.chk20.AutoSize = True
        Me.chk20.Location = New System.Drawing.Point(7, 703)
        Me.chk20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk20.Name = "chk20"
        Me.chk20.Size = New System.Drawing.Size(15, 14)
        Me.chk20.TabIndex = 134
        Me.chk20.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.ComboBox3)
        Me.Panel12.Controls.Add(Me.ComboBox4)
        Me.Panel12.Controls.Add(Me.TextBox9)
        Me.Panel12.Controls.Add(Me.txtmobid19)
        Me.Panel12.Controls.Add(Me.Button2)
        Me.Panel12.Controls.Add(Me.txtuser19)
        Me.Panel12.Controls.Add(Me.TextBox12)
        Me.Panel12.Controls.Add(Me.txtpass19)
        Me.Panel12.Controls.Add(Me.txtfetch19)
        Me.Panel12.Controls.Add(Me.TextBox15)
        Me.Panel12.Controls.Add(Me.TextBox16)
        Me.Panel12.Location = New System.Drawing.Point(28, 660)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(802, 32)
        Me.Panel12.TabIndex = 133
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox3.Location = New System.Drawing.Point(565, 5)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(44, 22)
        Me.ComboBox3.TabIndex = 12
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.ComboBox4.Location = New System.Drawing.Point(464, 5)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(99, 22)
        Me.ComboBox4.TabIndex = 11
        '
        'TextBox9
        '
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(670, 5)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(123, 22)
        Me.TextBox9.TabIndex = 10
        '
        'txtmobid19
        '
        Me.txtmobid19.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid19.Name = "txtmobid19"
        Me.txtmobid19.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid19.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(613, 2)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(53, 26)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Login"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'txtuser19
        '
        Me.txtuser19.Location = New System.Drawing.Point(130, 5)
        Me.txtuser19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser19.Name = "txtuser19"
        Me.txtuser19.Size = New System.Drawing.Size(74, 22)
        Me.txtuser19.TabIndex = 3
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(419, 5)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(42, 22)
        Me.TextBox12.TabIndex = 8
        '
        'txtpass19
        '
        Me.txtpass19.Location = New System.Drawing.Point(207, 5)
        Me.txtpass19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass19.Name = "txtpass19"
        Me.txtpass19.Size = New System.Drawing.Size(74, 22)
        Me.txtpass19.TabIndex = 4
        '
        'txtfetch19
        '
        Me.txtfetch19.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch19.Name = "txtfetch19"
        Me.txtfetch19.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch19.TabIndex = 5
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(374, 5)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(42, 22)
        Me.TextBox15.TabIndex = 7
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(329, 5)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(42, 22)
        Me.TextBox16.TabIndex = 6
        '
        'chk19
        '
        Me.chk19.AutoSize = True
        Me.chk19.Location = New System.Drawing.Point(7, 669)
        Me.chk19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk19.Name = "chk19"
        Me.chk19.Size = New System.Drawing.Size(15, 14)
        Me.chk19.TabIndex = 132
        Me.chk19.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.ComboBox5)
        Me.Panel13.Controls.Add(Me.ComboBox6)
        Me.Panel13.Controls.Add(Me.TextBox17)
        Me.Panel13.Controls.Add(Me.txtmobid18)
        Me.Panel13.Controls.Add(Me.Button3)
        Me.Panel13.Controls.Add(Me.txtuser18)
        Me.Panel13.Controls.Add(Me.TextBox20)
        Me.Panel13.Controls.Add(Me.txtpass18)
        Me.Panel13.Controls.Add(Me.txtfetch18)
        Me.Panel13.Controls.Add(Me.TextBox23)
        Me.Panel13.Controls.Add(Me.TextBox24)
        Me.Panel13.Location = New System.Drawing.Point(28, 626)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(802, 32)
        Me.Panel13.TabIndex = 131
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox5.Location = New System.Drawing.Point(565, 5)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(44, 22)
        Me.ComboBox5.TabIndex = 12
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.ComboBox6.Location = New System.Drawing.Point(464, 5)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(99, 22)
        Me.ComboBox6.TabIndex = 11
        '
        'TextBox17
        '
        Me.TextBox17.Enabled = False
        Me.TextBox17.Location = New System.Drawing.Point(670, 5)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(123, 22)
        Me.TextBox17.TabIndex = 10
        '
        'txtmobid18
        '
        Me.txtmobid18.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid18.Name = "txtmobid18"
        Me.txtmobid18.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid18.TabIndex = 0
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(613, 3)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(53, 26)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "Login"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'txtuser18
        '
        Me.txtuser18.Location = New System.Drawing.Point(130, 5)
        Me.txtuser18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser18.Name = "txtuser18"
        Me.txtuser18.Size = New System.Drawing.Size(74, 22)
        Me.txtuser18.TabIndex = 3
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(419, 5)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(42, 22)
        Me.TextBox20.TabIndex = 8
        '
        'txtpass18
        '
        Me.txtpass18.Location = New System.Drawing.Point(207, 5)
        Me.txtpass18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass18.Name = "txtpass18"
        Me.txtpass18.Size = New System.Drawing.Size(74, 22)
        Me.txtpass18.TabIndex = 4
        '
        'txtfetch18
        '
        Me.txtfetch18.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch18.Name = "txtfetch18"
        Me.txtfetch18.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch18.TabIndex = 5
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(374, 5)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(42, 22)
        Me.TextBox23.TabIndex = 7
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(329, 5)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(42, 22)
        Me.TextBox24.TabIndex = 6
        '
        'chk18
        '
        Me.chk18.AutoSize = True
        Me.chk18.Location = New System.Drawing.Point(7, 635)
        Me.chk18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk18.Name = "chk18"
        Me.chk18.Size = New System.Drawing.Size(15, 14)
        Me.chk18.TabIndex = 130
        Me.chk18.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.ComboBox7)
        Me.Panel14.Controls.Add(Me.ComboBox8)
        Me.Panel14.Controls.Add(Me.TextBox25)
        Me.Panel14.Controls.Add(Me.txtmobid17)
        Me.Panel14.Controls.Add(Me.Button4)
        Me.Panel14.Controls.Add(Me.txtuser17)
        Me.Panel14.Controls.Add(Me.TextBox28)
        Me.Panel14.Controls.Add(Me.txtpass17)
        Me.Panel14.Controls.Add(Me.txtfetch17)
        Me.Panel14.Controls.Add(Me.txtmaxqsize17)
        Me.Panel14.Controls.Add(Me.TextBox32)
        Me.Panel14.Location = New System.Drawing.Point(28, 592)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(802, 32)
        Me.Panel14.TabIndex = 129
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox7.Location = New System.Drawing.Point(565, 5)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(44, 22)
        Me.ComboBox7.TabIndex = 12
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.ComboBox8.Location = New System.Drawing.Point(464, 5)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(99, 22)
        Me.ComboBox8.TabIndex = 11
        '
        'TextBox25
        '
        Me.TextBox25.Enabled = False
        Me.TextBox25.Location = New System.Drawing.Point(670, 5)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(123, 22)
        Me.TextBox25.TabIndex = 10
        '
        'txtmobid17
        '
        Me.txtmobid17.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid17.Name = "txtmobid17"
        Me.txtmobid17.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid17.TabIndex = 0
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(613, 3)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(53, 26)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Login"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'txtuser17
        '
        Me.txtuser17.Location = New System.Drawing.Point(130, 5)
        Me.txtuser17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser17.Name = "txtuser17"
        Me.txtuser17.Size = New System.Drawing.Size(74, 22)
        Me.txtuser17.TabIndex = 3
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(419, 5)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(42, 22)
        Me.TextBox28.TabIndex = 8
        '
        'txtpass17
        '
        Me.txtpass17.Location = New System.Drawing.Point(207, 5)
        Me.txtpass17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass17.Name = "txtpass17"
        Me.txtpass17.Size = New System.Drawing.Size(74, 22)
        Me.txtpass17.TabIndex = 4
        '
        'txtfetch17
        '
        Me.txtfetch17.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch17.Name = "txtfetch17"
        Me.txtfetch17.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch17.TabIndex = 5
        '
        'txtmaxqsize17
        '
        Me.txtmaxqsize17.Location = New System.Drawing.Point(374, 5)
        Me.txtmaxqsize17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmaxqsize17.Name = "txtmaxqsize17"
        Me.txtmaxqsize17.Size = New System.Drawing.Size(42, 22)
        Me.txtmaxqsize17.TabIndex = 7
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(329, 5)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(42, 22)
        Me.TextBox32.TabIndex = 6
        '
        'chk17
        '
        Me.chk17.AutoSize = True
        Me.chk17.Location = New System.Drawing.Point(7, 601)
        Me.chk17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk17.Name = "chk17"
        Me.chk17.Size = New System.Drawing.Size(15, 14)
        Me.chk17.TabIndex = 128
        Me.chk17.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.ComboBox9)
        Me.Panel15.Controls.Add(Me.ComboBox10)
        Me.Panel15.Controls.Add(Me.TextBox33)
        Me.Panel15.Controls.Add(Me.txtmobid16)
        Me.Panel15.Controls.Add(Me.Button5)
        Me.Panel15.Controls.Add(Me.txtuser16)
        Me.Panel15.Controls.Add(Me.TextBox36)
        Me.Panel15.Controls.Add(Me.txtpass16)
        Me.Panel15.Controls.Add(Me.txtfetch16)
        Me.Panel15.Controls.Add(Me.txtmaxqsize16)
        Me.Panel15.Controls.Add(Me.TextBox40)
        Me.Panel15.Location = New System.Drawing.Point(28, 558)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(802, 32)
        Me.Panel15.TabIndex = 127
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox9.Location = New System.Drawing.Point(565, 5)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(44, 22)
        Me.ComboBox9.TabIndex = 12
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.ComboBox10.Location = New System.Drawing.Point(464, 5)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(99, 22)
        Me.ComboBox10.TabIndex = 11
        '
        'TextBox33
        '
        Me.TextBox33.Enabled = False
        Me.TextBox33.Location = New System.Drawing.Point(670, 5)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(123, 22)
        Me.TextBox33.TabIndex = 10
        '
        'txtmobid16
        '
        Me.txtmobid16.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid16.Name = "txtmobid16"
        Me.txtmobid16.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid16.TabIndex = 0
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(613, 3)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(53, 26)
        Me.Button5.TabIndex = 9
        Me.Button5.Text = "Login"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'txtuser16
        '
        Me.txtuser16.Location = New System.Drawing.Point(130, 5)
        Me.txtuser16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser16.Name = "txtuser16"
        Me.txtuser16.Size = New System.Drawing.Size(74, 22)
        Me.txtuser16.TabIndex = 3
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(419, 5)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(42, 22)
        Me.TextBox36.TabIndex = 8
        '
        'txtpass16
        '
        Me.txtpass16.Location = New System.Drawing.Point(207, 5)
        Me.txtpass16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass16.Name = "txtpass16"
        Me.txtpass16.Size = New System.Drawing.Size(74, 22)
        Me.txtpass16.TabIndex = 4
        '
        'txtfetch16
        '
        Me.txtfetch16.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch16.Name = "txtfetch16"
        Me.txtfetch16.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch16.TabIndex = 5
        '
        'txtmaxqsize16
        '
        Me.txtmaxqsize16.Location = New System.Drawing.Point(374, 5)
        Me.txtmaxqsize16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmaxqsize16.Name = "txtmaxqsize16"
        Me.txtmaxqsize16.Size = New System.Drawing.Size(42, 22)
        Me.txtmaxqsize16.TabIndex = 7
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(329, 5)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(42, 22)
        Me.TextBox40.TabIndex = 6
        '
        'chk16
        '
        Me.chk16.AutoSize = True
        Me.chk16.Location = New System.Drawing.Point(7, 567)
        Me.chk16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk16.Name = "chk16"
        Me.chk16.Size = New System.Drawing.Size(15, 14)
        Me.chk16.TabIndex = 126
        Me.chk16.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.ComboBox11)
        Me.Panel16.Controls.Add(Me.ComboBox12)
        Me.Panel16.Controls.Add(Me.TextBox41)
        Me.Panel16.Controls.Add(Me.txtmobid15)
        Me.Panel16.Controls.Add(Me.Button6)
        Me.Panel16.Controls.Add(Me.txtuser15)
        Me.Panel16.Controls.Add(Me.TextBox44)
        Me.Panel16.Controls.Add(Me.txtpass15)
        Me.Panel16.Controls.Add(Me.txtfetch15)
        Me.Panel16.Controls.Add(Me.txtmaxqsize15)
        Me.Panel16.Controls.Add(Me.TextBox48)
        Me.Panel16.Location = New System.Drawing.Point(28, 524)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(802, 32)
        Me.Panel16.TabIndex = 125
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox11.Location = New System.Drawing.Point(565, 5)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(44, 22)
        Me.ComboBox11.TabIndex = 12
        '
        'ComboBox12
        '
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.ComboBox12.Location = New System.Drawing.Point(464, 5)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(99, 22)
        Me.ComboBox12.TabIndex = 11
        '
        'TextBox41
        '
        Me.TextBox41.Enabled = False
        Me.TextBox41.Location = New System.Drawing.Point(670, 5)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(123, 22)
        Me.TextBox41.TabIndex = 10
        '
        'txtmobid15
        '
        Me.txtmobid15.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid15.Name = "txtmobid15"
        Me.txtmobid15.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid15.TabIndex = 0
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(613, 2)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(53, 26)
        Me.Button6.TabIndex = 9
        Me.Button6.Text = "Login"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'txtuser15
        '
        Me.txtuser15.Location = New System.Drawing.Point(130, 5)
        Me.txtuser15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser15.Name = "txtuser15"
        Me.txtuser15.Size = New System.Drawing.Size(74, 22)
        Me.txtuser15.TabIndex = 3
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(419, 5)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(42, 22)
        Me.TextBox44.TabIndex = 8
        '
        'txtpass15
        '
        Me.txtpass15.Location = New System.Drawing.Point(207, 5)
        Me.txtpass15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass15.Name = "txtpass15"
        Me.txtpass15.Size = New System.Drawing.Size(74, 22)
        Me.txtpass15.TabIndex = 4
        '
        'txtfetch15
        '
        Me.txtfetch15.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch15.Name = "txtfetch15"
        Me.txtfetch15.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch15.TabIndex = 5
        '
        'txtmaxqsize15
        '
        Me.txtmaxqsize15.Location = New System.Drawing.Point(374, 5)
        Me.txtmaxqsize15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmaxqsize15.Name = "txtmaxqsize15"
        Me.txtmaxqsize15.Size = New System.Drawing.Size(42, 22)
        Me.txtmaxqsize15.TabIndex = 7
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(329, 5)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(42, 22)
        Me.TextBox48.TabIndex = 6
        '
        'chk15
        '
        Me.chk15.AutoSize = True
        Me.chk15.Location = New System.Drawing.Point(7, 533)
        Me.chk15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk15.Name = "chk15"
        Me.chk15.Size = New System.Drawing.Size(15, 14)
        Me.chk15.TabIndex = 124
        Me.chk15.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.ComboBox13)
        Me.Panel17.Controls.Add(Me.ComboBox14)
        Me.Panel17.Controls.Add(Me.TextBox49)
        Me.Panel17.Controls.Add(Me.txtmobid14)
        Me.Panel17.Controls.Add(Me.Button7)
        Me.Panel17.Controls.Add(Me.txtuser14)
        Me.Panel17.Controls.Add(Me.TextBox52)
        Me.Panel17.Controls.Add(Me.txtpass14)
        Me.Panel17.Controls.Add(Me.txtfetch14)
        Me.Panel17.Controls.Add(Me.txtmaxqsize14)
        Me.Panel17.Controls.Add(Me.TextBox56)
        Me.Panel17.Location = New System.Drawing.Point(28, 490)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(802, 32)
        Me.Panel17.TabIndex = 123
        '
        'ComboBox13
        '
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.FormattingEnabled = True
    End Sub

End Class
