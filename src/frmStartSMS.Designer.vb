Partial Class frmStartSMS
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblr1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblspeed1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblf1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblsmstype1 = New System.Windows.Forms.Label()
        Me.cmdstop1 = New System.Windows.Forms.Button()
        Me.cmdstart1 = New System.Windows.Forms.Button()
        Me.lbls1 = New System.Windows.Forms.Label()
        Me.lblstatus1 = New System.Windows.Forms.Label()
        Me.lblmobile1 = New System.Windows.Forms.Label()
        Me.lbldetail1 = New System.Windows.Forms.Label()
        Me.lblinout1 = New System.Windows.Forms.Label()
        Me.lblcom1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblr2 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblspeed2 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblf2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbls2 = New System.Windows.Forms.Label()
        Me.lblsmstype2 = New System.Windows.Forms.Label()
        Me.cmdstop2 = New System.Windows.Forms.Button()
        Me.cmdstart2 = New System.Windows.Forms.Button()
        Me.lblstatus2 = New System.Windows.Forms.Label()
        Me.lblmobile2 = New System.Windows.Forms.Label()
        Me.lbldetail2 = New System.Windows.Forms.Label()
        Me.lblinout2 = New System.Windows.Forms.Label()
        Me.lblcom2 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblr3 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblspeed3 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblf3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbls3 = New System.Windows.Forms.Label()
        Me.lblsmstype3 = New System.Windows.Forms.Label()
        Me.cmdstop3 = New System.Windows.Forms.Button()
        Me.cmdstart3 = New System.Windows.Forms.Button()
        Me.lblstatus3 = New System.Windows.Forms.Label()
        Me.lblmobile3 = New System.Windows.Forms.Label()
        Me.lbldetail3 = New System.Windows.Forms.Label()
        Me.lblinout3 = New System.Windows.Forms.Label()
        Me.lblcom3 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.lblr4 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lblspeed4 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.lblf4 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbls4 = New System.Windows.Forms.Label()
        Me.lblsmstype4 = New System.Windows.Forms.Label()
        Me.cmdstop4 = New System.Windows.Forms.Button()
        Me.cmdstart4 = New System.Windows.Forms.Button()
        Me.lblstatus4 = New System.Windows.Forms.Label()
        Me.lblmobile4 = New System.Windows.Forms.Label()
        Me.lbldetail4 = New System.Windows.Forms.Label()
        Me.lblinout4 = New System.Windows.Forms.Label()
        Me.lblcom4 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblr5 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblspeed5 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lblf5 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lbls5 = New System.Windows.Forms.Label()
        Me.lblsmstype5 = New System.Windows.Forms.Label()
        Me.cmdstop5 = New System.Windows.Forms.Button()
        Me.cmdstart5 = New System.Windows.Forms.Button()
        Me.lblstatus5 = New System.Windows.Forms.Label()
        Me.lblmobile5 = New System.Windows.Forms.Label()
        Me.lbldetail5 = New System.Windows.Forms.Label()
        Me.lblinout5 = New System.Windows.Forms.Label()
        Me.lblcom5 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.lblr7 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.lblspeed7 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.lblf7 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbls7 = New System.Windows.Forms.Label()
        Me.lblsmstype7 = New System.Windows.Forms.Label()
        Me.cmdstop7 = New System.Windows.Forms.Button()
        Me.cmdstart7 = New System.Windows.Forms.Button()
        Me.lblstatus7 = New System.Windows.Forms.Label()
        Me.lblmobile7 = New System.Windows.Forms.Label()
        Me.lbldetail7 = New System.Windows.Forms.Label()
        Me.lblinout7 = New System.Windows.Forms.Label()
        Me.lblcom7 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.lblr8 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.lblspeed8 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.lblf8 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lbls8 = New System.Windows.Forms.Label()
        Me.lblsmstype8 = New System.Windows.Forms.Label()
        Me.cmdstop8 = New System.Windows.Forms.Button()
        Me.cmdstart8 = New System.Windows.Forms.Button()
        Me.lblstatus8 = New System.Windows.Forms.Label()
        Me.lblmobile8 = New System.Windows.Forms.Label()
        Me.lbldetail8 = New System.Windows.Forms.Label()
        Me.lblinout8 = New System.Windows.Forms.Label()
        Me.lblcom8 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.lblr9 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.lblspeed9 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.lblf9 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lbls9 = New System.Windows.Forms.Label()
        Me.lblsmstype9 = New System.Windows.Forms.Label()
        Me.cmdstop9 = New System.Windows.Forms.Button()
        Me.cmdstart9 = New System.Windows.Forms.Button()
        Me.lblstatus9 = New System.Windows.Forms.Label()
        Me.lblmobile9 = New System.Windows.Forms.Label()
        Me.lbldetail9 = New System.Windows.Forms.Label()
        Me.lblinout9 = New System.Windows.Forms.Label()
        Me.lblcom9 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lblr10 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.lblspeed10 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.lblf10 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lbls10 = New System.Windows.Forms.Label()
        Me.lblsmstype10 = New System.Windows.Forms.Label()
        Me.cmdstop10 = New System.Windows.Forms.Button()
        Me.cmdstart10 = New System.Windows.Forms.Button()
        Me.lblstatus10 = New System.Windows.Forms.Label()
        Me.lblmobile10 = New System.Windows.Forms.Label()
        Me.lbldetail10 = New System.Windows.Forms.Label()
        Me.lblinout10 = New System.Windows.Forms.Label()
        Me.lblcom10 = New System.Windows.Forms.Label()
        Me.cmdclear = New System.Windows.Forms.Button()
        Me.cmdstopall = New System.Windows.Forms.Button()
        Me.cmdstartall = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtlog1 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtlog2 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.txtlog3 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.txtlog4 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.txtlog5 = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.txtlog6 = New System.Windows.Forms.TextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.txtlog7 = New System.Windows.Forms.TextBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.txtlog8 = New System.Windows.Forms.TextBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.txtlog9 = New System.Windows.Forms.TextBox()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.txtlog10 = New System.Windows.Forms.TextBox()
        Me.lblcom6 = New System.Windows.Forms.Label()
        Me.lblinout6 = New System.Windows.Forms.Label()
        Me.lbldetail6 = New System.Windows.Forms.Label()
        Me.lblmobile6 = New System.Windows.Forms.Label()
        Me.lblstatus6 = New System.Windows.Forms.Label()
        Me.cmdstart6 = New System.Windows.Forms.Button()
        Me.cmdstop6 = New System.Windows.Forms.Button()
        Me.lblsmstype6 = New System.Windows.Forms.Label()
        Me.lbls6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblf6 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblr6 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lblspeed6 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lbltotalspeed = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PBSignal = New System.Windows.Forms.PictureBox()
        Me.PBSignal8 = New System.Windows.Forms.PictureBox()
        Me.PBSignal2 = New System.Windows.Forms.PictureBox()
        Me.PBSignal9 = New System.Windows.Forms.PictureBox()
        Me.PBSignal7 = New System.Windows.Forms.PictureBox()
        Me.PBSignal10 = New System.Windows.Forms.PictureBox()
        Me.PBSignal3 = New System.Windows.Forms.PictureBox()
        Me.PBSignal5 = New System.Windows.Forms.PictureBox()
        Me.PBSignal6 = New System.Windows.Forms.PictureBox()
        Me.PBSignal4 = New System.Windows.Forms.PictureBox()
        Me.lblmobno9 = New System.Windows.Forms.Label()
        Me.lblmobno1 = New System.Windows.Forms.Label()
        Me.lblmobno8 = New System.Windows.Forms.Label()
        Me.lblmobno10 = New System.Windows.Forms.Label()
        Me.lblmobno7 = New System.Windows.Forms.Label()
        Me.lblmobno2 = New System.Windows.Forms.Label()
        Me.lblmobno5 = New System.Windows.Forms.Label()
        Me.lblmobno3 = New System.Windows.Forms.Label()
        Me.lblmobno6 = New System.Windows.Forms.Label()
        Me.lblmobno4 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PBSignal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSignal4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblmobno1)
        Me.GroupBox1.Controls.Add(Me.PBSignal)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lblr1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.lblspeed1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.lblf1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblsmstype1)
        Me.GroupBox1.Controls.Add(Me.cmdstop1)
        Me.GroupBox1.Controls.Add(Me.cmdstart1)
        Me.GroupBox1.Controls.Add(Me.lbls1)
        Me.GroupBox1.Controls.Add(Me.lblstatus1)
        Me.GroupBox1.Controls.Add(Me.lblmobile1)
        Me.GroupBox1.Controls.Add(Me.lbldetail1)
        Me.GroupBox1.Controls.Add(Me.lblinout1)
        Me.GroupBox1.Controls.Add(Me.lblcom1)
        Me.GroupBox1.Location = New System.Drawing.Point(5, -1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Channel1"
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
        Me.lblr1.AutoSize = True
        Me.lblr1.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr1.Location = New System.Drawing.Point(63, 179)
        Me.lblr1.Name = "lblr1"
        Me.lblr1.Size = New System.Drawing.Size(41, 13)
        Me.lblr1.TabIndex = 26
        Me.lblr1.Text = "Count"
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
        Me.lblspeed1.AutoSize = True
        Me.lblspeed1.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed1.Location = New System.Drawing.Point(63, 163)
        Me.lblspeed1.Name = "lblspeed1"
        Me.lblspeed1.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed1.TabIndex = 24
        Me.lblspeed1.Text = "Count"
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
        Me.lblf1.AutoSize = True
        Me.lblf1.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf1.Location = New System.Drawing.Point(63, 147)
        Me.lblf1.Name = "lblf1"
        Me.lblf1.Size = New System.Drawing.Size(41, 13)
        Me.lblf1.TabIndex = 13
        Me.lblf1.Text = "Count"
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
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 131)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Success:"
        '
        'lblsmstype1
        '
        Me.lblsmstype1.AutoSize = True
        Me.lblsmstype1.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype1.Name = "lblsmstype1"
        Me.lblsmstype1.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype1.TabIndex = 10
        Me.lblsmstype1.Text = "SMS Type"
        '
        'cmdstop1
        '
        Me.cmdstop1.Location = New System.Drawing.Point(96, 198)
        Me.cmdstop1.Name = "cmdstop1"
        Me.cmdstop1.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop1.TabIndex = 9
        Me.cmdstop1.Text = "Stop"
        Me.cmdstop1.UseVisualStyleBackColor = True
        '
        'cmdstart1
        '
        Me.cmdstart1.Location = New System.Drawing.Point(6, 198)
        Me.cmdstart1.Name = "cmdstart1"
        Me.cmdstart1.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart1.TabIndex = 8
        Me.cmdstart1.Text = "Start"
        Me.cmdstart1.UseVisualStyleBackColor = True
        '
        'lbls1
        '
        Me.lbls1.AutoSize = True
        Me.lbls1.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls1.Location = New System.Drawing.Point(63, 131)
        Me.lbls1.Name = "lbls1"
        Me.lbls1.Size = New System.Drawing.Size(41, 13)
        Me.lbls1.TabIndex = 7
        Me.lbls1.Text = "Count"
        '
        'lblstatus1
        '
        Me.lblstatus1.AutoSize = True
        Me.lblstatus1.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus1.Name = "lblstatus1"
        Me.lblstatus1.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus1.TabIndex = 6
        Me.lblstatus1.Text = "Status"
        '
        'lblmobile1
        '
        Me.lblmobile1.AutoSize = True
        Me.lblmobile1.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile1.Name = "lblmobile1"
        Me.lblmobile1.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile1.TabIndex = 4
        Me.lblmobile1.Text = "Mobile No"
        '
        'lbldetail1
        '
        Me.lbldetail1.AutoSize = True
        Me.lbldetail1.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail1.Name = "lbldetail1"
        Me.lbldetail1.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail1.TabIndex = 3
        Me.lbldetail1.Text = "Device Detail"
        '
        'lblinout1
        '
        Me.lblinout1.AutoSize = True
        Me.lblinout1.Location = New System.Drawing.Point(7, 55)
        Me.lblinout1.Name = "lblinout1"
        Me.lblinout1.Size = New System.Drawing.Size(47, 14)
        Me.lblinout1.TabIndex = 2
        Me.lblinout1.Text = "In Out"
        '
        'lblcom1
        '
        Me.lblcom1.AutoSize = True
        Me.lblcom1.Location = New System.Drawing.Point(7, 17)
        Me.lblcom1.Name = "lblcom1"
        Me.lblcom1.Size = New System.Drawing.Size(66, 14)
        Me.lblcom1.TabIndex = 1
        Me.lblcom1.Text = "COM Port"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 5000
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PBSignal2)
        Me.GroupBox2.Controls.Add(Me.lblmobno2)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.lblr2)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.lblspeed2)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.lblf2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.lbls2)
        Me.GroupBox2.Controls.Add(Me.lblsmstype2)
        Me.GroupBox2.Controls.Add(Me.cmdstop2)
        Me.GroupBox2.Controls.Add(Me.cmdstart2)
        Me.GroupBox2.Controls.Add(Me.lblstatus2)
        Me.GroupBox2.Controls.Add(Me.lblmobile2)
        Me.GroupBox2.Controls.Add(Me.lbldetail2)
        Me.GroupBox2.Controls.Add(Me.lblinout2)
        Me.GroupBox2.Controls.Add(Me.lblcom2)
        Me.GroupBox2.Location = New System.Drawing.Point(176, -1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Channel2"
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
        Me.lblr2.AutoSize = True
        Me.lblr2.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr2.Location = New System.Drawing.Point(63, 179)
        Me.lblr2.Name = "lblr2"
        Me.lblr2.Size = New System.Drawing.Size(41, 13)
        Me.lblr2.TabIndex = 31
        Me.lblr2.Text = "Count"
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
        Me.lblspeed2.AutoSize = True
        Me.lblspeed2.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed2.Location = New System.Drawing.Point(63, 163)
        Me.lblspeed2.Name = "lblspeed2"
        Me.lblspeed2.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed2.TabIndex = 29
        Me.lblspeed2.Text = "Count"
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
        Me.lblf2.AutoSize = True
        Me.lblf2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf2.Location = New System.Drawing.Point(63, 147)
        Me.lblf2.Name = "lblf2"
        Me.lblf2.Size = New System.Drawing.Size(41, 13)
        Me.lblf2.TabIndex = 17
        Me.lblf2.Text = "Count"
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
        Me.lbls2.AutoSize = True
        Me.lbls2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls2.Location = New System.Drawing.Point(63, 131)
        Me.lbls2.Name = "lbls2"
        Me.lbls2.Size = New System.Drawing.Size(41, 13)
        Me.lbls2.TabIndex = 14
        Me.lbls2.Text = "Count"
        '
        'lblsmstype2
        '
        Me.lblsmstype2.AutoSize = True
        Me.lblsmstype2.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype2.Name = "lblsmstype2"
        Me.lblsmstype2.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype2.TabIndex = 10
        Me.lblsmstype2.Text = "SMS Type"
        '
        'cmdstop2
        '
        Me.cmdstop2.Location = New System.Drawing.Point(96, 198)
        Me.cmdstop2.Name = "cmdstop2"
        Me.cmdstop2.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop2.TabIndex = 9
        Me.cmdstop2.Text = "Stop"
        Me.cmdstop2.UseVisualStyleBackColor = True
        '
        'cmdstart2
        '
        Me.cmdstart2.Location = New System.Drawing.Point(6, 198)
        Me.cmdstart2.Name = "cmdstart2"
        Me.cmdstart2.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart2.TabIndex = 8
        Me.cmdstart2.Text = "Start"
        Me.cmdstart2.UseVisualStyleBackColor = True
        '
        'lblstatus2
        '
        Me.lblstatus2.AutoSize = True
        Me.lblstatus2.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus2.Name = "lblstatus2"
        Me.lblstatus2.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus2.TabIndex = 6
        Me.lblstatus2.Text = "Status"
        '
        'lblmobile2
        '
        Me.lblmobile2.AutoSize = True
        Me.lblmobile2.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile2.Name = "lblmobile2"
        Me.lblmobile2.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile2.TabIndex = 4
        Me.lblmobile2.Text = "Mobile No"
        '
        'lbldetail2
        '
        Me.lbldetail2.AutoSize = True
        Me.lbldetail2.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail2.Name = "lbldetail2"
        Me.lbldetail2.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail2.TabIndex = 3
        Me.lbldetail2.Text = "Device Detail"
        '
        'lblinout2
        '
        Me.lblinout2.AutoSize = True
        Me.lblinout2.Location = New System.Drawing.Point(7, 55)
        Me.lblinout2.Name = "lblinout2"
        Me.lblinout2.Size = New System.Drawing.Size(47, 14)
        Me.lblinout2.TabIndex = 2
        Me.lblinout2.Text = "In Out"
        '
        'lblcom2
        '
        Me.lblcom2.AutoSize = True
        Me.lblcom2.Location = New System.Drawing.Point(7, 17)
        Me.lblcom2.Name = "lblcom2"
        Me.lblcom2.Size = New System.Drawing.Size(66, 14)
        Me.lblcom2.TabIndex = 1
        Me.lblcom2.Text = "COM Port"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.lblmobno3)
        Me.GroupBox3.Controls.Add(Me.lblr3)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.lblspeed3)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.PBSignal3)
        Me.GroupBox3.Controls.Add(Me.lblf3)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.lbls3)
        Me.GroupBox3.Controls.Add(Me.lblsmstype3)
        Me.GroupBox3.Controls.Add(Me.cmdstop3)
        Me.GroupBox3.Controls.Add(Me.cmdstart3)
        Me.GroupBox3.Controls.Add(Me.lblstatus3)
        Me.GroupBox3.Controls.Add(Me.lblmobile3)
        Me.GroupBox3.Controls.Add(Me.lbldetail3)
        Me.GroupBox3.Controls.Add(Me.lblinout3)
        Me.GroupBox3.Controls.Add(Me.lblcom3)
        Me.GroupBox3.Location = New System.Drawing.Point(347, -1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Channel3"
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
        Me.lblr3.AutoSize = True
        Me.lblr3.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr3.Location = New System.Drawing.Point(64, 179)
        Me.lblr3.Name = "lblr3"
        Me.lblr3.Size = New System.Drawing.Size(41, 13)
        Me.lblr3.TabIndex = 31
        Me.lblr3.Text = "Count"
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
        Me.lblspeed3.AutoSize = True
        Me.lblspeed3.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed3.Location = New System.Drawing.Point(64, 163)
        Me.lblspeed3.Name = "lblspeed3"
        Me.lblspeed3.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed3.TabIndex = 29
        Me.lblspeed3.Text = "Count"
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
        Me.lblf3.AutoSize = True
        Me.lblf3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf3.Location = New System.Drawing.Point(64, 147)
        Me.lblf3.Name = "lblf3"
        Me.lblf3.Size = New System.Drawing.Size(41, 13)
        Me.lblf3.TabIndex = 17
        Me.lblf3.Text = "Count"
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
        Me.lbls3.AutoSize = True
        Me.lbls3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls3.Location = New System.Drawing.Point(64, 131)
        Me.lbls3.Name = "lbls3"
        Me.lbls3.Size = New System.Drawing.Size(41, 13)
        Me.lbls3.TabIndex = 14
        Me.lbls3.Text = "Count"
        '
        'lblsmstype3
        '
        Me.lblsmstype3.AutoSize = True
        Me.lblsmstype3.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype3.Name = "lblsmstype3"
        Me.lblsmstype3.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype3.TabIndex = 10
        Me.lblsmstype3.Text = "SMS Type"
        '
        'cmdstop3
        '
        Me.cmdstop3.Location = New System.Drawing.Point(96, 198)
        Me.cmdstop3.Name = "cmdstop3"
        Me.cmdstop3.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop3.TabIndex = 9
        Me.cmdstop3.Text = "Stop"
        Me.cmdstop3.UseVisualStyleBackColor = True
        '
        'cmdstart3
        '
        Me.cmdstart3.Location = New System.Drawing.Point(6, 198)
        Me.cmdstart3.Name = "cmdstart3"
        Me.cmdstart3.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart3.TabIndex = 8
        Me.cmdstart3.Text = "Start"
        Me.cmdstart3.UseVisualStyleBackColor = True
        '
        'lblstatus3
        '
        Me.lblstatus3.AutoSize = True
        Me.lblstatus3.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus3.Name = "lblstatus3"
        Me.lblstatus3.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus3.TabIndex = 6
        Me.lblstatus3.Text = "Status"
        '
        'lblmobile3
        '
        Me.lblmobile3.AutoSize = True
        Me.lblmobile3.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile3.Name = "lblmobile3"
        Me.lblmobile3.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile3.TabIndex = 4
        Me.lblmobile3.Text = "Mobile No"
        '
        'lbldetail3
        '
        Me.lbldetail3.AutoSize = True
        Me.lbldetail3.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail3.Name = "lbldetail3"
        Me.lbldetail3.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail3.TabIndex = 3
        Me.lbldetail3.Text = "Device Detail"
        '
        'lblinout3
        '
        Me.lblinout3.AutoSize = True
        Me.lblinout3.Location = New System.Drawing.Point(7, 55)
        Me.lblinout3.Name = "lblinout3"
        Me.lblinout3.Size = New System.Drawing.Size(47, 14)
        Me.lblinout3.TabIndex = 2
        Me.lblinout3.Text = "In Out"
        '
        'lblcom3
        '
        Me.lblcom3.AutoSize = True
        Me.lblcom3.Location = New System.Drawing.Point(7, 17)
        Me.lblcom3.Name = "lblcom3"
        Me.lblcom3.Size = New System.Drawing.Size(66, 14)
        Me.lblcom3.TabIndex = 1
        Me.lblcom3.Text = "COM Port"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.lblmobno4)
        Me.GroupBox4.Controls.Add(Me.lblr4)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.lblspeed4)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.lblf4)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.PBSignal4)
        Me.GroupBox4.Controls.Add(Me.lbls4)
        Me.GroupBox4.Controls.Add(Me.lblsmstype4)
        Me.GroupBox4.Controls.Add(Me.cmdstop4)
        Me.GroupBox4.Controls.Add(Me.cmdstart4)
        Me.GroupBox4.Controls.Add(Me.lblstatus4)
        Me.GroupBox4.Controls.Add(Me.lblmobile4)
        Me.GroupBox4.Controls.Add(Me.lbldetail4)
        Me.GroupBox4.Controls.Add(Me.lblinout4)
        Me.GroupBox4.Controls.Add(Me.lblcom4)
        Me.GroupBox4.Location = New System.Drawing.Point(518, -1)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Channel4"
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
        Me.lblr4.AutoSize = True
        Me.lblr4.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr4.Location = New System.Drawing.Point(63, 179)
        Me.lblr4.Name = "lblr4"
        Me.lblr4.Size = New System.Drawing.Size(41, 13)
        Me.lblr4.TabIndex = 31
        Me.lblr4.Text = "Count"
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
        Me.lblspeed4.AutoSize = True
        Me.lblspeed4.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed4.Location = New System.Drawing.Point(63, 163)
        Me.lblspeed4.Name = "lblspeed4"
        Me.lblspeed4.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed4.TabIndex = 29
        Me.lblspeed4.Text = "Count"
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
        Me.lblf4.AutoSize = True
        Me.lblf4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf4.Location = New System.Drawing.Point(63, 147)
        Me.lblf4.Name = "lblf4"
        Me.lblf4.Size = New System.Drawing.Size(41, 13)
        Me.lblf4.TabIndex = 17
        Me.lblf4.Text = "Count"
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
        Me.lbls4.AutoSize = True
        Me.lbls4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls4.Location = New System.Drawing.Point(63, 131)
        Me.lbls4.Name = "lbls4"
        Me.lbls4.Size = New System.Drawing.Size(41, 13)
        Me.lbls4.TabIndex = 14
        Me.lbls4.Text = "Count"
        '
        'lblsmstype4
        '
        Me.lblsmstype4.AutoSize = True
        Me.lblsmstype4.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype4.Name = "lblsmstype4"
        Me.lblsmstype4.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype4.TabIndex = 10
        Me.lblsmstype4.Text = "SMS Type"
        '
        'cmdstop4
        '
        Me.cmdstop4.Location = New System.Drawing.Point(96, 198)
        Me.cmdstop4.Name = "cmdstop4"
        Me.cmdstop4.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop4.TabIndex = 9
        Me.cmdstop4.Text = "Stop"
        Me.cmdstop4.UseVisualStyleBackColor = True
        '
        'cmdstart4
        '
        Me.cmdstart4.Location = New System.Drawing.Point(6, 198)
        Me.cmdstart4.Name = "cmdstart4"
        Me.cmdstart4.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart4.TabIndex = 8
        Me.cmdstart4.Text = "Start"
        Me.cmdstart4.UseVisualStyleBackColor = True
        '
        'lblstatus4
        '
        Me.lblstatus4.AutoSize = True
        Me.lblstatus4.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus4.Name = "lblstatus4"
        Me.lblstatus4.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus4.TabIndex = 6
        Me.lblstatus4.Text = "Status"
        '
        'lblmobile4
        '
        Me.lblmobile4.AutoSize = True
        Me.lblmobile4.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile4.Name = "lblmobile4"
        Me.lblmobile4.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile4.TabIndex = 4
        Me.lblmobile4.Text = "Mobile No"
        '
        'lbldetail4
        '
        Me.lbldetail4.AutoSize = True
        Me.lbldetail4.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail4.Name = "lbldetail4"
        Me.lbldetail4.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail4.TabIndex = 3
        Me.lbldetail4.Text = "Device Detail"
        '
        'lblinout4
        '
        Me.lblinout4.AutoSize = True
        Me.lblinout4.Location = New System.Drawing.Point(7, 55)
        Me.lblinout4.Name = "lblinout4"
        Me.lblinout4.Size = New System.Drawing.Size(47, 14)
        Me.lblinout4.TabIndex = 2
        Me.lblinout4.Text = "In Out"
        '
        'lblcom4
        '
        Me.lblcom4.AutoSize = True
        Me.lblcom4.Location = New System.Drawing.Point(7, 17)
        Me.lblcom4.Name = "lblcom4"
        Me.lblcom4.Size = New System.Drawing.Size(66, 14)
        Me.lblcom4.TabIndex = 1
        Me.lblcom4.Text = "COM Port"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.lblmobno5)
        Me.GroupBox5.Controls.Add(Me.lblr5)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.lblspeed5)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.lblf5)
        Me.GroupBox5.Controls.Add(Me.PBSignal5)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.lbls5)
        Me.GroupBox5.Controls.Add(Me.lblsmstype5)
        Me.GroupBox5.Controls.Add(Me.cmdstop5)
        Me.GroupBox5.Controls.Add(Me.cmdstart5)
        Me.GroupBox5.Controls.Add(Me.lblstatus5)
        Me.GroupBox5.Controls.Add(Me.lblmobile5)
        Me.GroupBox5.Controls.Add(Me.lbldetail5)
        Me.GroupBox5.Controls.Add(Me.lblinout5)
        Me.GroupBox5.Controls.Add(Me.lblcom5)
        Me.GroupBox5.Location = New System.Drawing.Point(689, -1)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Channel5"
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
        Me.lblr5.AutoSize = True
        Me.lblr5.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr5.Location = New System.Drawing.Point(64, 179)
        Me.lblr5.Name = "lblr5"
        Me.lblr5.Size = New System.Drawing.Size(41, 13)
        Me.lblr5.TabIndex = 31
        Me.lblr5.Text = "Count"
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
        Me.lblspeed5.AutoSize = True
        Me.lblspeed5.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed5.Location = New System.Drawing.Point(64, 163)
        Me.lblspeed5.Name = "lblspeed5"
        Me.lblspeed5.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed5.TabIndex = 29
        Me.lblspeed5.Text = "Count"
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
        Me.lblf5.AutoSize = True
        Me.lblf5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf5.Location = New System.Drawing.Point(64, 147)
        Me.lblf5.Name = "lblf5"
        Me.lblf5.Size = New System.Drawing.Size(41, 13)
        Me.lblf5.TabIndex = 17
        Me.lblf5.Text = "Count"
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
        Me.lbls5.AutoSize = True
        Me.lbls5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls5.Location = New System.Drawing.Point(64, 131)
        Me.lbls5.Name = "lbls5"
        Me.lbls5.Size = New System.Drawing.Size(41, 13)
        Me.lbls5.TabIndex = 14
        Me.lbls5.Text = "Count"
        '
        'lblsmstype5
        '
        Me.lblsmstype5.AutoSize = True
        Me.lblsmstype5.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype5.Name = "lblsmstype5"
        Me.lblsmstype5.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype5.TabIndex = 10
        Me.lblsmstype5.Text = "SMS Type"
        '
        'cmdstop5
        '
        Me.cmdstop5.Location = New System.Drawing.Point(96, 198)
        Me.cmdstop5.Name = "cmdstop5"
        Me.cmdstop5.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop5.TabIndex = 9
        Me.cmdstop5.Text = "Stop"
        Me.cmdstop5.UseVisualStyleBackColor = True
        '
        'cmdstart5
        '
        Me.cmdstart5.Location = New System.Drawing.Point(6, 198)
        Me.cmdstart5.Name = "cmdstart5"
        Me.cmdstart5.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart5.TabIndex = 8
        Me.cmdstart5.Text = "Start"
        Me.cmdstart5.UseVisualStyleBackColor = True
        '
        'lblstatus5
        '
        Me.lblstatus5.AutoSize = True
        Me.lblstatus5.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus5.Name = "lblstatus5"
        Me.lblstatus5.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus5.TabIndex = 6
        Me.lblstatus5.Text = "Status"
        '
        'lblmobile5
        '
        Me.lblmobile5.AutoSize = True
        Me.lblmobile5.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile5.Name = "lblmobile5"
        Me.lblmobile5.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile5.TabIndex = 4
        Me.lblmobile5.Text = "Mobile No"
        '
        'lbldetail5
        '
        Me.lbldetail5.AutoSize = True
        Me.lbldetail5.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail5.Name = "lbldetail5"
        Me.lbldetail5.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail5.TabIndex = 3
        Me.lbldetail5.Text = "Device Detail"
        '
        'lblinout5
        '
        Me.lblinout5.AutoSize = True
        Me.lblinout5.Location = New System.Drawing.Point(7, 55)
        Me.lblinout5.Name = "lblinout5"
        Me.lblinout5.Size = New System.Drawing.Size(47, 14)
        Me.lblinout5.TabIndex = 2
        Me.lblinout5.Text = "In Out"
        '
        'lblcom5
        '
        Me.lblcom5.AutoSize = True
        Me.lblcom5.Location = New System.Drawing.Point(7, 17)
        Me.lblcom5.Name = "lblcom5"
        Me.lblcom5.Size = New System.Drawing.Size(66, 14)
        Me.lblcom5.TabIndex = 1
        Me.lblcom5.Text = "COM Port"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label49)
        Me.GroupBox7.Controls.Add(Me.lblmobno7)
        Me.GroupBox7.Controls.Add(Me.lblr7)
        Me.GroupBox7.Controls.Add(Me.Label51)
        Me.GroupBox7.Controls.Add(Me.PBSignal7)
        Me.GroupBox7.Controls.Add(Me.lblspeed7)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.lblf7)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.lbls7)
        Me.GroupBox7.Controls.Add(Me.lblsmstype7)
        Me.GroupBox7.Controls.Add(Me.cmdstop7)
        Me.GroupBox7.Controls.Add(Me.cmdstart7)
        Me.GroupBox7.Controls.Add(Me.lblstatus7)
        Me.GroupBox7.Controls.Add(Me.lblmobile7)
        Me.GroupBox7.Controls.Add(Me.lbldetail7)
        Me.GroupBox7.Controls.Add(Me.lblinout7)
        Me.GroupBox7.Controls.Add(Me.lblcom7)
        Me.GroupBox7.Location = New System.Drawing.Point(176, 224)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Channel7"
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
        Me.lblr7.AutoSize = True
        Me.lblr7.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr7.Location = New System.Drawing.Point(63, 178)
        Me.lblr7.Name = "lblr7"
        Me.lblr7.Size = New System.Drawing.Size(41, 13)
        Me.lblr7.TabIndex = 36
        Me.lblr7.Text = "Count"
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
        Me.lblspeed7.AutoSize = True
        Me.lblspeed7.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed7.Location = New System.Drawing.Point(63, 162)
        Me.lblspeed7.Name = "lblspeed7"
        Me.lblspeed7.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed7.TabIndex = 34
        Me.lblspeed7.Text = "Count"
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
        Me.lblf7.AutoSize = True
        Me.lblf7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf7.Location = New System.Drawing.Point(63, 146)
        Me.lblf7.Name = "lblf7"
        Me.lblf7.Size = New System.Drawing.Size(41, 13)
        Me.lblf7.TabIndex = 17
        Me.lblf7.Text = "Count"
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
        Me.lbls7.AutoSize = True
        Me.lbls7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls7.Location = New System.Drawing.Point(63, 130)
        Me.lbls7.Name = "lbls7"
        Me.lbls7.Size = New System.Drawing.Size(41, 13)
        Me.lbls7.TabIndex = 14
        Me.lbls7.Text = "Count"
        '
        'lblsmstype7
        '
        Me.lblsmstype7.AutoSize = True
        Me.lblsmstype7.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype7.Name = "lblsmstype7"
        Me.lblsmstype7.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype7.TabIndex = 10
        Me.lblsmstype7.Text = "SMS Type"
        '
        'cmdstop7
        '
        Me.cmdstop7.Location = New System.Drawing.Point(96, 199)
        Me.cmdstop7.Name = "cmdstop7"
        Me.cmdstop7.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop7.TabIndex = 9
        Me.cmdstop7.Text = "Stop"
        Me.cmdstop7.UseVisualStyleBackColor = True
        '
        'cmdstart7
        '
        Me.cmdstart7.Location = New System.Drawing.Point(6, 199)
        Me.cmdstart7.Name = "cmdstart7"
        Me.cmdstart7.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart7.TabIndex = 8
        Me.cmdstart7.Text = "Start"
        Me.cmdstart7.UseVisualStyleBackColor = True
        '
        'lblstatus7
        '
        Me.lblstatus7.AutoSize = True
        Me.lblstatus7.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus7.Name = "lblstatus7"
        Me.lblstatus7.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus7.TabIndex = 6
        Me.lblstatus7.Text = "Status"
        '
        'lblmobile7
        '
        Me.lblmobile7.AutoSize = True
        Me.lblmobile7.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile7.Name = "lblmobile7"
        Me.lblmobile7.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile7.TabIndex = 4
        Me.lblmobile7.Text = "Mobile No"
        '
        'lbldetail7
        '
        Me.lbldetail7.AutoSize = True
        Me.lbldetail7.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail7.Name = "lbldetail7"
        Me.lbldetail7.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail7.TabIndex = 3
        Me.lbldetail7.Text = "Device Detail"
        '
        'lblinout7
        '
        Me.lblinout7.AutoSize = True
        Me.lblinout7.Location = New System.Drawing.Point(7, 55)
        Me.lblinout7.Name = "lblinout7"
        Me.lblinout7.Size = New System.Drawing.Size(47, 14)
        Me.lblinout7.TabIndex = 2
        Me.lblinout7.Text = "In Out"
        '
        'lblcom7
        '
        Me.lblcom7.AutoSize = True
        Me.lblcom7.Location = New System.Drawing.Point(7, 17)
        Me.lblcom7.Name = "lblcom7"
        Me.lblcom7.Size = New System.Drawing.Size(66, 14)
        Me.lblcom7.TabIndex = 1
        Me.lblcom7.Text = "COM Port"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.PBSignal8)
        Me.GroupBox8.Controls.Add(Me.lblmobno8)
        Me.GroupBox8.Controls.Add(Me.Label54)
        Me.GroupBox8.Controls.Add(Me.lblr8)
        Me.GroupBox8.Controls.Add(Me.Label56)
        Me.GroupBox8.Controls.Add(Me.lblspeed8)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.Controls.Add(Me.lblf8)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.lbls8)
        Me.GroupBox8.Controls.Add(Me.lblsmstype8)
        Me.GroupBox8.Controls.Add(Me.cmdstop8)
        Me.GroupBox8.Controls.Add(Me.cmdstart8)
        Me.GroupBox8.Controls.Add(Me.lblstatus8)
        Me.GroupBox8.Controls.Add(Me.lblmobile8)
        Me.GroupBox8.Controls.Add(Me.lbldetail8)
        Me.GroupBox8.Controls.Add(Me.lblinout8)
        Me.GroupBox8.Controls.Add(Me.lblcom8)
        Me.GroupBox8.Location = New System.Drawing.Point(347, 224)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox8.TabIndex = 9
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Channel8"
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
        Me.lblr8.AutoSize = True
        Me.lblr8.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr8.Location = New System.Drawing.Point(64, 178)
        Me.lblr8.Name = "lblr8"
        Me.lblr8.Size = New System.Drawing.Size(41, 13)
        Me.lblr8.TabIndex = 36
        Me.lblr8.Text = "Count"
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
        Me.lblspeed8.AutoSize = True
        Me.lblspeed8.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed8.Location = New System.Drawing.Point(64, 162)
        Me.lblspeed8.Name = "lblspeed8"
        Me.lblspeed8.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed8.TabIndex = 34
        Me.lblspeed8.Text = "Count"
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
        Me.lblf8.AutoSize = True
        Me.lblf8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf8.Location = New System.Drawing.Point(64, 146)
        Me.lblf8.Name = "lblf8"
        Me.lblf8.Size = New System.Drawing.Size(41, 13)
        Me.lblf8.TabIndex = 17
        Me.lblf8.Text = "Count"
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
        Me.lbls8.AutoSize = True
        Me.lbls8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls8.Location = New System.Drawing.Point(64, 130)
        Me.lbls8.Name = "lbls8"
        Me.lbls8.Size = New System.Drawing.Size(41, 13)
        Me.lbls8.TabIndex = 14
        Me.lbls8.Text = "Count"
        '
        'lblsmstype8
        '
        Me.lblsmstype8.AutoSize = True
        Me.lblsmstype8.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype8.Name = "lblsmstype8"
        Me.lblsmstype8.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype8.TabIndex = 10
        Me.lblsmstype8.Text = "SMS Type"
        '
        'cmdstop8
        '
        Me.cmdstop8.Location = New System.Drawing.Point(96, 199)
        Me.cmdstop8.Name = "cmdstop8"
        Me.cmdstop8.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop8.TabIndex = 9
        Me.cmdstop8.Text = "Stop"
        Me.cmdstop8.UseVisualStyleBackColor = True
        '
        'cmdstart8
        '
        Me.cmdstart8.Location = New System.Drawing.Point(6, 199)
        Me.cmdstart8.Name = "cmdstart8"
        Me.cmdstart8.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart8.TabIndex = 8
        Me.cmdstart8.Text = "Start"
        Me.cmdstart8.UseVisualStyleBackColor = True
        '
        'lblstatus8
        '
        Me.lblstatus8.AutoSize = True
        Me.lblstatus8.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus8.Name = "lblstatus8"
        Me.lblstatus8.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus8.TabIndex = 6
        Me.lblstatus8.Text = "Status"
        '
        'lblmobile8
        '
        Me.lblmobile8.AutoSize = True
        Me.lblmobile8.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile8.Name = "lblmobile8"
        Me.lblmobile8.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile8.TabIndex = 4
        Me.lblmobile8.Text = "Mobile No"
        '
        'lbldetail8
        '
        Me.lbldetail8.AutoSize = True
        Me.lbldetail8.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail8.Name = "lbldetail8"
        Me.lbldetail8.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail8.TabIndex = 3
        Me.lbldetail8.Text = "Device Detail"
        '
        'lblinout8
        '
        Me.lblinout8.AutoSize = True
        Me.lblinout8.Location = New System.Drawing.Point(7, 55)
        Me.lblinout8.Name = "lblinout8"
        Me.lblinout8.Size = New System.Drawing.Size(47, 14)
        Me.lblinout8.TabIndex = 2
        Me.lblinout8.Text = "In Out"
        '
        'lblcom8
        '
        Me.lblcom8.AutoSize = True
        Me.lblcom8.Location = New System.Drawing.Point(7, 17)
        Me.lblcom8.Name = "lblcom8"
        Me.lblcom8.Size = New System.Drawing.Size(66, 14)
        Me.lblcom8.TabIndex = 1
        Me.lblcom8.Text = "COM Port"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.lblmobno9)
        Me.GroupBox9.Controls.Add(Me.Label59)
        Me.GroupBox9.Controls.Add(Me.lblr9)
        Me.GroupBox9.Controls.Add(Me.PBSignal9)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Controls.Add(Me.lblspeed9)
        Me.GroupBox9.Controls.Add(Me.Label63)
        Me.GroupBox9.Controls.Add(Me.lblf9)
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Controls.Add(Me.Label25)
        Me.GroupBox9.Controls.Add(Me.lbls9)
        Me.GroupBox9.Controls.Add(Me.lblsmstype9)
        Me.GroupBox9.Controls.Add(Me.cmdstop9)
        Me.GroupBox9.Controls.Add(Me.cmdstart9)
        Me.GroupBox9.Controls.Add(Me.lblstatus9)
        Me.GroupBox9.Controls.Add(Me.lblmobile9)
        Me.GroupBox9.Controls.Add(Me.lbldetail9)
        Me.GroupBox9.Controls.Add(Me.lblinout9)
        Me.GroupBox9.Controls.Add(Me.lblcom9)
        Me.GroupBox9.Location = New System.Drawing.Point(518, 224)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox9.TabIndex = 10
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Channel9"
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
        Me.lblr9.AutoSize = True
        Me.lblr9.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr9.Location = New System.Drawing.Point(63, 178)
        Me.lblr9.Name = "lblr9"
        Me.lblr9.Size = New System.Drawing.Size(41, 13)
        Me.lblr9.TabIndex = 36
        Me.lblr9.Text = "Count"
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
        Me.lblspeed9.AutoSize = True
        Me.lblspeed9.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed9.Location = New System.Drawing.Point(63, 162)
        Me.lblspeed9.Name = "lblspeed9"
        Me.lblspeed9.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed9.TabIndex = 34
        Me.lblspeed9.Text = "Count"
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
        Me.lblf9.AutoSize = True
        Me.lblf9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf9.Location = New System.Drawing.Point(63, 146)
        Me.lblf9.Name = "lblf9"
        Me.lblf9.Size = New System.Drawing.Size(41, 13)
        Me.lblf9.TabIndex = 17
        Me.lblf9.Text = "Count"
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
        Me.lbls9.AutoSize = True
        Me.lbls9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls9.Location = New System.Drawing.Point(63, 130)
        Me.lbls9.Name = "lbls9"
        Me.lbls9.Size = New System.Drawing.Size(41, 13)
        Me.lbls9.TabIndex = 14
        Me.lbls9.Text = "Count"
        '
        'lblsmstype9
        '
        Me.lblsmstype9.AutoSize = True
        Me.lblsmstype9.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype9.Name = "lblsmstype9"
        Me.lblsmstype9.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype9.TabIndex = 10
        Me.lblsmstype9.Text = "SMS Type"
        '
        'cmdstop9
        '
        Me.cmdstop9.Location = New System.Drawing.Point(96, 199)
        Me.cmdstop9.Name = "cmdstop9"
        Me.cmdstop9.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop9.TabIndex = 9
        Me.cmdstop9.Text = "Stop"
        Me.cmdstop9.UseVisualStyleBackColor = True
        '
        'cmdstart9
        '
        Me.cmdstart9.Location = New System.Drawing.Point(6, 199)
        Me.cmdstart9.Name = "cmdstart9"
        Me.cmdstart9.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart9.TabIndex = 8
        Me.cmdstart9.Text = "Start"
        Me.cmdstart9.UseVisualStyleBackColor = True
        '
        'lblstatus9
        '
        Me.lblstatus9.AutoSize = True
        Me.lblstatus9.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus9.Name = "lblstatus9"
        Me.lblstatus9.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus9.TabIndex = 6
        Me.lblstatus9.Text = "Status"
        '
        'lblmobile9
        '
        Me.lblmobile9.AutoSize = True
        Me.lblmobile9.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile9.Name = "lblmobile9"
        Me.lblmobile9.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile9.TabIndex = 4
        Me.lblmobile9.Text = "Mobile No"
        '
        'lbldetail9
        '
        Me.lbldetail9.AutoSize = True
        Me.lbldetail9.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail9.Name = "lbldetail9"
        Me.lbldetail9.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail9.TabIndex = 3
        Me.lbldetail9.Text = "Device Detail"
        '
        'lblinout9
        '
        Me.lblinout9.AutoSize = True
        Me.lblinout9.Location = New System.Drawing.Point(7, 55)
        Me.lblinout9.Name = "lblinout9"
        Me.lblinout9.Size = New System.Drawing.Size(47, 14)
        Me.lblinout9.TabIndex = 2
        Me.lblinout9.Text = "In Out"
        '
        'lblcom9
        '
        Me.lblcom9.AutoSize = True
        Me.lblcom9.Location = New System.Drawing.Point(7, 17)
        Me.lblcom9.Name = "lblcom9"
        Me.lblcom9.Size = New System.Drawing.Size(66, 14)
        Me.lblcom9.TabIndex = 1
        Me.lblcom9.Text = "COM Port"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label64)
        Me.GroupBox10.Controls.Add(Me.lblmobno10)
        Me.GroupBox10.Controls.Add(Me.lblr10)
        Me.GroupBox10.Controls.Add(Me.Label66)
        Me.GroupBox10.Controls.Add(Me.lblspeed10)
        Me.GroupBox10.Controls.Add(Me.PBSignal10)
        Me.GroupBox10.Controls.Add(Me.Label68)
        Me.GroupBox10.Controls.Add(Me.lblf10)
        Me.GroupBox10.Controls.Add(Me.Label28)
        Me.GroupBox10.Controls.Add(Me.Label29)
        Me.GroupBox10.Controls.Add(Me.lbls10)
        Me.GroupBox10.Controls.Add(Me.lblsmstype10)
        Me.GroupBox10.Controls.Add(Me.cmdstop10)
        Me.GroupBox10.Controls.Add(Me.cmdstart10)
        Me.GroupBox10.Controls.Add(Me.lblstatus10)
        Me.GroupBox10.Controls.Add(Me.lblmobile10)
        Me.GroupBox10.Controls.Add(Me.lbldetail10)
        Me.GroupBox10.Controls.Add(Me.lblinout10)
        Me.GroupBox10.Controls.Add(Me.lblcom10)
        Me.GroupBox10.Location = New System.Drawing.Point(689, 224)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox10.TabIndex = 11
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Channel10"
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
        Me.lblr10.AutoSize = True
        Me.lblr10.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr10.Location = New System.Drawing.Point(63, 178)
        Me.lblr10.Name = "lblr10"
        Me.lblr10.Size = New System.Drawing.Size(41, 13)
        Me.lblr10.TabIndex = 36
        Me.lblr10.Text = "Count"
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
        Me.lblspeed10.AutoSize = True
        Me.lblspeed10.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed10.Location = New System.Drawing.Point(63, 162)
        Me.lblspeed10.Name = "lblspeed10"
        Me.lblspeed10.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed10.TabIndex = 34
        Me.lblspeed10.Text = "Count"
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
        Me.lblf10.AutoSize = True
        Me.lblf10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf10.Location = New System.Drawing.Point(63, 146)
        Me.lblf10.Name = "lblf10"
        Me.lblf10.Size = New System.Drawing.Size(41, 13)
        Me.lblf10.TabIndex = 17
        Me.lblf10.Text = "Count"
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
        Me.lbls10.AutoSize = True
        Me.lbls10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls10.Location = New System.Drawing.Point(63, 130)
        Me.lbls10.Name = "lbls10"
        Me.lbls10.Size = New System.Drawing.Size(41, 13)
        Me.lbls10.TabIndex = 14
        Me.lbls10.Text = "Count"
        '
        'lblsmstype10
        '
        Me.lblsmstype10.AutoSize = True
        Me.lblsmstype10.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype10.Name = "lblsmstype10"
        Me.lblsmstype10.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype10.TabIndex = 10
        Me.lblsmstype10.Text = "SMS Type"
        '
        'cmdstop10
        '
        Me.cmdstop10.Location = New System.Drawing.Point(96, 199)
        Me.cmdstop10.Name = "cmdstop10"
        Me.cmdstop10.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop10.TabIndex = 9
        Me.cmdstop10.Text = "Stop"
        Me.cmdstop10.UseVisualStyleBackColor = True
        '
        'cmdstart10
        '
        Me.cmdstart10.Location = New System.Drawing.Point(6, 199)
        Me.cmdstart10.Name = "cmdstart10"
        Me.cmdstart10.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart10.TabIndex = 8
        Me.cmdstart10.Text = "Start"
        Me.cmdstart10.UseVisualStyleBackColor = True
        '
        'lblstatus10
        '
        Me.lblstatus10.AutoSize = True
        Me.lblstatus10.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus10.Name = "lblstatus10"
        Me.lblstatus10.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus10.TabIndex = 6
        Me.lblstatus10.Text = "Status"
        '
        'lblmobile10
        '
        Me.lblmobile10.AutoSize = True
        Me.lblmobile10.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile10.Name = "lblmobile10"
        Me.lblmobile10.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile10.TabIndex = 4
        Me.lblmobile10.Text = "Mobile No"
        '
        'lbldetail10
        '
        Me.lbldetail10.AutoSize = True
        Me.lbldetail10.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail10.Name = "lbldetail10"
        Me.lbldetail10.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail10.TabIndex = 3
        Me.lbldetail10.Text = "Device Detail"
        '
        'lblinout10
        '
        Me.lblinout10.AutoSize = True
        Me.lblinout10.Location = New System.Drawing.Point(7, 55)
        Me.lblinout10.Name = "lblinout10"
        Me.lblinout10.Size = New System.Drawing.Size(47, 14)
        Me.lblinout10.TabIndex = 2
        Me.lblinout10.Text = "In Out"
        '
        'lblcom10
        '
        Me.lblcom10.AutoSize = True
        Me.lblcom10.Location = New System.Drawing.Point(7, 17)
        Me.lblcom10.Name = "lblcom10"
        Me.lblcom10.Size = New System.Drawing.Size(66, 14)
        Me.lblcom10.TabIndex = 1
        Me.lblcom10.Text = "COM Port"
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
        Me.TabControl1.Location = New System.Drawing.Point(5, 470)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(849, 189)
        Me.TabControl1.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtlog1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(841, 162)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Channel1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtlog1
        '
        Me.txtlog1.Location = New System.Drawing.Point(3, 6)
        Me.txtlog1.Multiline = True
        Me.txtlog1.Name = "txtlog1"
        Me.txtlog1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog1.Size = New System.Drawing.Size(832, 150)
        Me.txtlog1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtlog2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(841, 162)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Channel2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtlog2
        '
        Me.txtlog2.Location = New System.Drawing.Point(4, 6)
        Me.txtlog2.Multiline = True
        Me.txtlog2.Name = "txtlog2"
        Me.txtlog2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog2.Size = New System.Drawing.Size(832, 150)
        Me.txtlog2.TabIndex = 1
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.txtlog3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(841, 162)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Channel3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'txtlog3
        '
        Me.txtlog3.Location = New System.Drawing.Point(4, 6)
        Me.txtlog3.Multiline = True
        Me.txtlog3.Name = "txtlog3"
        Me.txtlog3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog3.Size = New System.Drawing.Size(832, 150)
        Me.txtlog3.TabIndex = 1
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.txtlog4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(841, 162)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Channel4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'txtlog4
        '
        Me.txtlog4.Location = New System.Drawing.Point(4, 6)
        Me.txtlog4.Multiline = True
        Me.txtlog4.Name = "txtlog4"
        Me.txtlog4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog4.Size = New System.Drawing.Size(832, 150)
        Me.txtlog4.TabIndex = 1
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.txtlog5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 23)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(841, 162)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Channel5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'txtlog5
        '
        Me.txtlog5.Location = New System.Drawing.Point(4, 6)
        Me.txtlog5.Multiline = True
        Me.txtlog5.Name = "txtlog5"
        Me.txtlog5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog5.Size = New System.Drawing.Size(832, 150)
        Me.txtlog5.TabIndex = 1
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.txtlog6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 23)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(841, 162)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Channel6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'txtlog6
        '
        Me.txtlog6.Location = New System.Drawing.Point(4, 6)
        Me.txtlog6.Multiline = True
        Me.txtlog6.Name = "txtlog6"
        Me.txtlog6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog6.Size = New System.Drawing.Size(832, 150)
        Me.txtlog6.TabIndex = 1
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.txtlog7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 23)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(841, 162)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Channel7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'txtlog7
        '
        Me.txtlog7.Location = New System.Drawing.Point(4, 6)
        Me.txtlog7.Multiline = True
        Me.txtlog7.Name = "txtlog7"
        Me.txtlog7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog7.Size = New System.Drawing.Size(832, 150)
        Me.txtlog7.TabIndex = 1
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.txtlog8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 23)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(841, 162)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Channel8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'txtlog8
        '
        Me.txtlog8.Location = New System.Drawing.Point(4, 6)
        Me.txtlog8.Multiline = True
        Me.txtlog8.Name = "txtlog8"
        Me.txtlog8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog8.Size = New System.Drawing.Size(832, 150)
        Me.txtlog8.TabIndex = 1
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.txtlog9)
        Me.TabPage9.Location = New System.Drawing.Point(4, 23)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(841, 162)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Channel9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'txtlog9
        '
        Me.txtlog9.Location = New System.Drawing.Point(4, 6)
        Me.txtlog9.Multiline = True
        Me.txtlog9.Name = "txtlog9"
        Me.txtlog9.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog9.Size = New System.Drawing.Size(832, 150)
        Me.txtlog9.TabIndex = 1
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.txtlog10)
        Me.TabPage10.Location = New System.Drawing.Point(4, 23)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(841, 162)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Channel10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'txtlog10
        '
        Me.txtlog10.Location = New System.Drawing.Point(4, 6)
        Me.txtlog10.Multiline = True
        Me.txtlog10.Name = "txtlog10"
        Me.txtlog10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog10.Size = New System.Drawing.Size(832, 150)
        Me.txtlog10.TabIndex = 1
        '
        'lblcom6
        '
        Me.lblcom6.AutoSize = True
        Me.lblcom6.Location = New System.Drawing.Point(7, 17)
        Me.lblcom6.Name = "lblcom6"
        Me.lblcom6.Size = New System.Drawing.Size(66, 14)
        Me.lblcom6.TabIndex = 1
        Me.lblcom6.Text = "COM Port"
        '
        'lblinout6
        '
        Me.lblinout6.AutoSize = True
        Me.lblinout6.Location = New System.Drawing.Point(7, 55)
        Me.lblinout6.Name = "lblinout6"
        Me.lblinout6.Size = New System.Drawing.Size(47, 14)
        Me.lblinout6.TabIndex = 2
        Me.lblinout6.Text = "In Out"
        '
        'lbldetail6
        '
        Me.lbldetail6.AutoSize = True
        Me.lbldetail6.Location = New System.Drawing.Point(7, 36)
        Me.lbldetail6.Name = "lbldetail6"
        Me.lbldetail6.Size = New System.Drawing.Size(88, 14)
        Me.lbldetail6.TabIndex = 3
        Me.lbldetail6.Text = "Device Detail"
        '
        'lblmobile6
        '
        Me.lblmobile6.AutoSize = True
        Me.lblmobile6.Location = New System.Drawing.Point(7, 93)
        Me.lblmobile6.Name = "lblmobile6"
        Me.lblmobile6.Size = New System.Drawing.Size(68, 14)
        Me.lblmobile6.TabIndex = 4
        Me.lblmobile6.Text = "Mobile No"
        '
        'lblstatus6
        '
        Me.lblstatus6.AutoSize = True
        Me.lblstatus6.Location = New System.Drawing.Point(7, 112)
        Me.lblstatus6.Name = "lblstatus6"
        Me.lblstatus6.Size = New System.Drawing.Size(48, 14)
        Me.lblstatus6.TabIndex = 6
        Me.lblstatus6.Text = "Status"
        '
        'cmdstart6
        '
        Me.cmdstart6.Location = New System.Drawing.Point(6, 199)
        Me.cmdstart6.Name = "cmdstart6"
        Me.cmdstart6.Size = New System.Drawing.Size(61, 22)
        Me.cmdstart6.TabIndex = 8
        Me.cmdstart6.Text = "Start"
        Me.cmdstart6.UseVisualStyleBackColor = True
        '
        'cmdstop6
        '
        Me.cmdstop6.Location = New System.Drawing.Point(96, 199)
        Me.cmdstop6.Name = "cmdstop6"
        Me.cmdstop6.Size = New System.Drawing.Size(61, 22)
        Me.cmdstop6.TabIndex = 9
        Me.cmdstop6.Text = "Stop"
        Me.cmdstop6.UseVisualStyleBackColor = True
        '
        'lblsmstype6
        '
        Me.lblsmstype6.AutoSize = True
        Me.lblsmstype6.Location = New System.Drawing.Point(7, 74)
        Me.lblsmstype6.Name = "lblsmstype6"
        Me.lblsmstype6.Size = New System.Drawing.Size(67, 14)
        Me.lblsmstype6.TabIndex = 10
        Me.lblsmstype6.Text = "SMS Type"
        '
        'lbls6
        '
        Me.lbls6.AutoSize = True
        Me.lbls6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls6.Location = New System.Drawing.Point(63, 130)
        Me.lbls6.Name = "lbls6"
        Me.lbls6.Size = New System.Drawing.Size(41, 13)
        Me.lbls6.TabIndex = 14
        Me.lbls6.Text = "Count"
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
        Me.lblf6.AutoSize = True
        Me.lblf6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf6.Location = New System.Drawing.Point(63, 146)
        Me.lblf6.Name = "lblf6"
        Me.lblf6.Size = New System.Drawing.Size(41, 13)
        Me.lblf6.TabIndex = 17
        Me.lblf6.Text = "Count"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Controls.Add(Me.lblmobno6)
        Me.GroupBox6.Controls.Add(Me.lblr6)
        Me.GroupBox6.Controls.Add(Me.Label46)
        Me.GroupBox6.Controls.Add(Me.lblspeed6)
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Controls.Add(Me.lblf6)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.PBSignal6)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.lbls6)
        Me.GroupBox6.Controls.Add(Me.lblsmstype6)
        Me.GroupBox6.Controls.Add(Me.cmdstop6)
        Me.GroupBox6.Controls.Add(Me.cmdstart6)
        Me.GroupBox6.Controls.Add(Me.lblstatus6)
        Me.GroupBox6.Controls.Add(Me.lblmobile6)
        Me.GroupBox6.Controls.Add(Me.lbldetail6)
        Me.GroupBox6.Controls.Add(Me.lblinout6)
        Me.GroupBox6.Controls.Add(Me.lblcom6)
        Me.GroupBox6.Location = New System.Drawing.Point(5, 224)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(165, 223)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Channel6"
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
        Me.lblr6.AutoSize = True
        Me.lblr6.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr6.Location = New System.Drawing.Point(63, 178)
        Me.lblr6.Name = "lblr6"
        Me.lblr6.Size = New System.Drawing.Size(41, 13)
        Me.lblr6.TabIndex = 36
        Me.lblr6.Text = "Count"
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
        Me.lblspeed6.AutoSize = True
        Me.lblspeed6.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblspeed6.Location = New System.Drawing.Point(63, 162)
        Me.lblspeed6.Name = "lblspeed6"
        Me.lblspeed6.Size = New System.Drawing.Size(41, 13)
        Me.lblspeed6.TabIndex = 34
        Me.lblspeed6.Text = "Count"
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
        Me.PBSignal.Location = New System.Drawing.Point(116, 38)
        Me.PBSignal.Name = "PBSignal"
        Me.PBSignal.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal.TabIndex = 29
        Me.PBSignal.TabStop = False
        '
        'PBSignal8
        '
        Me.PBSignal8.Location = New System.Drawing.Point(117, 39)
        Me.PBSignal8.Name = "PBSignal8"
        Me.PBSignal8.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal8.TabIndex = 48
        Me.PBSignal8.TabStop = False
        '
        'PBSignal2
        '
        Me.PBSignal2.Location = New System.Drawing.Point(117, 38)
        Me.PBSignal2.Name = "PBSignal2"
        Me.PBSignal2.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal2.TabIndex = 42
        Me.PBSignal2.TabStop = False
        '
        'PBSignal9
        '
        Me.PBSignal9.Location = New System.Drawing.Point(117, 39)
        Me.PBSignal9.Name = "PBSignal9"
        Me.PBSignal9.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal9.TabIndex = 49
        Me.PBSignal9.TabStop = False
        '
        'PBSignal7
        '
        Me.PBSignal7.Location = New System.Drawing.Point(117, 39)
        Me.PBSignal7.Name = "PBSignal7"
        Me.PBSignal7.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal7.TabIndex = 47
        Me.PBSignal7.TabStop = False
        '
        'PBSignal10
        '
        Me.PBSignal10.Location = New System.Drawing.Point(117, 39)
        Me.PBSignal10.Name = "PBSignal10"
        Me.PBSignal10.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal10.TabIndex = 50
        Me.PBSignal10.TabStop = False
        '
        'PBSignal3
        '
        Me.PBSignal3.Location = New System.Drawing.Point(117, 39)
        Me.PBSignal3.Name = "PBSignal3"
        Me.PBSignal3.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal3.TabIndex = 43
        Me.PBSignal3.TabStop = False
        '
        'PBSignal5
        '
        Me.PBSignal5.Location = New System.Drawing.Point(115, 38)
        Me.PBSignal5.Name = "PBSignal5"
        Me.PBSignal5.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal5.TabIndex = 45
        Me.PBSignal5.TabStop = False
        '
        'PBSignal6
        '
        Me.PBSignal6.Location = New System.Drawing.Point(116, 39)
        Me.PBSignal6.Name = "PBSignal6"
        Me.PBSignal6.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal6.TabIndex = 46
        Me.PBSignal6.TabStop = False
        '
        'PBSignal4
        '
        Me.PBSignal4.Location = New System.Drawing.Point(116, 36)
        Me.PBSignal4.Name = "PBSignal4"
        Me.PBSignal4.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal4.TabIndex = 44
        Me.PBSignal4.TabStop = False
        '
        'lblmobno9
        '
        Me.lblmobno9.AutoSize = True
        Me.lblmobno9.Location = New System.Drawing.Point(68, 17)
        Me.lblmobno9.Name = "lblmobno9"
        Me.lblmobno9.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno9.TabIndex = 50
        Me.lblmobno9.Text = "Mobile No"
        '
        'lblmobno1
        '
        Me.lblmobno1.AutoSize = True
        Me.lblmobno1.Location = New System.Drawing.Point(68, 18)
        Me.lblmobno1.Name = "lblmobno1"
        Me.lblmobno1.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno1.TabIndex = 42
        Me.lblmobno1.Text = "Mobile No"
        '
        'lblmobno8
        '
        Me.lblmobno8.AutoSize = True
        Me.lblmobno8.Location = New System.Drawing.Point(68, 17)
        Me.lblmobno8.Name = "lblmobno8"
        Me.lblmobno8.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno8.TabIndex = 49
        Me.lblmobno8.Text = "Mobile No"
        '
        'lblmobno10
        '
        Me.lblmobno10.AutoSize = True
        Me.lblmobno10.Location = New System.Drawing.Point(68, 17)
        Me.lblmobno10.Name = "lblmobno10"
        Me.lblmobno10.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno10.TabIndex = 51
        Me.lblmobno10.Text = "Mobile No"
        '
        'lblmobno7
        '
        Me.lblmobno7.AutoSize = True
        Me.lblmobno7.Location = New System.Drawing.Point(68, 17)
        Me.lblmobno7.Name = "lblmobno7"
        Me.lblmobno7.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno7.TabIndex = 48
        Me.lblmobno7.Text = "Mobile No"
        '
        'lblmobno2
        '
        Me.lblmobno2.AutoSize = True
        Me.lblmobno2.Location = New System.Drawing.Point(68, 17)
        Me.lblmobno2.Name = "lblmobno2"
        Me.lblmobno2.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno2.TabIndex = 43
        Me.lblmobno2.Text = "Mobile No"
        '
        'lblmobno5
        '
        Me.lblmobno5.AutoSize = True
        Me.lblmobno5.Location = New System.Drawing.Point(68, 18)
        Me.lblmobno5.Name = "lblmobno5"
        Me.lblmobno5.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno5.TabIndex = 46
        Me.lblmobno5.Text = "Mobile No"
        '
        'lblmobno3
        '
        Me.lblmobno3.AutoSize = True
        Me.lblmobno3.Location = New System.Drawing.Point(68, 17)
        Me.lblmobno3.Name = "lblmobno3"
        Me.lblmobno3.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno3.TabIndex = 44
        Me.lblmobno3.Text = "Mobile No"
        '
        'lblmobno6
        '
        Me.lblmobno6.AutoSize = True
        Me.lblmobno6.Location = New System.Drawing.Point(68, 17)
        Me.lblmobno6.Name = "lblmobno6"
        Me.lblmobno6.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno6.TabIndex = 47
        Me.lblmobno6.Text = "Mobile No"
        '
        'lblmobno4
        '
        Me.lblmobno4.AutoSize = True
        Me.lblmobno4.Location = New System.Drawing.Point(68, 17)
        Me.lblmobno4.Name = "lblmobno4"
        Me.lblmobno4.Size = New System.Drawing.Size(68, 14)
        Me.lblmobno4.TabIndex = 45
        Me.lblmobno4.Text = "Mobile No"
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
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.cmdstopall)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.cmdstartall)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStartSMS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Start SMS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PBSignal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSignal4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
