' Declares a Windows Forms window built from numbered sets of controls: selection buttons paired
' with path text boxes, combo boxes, panels and check boxes whose numeric suffix ties them
' together. Its one handler keeps the window maximized whenever it is activated, so users cannot
' keep it at a restored size.
Partial Public Class frmInboxToDirectory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls sharing a numeric suffix form one set: a button, a path text box and, where
    ''' declared, a combo box and a panel; only the matching suffix links a set's members, so the
    ''' suffix must stay aligned when adding or renaming controls.
    ''' </summary>
    Friend WithEvents cmdselect19 As System.Windows.Forms.Button
    Friend WithEvents txtpath19 As System.Windows.Forms.TextBox
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents cmbchannel18 As System.Windows.Forms.ComboBox
    Friend WithEvents cmdselect18 As System.Windows.Forms.Button
    Friend WithEvents txtpath18 As System.Windows.Forms.TextBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents cmbchannel17 As System.Windows.Forms.ComboBox
    Friend WithEvents cmdselect17 As System.Windows.Forms.Button
    Friend WithEvents txtpath17 As System.Windows.Forms.TextBox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents cmbchannel16 As System.Windows.Forms.ComboBox
    Friend WithEvents cmdselect16 As System.Windows.Forms.Button
    Friend WithEvents txtpath16 As System.Windows.Forms.TextBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents cmbchannel15 As System.Windows.Forms.ComboBox
    Friend WithEvents cmdselect15 As System.Windows.Forms.Button
    Friend WithEvents txtpath15 As System.Windows.Forms.TextBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents cmbchannel14 As System.Windows.Forms.ComboBox
    Friend WithEvents cmdselect14 As System.Windows.Forms.Button
    Friend WithEvents txtpath14 As System.Windows.Forms.TextBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents cmbchannel13 As System.Windows.Forms.ComboBox
    Friend WithEvents cmdselect13 As System.Windows.Forms.Button
    Friend WithEvents txtpath13 As System.Windows.Forms.TextBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents cmbchannel12 As System.Windows.Forms.ComboBox
    Friend WithEvents cmdselect12 As System.Windows.Forms.Button
    Friend WithEvents txtpath12 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The check boxes numbered 12 to 20 are declared together here, while chk11 is declared
    ''' further down with the other controls of set 11.
    ''' </summary>
    Friend WithEvents chk20 As System.Windows.Forms.CheckBox
    Friend WithEvents chk19 As System.Windows.Forms.CheckBox
    Friend WithEvents chk18 As System.Windows.Forms.CheckBox
    Friend WithEvents chk17 As System.Windows.Forms.CheckBox
    Friend WithEvents chk16 As System.Windows.Forms.CheckBox
    Friend WithEvents chk15 As System.Windows.Forms.CheckBox
    Friend WithEvents chk14 As System.Windows.Forms.CheckBox
    Friend WithEvents chk13 As System.Windows.Forms.CheckBox
    Friend WithEvents chk12 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents cmbchannel11 As System.Windows.Forms.ComboBox
    Friend WithEvents cmdselect11 As System.Windows.Forms.Button
    Friend WithEvents txtpath11 As System.Windows.Forms.TextBox
    Friend WithEvents chk11 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Activated is raised every time the form regains focus, not only on first display, so any
    ''' manual restore or resize is undone as soon as the user switches back to this window.
    ''' </summary>
    Private Sub frmInboxToDirectory_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
    End Sub

End Class
