<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFailure
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFailure))
        Me.Label1 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.deletetool = New System.Windows.Forms.ToolStripButton
        Me.replytool = New System.Windows.Forms.ToolStripButton
        Me.forwardtool = New System.Windows.Forms.ToolStripButton
        Me.resendtool = New System.Windows.Forms.ToolStripButton
        Me.ResendAllTool = New System.Windows.Forms.ToolStripButton
        Me.exporttool = New System.Windows.Forms.ToolStripButton
        Me.serachtool = New System.Windows.Forms.ToolStripButton
        Me.canceltool = New System.Windows.Forms.ToolStripButton
        Me.alltool = New System.Windows.Forms.ToolStripButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.cmdclose = New System.Windows.Forms.Button
        Me.txtmessage = New System.Windows.Forms.RichTextBox
        Me.lblcnt = New System.Windows.Forms.Label
        Me.cmdlast = New System.Windows.Forms.Button
        Me.cmdnext = New System.Windows.Forms.Button
        Me.cmdprevious = New System.Windows.Forms.Button
        Me.cmdfirst = New System.Windows.Forms.Button
        Me.lblrec = New System.Windows.Forms.Label
        Me.dgvFailure = New System.Windows.Forms.DataGridView
        Me.ChkAll = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.AutoNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MobileNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Message = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CreatedDtTime = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Channel = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProcessChnl = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtmes = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtdtto = New System.Windows.Forms.TextBox
        Me.txtdtfrom = New System.Windows.Forms.TextBox
        Me.dtpto = New System.Windows.Forms.DateTimePicker
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmdreset = New System.Windows.Forms.Button
        Me.cmbchannel = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtmobile = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmdcancel = New System.Windows.Forms.Button
        Me.cmdsearch = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1.SuspendLayout()
        CType(Me.dgvFailure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 644)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 14)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Message"
        Me.Label1.Visible = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "arrow-down.gif")
        Me.ImageList1.Images.SetKeyName(1, "arrow-up.gif")
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.deletetool, Me.replytool, Me.forwardtool, Me.resendtool, Me.ResendAllTool, Me.exporttool, Me.serachtool, Me.canceltool, Me.alltool})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1028, 25)
        Me.ToolStrip1.TabIndex = 15
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'deletetool
        '
        Me.deletetool.Image = My.Resources.Resources.Document_Delete
        Me.deletetool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.deletetool.Name = "deletetool"
        Me.deletetool.Size = New System.Drawing.Size(58, 22)
        Me.deletetool.Text = "Delete"
        '
        'replytool
        '
        Me.replytool.Image = My.Resources.Resources.Reply
        Me.replytool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.replytool.Name = "replytool"
        Me.replytool.Size = New System.Drawing.Size(54, 22)
        Me.replytool.Text = "Reply"
        '
        'forwardtool
        '
        Me.forwardtool.Image = My.Resources.Resources.Forward
        Me.forwardtool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.forwardtool.Name = "forwardtool"
        Me.forwardtool.Size = New System.Drawing.Size(67, 22)
        Me.forwardtool.Text = "Forward"
        '
        'resendtool
        '
        Me.resendtool.Image = My.Resources.Resources.Resend
        Me.resendtool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.resendtool.Name = "resendtool"
        Me.resendtool.Size = New System.Drawing.Size(63, 22)
        Me.resendtool.Text = "Resend"
        '
        'ResendAllTool
        '
        Me.ResendAllTool.Image = My.Resources.Resources.Resend
        Me.ResendAllTool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ResendAllTool.Name = "ResendAllTool"
        Me.ResendAllTool.Size = New System.Drawing.Size(74, 22)
        Me.ResendAllTool.Text = "ResendAll"
        '
        'exporttool
        '
        Me.exporttool.Image = My.Resources.Resources.Export
        Me.exporttool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.exporttool.Name = "exporttool"
        Me.exporttool.Size = New System.Drawing.Size(59, 22)
        Me.exporttool.Text = "Export"
        '
        'serachtool
        '
        Me.serachtool.Image = CType(resources.GetObject("serachtool.Image"), System.Drawing.Image)
        Me.serachtool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.serachtool.Name = "serachtool"
        Me.serachtool.Size = New System.Drawing.Size(60, 22)
        Me.serachtool.Text = "Search"
        '
        'canceltool
        '
        Me.canceltool.Image = My.Resources.Resources.Document_Cancel
        Me.canceltool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.canceltool.Name = "canceltool"
        Me.canceltool.Size = New System.Drawing.Size(59, 22)
        Me.canceltool.Text = "Cancel"
        '
        'alltool
        '
        Me.alltool.Image = CType(resources.GetObject("alltool.Image"), System.Drawing.Image)
        Me.alltool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.alltool.Name = "alltool"
        Me.alltool.Size = New System.Drawing.Size(67, 22)
        Me.alltool.Text = "Show All"
        '
        'cmdclose
        '
        Me.cmdclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdclose.Location = New System.Drawing.Point(360, 577)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(75, 23)
        Me.cmdclose.TabIndex = 23
        Me.cmdclose.Text = "Close"
        '
        'txtmessage
        '
        Me.txtmessage.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmessage.Location = New System.Drawing.Point(12, 660)
        Me.txtmessage.Name = "txtmessage"
        Me.txtmessage.Size = New System.Drawing.Size(800, 79)
        Me.txtmessage.TabIndex = 218
        Me.txtmessage.Text = ""
        Me.txtmessage.Visible = False
        '
        'lblcnt
        '
        Me.lblcnt.AutoSize = True
        Me.lblcnt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcnt.ForeColor = System.Drawing.Color.Crimson
        Me.lblcnt.Location = New System.Drawing.Point(470, 36)
        Me.lblcnt.Name = "lblcnt"
        Me.lblcnt.Size = New System.Drawing.Size(57, 13)
        Me.lblcnt.TabIndex = 220
        Me.lblcnt.Text = " Records"
        '
        'cmdlast
        '
        Me.cmdlast.BackgroundImage = My.Resources.Resources.last
        Me.cmdlast.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdlast.Location = New System.Drawing.Point(782, 27)
        Me.cmdlast.Name = "cmdlast"
        Me.cmdlast.Size = New System.Drawing.Size(28, 23)
        Me.cmdlast.TabIndex = 224
        Me.cmdlast.Tag = "Last"
        Me.cmdlast.UseVisualStyleBackColor = True
        '
        'cmdnext
        '
        Me.cmdnext.BackgroundImage = My.Resources.Resources._next
        Me.cmdnext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdnext.Location = New System.Drawing.Point(749, 27)
        Me.cmdnext.Name = "cmdnext"
        Me.cmdnext.Size = New System.Drawing.Size(28, 23)
        Me.cmdnext.TabIndex = 223
        Me.cmdnext.Tag = "Next"
        Me.cmdnext.UseVisualStyleBackColor = True
        '
        'cmdprevious
        '
        Me.cmdprevious.BackgroundImage = My.Resources.Resources.previous
        Me.cmdprevious.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdprevious.Location = New System.Drawing.Point(716, 27)
        Me.cmdprevious.Name = "cmdprevious"
        Me.cmdprevious.Size = New System.Drawing.Size(28, 23)
        Me.cmdprevious.TabIndex = 222
        Me.cmdprevious.Tag = "Previous"
        Me.cmdprevious.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cmdprevious.UseVisualStyleBackColor = True
        '
        'cmdfirst
        '
        Me.cmdfirst.BackgroundImage = CType(resources.GetObject("cmdfirst.BackgroundImage"), System.Drawing.Image)
        Me.cmdfirst.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdfirst.Location = New System.Drawing.Point(682, 27)
        Me.cmdfirst.Name = "cmdfirst"
        Me.cmdfirst.Size = New System.Drawing.Size(28, 23)
        Me.cmdfirst.TabIndex = 221
        Me.cmdfirst.Tag = "First"
        Me.cmdfirst.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cmdfirst.UseVisualStyleBackColor = True
        '
        'lblrec
        '
        Me.lblrec.AutoSize = True
        Me.lblrec.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrec.ForeColor = System.Drawing.Color.Crimson
        Me.lblrec.Location = New System.Drawing.Point(569, 36)
        Me.lblrec.Name = "lblrec"
        Me.lblrec.Size = New System.Drawing.Size(85, 13)
        Me.lblrec.TabIndex = 225
        Me.lblrec.Text = "Page Records"
        '
        'dgvFailure
        '
        Me.dgvFailure.AllowUserToAddRows = False
        Me.dgvFailure.AllowUserToDeleteRows = False
        Me.dgvFailure.AllowUserToResizeRows = False
        Me.dgvFailure.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.dgvFailure.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFailure.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ChkAll, Me.AutoNo, Me.MobileNo, Me.Message, Me.CreatedDtTime, Me.Channel, Me.ProcessChnl})
        Me.dgvFailure.Location = New System.Drawing.Point(12, 55)
        Me.dgvFailure.Name = "dgvFailure"
        Me.dgvFailure.RowHeadersVisible = False
        Me.dgvFailure.Size = New System.Drawing.Size(797, 518)
        Me.dgvFailure.TabIndex = 226
        '
        'ChkAll
        '
        Me.ChkAll.HeaderText = ""
        Me.ChkAll.Name = "ChkAll"
        Me.ChkAll.Width = 25
        '
        'AutoNo
        '
        Me.AutoNo.HeaderText = "AutoNo"
        Me.AutoNo.MinimumWidth = 2
        Me.AutoNo.Name = "AutoNo"
        Me.AutoNo.ReadOnly = True
        Me.AutoNo.Width = 2
        '
        'MobileNo
        '
        Me.MobileNo.HeaderText = "MobileNo"
        Me.MobileNo.Name = "MobileNo"
        Me.MobileNo.ReadOnly = True
        Me.MobileNo.Width = 110
        '
        'Message
        '
        Me.Message.HeaderText = "Message"
        Me.Message.Name = "Message"
        Me.Message.ReadOnly = True
        Me.Message.Width = 309
        '
        'CreatedDtTime
        '
        Me.CreatedDtTime.HeaderText = "Created Date Time"
        Me.CreatedDtTime.Name = "CreatedDtTime"
        Me.CreatedDtTime.ReadOnly = True
        Me.CreatedDtTime.Width = 170
        '
        'Channel
        '
        Me.Channel.HeaderText = "Channel"
        Me.Channel.Name = "Channel"
        Me.Channel.ReadOnly = True
        Me.Channel.Width = 90
        '
        'ProcessChnl
        '
        Me.ProcessChnl.HeaderText = "ProcessChnl"
        Me.ProcessChnl.Name = "ProcessChnl"
        Me.ProcessChnl.ReadOnly = True
        Me.ProcessChnl.Width = 90
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtmes)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtdtto)
        Me.Panel1.Controls.Add(Me.txtdtfrom)
        Me.Panel1.Controls.Add(Me.dtpto)
        Me.Panel1.Controls.Add(Me.dtpfrom)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.cmdreset)
        Me.Panel1.Controls.Add(Me.cmbchannel)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtmobile)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.cmdcancel)
        Me.Panel1.Controls.Add(Me.cmdsearch)
        Me.Panel1.Location = New System.Drawing.Point(198, 218)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(424, 152)
        Me.Panel1.TabIndex = 227
        Me.Panel1.Visible = False
        '
        'txtmes
        '
        Me.txtmes.Location = New System.Drawing.Point(114, 66)
        Me.txtmes.Name = "txtmes"
        Me.txtmes.Size = New System.Drawing.Size(231, 22)
        Me.txtmes.TabIndex = 216
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(41, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 14)
        Me.Label9.TabIndex = 217
        Me.Label9.Text = "Message :"
        '
        'txtdtto
        '
        Me.txtdtto.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdtto.Location = New System.Drawing.Point(264, 13)
        Me.txtdtto.Name = "txtdtto"
        Me.txtdtto.Size = New System.Drawing.Size(100, 22)
        Me.txtdtto.TabIndex = 215
        '
        'txtdtfrom
        '
        Me.txtdtfrom.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdtfrom.Location = New System.Drawing.Point(114, 13)
        Me.txtdtfrom.Name = "txtdtfrom"
        Me.txtdtfrom.Size = New System.Drawing.Size(97, 22)
        Me.txtdtfrom.TabIndex = 214
        '
        'dtpto
        '
        Me.dtpto.CalendarFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpto.CustomFormat = ""
        Me.dtpto.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(363, 13)
        Me.dtpto.MinDate = New Date(2007, 1, 1, 0, 0, 0, 0)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(22, 22)
        Me.dtpto.TabIndex = 210
        Me.dtpto.Value = New Date(2011, 6, 18, 0, 0, 0, 0)
        '
        'dtpfrom
        '
        Me.dtpfrom.CalendarFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpfrom.CustomFormat = ""
        Me.dtpfrom.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(209, 13)
        Me.dtpfrom.MinDate = New Date(2007, 1, 1, 0, 0, 0, 0)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(22, 22)
        Me.dtpfrom.TabIndex = 209
        Me.dtpfrom.Value = New Date(2011, 6, 18, 0, 0, 0, 0)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(243, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 14)
        Me.Label6.TabIndex = 213
        Me.Label6.Text = "To"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(77, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 14)
        Me.Label7.TabIndex = 212
        Me.Label7.Text = "From"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(34, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 14)
        Me.Label4.TabIndex = 211
        Me.Label4.Text = "Date:"
        '
        'cmdreset
        '
        Me.cmdreset.Location = New System.Drawing.Point(170, 121)
        Me.cmdreset.Name = "cmdreset"
        Me.cmdreset.Size = New System.Drawing.Size(75, 23)
        Me.cmdreset.TabIndex = 46
        Me.cmdreset.Text = "Reset"
        Me.cmdreset.UseVisualStyleBackColor = True
        '
        'cmbchannel
        '
        Me.cmbchannel.FormattingEnabled = True
        Me.cmbchannel.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel.Location = New System.Drawing.Point(114, 92)
        Me.cmbchannel.Name = "cmbchannel"
        Me.cmbchannel.Size = New System.Drawing.Size(159, 22)
        Me.cmbchannel.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(45, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 14)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Channel :"
        '
        'txtmobile
        '
        Me.txtmobile.Location = New System.Drawing.Point(114, 40)
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.Size = New System.Drawing.Size(131, 22)
        Me.txtmobile.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(40, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 14)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Mobile No:"
        '
        'cmdcancel
        '
        Me.cmdcancel.Location = New System.Drawing.Point(334, 121)
        Me.cmdcancel.Name = "cmdcancel"
        Me.cmdcancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdcancel.TabIndex = 6
        Me.cmdcancel.Text = "Cancel"
        Me.cmdcancel.UseVisualStyleBackColor = True
        '
        'cmdsearch
        '
        Me.cmdsearch.Location = New System.Drawing.Point(18, 121)
        Me.cmdsearch.Name = "cmdsearch"
        Me.cmdsearch.Size = New System.Drawing.Size(75, 23)
        Me.cmdsearch.TabIndex = 5
        Me.cmdsearch.Text = "Search"
        Me.cmdsearch.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'frmFailure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.dgvFailure)
        Me.Controls.Add(Me.lblrec)
        Me.Controls.Add(Me.cmdlast)
        Me.Controls.Add(Me.cmdnext)
        Me.Controls.Add(Me.cmdprevious)
        Me.Controls.Add(Me.cmdfirst)
        Me.Controls.Add(Me.lblcnt)
        Me.Controls.Add(Me.txtmessage)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFailure"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Failure Messages"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.dgvFailure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents deletetool As System.Windows.Forms.ToolStripButton
    Friend WithEvents replytool As System.Windows.Forms.ToolStripButton
    Friend WithEvents forwardtool As System.Windows.Forms.ToolStripButton
    Friend WithEvents resendtool As System.Windows.Forms.ToolStripButton
    Friend WithEvents exporttool As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents cmdclose As System.Windows.Forms.Button
    Friend WithEvents alltool As System.Windows.Forms.ToolStripButton
    Friend WithEvents serachtool As System.Windows.Forms.ToolStripButton
    Friend WithEvents canceltool As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtmessage As System.Windows.Forms.RichTextBox
    Friend WithEvents lblcnt As System.Windows.Forms.Label
    Friend WithEvents cmdfirst As System.Windows.Forms.Button
    Friend WithEvents cmdprevious As System.Windows.Forms.Button
    Friend WithEvents cmdnext As System.Windows.Forms.Button
    Friend WithEvents cmdlast As System.Windows.Forms.Button
    Friend WithEvents lblrec As System.Windows.Forms.Label
    Friend WithEvents ResendAllTool As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvFailure As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtmes As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtdtto As System.Windows.Forms.TextBox
    Friend WithEvents txtdtfrom As System.Windows.Forms.TextBox
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdreset As System.Windows.Forms.Button
    Friend WithEvents cmbchannel As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtmobile As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdcancel As System.Windows.Forms.Button
    Friend WithEvents cmdsearch As System.Windows.Forms.Button
    Friend WithEvents ChkAll As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AutoNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MobileNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Message As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreatedDtTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Channel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProcessChnl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
