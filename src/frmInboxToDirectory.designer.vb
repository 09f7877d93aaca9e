Partial Class frmInboxToDirectory
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdclose = New System.Windows.Forms.Button
        Me.chk10 = New System.Windows.Forms.CheckBox
        Me.chk9 = New System.Windows.Forms.CheckBox
        Me.chk8 = New System.Windows.Forms.CheckBox
        Me.chk7 = New System.Windows.Forms.CheckBox
        Me.chk6 = New System.Windows.Forms.CheckBox
        Me.chk5 = New System.Windows.Forms.CheckBox
        Me.chk4 = New System.Windows.Forms.CheckBox
        Me.chk3 = New System.Windows.Forms.CheckBox
        Me.chk2 = New System.Windows.Forms.CheckBox
        Me.cmdstopread = New System.Windows.Forms.Button
        Me.cmdstartread = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmbchannel1 = New System.Windows.Forms.ComboBox
        Me.cmdselect1 = New System.Windows.Forms.Button
        Me.txtpath1 = New System.Windows.Forms.TextBox
        Me.chk1 = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmbchannel2 = New System.Windows.Forms.ComboBox
        Me.cmdselect2 = New System.Windows.Forms.Button
        Me.txtpath2 = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.cmbchannel3 = New System.Windows.Forms.ComboBox
        Me.cmdselect3 = New System.Windows.Forms.Button
        Me.txtpath3 = New System.Windows.Forms.TextBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.cmbchannel4 = New System.Windows.Forms.ComboBox
        Me.cmdselect4 = New System.Windows.Forms.Button
        Me.txtpath4 = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.cmbchannel5 = New System.Windows.Forms.ComboBox
        Me.cmdselect5 = New System.Windows.Forms.Button
        Me.txtpath5 = New System.Windows.Forms.TextBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.cmbchannel6 = New System.Windows.Forms.ComboBox
        Me.cmdselect6 = New System.Windows.Forms.Button
        Me.txtpath6 = New System.Windows.Forms.TextBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.cmbchannel7 = New System.Windows.Forms.ComboBox
        Me.cmdselect7 = New System.Windows.Forms.Button
        Me.txtpath7 = New System.Windows.Forms.TextBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.cmbchannel8 = New System.Windows.Forms.ComboBox
        Me.cmdselect8 = New System.Windows.Forms.Button
        Me.txtpath8 = New System.Windows.Forms.TextBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.cmbchannel9 = New System.Windows.Forms.ComboBox
        Me.cmdselect9 = New System.Windows.Forms.Button
        Me.txtpath9 = New System.Windows.Forms.TextBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.cmbchannel10 = New System.Windows.Forms.ComboBox
        Me.cmdselect10 = New System.Windows.Forms.Button
        Me.txtpath10 = New System.Windows.Forms.TextBox
        Me.cmdsave = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.cmbchannel20 = New System.Windows.Forms.ComboBox
        Me.cmdselect20 = New System.Windows.Forms.Button
        Me.txtpath20 = New System.Windows.Forms.TextBox
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.cmbchannel19 = New System.Windows.Forms.ComboBox
        Me.cmdselect19 = New System.Windows.Forms.Button
        Me.txtpath19 = New System.Windows.Forms.TextBox
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.cmbchannel18 = New System.Windows.Forms.ComboBox
        Me.cmdselect18 = New System.Windows.Forms.Button
        Me.txtpath18 = New System.Windows.Forms.TextBox
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.cmbchannel17 = New System.Windows.Forms.ComboBox
        Me.cmdselect17 = New System.Windows.Forms.Button
        Me.txtpath17 = New System.Windows.Forms.TextBox
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.cmbchannel16 = New System.Windows.Forms.ComboBox
        Me.cmdselect16 = New System.Windows.Forms.Button
        Me.txtpath16 = New System.Windows.Forms.TextBox
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.cmbchannel15 = New System.Windows.Forms.ComboBox
        Me.cmdselect15 = New System.Windows.Forms.Button
        Me.txtpath15 = New System.Windows.Forms.TextBox
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.cmbchannel14 = New System.Windows.Forms.ComboBox
        Me.cmdselect14 = New System.Windows.Forms.Button
        Me.txtpath14 = New System.Windows.Forms.TextBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.cmbchannel13 = New System.Windows.Forms.ComboBox
        Me.cmdselect13 = New System.Windows.Forms.Button
        Me.txtpath13 = New System.Windows.Forms.TextBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.cmbchannel12 = New System.Windows.Forms.ComboBox
        Me.cmdselect12 = New System.Windows.Forms.Button
        Me.txtpath12 = New System.Windows.Forms.TextBox
        Me.chk20 = New System.Windows.Forms.CheckBox
        Me.chk19 = New System.Windows.Forms.CheckBox
        Me.chk18 = New System.Windows.Forms.CheckBox
        Me.chk17 = New System.Windows.Forms.CheckBox
        Me.chk16 = New System.Windows.Forms.CheckBox
        Me.chk15 = New System.Windows.Forms.CheckBox
        Me.chk14 = New System.Windows.Forms.CheckBox
        Me.chk13 = New System.Windows.Forms.CheckBox
        Me.chk12 = New System.Windows.Forms.CheckBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.cmbchannel11 = New System.Windows.Forms.ComboBox
        Me.cmdselect11 = New System.Windows.Forms.Button
        Me.txtpath11 = New System.Windows.Forms.TextBox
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
        Me.Panel20.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdclose
        '
        Me.cmdclose.AutoSize = True
        Me.cmdclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdclose.Location = New System.Drawing.Point(561, 749)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(75, 25)
        Me.cmdclose.TabIndex = 147
        Me.cmdclose.Text = "Close"
        '
        'chk10
        '
        Me.chk10.AutoSize = True
        Me.chk10.Location = New System.Drawing.Point(19, 368)
        Me.chk10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk10.Name = "chk10"
        Me.chk10.Size = New System.Drawing.Size(15, 14)
        Me.chk10.TabIndex = 143
        Me.chk10.UseVisualStyleBackColor = True
        '
        'chk9
        '
        Me.chk9.AutoSize = True
        Me.chk9.Location = New System.Drawing.Point(19, 334)
        Me.chk9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk9.Name = "chk9"
        Me.chk9.Size = New System.Drawing.Size(15, 14)
        Me.chk9.TabIndex = 141
        Me.chk9.UseVisualStyleBackColor = True
        '
        'chk8
        '
        Me.chk8.AutoSize = True
        Me.chk8.Location = New System.Drawing.Point(19, 300)
        Me.chk8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk8.Name = "chk8"
        Me.chk8.Size = New System.Drawing.Size(15, 14)
        Me.chk8.TabIndex = 139
        Me.chk8.UseVisualStyleBackColor = True
        '
        'chk7
        '
        Me.chk7.AutoSize = True
        Me.chk7.Location = New System.Drawing.Point(19, 266)
        Me.chk7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk7.Name = "chk7"
        Me.chk7.Size = New System.Drawing.Size(15, 14)
        Me.chk7.TabIndex = 136
        Me.chk7.UseVisualStyleBackColor = True
        '
        'chk6
        '
        Me.chk6.AutoSize = True
        Me.chk6.Location = New System.Drawing.Point(19, 232)
        Me.chk6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk6.Name = "chk6"
        Me.chk6.Size = New System.Drawing.Size(15, 14)
        Me.chk6.TabIndex = 133
        Me.chk6.UseVisualStyleBackColor = True
        '
        'chk5
        '
        Me.chk5.AutoSize = True
        Me.chk5.Location = New System.Drawing.Point(19, 198)
        Me.chk5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk5.Name = "chk5"
        Me.chk5.Size = New System.Drawing.Size(15, 14)
        Me.chk5.TabIndex = 129
        Me.chk5.UseVisualStyleBackColor = True
        '
        'chk4
        '
        Me.chk4.AutoSize = True
        Me.chk4.Location = New System.Drawing.Point(19, 164)
        Me.chk4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk4.Name = "chk4"
        Me.chk4.Size = New System.Drawing.Size(15, 14)
        Me.chk4.TabIndex = 125
        Me.chk4.UseVisualStyleBackColor = True
        '
        'chk3
        '
        Me.chk3.AutoSize = True
        Me.chk3.Location = New System.Drawing.Point(19, 130)
        Me.chk3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk3.Name = "chk3"
        Me.chk3.Size = New System.Drawing.Size(15, 14)
        Me.chk3.TabIndex = 122
        Me.chk3.UseVisualStyleBackColor = True
        '
        'chk2
        '
        Me.chk2.AutoSize = True
        Me.chk2.Location = New System.Drawing.Point(19, 96)
        Me.chk2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk2.Name = "chk2"
        Me.chk2.Size = New System.Drawing.Size(15, 14)
        Me.chk2.TabIndex = 118
        Me.chk2.UseVisualStyleBackColor = True
        '
        'cmdstopread
        '
        Me.cmdstopread.AutoSize = True
        Me.cmdstopread.Enabled = False
        Me.cmdstopread.Location = New System.Drawing.Point(386, 749)
        Me.cmdstopread.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdstopread.Name = "cmdstopread"
        Me.cmdstopread.Size = New System.Drawing.Size(100, 25)
        Me.cmdstopread.TabIndex = 146
        Me.cmdstopread.Text = "Stop Read"
        Me.cmdstopread.UseVisualStyleBackColor = False
        '
        'cmdstartread
        '
        Me.cmdstartread.AutoSize = True
        Me.cmdstartread.Location = New System.Drawing.Point(252, 749)
        Me.cmdstartread.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdstartread.Name = "cmdstartread"
        Me.cmdstartread.Size = New System.Drawing.Size(100, 25)
        Me.cmdstartread.TabIndex = 145
        Me.cmdstartread.Text = "Start Read"
        Me.cmdstartread.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(37, 22)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 16)
        Me.Label6.TabIndex = 126
        Me.Label6.Text = "Channel"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(169, 22)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(139, 16)
        Me.Label3.TabIndex = 123
        Me.Label3.Text = "Directory Path"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cmbchannel1)
        Me.Panel1.Controls.Add(Me.cmdselect1)
        Me.Panel1.Controls.Add(Me.txtpath1)
        Me.Panel1.Location = New System.Drawing.Point(40, 53)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(666, 32)
        Me.Panel1.TabIndex = 117
        '
        'cmbchannel1
        '
        Me.cmbchannel1.FormattingEnabled = True
        Me.cmbchannel1.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel1.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel1.Name = "cmbchannel1"
        Me.cmbchannel1.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel1.TabIndex = 32
        '
        'cmdselect1
        '
        Me.cmdselect1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect1.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect1.Name = "cmdselect1"
        Me.cmdselect1.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect1.TabIndex = 4
        Me.cmdselect1.Text = "..."
        Me.cmdselect1.UseVisualStyleBackColor = True
        '
        'txtpath1
        '
        Me.txtpath1.Location = New System.Drawing.Point(130, 5)
        Me.txtpath1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath1.Name = "txtpath1"
        Me.txtpath1.Size = New System.Drawing.Size(479, 22)
        Me.txtpath1.TabIndex = 3
        '
        'chk1
        '
        Me.chk1.AutoSize = True
        Me.chk1.Location = New System.Drawing.Point(19, 62)
        Me.chk1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk1.Name = "chk1"
        Me.chk1.Size = New System.Drawing.Size(15, 14)
        Me.chk1.TabIndex = 116
        Me.chk1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cmbchannel2)
        Me.Panel2.Controls.Add(Me.cmdselect2)
        Me.Panel2.Controls.Add(Me.txtpath2)
        Me.Panel2.Location = New System.Drawing.Point(40, 87)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(666, 32)
        Me.Panel2.TabIndex = 148
        '
        'cmbchannel2
        '
        Me.cmbchannel2.FormattingEnabled = True
        Me.cmbchannel2.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel2.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel2.Name = "cmbchannel2"
        Me.cmbchannel2.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel2.TabIndex = 32
        '
        'cmdselect2
        '
        Me.cmdselect2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect2.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect2.Name = "cmdselect2"
        Me.cmdselect2.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect2.TabIndex = 4
        Me.cmdselect2.Text = "..."
        Me.cmdselect2.UseVisualStyleBackColor = True
        '
        'txtpath2
        '
        Me.txtpath2.Location = New System.Drawing.Point(130, 5)
        Me.txtpath2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath2.Name = "txtpath2"
        Me.txtpath2.Size = New System.Drawing.Size(479, 22)
        Me.txtpath2.TabIndex = 3
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.cmbchannel3)
        Me.Panel3.Controls.Add(Me.cmdselect3)
        Me.Panel3.Controls.Add(Me.txtpath3)
        Me.Panel3.Location = New System.Drawing.Point(40, 121)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(666, 32)
        Me.Panel3.TabIndex = 118
        '
        'cmbchannel3
        '
        Me.cmbchannel3.FormattingEnabled = True
        Me.cmbchannel3.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel3.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel3.Name = "cmbchannel3"
        Me.cmbchannel3.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel3.TabIndex = 32
        '
        'cmdselect3
        '
        Me.cmdselect3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect3.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect3.Name = "cmdselect3"
        Me.cmdselect3.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect3.TabIndex = 4
        Me.cmdselect3.Text = "..."
        Me.cmdselect3.UseVisualStyleBackColor = True
        '
        'txtpath3
        '
        Me.txtpath3.Location = New System.Drawing.Point(130, 5)
        Me.txtpath3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath3.Name = "txtpath3"
        Me.txtpath3.Size = New System.Drawing.Size(479, 22)
        Me.txtpath3.TabIndex = 3
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.cmbchannel4)
        Me.Panel4.Controls.Add(Me.cmdselect4)
        Me.Panel4.Controls.Add(Me.txtpath4)
        Me.Panel4.Location = New System.Drawing.Point(40, 155)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(666, 32)
        Me.Panel4.TabIndex = 149
        '
        'cmbchannel4
        '
        Me.cmbchannel4.FormattingEnabled = True
        Me.cmbchannel4.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel4.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel4.Name = "cmbchannel4"
        Me.cmbchannel4.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel4.TabIndex = 32
        '
        'cmdselect4
        '
        Me.cmdselect4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect4.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect4.Name = "cmdselect4"
        Me.cmdselect4.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect4.TabIndex = 4
        Me.cmdselect4.Text = "..."
        Me.cmdselect4.UseVisualStyleBackColor = True
        '
        'txtpath4
        '
        Me.txtpath4.Location = New System.Drawing.Point(130, 5)
        Me.txtpath4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath4.Name = "txtpath4"
        Me.txtpath4.Size = New System.Drawing.Size(479, 22)
        Me.txtpath4.TabIndex = 3
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.cmbchannel5)
        Me.Panel5.Controls.Add(Me.cmdselect5)
        Me.Panel5.Controls.Add(Me.txtpath5)
        Me.Panel5.Location = New System.Drawing.Point(40, 189)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(666, 32)
        Me.Panel5.TabIndex = 150
        '
        'cmbchannel5
        '
        Me.cmbchannel5.FormattingEnabled = True
        Me.cmbchannel5.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel5.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel5.Name = "cmbchannel5"
        Me.cmbchannel5.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel5.TabIndex = 32
        '
        'cmdselect5
        '
        Me.cmdselect5.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect5.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect5.Name = "cmdselect5"
        Me.cmdselect5.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect5.TabIndex = 4
        Me.cmdselect5.Text = "..."
        Me.cmdselect5.UseVisualStyleBackColor = True
        '
        'txtpath5
        '
        Me.txtpath5.Location = New System.Drawing.Point(130, 5)
        Me.txtpath5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath5.Name = "txtpath5"
        Me.txtpath5.Size = New System.Drawing.Size(479, 22)
        Me.txtpath5.TabIndex = 3
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.cmbchannel6)
        Me.Panel6.Controls.Add(Me.cmdselect6)
        Me.Panel6.Controls.Add(Me.txtpath6)
        Me.Panel6.Location = New System.Drawing.Point(40, 223)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(666, 32)
        Me.Panel6.TabIndex = 151
        '
        'cmbchannel6
        '
        Me.cmbchannel6.FormattingEnabled = True
        Me.cmbchannel6.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel6.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel6.Name = "cmbchannel6"
        Me.cmbchannel6.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel6.TabIndex = 32
        '
        'cmdselect6
        '
        Me.cmdselect6.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect6.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect6.Name = "cmdselect6"
        Me.cmdselect6.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect6.TabIndex = 4
        Me.cmdselect6.Text = "..."
        Me.cmdselect6.UseVisualStyleBackColor = True
        '
        'txtpath6
        '
        Me.txtpath6.Location = New System.Drawing.Point(130, 5)
        Me.txtpath6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath6.Name = "txtpath6"
        Me.txtpath6.Size = New System.Drawing.Size(479, 22)
        Me.txtpath6.TabIndex = 3
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.cmbchannel7)
        Me.Panel7.Controls.Add(Me.cmdselect7)
        Me.Panel7.Controls.Add(Me.txtpath7)
        Me.Panel7.Location = New System.Drawing.Point(40, 257)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(666, 32)
        Me.Panel7.TabIndex = 152
        '
        'cmbchannel7
        '
        Me.cmbchannel7.FormattingEnabled = True
        Me.cmbchannel7.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel7.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel7.Name = "cmbchannel7"
        Me.cmbchannel7.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel7.TabIndex = 32
        '
        'cmdselect7
        '
        Me.cmdselect7.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect7.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect7.Name = "cmdselect7"
        Me.cmdselect7.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect7.TabIndex = 4
        Me.cmdselect7.Text = "..."
        Me.cmdselect7.UseVisualStyleBackColor = True
        '
        'txtpath7
        '
        Me.txtpath7.Location = New System.Drawing.Point(130, 5)
        Me.txtpath7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath7.Name = "txtpath7"
        Me.txtpath7.Size = New System.Drawing.Size(479, 22)
        Me.txtpath7.TabIndex = 3
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.cmbchannel8)
        Me.Panel8.Controls.Add(Me.cmdselect8)
        Me.Panel8.Controls.Add(Me.txtpath8)
        Me.Panel8.Location = New System.Drawing.Point(40, 291)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(666, 32)
        Me.Panel8.TabIndex = 153
        '
        'cmbchannel8
        '
        Me.cmbchannel8.FormattingEnabled = True
        Me.cmbchannel8.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel8.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel8.Name = "cmbchannel8"
        Me.cmbchannel8.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel8.TabIndex = 32
        '
        'cmdselect8
        '
        Me.cmdselect8.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect8.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect8.Name = "cmdselect8"
        Me.cmdselect8.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect8.TabIndex = 4
        Me.cmdselect8.Text = "..."
        Me.cmdselect8.UseVisualStyleBackColor = True
        '
        'txtpath8
        '
        Me.txtpath8.Location = New System.Drawing.Point(130, 5)
        Me.txtpath8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath8.Name = "txtpath8"
        Me.txtpath8.Size = New System.Drawing.Size(479, 22)
        Me.txtpath8.TabIndex = 3
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.cmbchannel9)
        Me.Panel9.Controls.Add(Me.cmdselect9)
        Me.Panel9.Controls.Add(Me.txtpath9)
        Me.Panel9.Location = New System.Drawing.Point(40, 325)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(666, 32)
        Me.Panel9.TabIndex = 154
        '
        'cmbchannel9
        '
        Me.cmbchannel9.FormattingEnabled = True
        Me.cmbchannel9.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel9.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel9.Name = "cmbchannel9"
        Me.cmbchannel9.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel9.TabIndex = 32
        '
        'cmdselect9
        '
        Me.cmdselect9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect9.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect9.Name = "cmdselect9"
        Me.cmdselect9.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect9.TabIndex = 4
        Me.cmdselect9.Text = "..."
        Me.cmdselect9.UseVisualStyleBackColor = True
        '
        'txtpath9
        '
        Me.txtpath9.Location = New System.Drawing.Point(130, 5)
        Me.txtpath9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath9.Name = "txtpath9"
        Me.txtpath9.Size = New System.Drawing.Size(479, 22)
        Me.txtpath9.TabIndex = 3
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.cmbchannel10)
        Me.Panel10.Controls.Add(Me.cmdselect10)
        Me.Panel10.Controls.Add(Me.txtpath10)
        Me.Panel10.Location = New System.Drawing.Point(40, 359)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(666, 32)
        Me.Panel10.TabIndex = 155
        '
        'cmbchannel10
        '
        Me.cmbchannel10.FormattingEnabled = True
        Me.cmbchannel10.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel10.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel10.Name = "cmbchannel10"
        Me.cmbchannel10.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel10.TabIndex = 32
        '
        'cmdselect10
        '
        Me.cmdselect10.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect10.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect10.Name = "cmdselect10"
        Me.cmdselect10.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect10.TabIndex = 4
        Me.cmdselect10.Text = "..."
        Me.cmdselect10.UseVisualStyleBackColor = True
        '
        'txtpath10
        '
        Me.txtpath10.Location = New System.Drawing.Point(130, 5)
        Me.txtpath10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath10.Name = "txtpath10"
        Me.txtpath10.Size = New System.Drawing.Size(479, 22)
        Me.txtpath10.TabIndex = 3
        '
        'cmdsave
        '
        Me.cmdsave.AutoSize = True
        Me.cmdsave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdsave.Location = New System.Drawing.Point(88, 749)
        Me.cmdsave.Name = "cmdsave"
        Me.cmdsave.Size = New System.Drawing.Size(75, 25)
        Me.cmdsave.TabIndex = 156
        Me.cmdsave.Text = "Save"
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.cmbchannel20)
        Me.Panel20.Controls.Add(Me.cmdselect20)
        Me.Panel20.Controls.Add(Me.txtpath20)
        Me.Panel20.Location = New System.Drawing.Point(39, 700)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(666, 32)
        Me.Panel20.TabIndex = 176
        '
        'cmbchannel20
        '
        Me.cmbchannel20.FormattingEnabled = True
        Me.cmbchannel20.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel20.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel20.Name = "cmbchannel20"
        Me.cmbchannel20.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel20.TabIndex = 32
        '
        'cmdselect20
        '
        Me.cmdselect20.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect20.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect20.Name = "cmdselect20"
        Me.cmdselect20.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect20.TabIndex = 4
        Me.cmdselect20.Text = "..."
        Me.cmdselect20.UseVisualStyleBackColor = True
        '
        'txtpath20
        '
        Me.txtpath20.Location = New System.Drawing.Point(130, 5)
        Me.txtpath20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath20.Name = "txtpath20"
        Me.txtpath20.Size = New System.Drawing.Size(479, 22)
        Me.txtpath20.TabIndex = 3
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.cmbchannel19)
        Me.Panel19.Controls.Add(Me.cmdselect19)
        Me.Panel19.Controls.Add(Me.txtpath19)
        Me.Panel19.Location = New System.Drawing.Point(39, 666)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(666, 32)
        Me.Panel19.TabIndex = 175
        '
        'cmbchannel19
        '
        Me.cmbchannel19.FormattingEnabled = True
        Me.cmbchannel19.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel19.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel19.Name = "cmbchannel19"
        Me.cmbchannel19.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel19.TabIndex = 32
        '
        'cmdselect19
        '
        Me.cmdselect19.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect19.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect19.Name = "cmdselect19"
        Me.cmdselect19.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect19.TabIndex = 4
        Me.cmdselect19.Text = "..."
        Me.cmdselect19.UseVisualStyleBackColor = True
        '
        'txtpath19
        '
        Me.txtpath19.Location = New System.Drawing.Point(130, 5)
        Me.txtpath19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath19.Name = "txtpath19"
        Me.txtpath19.Size = New System.Drawing.Size(479, 22)
        Me.txtpath19.TabIndex = 3
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.cmbchannel18)
        Me.Panel18.Controls.Add(Me.cmdselect18)
        Me.Panel18.Controls.Add(Me.txtpath18)
        Me.Panel18.Location = New System.Drawing.Point(39, 632)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(666, 32)
        Me.Panel18.TabIndex = 174
        '
        'cmbchannel18
        '
        Me.cmbchannel18.FormattingEnabled = True
        Me.cmbchannel18.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel18.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel18.Name = "cmbchannel18"
        Me.cmbchannel18.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel18.TabIndex = 32
        '
        'cmdselect18
        '
        Me.cmdselect18.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect18.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect18.Name = "cmdselect18"
        Me.cmdselect18.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect18.TabIndex = 4
        Me.cmdselect18.Text = "..."
        Me.cmdselect18.UseVisualStyleBackColor = True
        '
        'txtpath18
        '
        Me.txtpath18.Location = New System.Drawing.Point(130, 5)
        Me.txtpath18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath18.Name = "txtpath18"
        Me.txtpath18.Size = New System.Drawing.Size(479, 22)
        Me.txtpath18.TabIndex = 3
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.cmbchannel17)
        Me.Panel17.Controls.Add(Me.cmdselect17)
        Me.Panel17.Controls.Add(Me.txtpath17)
        Me.Panel17.Location = New System.Drawing.Point(39, 598)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(666, 32)
        Me.Panel17.TabIndex = 173
        '
        'cmbchannel17
        '
        Me.cmbchannel17.FormattingEnabled = True
        Me.cmbchannel17.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel17.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel17.Name = "cmbchannel17"
        Me.cmbchannel17.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel17.TabIndex = 32
        '
        'cmdselect17
        '
        Me.cmdselect17.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect17.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect17.Name = "cmdselect17"
        Me.cmdselect17.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect17.TabIndex = 4
        Me.cmdselect17.Text = "..."
        Me.cmdselect17.UseVisualStyleBackColor = True
        '
        'txtpath17
        '
        Me.txtpath17.Location = New System.Drawing.Point(130, 5)
        Me.txtpath17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath17.Name = "txtpath17"
        Me.txtpath17.Size = New System.Drawing.Size(479, 22)
        Me.txtpath17.TabIndex = 3
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.cmbchannel16)
        Me.Panel16.Controls.Add(Me.cmdselect16)
        Me.Panel16.Controls.Add(Me.txtpath16)
        Me.Panel16.Location = New System.Drawing.Point(39, 564)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(666, 32)
        Me.Panel16.TabIndex = 172
        '
        'cmbchannel16
        '
        Me.cmbchannel16.FormattingEnabled = True
        Me.cmbchannel16.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel16.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel16.Name = "cmbchannel16"
        Me.cmbchannel16.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel16.TabIndex = 32
        '
        'cmdselect16
        '
        Me.cmdselect16.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect16.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect16.Name = "cmdselect16"
        Me.cmdselect16.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect16.TabIndex = 4
        Me.cmdselect16.Text = "..."
        Me.cmdselect16.UseVisualStyleBackColor = True
        '
        'txtpath16
        '
        Me.txtpath16.Location = New System.Drawing.Point(130, 5)
        Me.txtpath16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath16.Name = "txtpath16"
        Me.txtpath16.Size = New System.Drawing.Size(479, 22)
        Me.txtpath16.TabIndex = 3
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.cmbchannel15)
        Me.Panel15.Controls.Add(Me.cmdselect15)
        Me.Panel15.Controls.Add(Me.txtpath15)
        Me.Panel15.Location = New System.Drawing.Point(39, 530)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(666, 32)
        Me.Panel15.TabIndex = 171
        '
        'cmbchannel15
        '
        Me.cmbchannel15.FormattingEnabled = True
        Me.cmbchannel15.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel15.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel15.Name = "cmbchannel15"
        Me.cmbchannel15.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel15.TabIndex = 32
        '
        'cmdselect15
        '
        Me.cmdselect15.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect15.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect15.Name = "cmdselect15"
        Me.cmdselect15.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect15.TabIndex = 4
        Me.cmdselect15.Text = "..."
        Me.cmdselect15.UseVisualStyleBackColor = True
        '
        'txtpath15
        '
        Me.txtpath15.Location = New System.Drawing.Point(130, 5)
        Me.txtpath15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath15.Name = "txtpath15"
        Me.txtpath15.Size = New System.Drawing.Size(479, 22)
        Me.txtpath15.TabIndex = 3
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.cmbchannel14)
        Me.Panel14.Controls.Add(Me.cmdselect14)
        Me.Panel14.Controls.Add(Me.txtpath14)
        Me.Panel14.Location = New System.Drawing.Point(39, 496)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(666, 32)
        Me.Panel14.TabIndex = 170
        '
        'cmbchannel14
        '
        Me.cmbchannel14.FormattingEnabled = True
        Me.cmbchannel14.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel14.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel14.Name = "cmbchannel14"
        Me.cmbchannel14.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel14.TabIndex = 32
        '
        'cmdselect14
        '
        Me.cmdselect14.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect14.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect14.Name = "cmdselect14"
        Me.cmdselect14.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect14.TabIndex = 4
        Me.cmdselect14.Text = "..."
        Me.cmdselect14.UseVisualStyleBackColor = True
        '
        'txtpath14
        '
        Me.txtpath14.Location = New System.Drawing.Point(130, 5)
        Me.txtpath14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath14.Name = "txtpath14"
        Me.txtpath14.Size = New System.Drawing.Size(479, 22)
        Me.txtpath14.TabIndex = 3
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.cmbchannel13)
        Me.Panel13.Controls.Add(Me.cmdselect13)
        Me.Panel13.Controls.Add(Me.txtpath13)
        Me.Panel13.Location = New System.Drawing.Point(39, 462)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(666, 32)
        Me.Panel13.TabIndex = 159
        '
        'cmbchannel13
        '
        Me.cmbchannel13.FormattingEnabled = True
        Me.cmbchannel13.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel13.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel13.Name = "cmbchannel13"
        Me.cmbchannel13.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel13.TabIndex = 32
        '
        'cmdselect13
        '
        Me.cmdselect13.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect13.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect13.Name = "cmdselect13"
        Me.cmdselect13.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect13.TabIndex = 4
        Me.cmdselect13.Text = "..."
        Me.cmdselect13.UseVisualStyleBackColor = True
        '
        'txtpath13
        '
        Me.txtpath13.Location = New System.Drawing.Point(130, 5)
        Me.txtpath13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath13.Name = "txtpath13"
        Me.txtpath13.Size = New System.Drawing.Size(479, 22)
        Me.txtpath13.TabIndex = 3
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.cmbchannel12)
        Me.Panel12.Controls.Add(Me.cmdselect12)
        Me.Panel12.Controls.Add(Me.txtpath12)
        Me.Panel12.Location = New System.Drawing.Point(39, 428)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(666, 32)
        Me.Panel12.TabIndex = 169
        '
        'cmbchannel12
        '
        Me.cmbchannel12.FormattingEnabled = True
        Me.cmbchannel12.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel12.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel12.Name = "cmbchannel12"
        Me.cmbchannel12.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel12.TabIndex = 32
        '
        'cmdselect12
        '
        Me.cmdselect12.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect12.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect12.Name = "cmdselect12"
        Me.cmdselect12.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect12.TabIndex = 4
        Me.cmdselect12.Text = "..."
        Me.cmdselect12.UseVisualStyleBackColor = True
        '
        'txtpath12
        '
        Me.txtpath12.Location = New System.Drawing.Point(130, 5)
        Me.txtpath12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath12.Name = "txtpath12"
        Me.txtpath12.Size = New System.Drawing.Size(479, 22)
        Me.txtpath12.TabIndex = 3
        '
        'chk20
        '
        Me.chk20.AutoSize = True
        Me.chk20.Location = New System.Drawing.Point(18, 709)
        Me.chk20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk20.Name = "chk20"
        Me.chk20.Size = New System.Drawing.Size(15, 14)
        Me.chk20.TabIndex = 168
        Me.chk20.UseVisualStyleBackColor = True
        '
        'chk19
        '
        Me.chk19.AutoSize = True
        Me.chk19.Location = New System.Drawing.Point(18, 675)
        Me.chk19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk19.Name = "chk19"
        Me.chk19.Size = New System.Drawing.Size(15, 14)
        Me.chk19.TabIndex = 167
        Me.chk19.UseVisualStyleBackColor = True
        '
        'chk18
        '
        Me.chk18.AutoSize = True
        Me.chk18.Location = New System.Drawing.Point(18, 641)
        Me.chk18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk18.Name = "chk18"
        Me.chk18.Size = New System.Drawing.Size(15, 14)
        Me.chk18.TabIndex = 166
        Me.chk18.UseVisualStyleBackColor = True
        '
        'chk17
        '
        Me.chk17.AutoSize = True
        Me.chk17.Location = New System.Drawing.Point(18, 607)
        Me.chk17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk17.Name = "chk17"
        Me.chk17.Size = New System.Drawing.Size(15, 14)
        Me.chk17.TabIndex = 165
        Me.chk17.UseVisualStyleBackColor = True
        '
        'chk16
        '
        Me.chk16.AutoSize = True
        Me.chk16.Location = New System.Drawing.Point(18, 573)
        Me.chk16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk16.Name = "chk16"
        Me.chk16.Size = New System.Drawing.Size(15, 14)
        Me.chk16.TabIndex = 164
        Me.chk16.UseVisualStyleBackColor = True
        '
        'chk15
        '
        Me.chk15.AutoSize = True
        Me.chk15.Location = New System.Drawing.Point(18, 539)
        Me.chk15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk15.Name = "chk15"
        Me.chk15.Size = New System.Drawing.Size(15, 14)
        Me.chk15.TabIndex = 163
        Me.chk15.UseVisualStyleBackColor = True
        '
        'chk14
        '
        Me.chk14.AutoSize = True
        Me.chk14.Location = New System.Drawing.Point(18, 505)
        Me.chk14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk14.Name = "chk14"
        Me.chk14.Size = New System.Drawing.Size(15, 14)
        Me.chk14.TabIndex = 162
        Me.chk14.UseVisualStyleBackColor = True
        '
        'chk13
        '
        Me.chk13.AutoSize = True
        Me.chk13.Location = New System.Drawing.Point(18, 471)
        Me.chk13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk13.Name = "chk13"
        Me.chk13.Size = New System.Drawing.Size(15, 14)
        Me.chk13.TabIndex = 161
        Me.chk13.UseVisualStyleBackColor = True
        '
        'chk12
        '
        Me.chk12.AutoSize = True
        Me.chk12.Location = New System.Drawing.Point(18, 437)
        Me.chk12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk12.Name = "chk12"
        Me.chk12.Size = New System.Drawing.Size(15, 14)
        Me.chk12.TabIndex = 160
        Me.chk12.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.cmbchannel11)
        Me.Panel11.Controls.Add(Me.cmdselect11)
        Me.Panel11.Controls.Add(Me.txtpath11)
        Me.Panel11.Location = New System.Drawing.Point(39, 394)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(666, 32)
        Me.Panel11.TabIndex = 158
        '
        'cmbchannel11
        '
        Me.cmbchannel11.FormattingEnabled = True
        Me.cmbchannel11.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel11.Location = New System.Drawing.Point(3, 5)
        Me.cmbchannel11.Name = "cmbchannel11"
        Me.cmbchannel11.Size = New System.Drawing.Size(120, 22)
        Me.cmbchannel11.TabIndex = 32
        '
        'cmdselect11
        '
        Me.cmdselect11.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdselect11.Location = New System.Drawing.Point(616, 1)
        Me.cmdselect11.Name = "cmdselect11"
        Me.cmdselect11.Size = New System.Drawing.Size(40, 27)
        Me.cmdselect11.TabIndex = 4
        Me.cmdselect11.Text = "..."
        Me.cmdselect11.UseVisualStyleBackColor = True
        '
        'txtpath11
        '
        Me.txtpath11.Location = New System.Drawing.Point(130, 5)
        Me.txtpath11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpath11.Name = "txtpath11"
        Me.txtpath11.Size = New System.Drawing.Size(479, 22)
        Me.txtpath11.TabIndex = 3
        '
        'chk11
        '
        Me.chk11.AutoSize = True
        Me.chk11.Location = New System.Drawing.Point(18, 403)
        Me.chk11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chk11.Name = "chk11"
        Me.chk11.Size = New System.Drawing.Size(15, 14)
        Me.chk11.TabIndex = 157
        Me.chk11.UseVisualStyleBackColor = True
        '
        'frmInboxToDirectory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1028, 466)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.chk20)
        Me.Controls.Add(Me.chk19)
        Me.Controls.Add(Me.chk18)
        Me.Controls.Add(Me.chk17)
        Me.Controls.Add(Me.chk16)
        Me.Controls.Add(Me.chk15)
        Me.Controls.Add(Me.chk14)
        Me.Controls.Add(Me.chk13)
        Me.Controls.Add(Me.chk12)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.chk11)
        Me.Controls.Add(Me.cmdsave)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.chk10)
        Me.Controls.Add(Me.chk9)
        Me.Controls.Add(Me.chk8)
        Me.Controls.Add(Me.chk7)
        Me.Controls.Add(Me.chk6)
        Me.Controls.Add(Me.chk5)
        Me.Controls.Add(Me.chk4)
        Me.Controls.Add(Me.chk3)
        Me.Controls.Add(Me.chk2)
        Me.Controls.Add(Me.cmdstopread)
        Me.Controls.Add(Me.cmdstartread)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.chk1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmInboxToDirectory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Inbox To Directory"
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
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
