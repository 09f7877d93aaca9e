<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmForwardAllowed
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
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtmobileno = New System.Windows.Forms.TextBox
        Me.txtname = New System.Windows.Forms.TextBox
        Me.lsvallowed = New System.Windows.Forms.ListView
        Me.Label4 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.addtool1 = New System.Windows.Forms.ToolStripButton
        Me.savetool1 = New System.Windows.Forms.ToolStripButton
        Me.edittool1 = New System.Windows.Forms.ToolStripButton
        Me.deletetool1 = New System.Windows.Forms.ToolStripButton
        Me.canceltool1 = New System.Windows.Forms.ToolStripButton
        Me.cmdclose = New System.Windows.Forms.Button
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 53)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 14)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Mobile No :"
        'txtmobileno
        Me.txtmobileno.Location = New System.Drawing.Point(111, 53)
        Me.txtmobileno.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtmobileno.MaxLength = 12
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(150, 22)
        Me.txtmobileno.TabIndex = 1
        'txtname
        Me.txtname.Location = New System.Drawing.Point(111, 28)
        Me.txtname.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(304, 22)
        Me.txtname.TabIndex = 0
        'lsvallowed
        Me.lsvallowed.FullRowSelect = True
        Me.lsvallowed.LabelWrap = False
        Me.lsvallowed.Location = New System.Drawing.Point(14, 78)
        Me.lsvallowed.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lsvallowed.Name = "lsvallowed"
        Me.lsvallowed.Size = New System.Drawing.Size(616, 532)
        Me.lsvallowed.TabIndex = 2
        Me.lsvallowed.UseCompatibleStateImageBehavior = False
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 28)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 14)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Client Name :"
        'ToolStrip1
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.addtool1, Me.savetool1, Me.edittool1, Me.deletetool1, Me.canceltool1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1028, 25)
        Me.ToolStrip1.TabIndex = 25
        Me.ToolStrip1.Text = "ToolStrip1"
        'addtool1
        Me.addtool1.Image = My.Resources.Resources.Document_Add
        Me.addtool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.addtool1.Name = "addtool1"
        Me.addtool1.Size = New System.Drawing.Size(48, 22)
        Me.addtool1.Text = "New"
        'savetool1
        Me.savetool1.Image = My.Resources.Resources.Document_Save
        Me.savetool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.savetool1.Name = "savetool1"
        Me.savetool1.Size = New System.Drawing.Size(51, 22)
        Me.savetool1.Text = "Save"
        'edittool1
        Me.edittool1.Image = My.Resources.Resources.Document_Edit
        Me.edittool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.edittool1.Name = "edittool1"
        Me.edittool1.Size = New System.Drawing.Size(45, 22)
        Me.edittool1.Text = "Edit"
        'deletetool1
        Me.deletetool1.Image = My.Resources.Resources.Document_Delete
        Me.deletetool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.deletetool1.Name = "deletetool1"
        Me.deletetool1.Size = New System.Drawing.Size(58, 22)
        Me.deletetool1.Text = "Delete"
        'canceltool1
        Me.canceltool1.Image = My.Resources.Resources.Document_Cancel
        Me.canceltool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.canceltool1.Name = "canceltool1"
        Me.canceltool1.Size = New System.Drawing.Size(59, 22)
        Me.canceltool1.Text = "Cancel"
        'cmdclose
        Me.cmdclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdclose.Location = New System.Drawing.Point(281, 612)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(75, 23)
        Me.cmdclose.TabIndex = 28
        Me.cmdclose.Text = "Close"
        'frmForwardAllowed
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtmobileno)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lsvallowed)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmForwardAllowed"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Allowed Forwarder Users"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtmobileno As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents lsvallowed As System.Windows.Forms.ListView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents addtool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents savetool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents edittool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents deletetool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents canceltool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdclose As System.Windows.Forms.Button
End Class
