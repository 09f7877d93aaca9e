<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIMEIDetail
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
        Me.lsvimei = New System.Windows.Forms.ListView
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker
        Me.dtpto = New System.Windows.Forms.DateTimePicker
        Me.txtfrom = New System.Windows.Forms.TextBox
        Me.txtto = New System.Windows.Forms.TextBox
        Me.cmbimei = New System.Windows.Forms.ComboBox
        Me.cmdclose = New System.Windows.Forms.Button
        Me.cmbsearch = New System.Windows.Forms.Button
        Me.cmddelete = New System.Windows.Forms.Button
        Me.cmddeleteall = New System.Windows.Forms.Button
        Me.cmdcount = New System.Windows.Forms.Button
        Me.cmdclear = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lsvcount = New System.Windows.Forms.ListView
        Me.cmdok = New System.Windows.Forms.Button
        Me.cmdreset = New System.Windows.Forms.Button
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.EditMenuItem = New System.Windows.Forms.ToolStripButton
        Me.PnlEditCounter = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtSMSCounter = New System.Windows.Forms.TextBox
        Me.txtSMSSent = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtSMSRemaining = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.btncancel = New System.Windows.Forms.Button
        Me.lblimei = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.PnlEditCounter.SuspendLayout()
        Me.SuspendLayout()
        '
        'lsvimei
        '
        Me.lsvimei.CheckBoxes = True
        Me.lsvimei.FullRowSelect = True
        Me.lsvimei.LabelWrap = False
        Me.lsvimei.Location = New System.Drawing.Point(13, 90)
        Me.lsvimei.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lsvimei.Name = "lsvimei"
        Me.lsvimei.Size = New System.Drawing.Size(630, 462)
        Me.lsvimei.TabIndex = 1
        Me.lsvimei.UseCompatibleStateImageBehavior = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 14)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Date From:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(44, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 14)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "IMEINo:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(251, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 14)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "To:"
        '
        'dtpfrom
        '
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpfrom.Location = New System.Drawing.Point(214, 37)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(22, 22)
        Me.dtpfrom.TabIndex = 5
        '
        'dtpto
        '
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpto.Location = New System.Drawing.Point(404, 37)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(22, 22)
        Me.dtpto.TabIndex = 6
        '
        'txtfrom
        '
        Me.txtfrom.Location = New System.Drawing.Point(108, 37)
        Me.txtfrom.Name = "txtfrom"
        Me.txtfrom.Size = New System.Drawing.Size(108, 22)
        Me.txtfrom.TabIndex = 7
        '
        'txtto
        '
        Me.txtto.Location = New System.Drawing.Point(297, 37)
        Me.txtto.Name = "txtto"
        Me.txtto.Size = New System.Drawing.Size(108, 22)
        Me.txtto.TabIndex = 8
        '
        'cmbimei
        '
        Me.cmbimei.FormattingEnabled = True
        Me.cmbimei.Location = New System.Drawing.Point(108, 65)
        Me.cmbimei.Name = "cmbimei"
        Me.cmbimei.Size = New System.Drawing.Size(224, 22)
        Me.cmbimei.TabIndex = 9
        '
        'cmdclose
        '
        Me.cmdclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdclose.Location = New System.Drawing.Point(566, 558)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(75, 23)
        Me.cmdclose.TabIndex = 24
        Me.cmdclose.Text = "Close"
        '
        'cmbsearch
        '
        Me.cmbsearch.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmbsearch.Location = New System.Drawing.Point(487, 37)
        Me.cmbsearch.Name = "cmbsearch"
        Me.cmbsearch.Size = New System.Drawing.Size(75, 23)
        Me.cmbsearch.TabIndex = 25
        Me.cmbsearch.Text = "Search"
        '
        'cmddelete
        '
        Me.cmddelete.Location = New System.Drawing.Point(12, 558)
        Me.cmddelete.Name = "cmddelete"
        Me.cmddelete.Size = New System.Drawing.Size(75, 23)
        Me.cmddelete.TabIndex = 26
        Me.cmddelete.Text = "Delete"
        '
        'cmddeleteall
        '
        Me.cmddeleteall.Location = New System.Drawing.Point(115, 558)
        Me.cmddeleteall.Name = "cmddeleteall"
        Me.cmddeleteall.Size = New System.Drawing.Size(103, 23)
        Me.cmddeleteall.TabIndex = 27
        Me.cmddeleteall.Text = "Delete All"
        '
        'cmdcount
        '
        Me.cmdcount.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdcount.Location = New System.Drawing.Point(246, 558)
        Me.cmdcount.Name = "cmdcount"
        Me.cmdcount.Size = New System.Drawing.Size(137, 23)
        Me.cmdcount.TabIndex = 28
        Me.cmdcount.Text = "IMEI Total Count"
        '
        'cmdclear
        '
        Me.cmdclear.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdclear.Location = New System.Drawing.Point(568, 37)
        Me.cmdclear.Name = "cmdclear"
        Me.cmdclear.Size = New System.Drawing.Size(75, 23)
        Me.cmdclear.TabIndex = 29
        Me.cmdclear.Text = "Clear"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lsvcount)
        Me.Panel2.Controls.Add(Me.cmdok)
        Me.Panel2.Location = New System.Drawing.Point(214, 147)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(365, 374)
        Me.Panel2.TabIndex = 30
        '
        'lsvcount
        '
        Me.lsvcount.Location = New System.Drawing.Point(3, 3)
        Me.lsvcount.Name = "lsvcount"
        Me.lsvcount.Size = New System.Drawing.Size(359, 343)
        Me.lsvcount.TabIndex = 4
        Me.lsvcount.UseCompatibleStateImageBehavior = False
        '
        'cmdok
        '
        Me.cmdok.Location = New System.Drawing.Point(148, 348)
        Me.cmdok.Name = "cmdok"
        Me.cmdok.Size = New System.Drawing.Size(75, 23)
        Me.cmdok.TabIndex = 3
        Me.cmdok.Text = "OK"
        Me.cmdok.UseVisualStyleBackColor = True
        '
        'cmdreset
        '
        Me.cmdreset.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdreset.Location = New System.Drawing.Point(411, 558)
        Me.cmdreset.Name = "cmdreset"
        Me.cmdreset.Size = New System.Drawing.Size(127, 23)
        Me.cmdreset.TabIndex = 31
        Me.cmdreset.Text = "Reset Counter"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditMenuItem})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1026, 25)
        Me.ToolStrip1.TabIndex = 33
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'EditMenuItem
        '
        Me.EditMenuItem.Image = My.Resources.Resources.Document_Edit
        Me.EditMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EditMenuItem.Name = "EditMenuItem"
        Me.EditMenuItem.Size = New System.Drawing.Size(45, 22)
        Me.EditMenuItem.Text = "Edit"
        '
        'PnlEditCounter
        '
        Me.PnlEditCounter.Controls.Add(Me.Label8)
        Me.PnlEditCounter.Controls.Add(Me.Label7)
        Me.PnlEditCounter.Controls.Add(Me.lblimei)
        Me.PnlEditCounter.Controls.Add(Me.btncancel)
        Me.PnlEditCounter.Controls.Add(Me.btnSave)
        Me.PnlEditCounter.Controls.Add(Me.txtSMSRemaining)
        Me.PnlEditCounter.Controls.Add(Me.Label6)
        Me.PnlEditCounter.Controls.Add(Me.txtSMSSent)
        Me.PnlEditCounter.Controls.Add(Me.Label5)
        Me.PnlEditCounter.Controls.Add(Me.txtSMSCounter)
        Me.PnlEditCounter.Controls.Add(Me.Label4)
        Me.PnlEditCounter.Location = New System.Drawing.Point(165, 169)
        Me.PnlEditCounter.Name = "PnlEditCounter"
        Me.PnlEditCounter.Size = New System.Drawing.Size(261, 192)
        Me.PnlEditCounter.TabIndex = 34
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 14)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "SMS Counter :"
        '
        'txtSMSCounter
        '
        Me.txtSMSCounter.BackColor = System.Drawing.Color.White
        Me.txtSMSCounter.Location = New System.Drawing.Point(118, 61)
        Me.txtSMSCounter.Name = "txtSMSCounter"
        Me.txtSMSCounter.ReadOnly = True
        Me.txtSMSCounter.Size = New System.Drawing.Size(130, 22)
        Me.txtSMSCounter.TabIndex = 1
        '
        'txtSMSSent
        '
        Me.txtSMSSent.Location = New System.Drawing.Point(118, 89)
        Me.txtSMSSent.Name = "txtSMSSent"
        Me.txtSMSSent.Size = New System.Drawing.Size(130, 22)
        Me.txtSMSSent.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(40, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 14)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "SMS Sent :"
        '
        'txtSMSRemaining
        '
        Me.txtSMSRemaining.BackColor = System.Drawing.Color.White
        Me.txtSMSRemaining.Location = New System.Drawing.Point(118, 117)
        Me.txtSMSRemaining.Name = "txtSMSRemaining"
        Me.txtSMSRemaining.Size = New System.Drawing.Size(130, 22)
        Me.txtSMSRemaining.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 14)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "SMS Remaining :"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(52, 155)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btncancel
        '
        Me.btncancel.Location = New System.Drawing.Point(133, 155)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(75, 23)
        Me.btncancel.TabIndex = 7
        Me.btncancel.Text = "Cancel"
        Me.btncancel.UseVisualStyleBackColor = True
        '
        'lblimei
        '
        Me.lblimei.AutoSize = True
        Me.lblimei.Location = New System.Drawing.Point(118, 42)
        Me.lblimei.Name = "lblimei"
        Me.lblimei.Size = New System.Drawing.Size(0, 14)
        Me.lblimei.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(78, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(121, 14)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Edit SMS Counter"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(70, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 14)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "IMEI :"
        '
        'frmIMEIDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1026, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.PnlEditCounter)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.cmdreset)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.cmdclear)
        Me.Controls.Add(Me.cmdcount)
        Me.Controls.Add(Me.cmddeleteall)
        Me.Controls.Add(Me.cmddelete)
        Me.Controls.Add(Me.cmbsearch)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.cmbimei)
        Me.Controls.Add(Me.txtto)
        Me.Controls.Add(Me.txtfrom)
        Me.Controls.Add(Me.dtpto)
        Me.Controls.Add(Me.dtpfrom)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lsvimei)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIMEIDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "IMEINo Sent SMS Detail"
        Me.Panel2.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.PnlEditCounter.ResumeLayout(False)
        Me.PnlEditCounter.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lsvimei As System.Windows.Forms.ListView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtfrom As System.Windows.Forms.TextBox
    Friend WithEvents txtto As System.Windows.Forms.TextBox
    Friend WithEvents cmbimei As System.Windows.Forms.ComboBox
    Friend WithEvents cmdclose As System.Windows.Forms.Button
    Friend WithEvents cmbsearch As System.Windows.Forms.Button
    Friend WithEvents cmddelete As System.Windows.Forms.Button
    Friend WithEvents cmddeleteall As System.Windows.Forms.Button
    Friend WithEvents cmdcount As System.Windows.Forms.Button
    Friend WithEvents cmdclear As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lsvcount As System.Windows.Forms.ListView
    Friend WithEvents cmdok As System.Windows.Forms.Button
    Friend WithEvents cmdreset As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents EditMenuItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PnlEditCounter As System.Windows.Forms.Panel
    Friend WithEvents btncancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtSMSRemaining As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtSMSSent As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSMSCounter As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblimei As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
