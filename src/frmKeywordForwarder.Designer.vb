<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKeywordForwarder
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKeywordForwarder))
        Me.chkall = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbkeyword = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lsvforwarder = New System.Windows.Forms.ListView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.addtool1 = New System.Windows.Forms.ToolStripButton
        Me.savetool1 = New System.Windows.Forms.ToolStripButton
        Me.edittool1 = New System.Windows.Forms.ToolStripButton
        Me.deletetool1 = New System.Windows.Forms.ToolStripButton
        Me.canceltool1 = New System.Windows.Forms.ToolStripButton
        Me.activetool = New System.Windows.Forms.ToolStripButton
        Me.inactivetool = New System.Windows.Forms.ToolStripButton
        Me.importtool1 = New System.Windows.Forms.ToolStripButton
        Me.txtkeyword = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtappend = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.chkgroup = New System.Windows.Forms.CheckedListBox
        Me.cmdclose = New System.Windows.Forms.Button
        Me.chksendreply = New System.Windows.Forms.CheckBox
        Me.cmbchannel = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkall
        '
        Me.chkall.AutoSize = True
        Me.chkall.BackColor = System.Drawing.Color.Transparent
        Me.chkall.Location = New System.Drawing.Point(21, 207)
        Me.chkall.Name = "chkall"
        Me.chkall.Size = New System.Drawing.Size(15, 14)
        Me.chkall.TabIndex = 6
        Me.chkall.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(67, 128)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 14)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Group :"
        '
        'cmbkeyword
        '
        Me.cmbkeyword.FormattingEnabled = True
        Me.cmbkeyword.Location = New System.Drawing.Point(122, 102)
        Me.cmbkeyword.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmbkeyword.Name = "cmbkeyword"
        Me.cmbkeyword.Size = New System.Drawing.Size(173, 22)
        Me.cmbkeyword.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(50, 105)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 14)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "Keyword :"
        '
        'lsvforwarder
        '
        Me.lsvforwarder.CheckBoxes = True
        Me.lsvforwarder.FullRowSelect = True
        Me.lsvforwarder.LabelWrap = False
        Me.lsvforwarder.Location = New System.Drawing.Point(14, 203)
        Me.lsvforwarder.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lsvforwarder.Name = "lsvforwarder"
        Me.lsvforwarder.Size = New System.Drawing.Size(818, 411)
        Me.lsvforwarder.SmallImageList = Me.ImageList1
        Me.lsvforwarder.TabIndex = 5
        Me.lsvforwarder.UseCompatibleStateImageBehavior = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "user1.png")
        Me.ImageList1.Images.SetKeyName(1, "Active.ico")
        Me.ImageList1.Images.SetKeyName(2, "Inactive.ico")
        Me.ImageList1.Images.SetKeyName(3, "arrow-down.gif")
        Me.ImageList1.Images.SetKeyName(4, "arrow-up.gif")
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.addtool1, Me.savetool1, Me.edittool1, Me.deletetool1, Me.canceltool1, Me.activetool, Me.inactivetool, Me.importtool1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1028, 25)
        Me.ToolStrip1.TabIndex = 45
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'addtool1
        '
        Me.addtool1.Image = My.Resources.Resources.Document_Add
        Me.addtool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.addtool1.Name = "addtool1"
        Me.addtool1.Size = New System.Drawing.Size(48, 22)
        Me.addtool1.Text = "New"
        '
        'savetool1
        '
        Me.savetool1.Image = My.Resources.Resources.Document_Save
        Me.savetool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.savetool1.Name = "savetool1"
        Me.savetool1.Size = New System.Drawing.Size(51, 22)
        Me.savetool1.Text = "Save"
        '
        'edittool1
        '
        Me.edittool1.Image = My.Resources.Resources.Document_Edit
        Me.edittool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.edittool1.Name = "edittool1"
        Me.edittool1.Size = New System.Drawing.Size(45, 22)
        Me.edittool1.Text = "Edit"
        '
        'deletetool1
        '
        Me.deletetool1.Image = My.Resources.Resources.Document_Delete
        Me.deletetool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.deletetool1.Name = "deletetool1"
        Me.deletetool1.Size = New System.Drawing.Size(58, 22)
        Me.deletetool1.Text = "Delete"
        '
        'canceltool1
        '
        Me.canceltool1.Image = My.Resources.Resources.Document_Cancel
        Me.canceltool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.canceltool1.Name = "canceltool1"
        Me.canceltool1.Size = New System.Drawing.Size(59, 22)
        Me.canceltool1.Text = "Cancel"
        '
        'activetool
        '
        Me.activetool.Image = My.Resources.Resources.Active
        Me.activetool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.activetool.Name = "activetool"
        Me.activetool.Size = New System.Drawing.Size(57, 22)
        Me.activetool.Text = "Active"
        '
        'inactivetool
        '
        Me.inactivetool.Image = My.Resources.Resources.Inactive
        Me.inactivetool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.inactivetool.Name = "inactivetool"
        Me.inactivetool.Size = New System.Drawing.Size(66, 22)
        Me.inactivetool.Text = "Inactive"
        '
        'importtool1
        '
        Me.importtool1.Image = My.Resources.Resources.Import
        Me.importtool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.importtool1.Name = "importtool1"
        Me.importtool1.Size = New System.Drawing.Size(59, 22)
        Me.importtool1.Text = "Import"
        '
        'txtkeyword
        '
        Me.txtkeyword.Location = New System.Drawing.Point(122, 29)
        Me.txtkeyword.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtkeyword.Name = "txtkeyword"
        Me.txtkeyword.Size = New System.Drawing.Size(173, 22)
        Me.txtkeyword.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 57)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 14)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "Append Text :"
        '
        'txtappend
        '
        Me.txtappend.Location = New System.Drawing.Point(122, 54)
        Me.txtappend.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtappend.MaxLength = 160
        Me.txtappend.Name = "txtappend"
        Me.txtappend.Size = New System.Drawing.Size(500, 22)
        Me.txtappend.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(71, 32)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 14)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Word :"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'chkgroup
        '
        Me.chkgroup.CheckOnClick = True
        Me.chkgroup.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkgroup.FormattingEnabled = True
        Me.chkgroup.Location = New System.Drawing.Point(122, 127)
        Me.chkgroup.Name = "chkgroup"
        Me.chkgroup.Size = New System.Drawing.Size(173, 72)
        Me.chkgroup.TabIndex = 3
        '
        'cmdclose
        '
        Me.cmdclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdclose.Location = New System.Drawing.Point(385, 616)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(75, 23)
        Me.cmdclose.TabIndex = 7
        Me.cmdclose.Text = "Close"
        '
        'chksendreply
        '
        Me.chksendreply.AutoSize = True
        Me.chksendreply.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksendreply.Location = New System.Drawing.Point(495, 128)
        Me.chksendreply.Name = "chksendreply"
        Me.chksendreply.Size = New System.Drawing.Size(96, 18)
        Me.chksendreply.TabIndex = 4
        Me.chksendreply.Text = "Send Reply"
        Me.chksendreply.UseVisualStyleBackColor = True
        '
        'cmbchannel
        '
        Me.cmbchannel.FormattingEnabled = True
        Me.cmbchannel.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel.Location = New System.Drawing.Point(122, 78)
        Me.cmbchannel.Name = "cmbchannel"
        Me.cmbchannel.Size = New System.Drawing.Size(172, 22)
        Me.cmbchannel.TabIndex = 49
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(53, 81)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(68, 14)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "Channel :"
        '
        'frmKeywordForwarder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmbchannel)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.chksendreply)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.chkgroup)
        Me.Controls.Add(Me.chkall)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbkeyword)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lsvforwarder)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.txtkeyword)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtappend)
        Me.Controls.Add(Me.Label3)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKeywordForwarder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Keywordbase Forwarder"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkall As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbkeyword As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lsvforwarder As System.Windows.Forms.ListView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents addtool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents savetool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents edittool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents deletetool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents canceltool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents activetool As System.Windows.Forms.ToolStripButton
    Friend WithEvents inactivetool As System.Windows.Forms.ToolStripButton
    Friend WithEvents importtool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtkeyword As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtappend As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents chkgroup As System.Windows.Forms.CheckedListBox
    Friend WithEvents cmdclose As System.Windows.Forms.Button
    Friend WithEvents chksendreply As System.Windows.Forms.CheckBox
    Friend WithEvents cmbchannel As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
