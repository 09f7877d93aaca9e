<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAllowedSetting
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
        Me.chkallowed = New System.Windows.Forms.CheckBox
        Me.chkcontact = New System.Windows.Forms.CheckBox
        Me.cmdsave = New System.Windows.Forms.Button
        Me.cmdclose = New System.Windows.Forms.Button
        Me.chkall = New System.Windows.Forms.CheckBox
        Me.SuspendLayout
        '
        'chkallowed
        '
        Me.chkallowed.AutoSize = true
        Me.chkallowed.BackColor = System.Drawing.Color.AntiqueWhite
        Me.chkallowed.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.chkallowed.Location = New System.Drawing.Point(45, 70)
        Me.chkallowed.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkallowed.Name = "chkallowed"
        Me.chkallowed.Size = New System.Drawing.Size(212, 18)
        Me.chkallowed.TabIndex = 2
        Me.chkallowed.Text = "AutoReply Allowed Users only"
        Me.chkallowed.UseVisualStyleBackColor = false
        '
        'chkcontact
        '
        Me.chkcontact.AutoSize = true
        Me.chkcontact.BackColor = System.Drawing.Color.AntiqueWhite
        Me.chkcontact.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.chkcontact.Location = New System.Drawing.Point(45, 96)
        Me.chkcontact.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkcontact.Name = "chkcontact"
        Me.chkcontact.Size = New System.Drawing.Size(244, 18)
        Me.chkcontact.TabIndex = 3
        Me.chkcontact.Text = "Include Contacts as Allowed Users"
        Me.chkcontact.UseVisualStyleBackColor = false
        '
        'cmdsave
        '
        Me.cmdsave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdsave.Location = New System.Drawing.Point(126, 147)
        Me.cmdsave.Name = "cmdsave"
        Me.cmdsave.Size = New System.Drawing.Size(75, 23)
        Me.cmdsave.TabIndex = 4
        Me.cmdsave.Text = "Save"
        '
        'cmdclose
        '
        Me.cmdclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdclose.Location = New System.Drawing.Point(465, 147)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(75, 23)
        Me.cmdclose.TabIndex = 23
        Me.cmdclose.Text = "Close"
        '
        'chkall
        '
        Me.chkall.AutoSize = true
        Me.chkall.BackColor = System.Drawing.Color.AntiqueWhite
        Me.chkall.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.chkall.Location = New System.Drawing.Point(45, 41)
        Me.chkall.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkall.Name = "chkall"
        Me.chkall.Size = New System.Drawing.Size(136, 18)
        Me.chkall.TabIndex = 25
        Me.chkall.Text = "Allow Anonymous"
        Me.chkall.UseVisualStyleBackColor = false
        '
        'frmAllowedSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8!, 14!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.ControlBox = false
        Me.Controls.Add(Me.chkall)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.cmdsave)
        Me.Controls.Add(Me.chkallowed)
        Me.Controls.Add(Me.chkcontact)
        Me.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "frmAllowedSetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Allowed Users Settings"
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents chkallowed As System.Windows.Forms.CheckBox
    Friend WithEvents chkcontact As System.Windows.Forms.CheckBox
    Friend WithEvents cmdsave As System.Windows.Forms.Button
    Friend WithEvents cmdclose As System.Windows.Forms.Button
    Friend WithEvents chkall As System.Windows.Forms.CheckBox
End Class
