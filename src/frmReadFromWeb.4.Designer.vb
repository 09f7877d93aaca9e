Partial Class frmReadFromWeb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.ComboBox13.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox13.Location = New System.Drawing.Point(565, 5)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(44, 22)
        Me.ComboBox13.TabIndex = 12
        '
        'ComboBox14
        '
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.ComboBox14.Location = New System.Drawing.Point(464, 5)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(99, 22)
        Me.ComboBox14.TabIndex = 11
        '
        'TextBox49
        '
        Me.TextBox49.Enabled = False
        Me.TextBox49.Location = New System.Drawing.Point(670, 5)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(123, 22)
        Me.TextBox49.TabIndex = 10
        '
        'txtmobid14
        '
        Me.txtmobid14.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid14.Name = "txtmobid14"
        Me.txtmobid14.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid14.TabIndex = 0
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(613, 2)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(53, 26)
        Me.Button7.TabIndex = 9
        Me.Button7.Text = "Login"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'txtuser14
        '
        Me.txtuser14.Location = New System.Drawing.Point(130, 5)
        Me.txtuser14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser14.Name = "txtuser14"
        Me.txtuser14.Size = New System.Drawing.Size(74, 22)
        Me.txtuser14.TabIndex = 3
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(419, 5)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(42, 22)
        Me.TextBox52.TabIndex = 8
        '
        'txtpass14
        '
        Me.txtpass14.Location = New System.Drawing.Point(207, 5)
        Me.txtpass14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass14.Name = "txtpass14"
        Me.txtpass14.Size = New System.Drawing.Size(74, 22)
        Me.txtpass14.TabIndex = 4
        '
        'txtfetch14
        '
        Me.txtfetch14.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch14.Name = "txtfetch14"
        Me.txtfetch14.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch14.TabIndex = 5
        '
        'txtmaxqsize14
        '
        Me.txtmaxqsize14.Location = New System.Drawing.Point(374, 5)
        Me.txtmaxqsize14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmaxqsize14.Name = "txtmaxqsize14"
        Me.txtmaxqsize14.Size = New System.Drawing.Size(42, 22)
        Me.txtmaxqsize14.TabIndex = 7
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(329, 5)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(42, 22)
        Me.TextBox56.TabIndex = 6
        '
        'chk14
        '
        Me.chk14.AutoSize = True
        Me.chk14.Location = New System.Drawing.Point(7, 499)
        Me.chk14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk14.Name = "chk14"
        Me.chk14.Size = New System.Drawing.Size(15, 14)
        Me.chk14.TabIndex = 122
        Me.chk14.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.ComboBox15)
        Me.Panel18.Controls.Add(Me.ComboBox16)
        Me.Panel18.Controls.Add(Me.TextBox57)
        Me.Panel18.Controls.Add(Me.txtmobid13)
        Me.Panel18.Controls.Add(Me.Button8)
        Me.Panel18.Controls.Add(Me.txtuser13)
        Me.Panel18.Controls.Add(Me.TextBox60)
        Me.Panel18.Controls.Add(Me.txtpass13)
        Me.Panel18.Controls.Add(Me.txtfetch13)
        Me.Panel18.Controls.Add(Me.txtmaxqsize13)
        Me.Panel18.Controls.Add(Me.TextBox64)
        Me.Panel18.Location = New System.Drawing.Point(28, 456)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(802, 32)
        Me.Panel18.TabIndex = 121
        '
        'ComboBox15
        '
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox15.Location = New System.Drawing.Point(565, 4)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(44, 22)
        Me.ComboBox15.TabIndex = 12
        '
        'ComboBox16
        '
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.ComboBox16.Location = New System.Drawing.Point(464, 5)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(99, 22)
        Me.ComboBox16.TabIndex = 11
        '
        'TextBox57
        '
        Me.TextBox57.Enabled = False
        Me.TextBox57.Location = New System.Drawing.Point(670, 5)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(123, 22)
        Me.TextBox57.TabIndex = 10
        '
        'txtmobid13
        '
        Me.txtmobid13.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid13.Name = "txtmobid13"
        Me.txtmobid13.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid13.TabIndex = 0
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(613, 3)
        Me.Button8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(53, 26)
        Me.Button8.TabIndex = 9
        Me.Button8.Text = "Login"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'txtuser13
        '
        Me.txtuser13.Location = New System.Drawing.Point(130, 5)
        Me.txtuser13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser13.Name = "txtuser13"
        Me.txtuser13.Size = New System.Drawing.Size(74, 22)
        Me.txtuser13.TabIndex = 3
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(419, 5)
        Me.TextBox60.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(42, 22)
        Me.TextBox60.TabIndex = 8
        '
        'txtpass13
        '
        Me.txtpass13.Location = New System.Drawing.Point(207, 5)
        Me.txtpass13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass13.Name = "txtpass13"
        Me.txtpass13.Size = New System.Drawing.Size(74, 22)
        Me.txtpass13.TabIndex = 4
        '
        'txtfetch13
        '
        Me.txtfetch13.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch13.Name = "txtfetch13"
        Me.txtfetch13.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch13.TabIndex = 5
        '
        'txtmaxqsize13
        '
        Me.txtmaxqsize13.Location = New System.Drawing.Point(374, 5)
        Me.txtmaxqsize13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmaxqsize13.Name = "txtmaxqsize13"
        Me.txtmaxqsize13.Size = New System.Drawing.Size(42, 22)
        Me.txtmaxqsize13.TabIndex = 7
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(329, 5)
        Me.TextBox64.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(42, 22)
        Me.TextBox64.TabIndex = 6
        '
        'chk13
        '
        Me.chk13.AutoSize = True
        Me.chk13.Location = New System.Drawing.Point(7, 465)
        Me.chk13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk13.Name = "chk13"
        Me.chk13.Size = New System.Drawing.Size(15, 14)
        Me.chk13.TabIndex = 120
        Me.chk13.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.ComboBox17)
        Me.Panel19.Controls.Add(Me.ComboBox18)
        Me.Panel19.Controls.Add(Me.TextBox65)
        Me.Panel19.Controls.Add(Me.txtmobid12)
        Me.Panel19.Controls.Add(Me.Button9)
        Me.Panel19.Controls.Add(Me.txtuser12)
        Me.Panel19.Controls.Add(Me.TextBox68)
        Me.Panel19.Controls.Add(Me.txtpass12)
        Me.Panel19.Controls.Add(Me.txtfetch12)
        Me.Panel19.Controls.Add(Me.txtmaxqsize12)
        Me.Panel19.Controls.Add(Me.TextBox72)
        Me.Panel19.Location = New System.Drawing.Point(28, 422)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(802, 32)
        Me.Panel19.TabIndex = 119
        '
        'ComboBox17
        '
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox17.Location = New System.Drawing.Point(565, 5)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(44, 22)
        Me.ComboBox17.TabIndex = 12
        '
        'ComboBox18
        '
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.ComboBox18.Location = New System.Drawing.Point(464, 5)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(99, 22)
        Me.ComboBox18.TabIndex = 11
        '
        'TextBox65
        '
        Me.TextBox65.Enabled = False
        Me.TextBox65.Location = New System.Drawing.Point(670, 6)
        Me.TextBox65.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(123, 22)
        Me.TextBox65.TabIndex = 10
        '
        'txtmobid12
        '
        Me.txtmobid12.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid12.Name = "txtmobid12"
        Me.txtmobid12.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid12.TabIndex = 0
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(613, 1)
        Me.Button9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(53, 26)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "Login"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'txtuser12
        '
        Me.txtuser12.Location = New System.Drawing.Point(130, 5)
        Me.txtuser12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser12.Name = "txtuser12"
        Me.txtuser12.Size = New System.Drawing.Size(74, 22)
        Me.txtuser12.TabIndex = 3
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(419, 5)
        Me.TextBox68.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(42, 22)
        Me.TextBox68.TabIndex = 8
        '
        'txtpass12
        '
        Me.txtpass12.Location = New System.Drawing.Point(207, 5)
        Me.txtpass12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass12.Name = "txtpass12"
        Me.txtpass12.Size = New System.Drawing.Size(74, 22)
        Me.txtpass12.TabIndex = 4
        '
        'txtfetch12
        '
        Me.txtfetch12.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch12.Name = "txtfetch12"
        Me.txtfetch12.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch12.TabIndex = 5
        '
        'txtmaxqsize12
        '
        Me.txtmaxqsize12.Location = New System.Drawing.Point(374, 5)
        Me.txtmaxqsize12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmaxqsize12.Name = "txtmaxqsize12"
        Me.txtmaxqsize12.Size = New System.Drawing.Size(42, 22)
        Me.txtmaxqsize12.TabIndex = 7
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(329, 5)
        Me.TextBox72.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(42, 22)
        Me.TextBox72.TabIndex = 6
        '
        'chk12
        '
        Me.chk12.AutoSize = True
        Me.chk12.Location = New System.Drawing.Point(7, 431)
        Me.chk12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk12.Name = "chk12"
        Me.chk12.Size = New System.Drawing.Size(15, 14)
        Me.chk12.TabIndex = 118
        Me.chk12.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.ComboBox19)
        Me.Panel20.Controls.Add(Me.ComboBox20)
        Me.Panel20.Controls.Add(Me.TextBox73)
        Me.Panel20.Controls.Add(Me.txtmobid11)
        Me.Panel20.Controls.Add(Me.Button10)
        Me.Panel20.Controls.Add(Me.txtuser11)
        Me.Panel20.Controls.Add(Me.TextBox76)
        Me.Panel20.Controls.Add(Me.txtpass11)
        Me.Panel20.Controls.Add(Me.txtfetch11)
        Me.Panel20.Controls.Add(Me.txtmaxqsize11)
        Me.Panel20.Controls.Add(Me.TextBox80)
        Me.Panel20.Location = New System.Drawing.Point(28, 388)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(802, 32)
        Me.Panel20.TabIndex = 117
        '
        'ComboBox19
        '
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"Channe1"})
        Me.ComboBox19.Location = New System.Drawing.Point(464, 5)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(99, 22)
        Me.ComboBox19.TabIndex = 11
        '
        'ComboBox20
        '
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox20.Location = New System.Drawing.Point(565, 5)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(44, 22)
        Me.ComboBox20.TabIndex = 12
        '
        'TextBox73
        '
        Me.TextBox73.Enabled = False
        Me.TextBox73.Location = New System.Drawing.Point(670, 5)
        Me.TextBox73.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(123, 22)
        Me.TextBox73.TabIndex = 10
        '
        'txtmobid11
        '
        Me.txtmobid11.Location = New System.Drawing.Point(3, 5)
        Me.txtmobid11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmobid11.Name = "txtmobid11"
        Me.txtmobid11.Size = New System.Drawing.Size(124, 22)
        Me.txtmobid11.TabIndex = 0
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(613, 2)
        Me.Button10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(53, 26)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "Login"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'txtuser11
        '
        Me.txtuser11.Location = New System.Drawing.Point(130, 5)
        Me.txtuser11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuser11.Name = "txtuser11"
        Me.txtuser11.Size = New System.Drawing.Size(74, 22)
        Me.txtuser11.TabIndex = 3
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(419, 5)
        Me.TextBox76.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(42, 22)
        Me.TextBox76.TabIndex = 8
        '
        'txtpass11
        '
        Me.txtpass11.Location = New System.Drawing.Point(207, 5)
        Me.txtpass11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpass11.Name = "txtpass11"
        Me.txtpass11.Size = New System.Drawing.Size(74, 22)
        Me.txtpass11.TabIndex = 4
        '
        'txtfetch11
        '
        Me.txtfetch11.Location = New System.Drawing.Point(284, 5)
        Me.txtfetch11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtfetch11.Name = "txtfetch11"
        Me.txtfetch11.Size = New System.Drawing.Size(42, 22)
        Me.txtfetch11.TabIndex = 5
        '
        'txtmaxqsize11
        '
        Me.txtmaxqsize11.Location = New System.Drawing.Point(374, 5)
        Me.txtmaxqsize11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmaxqsize11.Name = "txtmaxqsize11"
        Me.txtmaxqsize11.Size = New System.Drawing.Size(42, 22)
        Me.txtmaxqsize11.TabIndex = 7
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(329, 5)
        Me.TextBox80.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(42, 22)
        Me.TextBox80.TabIndex = 6
        '
        'chk11
        '
        Me.chk11.AutoSize = True
        Me.chk11.Location = New System.Drawing.Point(7, 397)
        Me.chk11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk11.Name = "chk11"
        Me.chk11.Size = New System.Drawing.Size(15, 14)
        Me.chk11.TabIndex = 116
        Me.chk11.UseVisualStyleBackColor = True
        '
        'frmReadFromWeb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.chk20)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.chk19)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.chk18)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.chk17)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.chk16)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.chk15)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.chk14)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.chk13)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.chk12)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.chk11)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.chk10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.chk9)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.chk8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.chk7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.chk6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.chk5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.chk4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.chk3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.chk2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cmdstopread)
        Me.Controls.Add(Me.cmdstartread)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.chk1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReadFromWeb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Read From WebSite"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
