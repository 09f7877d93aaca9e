Partial Class frmAutoReplySettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdoweb = New System.Windows.Forms.RadioButton
        Me.rdodatabase = New System.Windows.Forms.RadioButton
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.savetool1 = New System.Windows.Forms.ToolStripButton
        Me.cmdsave = New System.Windows.Forms.Button
        Me.cmdclose = New System.Windows.Forms.Button
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.chksendreply1 = New System.Windows.Forms.CheckBox
        Me.txturl1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.chksendreply2 = New System.Windows.Forms.CheckBox
        Me.txturl2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.chksendreply3 = New System.Windows.Forms.CheckBox
        Me.txturl3 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.chksendreply4 = New System.Windows.Forms.CheckBox
        Me.txturl4 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.chksendreply5 = New System.Windows.Forms.CheckBox
        Me.txturl5 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.chksendreply6 = New System.Windows.Forms.CheckBox
        Me.txturl6 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.chksendreply7 = New System.Windows.Forms.CheckBox
        Me.txturl7 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.chksendreply8 = New System.Windows.Forms.CheckBox
        Me.txturl8 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.chksendreply9 = New System.Windows.Forms.CheckBox
        Me.txturl9 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.chksendreply10 = New System.Windows.Forms.CheckBox
        Me.txturl10 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.chksendreply11 = New System.Windows.Forms.CheckBox
        Me.txturl11 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Label23 = New System.Windows.Forms.Label
        Me.chksendreply12 = New System.Windows.Forms.CheckBox
        Me.txturl12 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.chksendreply13 = New System.Windows.Forms.CheckBox
        Me.txturl13 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Label27 = New System.Windows.Forms.Label
        Me.chksendreply14 = New System.Windows.Forms.CheckBox
        Me.txturl14 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Label29 = New System.Windows.Forms.Label
        Me.chksendreply15 = New System.Windows.Forms.CheckBox
        Me.txturl15 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.Label31 = New System.Windows.Forms.Label
        Me.chksendreply16 = New System.Windows.Forms.CheckBox
        Me.txturl16 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.Label33 = New System.Windows.Forms.Label
        Me.chksendreply17 = New System.Windows.Forms.CheckBox
        Me.txturl17 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Label35 = New System.Windows.Forms.Label
        Me.chksendreply18 = New System.Windows.Forms.CheckBox
        Me.txturl18 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TabPage19 = New System.Windows.Forms.TabPage
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.Label37 = New System.Windows.Forms.Label
        Me.chksendreply19 = New System.Windows.Forms.CheckBox
        Me.txturl19 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TabPage20 = New System.Windows.Forms.TabPage
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.Label39 = New System.Windows.Forms.Label
        Me.chksendreply20 = New System.Windows.Forms.CheckBox
        Me.txturl20 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdoweb)
        Me.GroupBox1.Controls.Add(Me.rdodatabase)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 41)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(302, 69)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "AutoReply Type"
        '
        'rdoweb
        '
        Me.rdoweb.AutoSize = True
        Me.rdoweb.Location = New System.Drawing.Point(15, 42)
        Me.rdoweb.Name = "rdoweb"
        Me.rdoweb.Size = New System.Drawing.Size(121, 18)
        Me.rdoweb.TabIndex = 2
        Me.rdoweb.Text = "Web AutoReply"
        Me.rdoweb.UseVisualStyleBackColor = True
        '
        'rdodatabase
        '
        Me.rdodatabase.AutoSize = True
        Me.rdodatabase.Checked = True
        Me.rdodatabase.Location = New System.Drawing.Point(15, 19)
        Me.rdodatabase.Name = "rdodatabase"
        Me.rdodatabase.Size = New System.Drawing.Size(153, 18)
        Me.rdodatabase.TabIndex = 1
        Me.rdodatabase.TabStop = True
        Me.rdodatabase.Text = "Database AutoReply"
        Me.rdodatabase.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.savetool1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1028, 25)
        Me.ToolStrip1.TabIndex = 18
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'savetool1
        '
        Me.savetool1.Image = My.Resources.Resources.Document_Save
        Me.savetool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.savetool1.Name = "savetool1"
        Me.savetool1.Size = New System.Drawing.Size(51, 22)
        Me.savetool1.Text = "Save"
        '
        'cmdsave
        '
        Me.cmdsave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdsave.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsave.Location = New System.Drawing.Point(239, 598)
        Me.cmdsave.Name = "cmdsave"
        Me.cmdsave.Size = New System.Drawing.Size(75, 23)
        Me.cmdsave.TabIndex = 6
        Me.cmdsave.Text = "Save"
        '
        'cmdclose
        '
        Me.cmdclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdclose.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdclose.Location = New System.Drawing.Point(575, 598)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(75, 23)
        Me.cmdclose.TabIndex = 23
        Me.cmdclose.Text = "Close"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.TabControl1)
        Me.Panel10.Location = New System.Drawing.Point(12, 138)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(897, 206)
        Me.Panel10.TabIndex = 24
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(15, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(866, 190)
        Me.TabControl1.TabIndex = 19
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(858, 163)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Channel1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.chksendreply1)
        Me.Panel1.Controls.Add(Me.txturl1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(10, 15)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(838, 138)
        Me.Panel1.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(50, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(757, 26)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply1
        '
        Me.chksendreply1.AutoSize = True
        Me.chksendreply1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply1.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply1.Name = "chksendreply1"
        Me.chksendreply1.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply1.TabIndex = 5
        Me.chksendreply1.Text = "Send Reply"
        Me.chksendreply1.UseVisualStyleBackColor = True
        '
        'txturl1
        '
        Me.txturl1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl1.Location = New System.Drawing.Point(53, 23)
        Me.txturl1.Multiline = True
        Me.txturl1.Name = "txturl1"
        Me.txturl1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl1.Size = New System.Drawing.Size(769, 49)
        Me.txturl1.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "URL :"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(858, 163)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Channel2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.chksendreply2)
        Me.Panel2.Controls.Add(Me.txturl2)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(10, 15)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(838, 138)
        Me.Panel2.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(50, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(757, 26)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply2
        '
        Me.chksendreply2.AutoSize = True
        Me.chksendreply2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply2.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply2.Name = "chksendreply2"
        Me.chksendreply2.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply2.TabIndex = 5
        Me.chksendreply2.Text = "Send Reply"
        Me.chksendreply2.UseVisualStyleBackColor = True
        '
        'txturl2
        '
        Me.txturl2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl2.Location = New System.Drawing.Point(53, 23)
        Me.txturl2.Multiline = True
        Me.txturl2.Name = "txturl2"
        Me.txturl2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl2.Size = New System.Drawing.Size(769, 49)
        Me.txturl2.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 14)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "URL :"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(858, 163)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Channel3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.chksendreply3)
        Me.Panel3.Controls.Add(Me.txturl3)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Location = New System.Drawing.Point(10, 15)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(838, 138)
        Me.Panel3.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(50, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(757, 26)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply3
        '
        Me.chksendreply3.AutoSize = True
        Me.chksendreply3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply3.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply3.Name = "chksendreply3"
        Me.chksendreply3.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply3.TabIndex = 5
        Me.chksendreply3.Text = "Send Reply"
        Me.chksendreply3.UseVisualStyleBackColor = True
        '
        'txturl3
        '
        Me.txturl3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl3.Location = New System.Drawing.Point(53, 23)
        Me.txturl3.Multiline = True
        Me.txturl3.Name = "txturl3"
        Me.txturl3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl3.Size = New System.Drawing.Size(769, 49)
        Me.txturl3.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 14)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "URL :"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(858, 163)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Channel4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.chksendreply4)
        Me.Panel4.Controls.Add(Me.txturl4)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Location = New System.Drawing.Point(10, 15)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(838, 138)
        Me.Panel4.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(50, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(757, 26)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply4
        '
        Me.chksendreply4.AutoSize = True
        Me.chksendreply4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply4.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply4.Name = "chksendreply4"
        Me.chksendreply4.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply4.TabIndex = 5
        Me.chksendreply4.Text = "Send Reply"
        Me.chksendreply4.UseVisualStyleBackColor = True
        '
        'txturl4
        '
        Me.txturl4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl4.Location = New System.Drawing.Point(53, 23)
        Me.txturl4.Multiline = True
        Me.txturl4.Name = "txturl4"
        Me.txturl4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl4.Size = New System.Drawing.Size(769, 49)
        Me.txturl4.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 14)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "URL :"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 23)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(858, 163)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Channel5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.chksendreply5)
        Me.Panel5.Controls.Add(Me.txturl5)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Location = New System.Drawing.Point(10, 15)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(838, 138)
        Me.Panel5.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(50, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(757, 26)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply5
        '
        Me.chksendreply5.AutoSize = True
        Me.chksendreply5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply5.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply5.Name = "chksendreply5"
        Me.chksendreply5.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply5.TabIndex = 5
        Me.chksendreply5.Text = "Send Reply"
        Me.chksendreply5.UseVisualStyleBackColor = True
        '
        'txturl5
        '
        Me.txturl5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl5.Location = New System.Drawing.Point(53, 23)
        Me.txturl5.Multiline = True
        Me.txturl5.Name = "txturl5"
        Me.txturl5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl5.Size = New System.Drawing.Size(769, 49)
        Me.txturl5.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 14)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "URL :"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Panel6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 23)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(858, 163)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Channel6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Controls.Add(Me.chksendreply6)
        Me.Panel6.Controls.Add(Me.txturl6)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Location = New System.Drawing.Point(10, 15)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(838, 138)
        Me.Panel6.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(50, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(757, 26)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply6
        '
        Me.chksendreply6.AutoSize = True
        Me.chksendreply6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply6.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply6.Name = "chksendreply6"
        Me.chksendreply6.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply6.TabIndex = 5
        Me.chksendreply6.Text = "Send Reply"
        Me.chksendreply6.UseVisualStyleBackColor = True
        '
        'txturl6
        '
        Me.txturl6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl6.Location = New System.Drawing.Point(53, 23)
        Me.txturl6.Multiline = True
        Me.txturl6.Name = "txturl6"
        Me.txturl6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl6.Size = New System.Drawing.Size(769, 49)
        Me.txturl6.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(12, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 14)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "URL :"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Panel7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 23)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(858, 163)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Channel7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label13)
        Me.Panel7.Controls.Add(Me.chksendreply7)
        Me.Panel7.Controls.Add(Me.txturl7)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Location = New System.Drawing.Point(10, 15)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(838, 138)
        Me.Panel7.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(50, 75)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(757, 26)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply7
        '
        Me.chksendreply7.AutoSize = True
        Me.chksendreply7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply7.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply7.Name = "chksendreply7"
        Me.chksendreply7.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply7.TabIndex = 5
        Me.chksendreply7.Text = "Send Reply"
        Me.chksendreply7.UseVisualStyleBackColor = True
        '
        'txturl7
        '
        Me.txturl7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl7.Location = New System.Drawing.Point(53, 23)
        Me.txturl7.Multiline = True
        Me.txturl7.Name = "txturl7"
        Me.txturl7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl7.Size = New System.Drawing.Size(769, 49)
        Me.txturl7.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(12, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 14)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "URL :"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Panel8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 23)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(858, 163)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Channel8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label15)
        Me.Panel8.Controls.Add(Me.chksendreply8)
        Me.Panel8.Controls.Add(Me.txturl8)
        Me.Panel8.Controls.Add(Me.Label16)
        Me.Panel8.Location = New System.Drawing.Point(10, 15)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(838, 138)
        Me.Panel8.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(50, 75)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(757, 26)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply8
        '
        Me.chksendreply8.AutoSize = True
        Me.chksendreply8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply8.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply8.Name = "chksendreply8"
        Me.chksendreply8.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply8.TabIndex = 5
        Me.chksendreply8.Text = "Send Reply"
        Me.chksendreply8.UseVisualStyleBackColor = True
        '
        'txturl8
        '
        Me.txturl8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl8.Location = New System.Drawing.Point(53, 23)
        Me.txturl8.Multiline = True
        Me.txturl8.Name = "txturl8"
        Me.txturl8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl8.Size = New System.Drawing.Size(769, 49)
        Me.txturl8.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(12, 23)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 14)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "URL :"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Panel9)
        Me.TabPage9.Location = New System.Drawing.Point(4, 23)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(858, 163)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Channel9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label17)
        Me.Panel9.Controls.Add(Me.chksendreply9)
        Me.Panel9.Controls.Add(Me.txturl9)
        Me.Panel9.Controls.Add(Me.Label18)
        Me.Panel9.Location = New System.Drawing.Point(10, 15)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(838, 138)
        Me.Panel9.TabIndex = 4
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(50, 75)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(757, 26)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply9
        '
        Me.chksendreply9.AutoSize = True
        Me.chksendreply9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply9.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply9.Name = "chksendreply9"
        Me.chksendreply9.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply9.TabIndex = 5
        Me.chksendreply9.Text = "Send Reply"
        Me.chksendreply9.UseVisualStyleBackColor = True
        '
        'txturl9
        '
        Me.txturl9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl9.Location = New System.Drawing.Point(53, 23)
        Me.txturl9.Multiline = True
        Me.txturl9.Name = "txturl9"
        Me.txturl9.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl9.Size = New System.Drawing.Size(769, 49)
        Me.txturl9.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(12, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 14)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "URL :"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Panel11)
        Me.TabPage10.Location = New System.Drawing.Point(4, 23)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(858, 163)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Channel10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label19)
        Me.Panel11.Controls.Add(Me.chksendreply10)
        Me.Panel11.Controls.Add(Me.txturl10)
        Me.Panel11.Controls.Add(Me.Label20)
        Me.Panel11.Location = New System.Drawing.Point(10, 12)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(838, 138)
        Me.Panel11.TabIndex = 5
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(50, 75)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(757, 26)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply10
        '
        Me.chksendreply10.AutoSize = True
        Me.chksendreply10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply10.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply10.Name = "chksendreply10"
        Me.chksendreply10.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply10.TabIndex = 5
        Me.chksendreply10.Text = "Send Reply"
        Me.chksendreply10.UseVisualStyleBackColor = True
        '
        'txturl10
        '
        Me.txturl10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl10.Location = New System.Drawing.Point(53, 23)
        Me.txturl10.Multiline = True
        Me.txturl10.Name = "txturl10"
        Me.txturl10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl10.Size = New System.Drawing.Size(769, 49)
        Me.txturl10.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(12, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 14)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "URL :"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.TabControl2)
        Me.Panel12.Location = New System.Drawing.Point(12, 365)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(897, 206)
        Me.Panel12.TabIndex = 27
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Controls.Add(Me.TabPage14)
        Me.TabControl2.Controls.Add(Me.TabPage15)
        Me.TabControl2.Controls.Add(Me.TabPage16)
        Me.TabControl2.Controls.Add(Me.TabPage17)
        Me.TabControl2.Controls.Add(Me.TabPage18)
        Me.TabControl2.Controls.Add(Me.TabPage19)
        Me.TabControl2.Controls.Add(Me.TabPage20)
        Me.TabControl2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl2.Location = New System.Drawing.Point(15, 3)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(866, 190)
        Me.TabControl2.TabIndex = 19
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Panel13)
        Me.TabPage11.Location = New System.Drawing.Point(4, 23)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(858, 163)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "Channel11"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label21)
        Me.Panel13.Controls.Add(Me.chksendreply11)
        Me.Panel13.Controls.Add(Me.txturl11)
        Me.Panel13.Controls.Add(Me.Label22)
        Me.Panel13.Location = New System.Drawing.Point(10, 15)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(838, 138)
        Me.Panel13.TabIndex = 3
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(50, 75)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(757, 26)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply11
        '
        Me.chksendreply11.AutoSize = True
        Me.chksendreply11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply11.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply11.Name = "chksendreply11"
        Me.chksendreply11.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply11.TabIndex = 5
        Me.chksendreply11.Text = "Send Reply"
        Me.chksendreply11.UseVisualStyleBackColor = True
        '
        'txturl11
        '
        Me.txturl11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl11.Location = New System.Drawing.Point(53, 23)
        Me.txturl11.Multiline = True
        Me.txturl11.Name = "txturl11"
        Me.txturl11.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl11.Size = New System.Drawing.Size(769, 49)
        Me.txturl11.TabIndex = 4
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(12, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 14)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "URL :"
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Panel14)
        Me.TabPage12.Location = New System.Drawing.Point(4, 23)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(858, 163)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Channel12"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label23)
        Me.Panel14.Controls.Add(Me.chksendreply12)
        Me.Panel14.Controls.Add(Me.txturl12)
        Me.Panel14.Controls.Add(Me.Label24)
        Me.Panel14.Location = New System.Drawing.Point(10, 15)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(838, 138)
        Me.Panel14.TabIndex = 4
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(50, 75)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(757, 26)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply12
        '
        Me.chksendreply12.AutoSize = True
        Me.chksendreply12.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply12.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply12.Name = "chksendreply12"
        Me.chksendreply12.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply12.TabIndex = 5
        Me.chksendreply12.Text = "Send Reply"
        Me.chksendreply12.UseVisualStyleBackColor = True
        '
        'txturl12
        '
        Me.txturl12.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl12.Location = New System.Drawing.Point(53, 23)
        Me.txturl12.Multiline = True
        Me.txturl12.Name = "txturl12"
        Me.txturl12.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl12.Size = New System.Drawing.Size(769, 49)
        Me.txturl12.TabIndex = 4
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(12, 23)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 14)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "URL :"
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.Panel15)
        Me.TabPage13.Location = New System.Drawing.Point(4, 23)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(858, 163)
        Me.TabPage13.TabIndex = 2
        Me.TabPage13.Text = "Channel13"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Label25)
        Me.Panel15.Controls.Add(Me.chksendreply13)
        Me.Panel15.Controls.Add(Me.txturl13)
        Me.Panel15.Controls.Add(Me.Label26)
        Me.Panel15.Location = New System.Drawing.Point(10, 15)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(838, 138)
        Me.Panel15.TabIndex = 4
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(50, 75)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(757, 26)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply13
        '
        Me.chksendreply13.AutoSize = True
        Me.chksendreply13.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply13.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply13.Name = "chksendreply13"
        Me.chksendreply13.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply13.TabIndex = 5
        Me.chksendreply13.Text = "Send Reply"
        Me.chksendreply13.UseVisualStyleBackColor = True
        '
        'txturl13
        '
        Me.txturl13.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl13.Location = New System.Drawing.Point(53, 23)
        Me.txturl13.Multiline = True
        Me.txturl13.Name = "txturl13"
        Me.txturl13.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl13.Size = New System.Drawing.Size(769, 49)
        Me.txturl13.TabIndex = 4
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(12, 23)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 14)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "URL :"
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Panel16)
        Me.TabPage14.Location = New System.Drawing.Point(4, 23)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(858, 163)
        Me.TabPage14.TabIndex = 3
        Me.TabPage14.Text = "Channel14"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Label27)
        Me.Panel16.Controls.Add(Me.chksendreply14)
        Me.Panel16.Controls.Add(Me.txturl14)
        Me.Panel16.Controls.Add(Me.Label28)
        Me.Panel16.Location = New System.Drawing.Point(10, 15)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(838, 138)
        Me.Panel16.TabIndex = 4
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(50, 75)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(757, 26)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply14
        '
        Me.chksendreply14.AutoSize = True
        Me.chksendreply14.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply14.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply14.Name = "chksendreply14"
        Me.chksendreply14.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply14.TabIndex = 5
        Me.chksendreply14.Text = "Send Reply"
        Me.chksendreply14.UseVisualStyleBackColor = True
        '
        'txturl14
        '
        Me.txturl14.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl14.Location = New System.Drawing.Point(53, 23)
        Me.txturl14.Multiline = True
        Me.txturl14.Name = "txturl14"
        Me.txturl14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl14.Size = New System.Drawing.Size(769, 49)
        Me.txturl14.TabIndex = 4
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(12, 23)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 14)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "URL :"
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.Panel17)
        Me.TabPage15.Location = New System.Drawing.Point(4, 23)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(858, 163)
        Me.TabPage15.TabIndex = 4
        Me.TabPage15.Text = "Channel15"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.Label29)
        Me.Panel17.Controls.Add(Me.chksendreply15)
        Me.Panel17.Controls.Add(Me.txturl15)
        Me.Panel17.Controls.Add(Me.Label30)
        Me.Panel17.Location = New System.Drawing.Point(10, 15)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(838, 138)
        Me.Panel17.TabIndex = 4
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(50, 75)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(757, 26)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply15
        '
        Me.chksendreply15.AutoSize = True
        Me.chksendreply15.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply15.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply15.Name = "chksendreply15"
        Me.chksendreply15.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply15.TabIndex = 5
        Me.chksendreply15.Text = "Send Reply"
        Me.chksendreply15.UseVisualStyleBackColor = True
        '
        'txturl15
        '
        Me.txturl15.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl15.Location = New System.Drawing.Point(53, 23)
        Me.txturl15.Multiline = True
        Me.txturl15.Name = "txturl15"
        Me.txturl15.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl15.Size = New System.Drawing.Size(769, 49)
        Me.txturl15.TabIndex = 4
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(12, 23)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(40, 14)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "URL :"
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.Panel18)
        Me.TabPage16.Location = New System.Drawing.Point(4, 23)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(858, 163)
        Me.TabPage16.TabIndex = 5
        Me.TabPage16.Text = "Channel16"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.Label31)
        Me.Panel18.Controls.Add(Me.chksendreply16)
        Me.Panel18.Controls.Add(Me.txturl16)
        Me.Panel18.Controls.Add(Me.Label32)
        Me.Panel18.Location = New System.Drawing.Point(10, 15)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(838, 138)
        Me.Panel18.TabIndex = 4
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(50, 75)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(757, 26)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply16
        '
        Me.chksendreply16.AutoSize = True
        Me.chksendreply16.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply16.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply16.Name = "chksendreply16"
        Me.chksendreply16.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply16.TabIndex = 5
        Me.chksendreply16.Text = "Send Reply"
        Me.chksendreply16.UseVisualStyleBackColor = True
        '
        'txturl16
        '
        Me.txturl16.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl16.Location = New System.Drawing.Point(53, 23)
        Me.txturl16.Multiline = True
        Me.txturl16.Name = "txturl16"
        Me.txturl16.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl16.Size = New System.Drawing.Size(769, 49)
        Me.txturl16.TabIndex = 4
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(12, 23)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(40, 14)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "URL :"
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.Panel19)
        Me.TabPage17.Location = New System.Drawing.Point(4, 23)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(858, 163)
        Me.TabPage17.TabIndex = 6
        Me.TabPage17.Text = "Channel17"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Label33)
        Me.Panel19.Controls.Add(Me.chksendreply17)
        Me.Panel19.Controls.Add(Me.txturl17)
        Me.Panel19.Controls.Add(Me.Label34)
        Me.Panel19.Location = New System.Drawing.Point(10, 15)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(838, 138)
        Me.Panel19.TabIndex = 4
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(50, 75)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(757, 26)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply17
        '
        Me.chksendreply17.AutoSize = True
        Me.chksendreply17.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply17.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply17.Name = "chksendreply17"
        Me.chksendreply17.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply17.TabIndex = 5
        Me.chksendreply17.Text = "Send Reply"
        Me.chksendreply17.UseVisualStyleBackColor = True
        '
        'txturl17
        '
        Me.txturl17.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl17.Location = New System.Drawing.Point(53, 23)
        Me.txturl17.Multiline = True
        Me.txturl17.Name = "txturl17"
        Me.txturl17.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl17.Size = New System.Drawing.Size(769, 49)
        Me.txturl17.TabIndex = 4
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(12, 23)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(40, 14)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "URL :"
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.Panel20)
        Me.TabPage18.Location = New System.Drawing.Point(4, 23)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(858, 163)
        Me.TabPage18.TabIndex = 7
        Me.TabPage18.Text = "Channel18"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Label35)
        Me.Panel20.Controls.Add(Me.chksendreply18)
        Me.Panel20.Controls.Add(Me.txturl18)
        Me.Panel20.Controls.Add(Me.Label36)
        Me.Panel20.Location = New System.Drawing.Point(10, 15)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(838, 138)
        Me.Panel20.TabIndex = 4
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(50, 75)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(757, 26)
        Me.Label35.TabIndex = 3
        Me.Label35.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply18
        '
        Me.chksendreply18.AutoSize = True
        Me.chksendreply18.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply18.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply18.Name = "chksendreply18"
        Me.chksendreply18.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply18.TabIndex = 5
        Me.chksendreply18.Text = "Send Reply"
        Me.chksendreply18.UseVisualStyleBackColor = True
        '
        'txturl18
        '
        Me.txturl18.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl18.Location = New System.Drawing.Point(53, 23)
        Me.txturl18.Multiline = True
        Me.txturl18.Name = "txturl18"
        Me.txturl18.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl18.Size = New System.Drawing.Size(769, 49)
        Me.txturl18.TabIndex = 4
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(12, 23)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(40, 14)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "URL :"
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.Panel21)
        Me.TabPage19.Location = New System.Drawing.Point(4, 23)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(858, 163)
        Me.TabPage19.TabIndex = 8
        Me.TabPage19.Text = "Channel19"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.Label37)
        Me.Panel21.Controls.Add(Me.chksendreply19)
        Me.Panel21.Controls.Add(Me.txturl19)
        Me.Panel21.Controls.Add(Me.Label38)
        Me.Panel21.Location = New System.Drawing.Point(10, 15)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(838, 138)
        Me.Panel21.TabIndex = 4
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(50, 75)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(757, 26)
        Me.Label37.TabIndex = 3
        Me.Label37.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply19
        '
        Me.chksendreply19.AutoSize = True
        Me.chksendreply19.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply19.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply19.Name = "chksendreply19"
        Me.chksendreply19.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply19.TabIndex = 5
        Me.chksendreply19.Text = "Send Reply"
        Me.chksendreply19.UseVisualStyleBackColor = True
        '
        'txturl19
        '
        Me.txturl19.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl19.Location = New System.Drawing.Point(53, 23)
        Me.txturl19.Multiline = True
        Me.txturl19.Name = "txturl19"
        Me.txturl19.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl19.Size = New System.Drawing.Size(769, 49)
        Me.txturl19.TabIndex = 4
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(12, 23)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 14)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "URL :"
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.Panel22)
        Me.TabPage20.Location = New System.Drawing.Point(4, 23)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(858, 163)
        Me.TabPage20.TabIndex = 9
        Me.TabPage20.Text = "Channel20"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.Label39)
        Me.Panel22.Controls.Add(Me.chksendreply20)
        Me.Panel22.Controls.Add(Me.txturl20)
        Me.Panel22.Controls.Add(Me.Label40)
        Me.Panel22.Location = New System.Drawing.Point(10, 12)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(838, 138)
        Me.Panel22.TabIndex = 5
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(50, 75)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(757, 26)
        Me.Label39.TabIndex = 3
        Me.Label39.Text = "(http://xxx.xxx.xxx.xxx/smsconnect.aspx?user=abcd&&password=1234&&text=<message>&&P" & _
            "honeNumber=<mobileno>)"
        '
        'chksendreply20
        '
        Me.chksendreply20.AutoSize = True
        Me.chksendreply20.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply20.Location = New System.Drawing.Point(53, 104)
        Me.chksendreply20.Name = "chksendreply20"
        Me.chksendreply20.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply20.TabIndex = 5
        Me.chksendreply20.Text = "Send Reply"
        Me.chksendreply20.UseVisualStyleBackColor = True
        '
        'txturl20
        '
        Me.txturl20.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txturl20.Location = New System.Drawing.Point(53, 23)
        Me.txturl20.Multiline = True
        Me.txturl20.Name = "txturl20"
        Me.txturl20.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl20.Size = New System.Drawing.Size(769, 49)
        Me.txturl20.TabIndex = 4
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(12, 23)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(40, 14)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "URL :"
        '
        'frmAutoReplySettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.cmdsave)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAutoReplySettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "AutoReply Settings"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.TabPage19.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.TabPage20.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
