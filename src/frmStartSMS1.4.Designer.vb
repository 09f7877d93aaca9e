Partial Class frmStartSMS1
    Inherits System.Windows.Forms.Form

    'The controls of lines 11-20: frmStartSMS's, renumbered by ten.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblr11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblspeed11 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblf11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.lblsmstype11 = New System.Windows.Forms.Label()
        Me.cmdstop11 = New System.Windows.Forms.Button()
        Me.cmdstart11 = New System.Windows.Forms.Button()
        Me.lbls11 = New System.Windows.Forms.Label()
        Me.lblstatus11 = New System.Windows.Forms.Label()
        Me.lblmobile11 = New System.Windows.Forms.Label()
        Me.lbldetail11 = New System.Windows.Forms.Label()
        Me.lblinout11 = New System.Windows.Forms.Label()
        Me.lblcom11 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblr12 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblspeed12 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblf12 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbls12 = New System.Windows.Forms.Label()
        Me.lblsmstype12 = New System.Windows.Forms.Label()
        Me.cmdstop12 = New System.Windows.Forms.Button()
        Me.cmdstart12 = New System.Windows.Forms.Button()
        Me.lblstatus12 = New System.Windows.Forms.Label()
        Me.lblmobile12 = New System.Windows.Forms.Label()
        Me.lbldetail12 = New System.Windows.Forms.Label()
        Me.lblinout12 = New System.Windows.Forms.Label()
        Me.lblcom12 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblr13 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblspeed13 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblf13 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbls13 = New System.Windows.Forms.Label()
        Me.lblsmstype13 = New System.Windows.Forms.Label()
        Me.cmdstop13 = New System.Windows.Forms.Button()
        Me.cmdstart13 = New System.Windows.Forms.Button()
        Me.lblstatus13 = New System.Windows.Forms.Label()
        Me.lblmobile13 = New System.Windows.Forms.Label()
        Me.lbldetail13 = New System.Windows.Forms.Label()
        Me.lblinout13 = New System.Windows.Forms.Label()
        Me.lblcom13 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.lblr14 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lblspeed14 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.lblf14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbls14 = New System.Windows.Forms.Label()
        Me.lblsmstype14 = New System.Windows.Forms.Label()
        Me.cmdstop14 = New System.Windows.Forms.Button()
        Me.cmdstart14 = New System.Windows.Forms.Button()
        Me.lblstatus14 = New System.Windows.Forms.Label()
        Me.lblmobile14 = New System.Windows.Forms.Label()
        Me.lbldetail14 = New System.Windows.Forms.Label()
        Me.lblinout14 = New System.Windows.Forms.Label()
        Me.lblcom14 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblr15 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblspeed15 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lblf15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lbls15 = New System.Windows.Forms.Label()
        Me.lblsmstype15 = New System.Windows.Forms.Label()
        Me.cmdstop15 = New System.Windows.Forms.Button()
        Me.cmdstart15 = New System.Windows.Forms.Button()
        Me.lblstatus15 = New System.Windows.Forms.Label()
        Me.lblmobile15 = New System.Windows.Forms.Label()
        Me.lbldetail15 = New System.Windows.Forms.Label()
        Me.lblinout15 = New System.Windows.Forms.Label()
        Me.lblcom15 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.lblr17 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.lblspeed17 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.lblf17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbls17 = New System.Windows.Forms.Label()
        Me.lblsmstype17 = New System.Windows.Forms.Label()
        Me.cmdstop17 = New System.Windows.Forms.Button()
        Me.cmdstart17 = New System.Windows.Forms.Button()
        Me.lblstatus17 = New System.Windows.Forms.Label()
        Me.lblmobile17 = New System.Windows.Forms.Label()
        Me.lbldetail17 = New System.Windows.Forms.Label()
        Me.lblinout17 = New System.Windows.Forms.Label()
        Me.lblcom17 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.lblr18 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.lblspeed18 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.lblf18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lbls18 = New System.Windows.Forms.Label()
        Me.lblsmstype18 = New System.Windows.Forms.Label()
        Me.cmdstop18 = New System.Windows.Forms.Button()
        Me.cmdstart18 = New System.Windows.Forms.Button()
        Me.lblstatus18 = New System.Windows.Forms.Label()
        Me.lblmobile18 = New System.Windows.Forms.Label()
        Me.lbldetail18 = New System.Windows.Forms.Label()
        Me.lblinout18 = New System.Windows.Forms.Label()
        Me.lblcom18 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.lblr19 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.lblspeed19 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.lblf19 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lbls19 = New System.Windows.Forms.Label()
        Me.lblsmstype19 = New System.Windows.Forms.Label()
        Me.cmdstop19 = New System.Windows.Forms.Button()
        Me.cmdstart19 = New System.Windows.Forms.Button()
        Me.lblstatus19 = New System.Windows.Forms.Label()
        Me.lblmobile19 = New System.Windows.Forms.Label()
        Me.lbldetail19 = New System.Windows.Forms.Label()
        Me.lblinout19 = New System.Windows.Forms.Label()
        Me.lblcom19 = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lblr20 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.lblspeed20 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.lblf20 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lbls20 = New System.Windows.Forms.Label()
        Me.lblsmstype20 = New System.Windows.Forms.Label()
        Me.cmdstop20 = New System.Windows.Forms.Button()
        Me.cmdstart20 = New System.Windows.Forms.Button()
        Me.lblstatus20 = New System.Windows.Forms.Label()
        Me.lblmobile20 = New System.Windows.Forms.Label()
        Me.lbldetail20 = New System.Windows.Forms.Label()
        Me.lblinout20 = New System.Windows.Forms.Label()
        Me.lblcom20 = New System.Windows.Forms.Label()
        Me.cmdclear = New System.Windows.Forms.Button()
        Me.cmdstopall = New System.Windows.Forms.Button()
        Me.cmdstartall = New System.Windows.Forms.Button()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.txtlog11 = New System.Windows.Forms.TextBox()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.txtlog12 = New System.Windows.Forms.TextBox()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.txtlog13 = New System.Windows.Forms.TextBox()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.txtlog14 = New System.Windows.Forms.TextBox()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.txtlog15 = New System.Windows.Forms.TextBox()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.txtlog16 = New System.Windows.Forms.TextBox()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.txtlog17 = New System.Windows.Forms.TextBox()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.txtlog18 = New System.Windows.Forms.TextBox()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.txtlog19 = New System.Windows.Forms.TextBox()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.txtlog20 = New System.Windows.Forms.TextBox()
        Me.lblcom16 = New System.Windows.Forms.Label()
        Me.lblinout16 = New System.Windows.Forms.Label()
        Me.lbldetail16 = New System.Windows.Forms.Label()
        Me.lblmobile16 = New System.Windows.Forms.Label()
        Me.lblstatus16 = New System.Windows.Forms.Label()
        Me.cmdstart16 = New System.Windows.Forms.Button()
        Me.cmdstop16 = New System.Windows.Forms.Button()
        Me.lblsmstype16 = New System.Windows.Forms.Label()
        Me.lbls16 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblf16 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblr16 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lblspeed16 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lbltotalspeed = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PBSignal11 = New System.Windows.Forms.PictureBox()
        Me.PBSignal18 = New System.Windows.Forms.PictureBox()
        Me.PBSignal12 = New System.Windows.Forms.PictureBox()
        Me.PBSignal19 = New System.Windows.Forms.PictureBox()
        Me.PBSignal17 = New System.Windows.Forms.PictureBox()
        Me.PBSignal20 = New System.Windows.Forms.PictureBox()
        Me.PBSignal13 = New System.Windows.Forms.PictureBox()
        Me.PBSignal15 = New System.Windows.Forms.PictureBox()
        Me.PBSignal16 = New System.Windows.Forms.PictureBox()
        Me.PBSignal14 = New System.Windows.Forms.PictureBox()
        Me.lblmobno19 = New System.Windows.Forms.Label()
        Me.lblmobno11 = New System.Windows.Forms.Label()
        Me.lblmobno18 = New System.Windows.Forms.Label()
        Me.lblmobno20 = New System.Windows.Forms.Label()
        Me.lblmobno17 = New System.Windows.Forms.Label()
        Me.lblmobno12 = New System.Windows.Forms.Label()
        Me.lblmobno15 = New System.Windows.Forms.Label()
        Me.lblmobno13 = New System.Windows.Forms.Label()
        Me.lblmobno16 = New System.Windows.Forms.Label()
        Me.lblmobno14 = New System.Windows.Forms.Label()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.PBSignal11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox11.Controls.Add(Me.lblmobno11)
        Me.GroupBox11.Controls.Add(Me.PBSignal11)
        Me.GroupBox11.Controls.Add(Me.Label3)
        Me.GroupBox11.Controls.Add(Me.lblr11)
        Me.GroupBox11.Controls.Add(Me.Label10)
        Me.GroupBox11.Controls.Add(Me.lblspeed11)
        Me.GroupBox11.Controls.Add(Me.Label11)
        Me.GroupBox11.Controls.Add(Me.lblf11)
        Me.GroupBox11.Controls.Add(Me.Label2)
        Me.GroupBox11.Controls.Add(Me.Label111)
        Me.GroupBox11.Controls.Add(Me.lblsmstype11)
        Me.GroupBox11.Controls.Add(Me.cmdstop11)
        Me.GroupBox11.Controls.Add(Me.cmdstart11)
        Me.GroupBox11.Controls.Add(Me.lbls11)
        Me.GroupBox11.Controls.Add(Me.lblstatus11)
        Me.GroupBox11.Controls.Add(Me.lblmobile11)
        Me.GroupBox11.Controls.Add(Me.lbldetail11)
        Me.GroupBox11.Controls.Add(Me.lblinout11)
        Me.GroupBox11.Controls.Add(Me.lblcom11)
        Me.GroupBox11.Location = New System.Drawing.Point(5, -1)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Channel11"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(99, 163)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "(SMS/Min.)"
        '
        'lblr1
        '
        Me.lblr11.AutoSize = True
        Me.lblr11.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr11.Location = New System.Drawing.Point(63, 179)
        Me.lblr11.Name = "lblr11"
        Me.lblr11.Size = New System.Drawing.Size(41, 13)
        Me.lblr11.TabIndex = 26
        Me.lblr11.Text = "Count"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(1, 179)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 13)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Received:"
        '
        'lblspeed1
        '
        Me.lblspeed11.AutoSize = True
        Me.lblspeed11.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed11.Location = New System.Drawing.Point(63, 163)
        Me.lblspeed11.Name = "lblspeed11"
        Me.lblspeed11.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed11.TabIndex = 24
        Me.lblspeed11.Text = "Count"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(17, 163)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Speed:"
        '
        'lblf1
        '
        Me.lblf11.AutoSize = True
        Me.lblf11.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf11.Location = New System.Drawing.Point(63, 147)
        Me.lblf11.Name = "lblf11"
        Me.lblf11.Size = New System.Drawing.Size(41, 13)
        Me.lblf11.TabIndex = 13
        Me.lblf11.Text = "Count"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(34, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Fail:"
        '
        'Label1
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(7, 131)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(58, 13)
        Me.Label111.TabIndex = 11
        Me.Label111.Text = "Success:"
        '
        'lblsmstype1
        '
        Me.lblsmstype11.AutoSize = True
        Me.lblsmstype11.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype11.Name = "lblsmstype11"
        Me.lblsmstype11.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype11.TabIndex = 10
        Me.lblsmstype11.Text = "SMS Type"
        '
        'cmdstop1
        '
        Me.cmdstop11.Location = New System.Drawing.Point(96, 198)
        Me.cmdstop11.Name = "cmdstop11"
        Me.cmdstop11.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop11.TabIndex = 9
        Me.cmdstop11.Text = "Stop"
        Me.cmdstop11.UseVisualStyleBackColor = True
        '
        'cmdstart1
        '
        Me.cmdstart11.Location = New System.Drawing.Point(6, 198)
        Me.cmdstart11.Name = "cmdstart11"
        Me.cmdstart11.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart11.TabIndex = 8
        Me.cmdstart11.Text = "Start"
        Me.cmdstart11.UseVisualStyleBackColor = True
        '
        'lbls1
        '
        Me.lbls11.AutoSize = True
        Me.lbls11.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls11.Location = New System.Drawing.Point(63, 131)
        Me.lbls11.Name = "lbls11"
        Me.lbls11.Size = New System.Drawing.Size(41, 13)
        Me.lbls11.TabIndex = 7
        Me.lbls11.Text = "Count"
        '
        'lblstatus1
        '
        Me.lblstatus11.AutoSize = True
        Me.lblstatus11.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus11.Name = "lblstatus11"
        Me.lblstatus11.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus11.TabIndex = 6
        Me.lblstatus11.Text = "Status"
        '
        'lblmobile1
        '
        Me.lblmobile11.AutoSize = True
        Me.lblmobile11.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile11.Name = "lblmobile11"
        Me.lblmobile11.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile11.TabIndex = 4
        Me.lblmobile11.Text = "Mobile No"
        '
        'lbldetail1
        '
        Me.lbldetail11.AutoSize = True
        Me.lbldetail11.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail11.Name = "lbldetail11"
        Me.lbldetail11.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail11.TabIndex = 3
        Me.lbldetail11.Text = "Device Detail"
        '
        'lblinout1
        '
        Me.lblinout11.AutoSize = True
        Me.lblinout11.Location = New System.Drawing.Point(7, 55)
        Me.lblinout11.Name = "lblinout11"
        Me.lblinout11.Size = New System.Drawing.Size(47, 14)
        Me.lblinout11.TabIndex = 2
        Me.lblinout11.Text = "In Out"
        '
        'lblcom1
        '
        Me.lblcom11.AutoSize = True
        Me.lblcom11.Location = New System.Drawing.Point(7, 17)
        Me.lblcom11.Name = "lblcom11"
        Me.lblcom11.Size = New System.Drawing.Size(66, 14)
        Me.lblcom11.TabIndex = 1
        Me.lblcom11.Text = "COM Port"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 5000
        '
        'GroupBox2
        '
        Me.GroupBox12.Controls.Add(Me.PBSignal12)
        Me.GroupBox12.Controls.Add(Me.lblmobno12)
        Me.GroupBox12.Controls.Add(Me.Label18)
        Me.GroupBox12.Controls.Add(Me.lblr12)
        Me.GroupBox12.Controls.Add(Me.Label22)
        Me.GroupBox12.Controls.Add(Me.lblspeed12)
        Me.GroupBox12.Controls.Add(Me.Label26)
        Me.GroupBox12.Controls.Add(Me.lblf12)
        Me.GroupBox12.Controls.Add(Me.Label4)
        Me.GroupBox12.Controls.Add(Me.Label5)
        Me.GroupBox12.Controls.Add(Me.lbls12)
        Me.GroupBox12.Controls.Add(Me.lblsmstype12)
        Me.GroupBox12.Controls.Add(Me.cmdstop12)
        Me.GroupBox12.Controls.Add(Me.cmdstart12)
        Me.GroupBox12.Controls.Add(Me.lblstatus12)
        Me.GroupBox12.Controls.Add(Me.lblmobile12)
        Me.GroupBox12.Controls.Add(Me.lbldetail12)
        Me.GroupBox12.Controls.Add(Me.lblinout12)
        Me.GroupBox12.Controls.Add(Me.lblcom12)
        Me.GroupBox12.Location = New System.Drawing.Point(176, -1)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox12.TabIndex = 3
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Channel12"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(99, 163)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(70, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "(SMS/Min.)"
        '
        'lblr2
        '
        Me.lblr12.AutoSize = True
        Me.lblr12.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr12.Location = New System.Drawing.Point(63, 179)
        Me.lblr12.Name = "lblr12"
        Me.lblr12.Size = New System.Drawing.Size(41, 13)
        Me.lblr12.TabIndex = 31
        Me.lblr12.Text = "Count"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(1, 179)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 13)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "Received:"
        '
        'lblspeed2
        '
        Me.lblspeed12.AutoSize = True
        Me.lblspeed12.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed12.Location = New System.Drawing.Point(63, 163)
        Me.lblspeed12.Name = "lblspeed12"
        Me.lblspeed12.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed12.TabIndex = 29
        Me.lblspeed12.Text = "Count"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(17, 163)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(48, 13)
        Me.Label26.TabIndex = 28
        Me.Label26.Text = "Speed:"
        '
        'lblf2
        '
        Me.lblf12.AutoSize = True
        Me.lblf12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf12.Location = New System.Drawing.Point(63, 147)
        Me.lblf12.Name = "lblf12"
        Me.lblf12.Size = New System.Drawing.Size(41, 13)
        Me.lblf12.TabIndex = 17
        Me.lblf12.Text = "Count"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(34, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Fail:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Success:"
        '
        'lbls2
        '
        Me.lbls12.AutoSize = True
        Me.lbls12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls12.Location = New System.Drawing.Point(63, 131)
        Me.lbls12.Name = "lbls12"
        Me.lbls12.Size = New System.Drawing.Size(41, 13)
        Me.lbls12.TabIndex = 14
        Me.lbls12.Text = "Count"
        '
        'lblsmstype2
        '
        Me.lblsmstype12.AutoSize = True
        Me.lblsmstype12.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype12.Name = "lblsmstype12"
        Me.lblsmstype12.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype12.TabIndex = 10
        Me.lblsmstype12.Text = "SMS Type"
        '
        'cmdstop2
        '
        Me.cmdstop12.Location = New System.Drawing.Point(96, 198)
        Me.cmdstop12.Name = "cmdstop12"
        Me.cmdstop12.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop12.TabIndex = 9
        Me.cmdstop12.Text = "Stop"
        Me.cmdstop12.UseVisualStyleBackColor = True
        '
        'cmdstart2
        '
        Me.cmdstart12.Location = New System.Drawing.Point(6, 198)
        Me.cmdstart12.Name = "cmdstart12"
        Me.cmdstart12.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart12.TabIndex = 8
        Me.cmdstart12.Text = "Start"
        Me.cmdstart12.UseVisualStyleBackColor = True
        '
        'lblstatus2
        '
        Me.lblstatus12.AutoSize = True
        Me.lblstatus12.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus12.Name = "lblstatus12"
        Me.lblstatus12.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus12.TabIndex = 6
        Me.lblstatus12.Text = "Status"
        '
        'lblmobile2
        '
        Me.lblmobile12.AutoSize = True
        Me.lblmobile12.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile12.Name = "lblmobile12"
        Me.lblmobile12.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile12.TabIndex = 4
        Me.lblmobile12.Text = "Mobile No"
        '
        'lbldetail2
        '
        Me.lbldetail12.AutoSize = True
        Me.lbldetail12.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail12.Name = "lbldetail12"
        Me.lbldetail12.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail12.TabIndex = 3
        Me.lbldetail12.Text = "Device Detail"
        '
        'lblinout2
        '
        Me.lblinout12.AutoSize = True
        Me.lblinout12.Location = New System.Drawing.Point(7, 55)
        Me.lblinout12.Name = "lblinout12"
        Me.lblinout12.Size = New System.Drawing.Size(47, 14)
        Me.lblinout12.TabIndex = 2
        Me.lblinout12.Text = "In Out"
        '
        'lblcom2
        '
        Me.lblcom12.AutoSize = True
        Me.lblcom12.Location = New System.Drawing.Point(7, 17)
        Me.lblcom12.Name = "lblcom12"
        Me.lblcom12.Size = New System.Drawing.Size(66, 14)
        Me.lblcom12.TabIndex = 1
        Me.lblcom12.Text = "COM Port"
        '
        'GroupBox3
        '
        Me.GroupBox13.Controls.Add(Me.Label27)
        Me.GroupBox13.Controls.Add(Me.lblmobno13)
        Me.GroupBox13.Controls.Add(Me.lblr13)
        Me.GroupBox13.Controls.Add(Me.Label31)
        Me.GroupBox13.Controls.Add(Me.lblspeed13)
        Me.GroupBox13.Controls.Add(Me.Label33)
        Me.GroupBox13.Controls.Add(Me.PBSignal13)
        Me.GroupBox13.Controls.Add(Me.lblf13)
        Me.GroupBox13.Controls.Add(Me.Label8)
        Me.GroupBox13.Controls.Add(Me.Label9)
        Me.GroupBox13.Controls.Add(Me.lbls13)
        Me.GroupBox13.Controls.Add(Me.lblsmstype13)
        Me.GroupBox13.Controls.Add(Me.cmdstop13)
        Me.GroupBox13.Controls.Add(Me.cmdstart13)
        Me.GroupBox13.Controls.Add(Me.lblstatus13)
        Me.GroupBox13.Controls.Add(Me.lblmobile13)
        Me.GroupBox13.Controls.Add(Me.lbldetail13)
        Me.GroupBox13.Controls.Add(Me.lblinout13)
        Me.GroupBox13.Controls.Add(Me.lblcom13)
        Me.GroupBox13.Location = New System.Drawing.Point(347, -1)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox13.TabIndex = 4
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Channel13"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(100, 163)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(70, 13)
        Me.Label27.TabIndex = 32
        Me.Label27.Text = "(SMS/Min.)"
        '
        'lblr3
        '
        Me.lblr13.AutoSize = True
        Me.lblr13.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr13.Location = New System.Drawing.Point(64, 179)
        Me.lblr13.Name = "lblr13"
        Me.lblr13.Size = New System.Drawing.Size(41, 13)
        Me.lblr13.TabIndex = 31
        Me.lblr13.Text = "Count"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(2, 179)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(64, 13)
        Me.Label31.TabIndex = 30
        Me.Label31.Text = "Received:"
        '
        'lblspeed3
        '
        Me.lblspeed13.AutoSize = True
        Me.lblspeed13.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed13.Location = New System.Drawing.Point(64, 163)
        Me.lblspeed13.Name = "lblspeed13"
        Me.lblspeed13.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed13.TabIndex = 29
        Me.lblspeed13.Text = "Count"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(18, 163)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 13)
        Me.Label33.TabIndex = 28
        Me.Label33.Text = "Speed:"
        '
        'lblf3
        '
        Me.lblf13.AutoSize = True
        Me.lblf13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf13.Location = New System.Drawing.Point(64, 147)
        Me.lblf13.Name = "lblf13"
        Me.lblf13.Size = New System.Drawing.Size(41, 13)
        Me.lblf13.TabIndex = 17
        Me.lblf13.Text = "Count"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(35, 147)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Fail:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 131)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Success:"
        '
        'lbls3
        '
        Me.lbls13.AutoSize = True
        Me.lbls13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls13.Location = New System.Drawing.Point(64, 131)
        Me.lbls13.Name = "lbls13"
        Me.lbls13.Size = New System.Drawing.Size(41, 13)
        Me.lbls13.TabIndex = 14
        Me.lbls13.Text = "Count"
        '
        'lblsmstype3
        '
        Me.lblsmstype13.AutoSize = True
        Me.lblsmstype13.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype13.Name = "lblsmstype13"
        Me.lblsmstype13.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype13.TabIndex = 10
        Me.lblsmstype13.Text = "SMS Type"
        '
        'cmdstop3
        '
        Me.cmdstop13.Location = New System.Drawing.Point(96, 198)
        Me.cmdstop13.Name = "cmdstop13"
        Me.cmdstop13.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop13.TabIndex = 9
        Me.cmdstop13.Text = "Stop"
        Me.cmdstop13.UseVisualStyleBackColor = True
        '
        'cmdstart3
        '
        Me.cmdstart13.Location = New System.Drawing.Point(6, 198)
        Me.cmdstart13.Name = "cmdstart13"
        Me.cmdstart13.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart13.TabIndex = 8
        Me.cmdstart13.Text = "Start"
        Me.cmdstart13.UseVisualStyleBackColor = True
        '
        'lblstatus3
        '
        Me.lblstatus13.AutoSize = True
        Me.lblstatus13.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus13.Name = "lblstatus13"
        Me.lblstatus13.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus13.TabIndex = 6
        Me.lblstatus13.Text = "Status"
        '
        'lblmobile3
        '
        Me.lblmobile13.AutoSize = True
        Me.lblmobile13.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile13.Name = "lblmobile13"
        Me.lblmobile13.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile13.TabIndex = 4
        Me.lblmobile13.Text = "Mobile No"
        '
        'lbldetail3
        '
        Me.lbldetail13.AutoSize = True
        Me.lbldetail13.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail13.Name = "lbldetail13"
        Me.lbldetail13.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail13.TabIndex = 3
        Me.lbldetail13.Text = "Device Detail"
        '
        'lblinout3
        '
        Me.lblinout13.AutoSize = True
        Me.lblinout13.Location = New System.Drawing.Point(7, 55)
        Me.lblinout13.Name = "lblinout13"
        Me.lblinout13.Size = New System.Drawing.Size(47, 14)
        Me.lblinout13.TabIndex = 2
        Me.lblinout13.Text = "In Out"
        '
        'lblcom3
        '
        Me.lblcom13.AutoSize = True
        Me.lblcom13.Location = New System.Drawing.Point(7, 17)
        Me.lblcom13.Name = "lblcom13"
        Me.lblcom13.Size = New System.Drawing.Size(66, 14)
        Me.lblcom13.TabIndex = 1
        Me.lblcom13.Text = "COM Port"
        '
        'GroupBox4
        '
        Me.GroupBox14.Controls.Add(Me.Label34)
        Me.GroupBox14.Controls.Add(Me.lblmobno14)
        Me.GroupBox14.Controls.Add(Me.lblr14)
        Me.GroupBox14.Controls.Add(Me.Label36)
        Me.GroupBox14.Controls.Add(Me.lblspeed14)
        Me.GroupBox14.Controls.Add(Me.Label38)
        Me.GroupBox14.Controls.Add(Me.lblf14)
        Me.GroupBox14.Controls.Add(Me.Label12)
        Me.GroupBox14.Controls.Add(Me.Label13)
        Me.GroupBox14.Controls.Add(Me.PBSignal14)
        Me.GroupBox14.Controls.Add(Me.lbls14)
        Me.GroupBox14.Controls.Add(Me.lblsmstype14)
        Me.GroupBox14.Controls.Add(Me.cmdstop14)
        Me.GroupBox14.Controls.Add(Me.cmdstart14)
        Me.GroupBox14.Controls.Add(Me.lblstatus14)
        Me.GroupBox14.Controls.Add(Me.lblmobile14)
        Me.GroupBox14.Controls.Add(Me.lbldetail14)
        Me.GroupBox14.Controls.Add(Me.lblinout14)
        Me.GroupBox14.Controls.Add(Me.lblcom14)
        Me.GroupBox14.Location = New System.Drawing.Point(518, -1)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox14.TabIndex = 5
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Channel14"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(99, 163)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(70, 13)
        Me.Label34.TabIndex = 32
        Me.Label34.Text = "(SMS/Min.)"
        '
        'lblr4
        '
        Me.lblr14.AutoSize = True
        Me.lblr14.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr14.Location = New System.Drawing.Point(63, 179)
        Me.lblr14.Name = "lblr14"
        Me.lblr14.Size = New System.Drawing.Size(41, 13)
        Me.lblr14.TabIndex = 31
        Me.lblr14.Text = "Count"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(1, 179)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(64, 13)
        Me.Label36.TabIndex = 30
        Me.Label36.Text = "Received:"
        '
        'lblspeed4
        '
        Me.lblspeed14.AutoSize = True
        Me.lblspeed14.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed14.Location = New System.Drawing.Point(63, 163)
        Me.lblspeed14.Name = "lblspeed14"
        Me.lblspeed14.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed14.TabIndex = 29
        Me.lblspeed14.Text = "Count"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(17, 163)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(48, 13)
        Me.Label38.TabIndex = 28
        Me.Label38.Text = "Speed:"
        '
        'lblf4
        '
        Me.lblf14.AutoSize = True
        Me.lblf14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf14.Location = New System.Drawing.Point(63, 147)
        Me.lblf14.Name = "lblf14"
        Me.lblf14.Size = New System.Drawing.Size(41, 13)
        Me.lblf14.TabIndex = 17
        Me.lblf14.Text = "Count"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(34, 147)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 13)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Fail:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 131)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Success:"
        '
        'lbls4
        '
        Me.lbls14.AutoSize = True
        Me.lbls14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls14.Location = New System.Drawing.Point(63, 131)
        Me.lbls14.Name = "lbls14"
        Me.lbls14.Size = New System.Drawing.Size(41, 13)
        Me.lbls14.TabIndex = 14
        Me.lbls14.Text = "Count"
        '
        'lblsmstype4
        '
        Me.lblsmstype14.AutoSize = True
        Me.lblsmstype14.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype14.Name = "lblsmstype14"
        Me.lblsmstype14.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype14.TabIndex = 10
        Me.lblsmstype14.Text = "SMS Type"
        '
        'cmdstop4
        '
        Me.cmdstop14.Location = New System.Drawing.Point(96, 198)
        Me.cmdstop14.Name = "cmdstop14"
        Me.cmdstop14.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop14.TabIndex = 9
        Me.cmdstop14.Text = "Stop"
        Me.cmdstop14.UseVisualStyleBackColor = True
        '
        'cmdstart4
        '
        Me.cmdstart14.Location = New System.Drawing.Point(6, 198)
        Me.cmdstart14.Name = "cmdstart14"
        Me.cmdstart14.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart14.TabIndex = 8
        Me.cmdstart14.Text = "Start"
        Me.cmdstart14.UseVisualStyleBackColor = True
        '
        'lblstatus4
        '
        Me.lblstatus14.AutoSize = True
        Me.lblstatus14.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus14.Name = "lblstatus14"
        Me.lblstatus14.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus14.TabIndex = 6
        Me.lblstatus14.Text = "Status"
        '
        'lblmobile4
        '
        Me.lblmobile14.AutoSize = True
        Me.lblmobile14.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile14.Name = "lblmobile14"
        Me.lblmobile14.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile14.TabIndex = 4
        Me.lblmobile14.Text = "Mobile No"
        '
        'lbldetail4
        '
        Me.lbldetail14.AutoSize = True
        Me.lbldetail14.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail14.Name = "lbldetail14"
        Me.lbldetail14.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail14.TabIndex = 3
        Me.lbldetail14.Text = "Device Detail"
        '
        'lblinout4
        '
        Me.lblinout14.AutoSize = True
        Me.lblinout14.Location = New System.Drawing.Point(7, 55)
        Me.lblinout14.Name = "lblinout14"
        Me.lblinout14.Size = New System.Drawing.Size(47, 14)
        Me.lblinout14.TabIndex = 2
        Me.lblinout14.Text = "In Out"
        '
        'lblcom4
        '
        Me.lblcom14.AutoSize = True
        Me.lblcom14.Location = New System.Drawing.Point(7, 17)
        Me.lblcom14.Name = "lblcom14"
        Me.lblcom14.Size = New System.Drawing.Size(66, 14)
        Me.lblcom14.TabIndex = 1
        Me.lblcom14.Text = "COM Port"
        '
        'GroupBox5
        '
        Me.GroupBox15.Controls.Add(Me.Label39)
        Me.GroupBox15.Controls.Add(Me.lblmobno15)
        Me.GroupBox15.Controls.Add(Me.lblr15)
        Me.GroupBox15.Controls.Add(Me.Label41)
        Me.GroupBox15.Controls.Add(Me.lblspeed15)
        Me.GroupBox15.Controls.Add(Me.Label43)
        Me.GroupBox15.Controls.Add(Me.lblf15)
        Me.GroupBox15.Controls.Add(Me.PBSignal15)
        Me.GroupBox15.Controls.Add(Me.Label16)
        Me.GroupBox15.Controls.Add(Me.Label17)
        Me.GroupBox15.Controls.Add(Me.lbls15)
        Me.GroupBox15.Controls.Add(Me.lblsmstype15)
        Me.GroupBox15.Controls.Add(Me.cmdstop15)
        Me.GroupBox15.Controls.Add(Me.cmdstart15)
        Me.GroupBox15.Controls.Add(Me.lblstatus15)
        Me.GroupBox15.Controls.Add(Me.lblmobile15)
        Me.GroupBox15.Controls.Add(Me.lbldetail15)
        Me.GroupBox15.Controls.Add(Me.lblinout15)
        Me.GroupBox15.Controls.Add(Me.lblcom15)
        Me.GroupBox15.Location = New System.Drawing.Point(689, -1)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox15.TabIndex = 6
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Channel15"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(100, 163)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(70, 13)
        Me.Label39.TabIndex = 32
        Me.Label39.Text = "(SMS/Min.)"
        '
        'lblr5
        '
        Me.lblr15.AutoSize = True
        Me.lblr15.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr15.Location = New System.Drawing.Point(64, 179)
        Me.lblr15.Name = "lblr15"
        Me.lblr15.Size = New System.Drawing.Size(41, 13)
        Me.lblr15.TabIndex = 31
        Me.lblr15.Text = "Count"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(2, 179)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(64, 13)
        Me.Label41.TabIndex = 30
        Me.Label41.Text = "Received:"
        '
        'lblspeed5
        '
        Me.lblspeed15.AutoSize = True
        Me.lblspeed15.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed15.Location = New System.Drawing.Point(64, 163)
        Me.lblspeed15.Name = "lblspeed15"
        Me.lblspeed15.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed15.TabIndex = 29
        Me.lblspeed15.Text = "Count"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(18, 163)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(48, 13)
        Me.Label43.TabIndex = 28
        Me.Label43.Text = "Speed:"
        '
        'lblf5
        '
        Me.lblf15.AutoSize = True
        Me.lblf15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf15.Location = New System.Drawing.Point(64, 147)
        Me.lblf15.Name = "lblf15"
        Me.lblf15.Size = New System.Drawing.Size(41, 13)
        Me.lblf15.TabIndex = 17
        Me.lblf15.Text = "Count"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(35, 147)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 13)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Fail:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(8, 131)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 13)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "Success:"
        '
        'lbls5
        '
        Me.lbls15.AutoSize = True
        Me.lbls15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls15.Location = New System.Drawing.Point(64, 131)
        Me.lbls15.Name = "lbls15"
        Me.lbls15.Size = New System.Drawing.Size(41, 13)
        Me.lbls15.TabIndex = 14
        Me.lbls15.Text = "Count"
        '
        'lblsmstype5
        '
        Me.lblsmstype15.AutoSize = True
        Me.lblsmstype15.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype15.Name = "lblsmstype15"
        Me.lblsmstype15.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype15.TabIndex = 10
        Me.lblsmstype15.Text = "SMS Type"
        '
        'cmdstop5
        '
        Me.cmdstop15.Location = New System.Drawing.Point(96, 198)
        Me.cmdstop15.Name = "cmdstop15"
        Me.cmdstop15.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop15.TabIndex = 9
        Me.cmdstop15.Text = "Stop"
        Me.cmdstop15.UseVisualStyleBackColor = True
        '
        'cmdstart5
        '
        Me.cmdstart15.Location = New System.Drawing.Point(6, 198)
        Me.cmdstart15.Name = "cmdstart15"
        Me.cmdstart15.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart15.TabIndex = 8
        Me.cmdstart15.Text = "Start"
        Me.cmdstart15.UseVisualStyleBackColor = True
        '
        'lblstatus5
        '
        Me.lblstatus15.AutoSize = True
        Me.lblstatus15.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus15.Name = "lblstatus15"
        Me.lblstatus15.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus15.TabIndex = 6
        Me.lblstatus15.Text = "Status"
        '
        'lblmobile5
        '
        Me.lblmobile15.AutoSize = True
        Me.lblmobile15.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile15.Name = "lblmobile15"
        Me.lblmobile15.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile15.TabIndex = 4
        Me.lblmobile15.Text = "Mobile No"
        '
        'lbldetail5
        '
        Me.lbldetail15.AutoSize = True
        Me.lbldetail15.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail15.Name = "lbldetail15"
        Me.lbldetail15.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail15.TabIndex = 3
        Me.lbldetail15.Text = "Device Detail"
        '
        'lblinout5
        '
        Me.lblinout15.AutoSize = True
        Me.lblinout15.Location = New System.Drawing.Point(7, 55)
        Me.lblinout15.Name = "lblinout15"
        Me.lblinout15.Size = New System.Drawing.Size(47, 14)
        Me.lblinout15.TabIndex = 2
        Me.lblinout15.Text = "In Out"
        '
        'lblcom5
        '
        Me.lblcom15.AutoSize = True
        Me.lblcom15.Location = New System.Drawing.Point(7, 17)
        Me.lblcom15.Name = "lblcom15"
        Me.lblcom15.Size = New System.Drawing.Size(66, 14)
        Me.lblcom15.TabIndex = 1
        Me.lblcom15.Text = "COM Port"
        '
        'GroupBox7
        '
        Me.GroupBox17.Controls.Add(Me.Label49)
        Me.GroupBox17.Controls.Add(Me.lblmobno17)
        Me.GroupBox17.Controls.Add(Me.lblr17)
        Me.GroupBox17.Controls.Add(Me.Label51)
        Me.GroupBox17.Controls.Add(Me.PBSignal17)
        Me.GroupBox17.Controls.Add(Me.lblspeed17)
        Me.GroupBox17.Controls.Add(Me.Label53)
        Me.GroupBox17.Controls.Add(Me.lblf17)
        Me.GroupBox17.Controls.Add(Me.Label14)
        Me.GroupBox17.Controls.Add(Me.Label15)
        Me.GroupBox17.Controls.Add(Me.lbls17)
        Me.GroupBox17.Controls.Add(Me.lblsmstype17)
        Me.GroupBox17.Controls.Add(Me.cmdstop17)
        Me.GroupBox17.Controls.Add(Me.cmdstart17)
        Me.GroupBox17.Controls.Add(Me.lblstatus17)
        Me.GroupBox17.Controls.Add(Me.lblmobile17)
        Me.GroupBox17.Controls.Add(Me.lbldetail17)
        Me.GroupBox17.Controls.Add(Me.lblinout17)
        Me.GroupBox17.Controls.Add(Me.lblcom17)
        Me.GroupBox17.Location = New System.Drawing.Point(176, 224)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox17.TabIndex = 8
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Channel17"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(99, 162)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(70, 13)
        Me.Label49.TabIndex = 37
        Me.Label49.Text = "(SMS/Min.)"
        '
        'lblr7
        '
        Me.lblr17.AutoSize = True
        Me.lblr17.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr17.Location = New System.Drawing.Point(63, 178)
        Me.lblr17.Name = "lblr17"
        Me.lblr17.Size = New System.Drawing.Size(41, 13)
        Me.lblr17.TabIndex = 36
        Me.lblr17.Text = "Count"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(1, 178)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(64, 13)
        Me.Label51.TabIndex = 35
        Me.Label51.Text = "Received:"
        '
        'lblspeed7
        '
        Me.lblspeed17.AutoSize = True
        Me.lblspeed17.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed17.Location = New System.Drawing.Point(63, 162)
        Me.lblspeed17.Name = "lblspeed17"
        Me.lblspeed17.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed17.TabIndex = 34
        Me.lblspeed17.Text = "Count"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(17, 162)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(48, 13)
        Me.Label53.TabIndex = 33
        Me.Label53.Text = "Speed:"
        '
        'lblf7
        '
        Me.lblf17.AutoSize = True
        Me.lblf17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf17.Location = New System.Drawing.Point(63, 146)
        Me.lblf17.Name = "lblf17"
        Me.lblf17.Size = New System.Drawing.Size(41, 13)
        Me.lblf17.TabIndex = 17
        Me.lblf17.Text = "Count"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(34, 146)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 13)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "Fail:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(7, 130)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 13)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Success:"
        '
        'lbls7
        '
        Me.lbls17.AutoSize = True
        Me.lbls17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls17.Location = New System.Drawing.Point(63, 130)
        Me.lbls17.Name = "lbls17"
        Me.lbls17.Size = New System.Drawing.Size(41, 13)
        Me.lbls17.TabIndex = 14
        Me.lbls17.Text = "Count"
        '
        'lblsmstype7
        '
        Me.lblsmstype17.AutoSize = True
        Me.lblsmstype17.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype17.Name = "lblsmstype17"
        Me.lblsmstype17.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype17.TabIndex = 10
        Me.lblsmstype17.Text = "SMS Type"
        '
        'cmdstop7
        '
        Me.cmdstop17.Location = New System.Drawing.Point(96, 199)
        Me.cmdstop17.Name = "cmdstop17"
        Me.cmdstop17.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop17.TabIndex = 9
        Me.cmdstop17.Text = "Stop"
        Me.cmdstop17.UseVisualStyleBackColor = True
        '
        'cmdstart7
        '
        Me.cmdstart17.Location = New System.Drawing.Point(6, 199)
        Me.cmdstart17.Name = "cmdstart17"
        Me.cmdstart17.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart17.TabIndex = 8
        Me.cmdstart17.Text = "Start"
        Me.cmdstart17.UseVisualStyleBackColor = True
        '
        'lblstatus7
        '
        Me.lblstatus17.AutoSize = True
        Me.lblstatus17.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus17.Name = "lblstatus17"
        Me.lblstatus17.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus17.TabIndex = 6
        Me.lblstatus17.Text = "Status"
        '
        'lblmobile7
        '
        Me.lblmobile17.AutoSize = True
        Me.lblmobile17.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile17.Name = "lblmobile17"
        Me.lblmobile17.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile17.TabIndex = 4
        Me.lblmobile17.Text = "Mobile No"
        '
        'lbldetail7
        '
        Me.lbldetail17.AutoSize = True
        Me.lbldetail17.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail17.Name = "lbldetail17"
        Me.lbldetail17.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail17.TabIndex = 3
        Me.lbldetail17.Text = "Device Detail"
        '
        'lblinout7
        '
        Me.lblinout17.AutoSize = True
        Me.lblinout17.Location = New System.Drawing.Point(7, 55)
        Me.lblinout17.Name = "lblinout17"
        Me.lblinout17.Size = New System.Drawing.Size(47, 14)
        Me.lblinout17.TabIndex = 2
        Me.lblinout17.Text = "In Out"
        '
        'lblcom7
        '
        Me.lblcom17.AutoSize = True
        Me.lblcom17.Location = New System.Drawing.Point(7, 17)
        Me.lblcom17.Name = "lblcom17"
        Me.lblcom17.Size = New System.Drawing.Size(66, 14)
        Me.lblcom17.TabIndex = 1
        Me.lblcom17.Text = "COM Port"
        '
        'GroupBox8
        '
        Me.GroupBox18.Controls.Add(Me.PBSignal18)
        Me.GroupBox18.Controls.Add(Me.lblmobno18)
        Me.GroupBox18.Controls.Add(Me.Label54)
        Me.GroupBox18.Controls.Add(Me.lblr18)
        Me.GroupBox18.Controls.Add(Me.Label56)
        Me.GroupBox18.Controls.Add(Me.lblspeed18)
        Me.GroupBox18.Controls.Add(Me.Label58)
        Me.GroupBox18.Controls.Add(Me.lblf18)
        Me.GroupBox18.Controls.Add(Me.Label20)
        Me.GroupBox18.Controls.Add(Me.Label21)
        Me.GroupBox18.Controls.Add(Me.lbls18)
        Me.GroupBox18.Controls.Add(Me.lblsmstype18)
        Me.GroupBox18.Controls.Add(Me.cmdstop18)
        Me.GroupBox18.Controls.Add(Me.cmdstart18)
        Me.GroupBox18.Controls.Add(Me.lblstatus18)
        Me.GroupBox18.Controls.Add(Me.lblmobile18)
        Me.GroupBox18.Controls.Add(Me.lbldetail18)
        Me.GroupBox18.Controls.Add(Me.lblinout18)
        Me.GroupBox18.Controls.Add(Me.lblcom18)
        Me.GroupBox18.Location = New System.Drawing.Point(347, 224)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox18.TabIndex = 9
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Channel18"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(100, 162)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(70, 13)
        Me.Label54.TabIndex = 37
        Me.Label54.Text = "(SMS/Min.)"
        '
        'lblr8
        '
        Me.lblr18.AutoSize = True
        Me.lblr18.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr18.Location = New System.Drawing.Point(64, 178)
        Me.lblr18.Name = "lblr18"
        Me.lblr18.Size = New System.Drawing.Size(41, 13)
        Me.lblr18.TabIndex = 36
        Me.lblr18.Text = "Count"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(2, 178)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(64, 13)
        Me.Label56.TabIndex = 35
        Me.Label56.Text = "Received:"
        '
        'lblspeed8
        '
        Me.lblspeed18.AutoSize = True
        Me.lblspeed18.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed18.Location = New System.Drawing.Point(64, 162)
        Me.lblspeed18.Name = "lblspeed18"
        Me.lblspeed18.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed18.TabIndex = 34
        Me.lblspeed18.Text = "Count"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(18, 162)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(48, 13)
        Me.Label58.TabIndex = 33
        Me.Label58.Text = "Speed:"
        '
        'lblf8
        '
        Me.lblf18.AutoSize = True
        Me.lblf18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf18.Location = New System.Drawing.Point(64, 146)
        Me.lblf18.Name = "lblf18"
        Me.lblf18.Size = New System.Drawing.Size(41, 13)
        Me.lblf18.TabIndex = 17
        Me.lblf18.Text = "Count"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(35, 146)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(31, 13)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "Fail:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 130)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(58, 13)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "Success:"
        '
        'lbls8
        '
        Me.lbls18.AutoSize = True
        Me.lbls18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls18.Location = New System.Drawing.Point(64, 130)
        Me.lbls18.Name = "lbls18"
        Me.lbls18.Size = New System.Drawing.Size(41, 13)
        Me.lbls18.TabIndex = 14
        Me.lbls18.Text = "Count"
        '
        'lblsmstype8
        '
        Me.lblsmstype18.AutoSize = True
        Me.lblsmstype18.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype18.Name = "lblsmstype18"
        Me.lblsmstype18.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype18.TabIndex = 10
        Me.lblsmstype18.Text = "SMS Type"
        '
        'cmdstop8
        '
        Me.cmdstop18.Location = New System.Drawing.Point(96, 199)
        Me.cmdstop18.Name = "cmdstop18"
        Me.cmdstop18.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop18.TabIndex = 9
        Me.cmdstop18.Text = "Stop"
        Me.cmdstop18.UseVisualStyleBackColor = True
        '
        'cmdstart8
        '
        Me.cmdstart18.Location = New System.Drawing.Point(6, 199)
        Me.cmdstart18.Name = "cmdstart18"
        Me.cmdstart18.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart18.TabIndex = 8
        Me.cmdstart18.Text = "Start"
        Me.cmdstart18.UseVisualStyleBackColor = True
        '
        'lblstatus8
        '
        Me.lblstatus18.AutoSize = True
        Me.lblstatus18.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus18.Name = "lblstatus18"
        Me.lblstatus18.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus18.TabIndex = 6
        Me.lblstatus18.Text = "Status"
        '
        'lblmobile8
        '
        Me.lblmobile18.AutoSize = True
        Me.lblmobile18.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile18.Name = "lblmobile18"
        Me.lblmobile18.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile18.TabIndex = 4
        Me.lblmobile18.Text = "Mobile No"
        '
        'lbldetail8
        '
        Me.lbldetail18.AutoSize = True
        Me.lbldetail18.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail18.Name = "lbldetail18"
        Me.lbldetail18.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail18.TabIndex = 3
        Me.lbldetail18.Text = "Device Detail"
        '
        'lblinout8
        '
        Me.lblinout18.AutoSize = True
        Me.lblinout18.Location = New System.Drawing.Point(7, 55)
        Me.lblinout18.Name = "lblinout18"
        Me.lblinout18.Size = New System.Drawing.Size(47, 14)
        Me.lblinout18.TabIndex = 2
        Me.lblinout18.Text = "In Out"
        '
        'lblcom8
        '
        Me.lblcom18.AutoSize = True
        Me.lblcom18.Location = New System.Drawing.Point(7, 17)
        Me.lblcom18.Name = "lblcom18"
        Me.lblcom18.Size = New System.Drawing.Size(66, 14)
        Me.lblcom18.TabIndex = 1
        Me.lblcom18.Text = "COM Port"
        '
        'GroupBox9
        '
        Me.GroupBox19.Controls.Add(Me.lblmobno19)
        Me.GroupBox19.Controls.Add(Me.Label59)
        Me.GroupBox19.Controls.Add(Me.lblr19)
        Me.GroupBox19.Controls.Add(Me.PBSignal19)
        Me.GroupBox19.Controls.Add(Me.Label61)
        Me.GroupBox19.Controls.Add(Me.lblspeed19)
        Me.GroupBox19.Controls.Add(Me.Label63)
        Me.GroupBox19.Controls.Add(Me.lblf19)
        Me.GroupBox19.Controls.Add(Me.Label24)
        Me.GroupBox19.Controls.Add(Me.Label25)
        Me.GroupBox19.Controls.Add(Me.lbls19)
        Me.GroupBox19.Controls.Add(Me.lblsmstype19)
        Me.GroupBox19.Controls.Add(Me.cmdstop19)
        Me.GroupBox19.Controls.Add(Me.cmdstart19)
        Me.GroupBox19.Controls.Add(Me.lblstatus19)
        Me.GroupBox19.Controls.Add(Me.lblmobile19)
        Me.GroupBox19.Controls.Add(Me.lbldetail19)
        Me.GroupBox19.Controls.Add(Me.lblinout19)
        Me.GroupBox19.Controls.Add(Me.lblcom19)
        Me.GroupBox19.Location = New System.Drawing.Point(518, 224)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox19.TabIndex = 10
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Channel19"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(99, 162)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(70, 13)
        Me.Label59.TabIndex = 37
        Me.Label59.Text = "(SMS/Min.)"
        '
        'lblr9
        '
        Me.lblr19.AutoSize = True
        Me.lblr19.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr19.Location = New System.Drawing.Point(63, 178)
        Me.lblr19.Name = "lblr19"
        Me.lblr19.Size = New System.Drawing.Size(41, 13)
        Me.lblr19.TabIndex = 36
        Me.lblr19.Text = "Count"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(1, 178)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(64, 13)
        Me.Label61.TabIndex = 35
        Me.Label61.Text = "Received:"
        '
        'lblspeed9
        '
        Me.lblspeed19.AutoSize = True
        Me.lblspeed19.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed19.Location = New System.Drawing.Point(63, 162)
        Me.lblspeed19.Name = "lblspeed19"
        Me.lblspeed19.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed19.TabIndex = 34
        Me.lblspeed19.Text = "Count"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(17, 162)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(48, 13)
        Me.Label63.TabIndex = 33
        Me.Label63.Text = "Speed:"
        '
        'lblf9
        '
        Me.lblf19.AutoSize = True
        Me.lblf19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf19.Location = New System.Drawing.Point(63, 146)
        Me.lblf19.Name = "lblf19"
        Me.lblf19.Size = New System.Drawing.Size(41, 13)
        Me.lblf19.TabIndex = 17
        Me.lblf19.Text = "Count"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(34, 146)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(31, 13)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "Fail:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(7, 130)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 13)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "Success:"
        '
        'lbls9
        '
        Me.lbls19.AutoSize = True
        Me.lbls19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls19.Location = New System.Drawing.Point(63, 130)
        Me.lbls19.Name = "lbls19"
        Me.lbls19.Size = New System.Drawing.Size(41, 13)
        Me.lbls19.TabIndex = 14
        Me.lbls19.Text = "Count"
        '
        'lblsmstype9
        '
        Me.lblsmstype19.AutoSize = True
        Me.lblsmstype19.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype19.Name = "lblsmstype19"
        Me.lblsmstype19.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype19.TabIndex = 10
        Me.lblsmstype19.Text = "SMS Type"
        '
        'cmdstop9
        '
        Me.cmdstop19.Location = New System.Drawing.Point(96, 199)
        Me.cmdstop19.Name = "cmdstop19"
        Me.cmdstop19.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop19.TabIndex = 9
        Me.cmdstop19.Text = "Stop"
        Me.cmdstop19.UseVisualStyleBackColor = True
        '
        'cmdstart9
        '
        Me.cmdstart19.Location = New System.Drawing.Point(6, 199)
        Me.cmdstart19.Name = "cmdstart19"
        Me.cmdstart19.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart19.TabIndex = 8
        Me.cmdstart19.Text = "Start"
        Me.cmdstart19.UseVisualStyleBackColor = True
        '
        'lblstatus9
        '
        Me.lblstatus19.AutoSize = True
        Me.lblstatus19.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus19.Name = "lblstatus19"
        Me.lblstatus19.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus19.TabIndex = 6
        Me.lblstatus19.Text = "Status"
        '
        'lblmobile9
        '
        Me.lblmobile19.AutoSize = True
        Me.lblmobile19.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile19.Name = "lblmobile19"
        Me.lblmobile19.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile19.TabIndex = 4
        Me.lblmobile19.Text = "Mobile No"
        '
        'lbldetail9
        '
        Me.lbldetail19.AutoSize = True
        Me.lbldetail19.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail19.Name = "lbldetail19"
        Me.lbldetail19.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail19.TabIndex = 3
        Me.lbldetail19.Text = "Device Detail"
        '
        'lblinout9
        '
        Me.lblinout19.AutoSize = True
        Me.lblinout19.Location = New System.Drawing.Point(7, 55)
        Me.lblinout19.Name = "lblinout19"
        Me.lblinout19.Size = New System.Drawing.Size(47, 14)
        Me.lblinout19.TabIndex = 2
        Me.lblinout19.Text = "In Out"
        '
        'lblcom9
        '
        Me.lblcom19.AutoSize = True
        Me.lblcom19.Location = New System.Drawing.Point(7, 17)
        Me.lblcom19.Name = "lblcom19"
        Me.lblcom19.Size = New System.Drawing.Size(66, 14)
        Me.lblcom19.TabIndex = 1
        Me.lblcom19.Text = "COM Port"
        '
        'GroupBox10
        '
        Me.GroupBox20.Controls.Add(Me.Label64)
        Me.GroupBox20.Controls.Add(Me.lblmobno20)
        Me.GroupBox20.Controls.Add(Me.lblr20)
        Me.GroupBox20.Controls.Add(Me.Label66)
        Me.GroupBox20.Controls.Add(Me.lblspeed20)
        Me.GroupBox20.Controls.Add(Me.PBSignal20)
        Me.GroupBox20.Controls.Add(Me.Label68)
        Me.GroupBox20.Controls.Add(Me.lblf20)
        Me.GroupBox20.Controls.Add(Me.Label28)
        Me.GroupBox20.Controls.Add(Me.Label29)
        Me.GroupBox20.Controls.Add(Me.lbls20)
        Me.GroupBox20.Controls.Add(Me.lblsmstype20)
        Me.GroupBox20.Controls.Add(Me.cmdstop20)
        Me.GroupBox20.Controls.Add(Me.cmdstart20)
        Me.GroupBox20.Controls.Add(Me.lblstatus20)
        Me.GroupBox20.Controls.Add(Me.lblmobile20)
        Me.GroupBox20.Controls.Add(Me.lbldetail20)
        Me.GroupBox20.Controls.Add(Me.lblinout20)
        Me.GroupBox20.Controls.Add(Me.lblcom20)
        Me.GroupBox20.Location = New System.Drawing.Point(689, 224)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox20.TabIndex = 11
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Channel20"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(99, 162)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(70, 13)
        Me.Label64.TabIndex = 37
        Me.Label64.Text = "(SMS/Min.)"
        '
        'lblr10
        '
        Me.lblr20.AutoSize = True
        Me.lblr20.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr20.Location = New System.Drawing.Point(63, 178)
        Me.lblr20.Name = "lblr20"
        Me.lblr20.Size = New System.Drawing.Size(41, 13)
        Me.lblr20.TabIndex = 36
        Me.lblr20.Text = "Count"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(1, 178)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(64, 13)
        Me.Label66.TabIndex = 35
        Me.Label66.Text = "Received:"
        '
        'lblspeed10
        '
        Me.lblspeed20.AutoSize = True
        Me.lblspeed20.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed20.Location = New System.Drawing.Point(63, 162)
        Me.lblspeed20.Name = "lblspeed20"
        Me.lblspeed20.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed20.TabIndex = 34
        Me.lblspeed20.Text = "Count"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(17, 162)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(48, 13)
        Me.Label68.TabIndex = 33
        Me.Label68.Text = "Speed:"
        '
        'lblf10
        '
        Me.lblf20.AutoSize = True
        Me.lblf20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf20.Location = New System.Drawing.Point(63, 146)
        Me.lblf20.Name = "lblf20"
        Me.lblf20.Size = New System.Drawing.Size(41, 13)
        Me.lblf20.TabIndex = 17
        Me.lblf20.Text = "Count"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(34, 146)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(31, 13)
        Me.Label28.TabIndex = 16
        Me.Label28.Text = "Fail:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(7, 130)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(58, 13)
        Me.Label29.TabIndex = 15
        Me.Label29.Text = "Success:"
        '
        'lbls10
        '
        Me.lbls20.AutoSize = True
        Me.lbls20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls20.Location = New System.Drawing.Point(63, 130)
        Me.lbls20.Name = "lbls20"
        Me.lbls20.Size = New System.Drawing.Size(41, 13)
        Me.lbls20.TabIndex = 14
        Me.lbls20.Text = "Count"
        '
        'lblsmstype10
        '
        Me.lblsmstype20.AutoSize = True
        Me.lblsmstype20.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype20.Name = "lblsmstype20"
        Me.lblsmstype20.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype20.TabIndex = 10
        Me.lblsmstype20.Text = "SMS Type"
        '
        'cmdstop10
        '
        Me.cmdstop20.Location = New System.Drawing.Point(96, 199)
        Me.cmdstop20.Name = "cmdstop20"
        Me.cmdstop20.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop20.TabIndex = 9
        Me.cmdstop20.Text = "Stop"
        Me.cmdstop20.UseVisualStyleBackColor = True
        '
        'cmdstart10
        '
        Me.cmdstart20.Location = New System.Drawing.Point(6, 199)
        Me.cmdstart20.Name = "cmdstart20"
        Me.cmdstart20.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart20.TabIndex = 8
        Me.cmdstart20.Text = "Start"
        Me.cmdstart20.UseVisualStyleBackColor = True
        '
        'lblstatus10
        '
        Me.lblstatus20.AutoSize = True
        Me.lblstatus20.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus20.Name = "lblstatus20"
        Me.lblstatus20.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus20.TabIndex = 6
        Me.lblstatus20.Text = "Status"
        '
        'lblmobile10
        '
        Me.lblmobile20.AutoSize = True
        Me.lblmobile20.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile20.Name = "lblmobile20"
        Me.lblmobile20.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile20.TabIndex = 4
        Me.lblmobile20.Text = "Mobile No"
        '
        'lbldetail10
        '
        Me.lbldetail20.AutoSize = True
        Me.lbldetail20.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail20.Name = "lbldetail20"
        Me.lbldetail20.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail20.TabIndex = 3
        Me.lbldetail20.Text = "Device Detail"
        '
        'lblinout10
        '
        Me.lblinout20.AutoSize = True
        Me.lblinout20.Location = New System.Drawing.Point(7, 55)
        Me.lblinout20.Name = "lblinout20"
        Me.lblinout20.Size = New System.Drawing.Size(47, 14)
        Me.lblinout20.TabIndex = 2
        Me.lblinout20.Text = "In Out"
        '
        'lblcom10
        '
        Me.lblcom20.AutoSize = True
        Me.lblcom20.Location = New System.Drawing.Point(7, 17)
        Me.lblcom20.Name = "lblcom20"
        Me.lblcom20.Size = New System.Drawing.Size(66, 14)
        Me.lblcom20.TabIndex = 1
        Me.lblcom20.Text = "COM Port"
        '
        'cmdclear
        '
        Me.cmdclear.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdclear.ForeColor = System.Drawing.Color.Firebrick
        Me.cmdclear.Location = New System.Drawing.Point(774, 448)
        Me.cmdclear.Name = "cmdclear"
        Me.cmdclear.Size = New System.Drawing.Size(76, 21)
        Me.cmdclear.TabIndex = 17
        Me.cmdclear.Text = "Clear Log"
        Me.cmdclear.UseVisualStyleBackColor = True
        '
        'cmdstopall
        '
        Me.cmdstopall.Location = New System.Drawing.Point(459, 448)
        Me.cmdstopall.Name = "cmdstopall"
        Me.cmdstopall.Size = New System.Drawing.Size(94, 22)
        Me.cmdstopall.TabIndex = 16
        Me.cmdstopall.Text = "Stop All"
        Me.cmdstopall.UseVisualStyleBackColor = True
        '
        'cmdstartall
        '
        Me.cmdstartall.Location = New System.Drawing.Point(310, 448)
        Me.cmdstartall.Name = "cmdstartall"
        Me.cmdstartall.Size = New System.Drawing.Size(96, 22)
        Me.cmdstartall.TabIndex = 15
        Me.cmdstartall.Text = "Start All"
        Me.cmdstartall.UseVisualStyleBackColor = True
        '
        'TabControl1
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
        Me.TabControl2.Location = New System.Drawing.Point(5, 470)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(849, 189)
        Me.TabControl2.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage11.Controls.Add(Me.txtlog11)
        Me.TabPage11.Location = New System.Drawing.Point(4, 23)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(841, 162)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "Channel11"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'txtlog1
        '
        Me.txtlog11.Location = New System.Drawing.Point(3, 6)
        Me.txtlog11.Multiline = True
        Me.txtlog11.Name = "txtlog11"
        Me.txtlog11.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog11.Size = New System.Drawing.Size(832, 150)
        Me.txtlog11.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage12.Controls.Add(Me.txtlog12)
        Me.TabPage12.Location = New System.Drawing.Point(4, 23)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(841, 162)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Channel12"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'txtlog2
        '
        Me.txtlog12.Location = New System.Drawing.Point(4, 6)
        Me.txtlog12.Multiline = True
        Me.txtlog12.Name = "txtlog12"
        Me.txtlog12.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog12.Size = New System.Drawing.Size(832, 150)
        Me.txtlog12.TabIndex = 1
        '
        'TabPage3
        '
        Me.TabPage13.Controls.Add(Me.txtlog13)
        Me.TabPage13.Location = New System.Drawing.Point(4, 23)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(841, 162)
        Me.TabPage13.TabIndex = 2
        Me.TabPage13.Text = "Channel13"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'txtlog3
        '
        Me.txtlog13.Location = New System.Drawing.Point(4, 6)
        Me.txtlog13.Multiline = True
        Me.txtlog13.Name = "txtlog13"
        Me.txtlog13.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog13.Size = New System.Drawing.Size(832, 150)
        Me.txtlog13.TabIndex = 1
        '
        'TabPage4
        '
        Me.TabPage14.Controls.Add(Me.txtlog14)
        Me.TabPage14.Location = New System.Drawing.Point(4, 23)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(841, 162)
        Me.TabPage14.TabIndex = 3
        Me.TabPage14.Text = "Channel14"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'txtlog4
        '
        Me.txtlog14.Location = New System.Drawing.Point(4, 6)
        Me.txtlog14.Multiline = True
        Me.txtlog14.Name = "txtlog14"
        Me.txtlog14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog14.Size = New System.Drawing.Size(832, 150)
        Me.txtlog14.TabIndex = 1
        '
        'TabPage5
        '
        Me.TabPage15.Controls.Add(Me.txtlog15)
        Me.TabPage15.Location = New System.Drawing.Point(4, 23)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(841, 162)
        Me.TabPage15.TabIndex = 4
        Me.TabPage15.Text = "Channel15"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'txtlog5
        '
        Me.txtlog15.Location = New System.Drawing.Point(4, 6)
        Me.txtlog15.Multiline = True
        Me.txtlog15.Name = "txtlog15"
        Me.txtlog15.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog15.Size = New System.Drawing.Size(832, 150)
        Me.txtlog15.TabIndex = 1
        '
        'TabPage6
        '
        Me.TabPage16.Controls.Add(Me.txtlog16)
        Me.TabPage16.Location = New System.Drawing.Point(4, 23)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(841, 162)
        Me.TabPage16.TabIndex = 5
        Me.TabPage16.Text = "Channel16"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'txtlog6
        '
        Me.txtlog16.Location = New System.Drawing.Point(4, 6)
        Me.txtlog16.Multiline = True
        Me.txtlog16.Name = "txtlog16"
        Me.txtlog16.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog16.Size = New System.Drawing.Size(832, 150)
        Me.txtlog16.TabIndex = 1
        '
        'TabPage7
        '
        Me.TabPage17.Controls.Add(Me.txtlog17)
        Me.TabPage17.Location = New System.Drawing.Point(4, 23)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(841, 162)
        Me.TabPage17.TabIndex = 6
        Me.TabPage17.Text = "Channel17"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'txtlog7
        '
        Me.txtlog17.Location = New System.Drawing.Point(4, 6)
        Me.txtlog17.Multiline = True
        Me.txtlog17.Name = "txtlog17"
        Me.txtlog17.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog17.Size = New System.Drawing.Size(832, 150)
        Me.txtlog17.TabIndex = 1
        '
        'TabPage8
        '
        Me.TabPage18.Controls.Add(Me.txtlog18)
        Me.TabPage18.Location = New System.Drawing.Point(4, 23)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(841, 162)
        Me.TabPage18.TabIndex = 7
        Me.TabPage18.Text = "Channel18"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'txtlog8
        '
        Me.txtlog18.Location = New System.Drawing.Point(4, 6)
        Me.txtlog18.Multiline = True
        Me.txtlog18.Name = "txtlog18"
        Me.txtlog18.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog18.Size = New System.Drawing.Size(832, 150)
        Me.txtlog18.TabIndex = 1
        '
        'TabPage9
        '
        Me.TabPage19.Controls.Add(Me.txtlog19)
        Me.TabPage19.Location = New System.Drawing.Point(4, 23)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(841, 162)
        Me.TabPage19.TabIndex = 8
        Me.TabPage19.Text = "Channel19"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'txtlog9
        '
        Me.txtlog19.Location = New System.Drawing.Point(4, 6)
        Me.txtlog19.Multiline = True
        Me.txtlog19.Name = "txtlog19"
        Me.txtlog19.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog19.Size = New System.Drawing.Size(832, 150)
        Me.txtlog19.TabIndex = 1
        '
        'TabPage10
        '
        Me.TabPage20.Controls.Add(Me.txtlog20)
        Me.TabPage20.Location = New System.Drawing.Point(4, 23)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(841, 162)
        Me.TabPage20.TabIndex = 9
        Me.TabPage20.Text = "Channel20"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'txtlog10
        '
        Me.txtlog20.Location = New System.Drawing.Point(4, 6)
        Me.txtlog20.Multiline = True
        Me.txtlog20.Name = "txtlog20"
        Me.txtlog20.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog20.Size = New System.Drawing.Size(832, 150)
        Me.txtlog20.TabIndex = 1
        '
        'lblcom6
        '
        Me.lblcom16.AutoSize = True
        Me.lblcom16.Location = New System.Drawing.Point(7, 17)
        Me.lblcom16.Name = "lblcom16"
        Me.lblcom16.Size = New System.Drawing.Size(66, 14)
        Me.lblcom16.TabIndex = 1
        Me.lblcom16.Text = "COM Port"
        '
        'lblinout6
        '
        Me.lblinout16.AutoSize = True
        Me.lblinout16.Location = New System.Drawing.Point(7, 55)
        Me.lblinout16.Name = "lblinout16"
        Me.lblinout16.Size = New System.Drawing.Size(47, 14)
        Me.lblinout16.TabIndex = 2
        Me.lblinout16.Text = "In Out"
        '
        'lbldetail6
        '
        Me.lbldetail16.AutoSize = True
        Me.lbldetail16.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail16.Name = "lbldetail16"
        Me.lbldetail16.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail16.TabIndex = 3
        Me.lbldetail16.Text = "Device Detail"
        '
        'lblmobile6
        '
        Me.lblmobile16.AutoSize = True
        Me.lblmobile16.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile16.Name = "lblmobile16"
        Me.lblmobile16.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile16.TabIndex = 4
        Me.lblmobile16.Text = "Mobile No"
        '
        'lblstatus6
        '
        Me.lblstatus16.AutoSize = True
        Me.lblstatus16.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus16.Name = "lblstatus16"
        Me.lblstatus16.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus16.TabIndex = 6
        Me.lblstatus16.Text = "Status"
        '
        'cmdstart6
        '
        Me.cmdstart16.Location = New System.Drawing.Point(6, 199)
        Me.cmdstart16.Name = "cmdstart16"
        Me.cmdstart16.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart16.TabIndex = 8
        Me.cmdstart16.Text = "Start"
        Me.cmdstart16.UseVisualStyleBackColor = True
        '
        'cmdstop6
        '
        Me.cmdstop16.Location = New System.Drawing.Point(96, 199)
        Me.cmdstop16.Name = "cmdstop16"
        Me.cmdstop16.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop16.TabIndex = 9
        Me.cmdstop16.Text = "Stop"
        Me.cmdstop16.UseVisualStyleBackColor = True
        '
        'lblsmstype6
        '
        Me.lblsmstype16.AutoSize = True
        Me.lblsmstype16.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype16.Name = "lblsmstype16"
        Me.lblsmstype16.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype16.TabIndex = 10
        Me.lblsmstype16.Text = "SMS Type"
        '
        'lbls6
        '
        Me.lbls16.AutoSize = True
        Me.lbls16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls16.Location = New System.Drawing.Point(63, 130)
        Me.lbls16.Name = "lbls16"
        Me.lbls16.Size = New System.Drawing.Size(41, 13)
        Me.lbls16.TabIndex = 14
        Me.lbls16.Text = "Count"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 130)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Success:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(34, 146)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Fail:"
        '
        'lblf6
        '
        Me.lblf16.AutoSize = True
        Me.lblf16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf16.Location = New System.Drawing.Point(63, 146)
        Me.lblf16.Name = "lblf16"
        Me.lblf16.Size = New System.Drawing.Size(41, 13)
        Me.lblf16.TabIndex = 17
        Me.lblf16.Text = "Count"
        '
        'GroupBox6
        '
        Me.GroupBox16.Controls.Add(Me.Label44)
        Me.GroupBox16.Controls.Add(Me.lblmobno16)
        Me.GroupBox16.Controls.Add(Me.lblr16)
        Me.GroupBox16.Controls.Add(Me.Label46)
        Me.GroupBox16.Controls.Add(Me.lblspeed16)
        Me.GroupBox16.Controls.Add(Me.Label48)
        Me.GroupBox16.Controls.Add(Me.lblf16)
        Me.GroupBox16.Controls.Add(Me.Label6)
        Me.GroupBox16.Controls.Add(Me.PBSignal16)
        Me.GroupBox16.Controls.Add(Me.Label7)
        Me.GroupBox16.Controls.Add(Me.lbls16)
        Me.GroupBox16.Controls.Add(Me.lblsmstype16)
        Me.GroupBox16.Controls.Add(Me.cmdstop16)
        Me.GroupBox16.Controls.Add(Me.cmdstart16)
        Me.GroupBox16.Controls.Add(Me.lblstatus16)
        Me.GroupBox16.Controls.Add(Me.lblmobile16)
        Me.GroupBox16.Controls.Add(Me.lbldetail16)
        Me.GroupBox16.Controls.Add(Me.lblinout16)
        Me.GroupBox16.Controls.Add(Me.lblcom16)
        Me.GroupBox16.Location = New System.Drawing.Point(5, 224)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox16.TabIndex = 7
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Channel16"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(99, 162)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(70, 13)
        Me.Label44.TabIndex = 37
        Me.Label44.Text = "(SMS/Min.)"
        '
        'lblr6
        '
        Me.lblr16.AutoSize = True
        Me.lblr16.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr16.Location = New System.Drawing.Point(63, 178)
        Me.lblr16.Name = "lblr16"
        Me.lblr16.Size = New System.Drawing.Size(41, 13)
        Me.lblr16.TabIndex = 36
        Me.lblr16.Text = "Count"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(1, 178)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(64, 13)
        Me.Label46.TabIndex = 35
        Me.Label46.Text = "Received:"
        '
        'lblspeed6
        '
        Me.lblspeed16.AutoSize = True
        Me.lblspeed16.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed16.Location = New System.Drawing.Point(63, 162)
        Me.lblspeed16.Name = "lblspeed16"
        Me.lblspeed16.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed16.TabIndex = 34
        Me.lblspeed16.Text = "Count"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(17, 162)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(48, 13)
        Me.Label48.TabIndex = 33
        Me.Label48.Text = "Speed:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label19.Location = New System.Drawing.Point(183, 451)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(82, 16)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "(SMS/Min.)"
        '
        'lbltotalspeed
        '
        Me.lbltotalspeed.AutoSize = True
        Me.lbltotalspeed.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltotalspeed.ForeColor = System.Drawing.Color.MediumBlue
        Me.lbltotalspeed.Location = New System.Drawing.Point(113, 451)
        Me.lbltotalspeed.Name = "lbltotalspeed"
        Me.lbltotalspeed.Size = New System.Drawing.Size(47, 16)
        Me.lbltotalspeed.TabIndex = 39
        Me.lbltotalspeed.Text = "Count"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label30.Location = New System.Drawing.Point(13, 451)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(94, 16)
        Me.Label30.TabIndex = 38
        Me.Label30.Text = "Total Speed:"
        '
        'PBSignal
        '
        Me.PBSignal11.Location = New System.Drawing.Point(116, 38)
        Me.PBSignal11.Name = "PBSignal11"
        Me.PBSignal11.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal11.TabIndex = 29
        Me.PBSignal11.TabStop = False
        '
        'PBSignal8
        '
        Me.PBSignal18.Location = New System.Drawing.Point(117, 39)
        Me.PBSignal18.Name = "PBSignal18"
        Me.PBSignal18.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal18.TabIndex = 48
        Me.PBSignal18.TabStop = False
        '
        'PBSignal2
        '
        Me.PBSignal12.Location = New System.Drawing.Point(117, 38)
        Me.PBSignal12.Name = "PBSignal12"
        Me.PBSignal12.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal12.TabIndex = 42
        Me.PBSignal12.TabStop = False
        '
        'PBSignal9
        '
        Me.PBSignal19.Location = New System.Drawing.Point(117, 39)
        Me.PBSignal19.Name = "PBSignal19"
        Me.PBSignal19.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal19.TabIndex = 49
        Me.PBSignal19.TabStop = False
        '
        'PBSignal7
        '
        Me.PBSignal17.Location = New System.Drawing.Point(117, 39)
        Me.PBSignal17.Name = "PBSignal17"
        Me.PBSignal17.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal17.TabIndex = 47
        Me.PBSignal17.TabStop = False
        '
        'PBSignal10
        '
        Me.PBSignal20.Location = New System.Drawing.Point(117, 39)
        Me.PBSignal20.Name = "PBSignal20"
        Me.PBSignal20.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal20.TabIndex = 50
        Me.PBSignal20.TabStop = False
        '
        'PBSignal3
        '
        Me.PBSignal13.Location = New System.Drawing.Point(117, 39)
        Me.PBSignal13.Name = "PBSignal13"
        Me.PBSignal13.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal13.TabIndex = 43
        Me.PBSignal13.TabStop = False
        '
        'PBSignal5
        '
        Me.PBSignal15.Location = New System.Drawing.Point(115, 38)
        Me.PBSignal15.Name = "PBSignal15"
        Me.PBSignal15.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal15.TabIndex = 45
        Me.PBSignal15.TabStop = False
        '
        'PBSignal6
        '
        Me.PBSignal16.Location = New System.Drawing.Point(116, 39)
        Me.PBSignal16.Name = "PBSignal16"
        Me.PBSignal16.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal16.TabIndex = 46
        Me.PBSignal16.TabStop = False
        '
        'PBSignal4
        '
        Me.PBSignal14.Location = New System.Drawing.Point(116, 36)
        Me.PBSignal14.Name = "PBSignal14"
        Me.PBSignal14.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal14.TabIndex = 44
        Me.PBSignal14.TabStop = False
        '
        'lblmobno9
        '
        Me.lblmobno19.AutoSize = True
        Me.lblmobno19.Location = New System.Drawing.Point(68, 17)
        Me.lblmobno19.Name = "lblmobno19"
        Me.lblmobno19.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno19.TabIndex = 50
        Me.lblmobno19.Text = "Mobile No"
        '
        'lblmobno1
        '
        Me.lblmobno11.AutoSize = True
        Me.lblmobno11.Location = New System.Drawing.Point(68, 18)
        Me.lblmobno11.Name = "lblmobno11"
        Me.lblmobno11.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno11.TabIndex = 42
        Me.lblmobno11.Text = "Mobile No"
        '
        'lblmobno8
        '
        Me.lblmobno18.AutoSize = True
        Me.lblmobno18.Location = New System.Drawing.Point(68, 17)
        Me.lblmobno18.Name = "lblmobno18"
        Me.lblmobno18.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno18.TabIndex = 49
        Me.lblmobno18.Text = "Mobile No"
        '
        'lblmobno10
        '
        Me.lblmobno20.AutoSize = True
        Me.lblmobno20.Location = New System.Drawing.Point(68, 17)
        Me.lblmobno20.Name = "lblmobno20"
        Me.lblmobno20.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno20.TabIndex = 51
        Me.lblmobno20.Text = "Mobile No"
        '
        'lblmobno7
        '
        Me.lblmobno17.AutoSize = True
        Me.lblmobno17.Location = New System.Drawing.Point(68, 17)
        Me.lblmobno17.Name = "lblmobno17"
        Me.lblmobno17.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno17.TabIndex = 48
        Me.lblmobno17.Text = "Mobile No"
        '
        'lblmobno2
        '
        Me.lblmobno12.AutoSize = True
        Me.lblmobno12.Location = New System.Drawing.Point(68, 17)
        Me.lblmobno12.Name = "lblmobno12"
        Me.lblmobno12.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno12.TabIndex = 43
        Me.lblmobno12.Text = "Mobile No"
        '
        'lblmobno5
        '
        Me.lblmobno15.AutoSize = True
        Me.lblmobno15.Location = New System.Drawing.Point(68, 18)
        Me.lblmobno15.Name = "lblmobno15"
        Me.lblmobno15.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno15.TabIndex = 46
        Me.lblmobno15.Text = "Mobile No"
        '
        'lblmobno3
        '
        Me.lblmobno13.AutoSize = True
        Me.lblmobno13.Location = New System.Drawing.Point(68, 17)
        Me.lblmobno13.Name = "lblmobno13"
        Me.lblmobno13.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno13.TabIndex = 44
        Me.lblmobno13.Text = "Mobile No"
        '
        'lblmobno6
        '
        Me.lblmobno16.AutoSize = True
        Me.lblmobno16.Location = New System.Drawing.Point(68, 17)
        Me.lblmobno16.Name = "lblmobno16"
        Me.lblmobno16.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno16.TabIndex = 47
        Me.lblmobno16.Text = "Mobile No"
        '
        'lblmobno4
        '
        Me.lblmobno14.AutoSize = True
        Me.lblmobno14.Location = New System.Drawing.Point(68, 17)
        Me.lblmobno14.Name = "lblmobno14"
        Me.lblmobno14.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno14.TabIndex = 45
        Me.lblmobno14.Text = "Mobile No"
        '
        'frmStartSMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.lbltotalspeed)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.cmdclear)
        Me.Controls.Add(Me.GroupBox20)
        Me.Controls.Add(Me.cmdstopall)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.cmdstartall)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStartSMS1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Start SMS (Channel11-20)"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.PBSignal11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
