''' <summary>
''' A window whose content the program's files do not hold: it shows its menu's title and a
''' Close button, nothing more.
''' </summary>
Public Class PlainWindow
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The only control the base class adds; each window below sets just its caption, so all of
    ''' them show this one button.
    ''' </summary>
    Friend WithEvents cmdclose As New System.Windows.Forms.Button

    ''' <summary>
    ''' This runs before a subclass constructor body, so the button already exists when the subclass
    ''' sets Me.Text.
    ''' </summary>
    Public Sub New()
        cmdclose.Text = "Close"
        ' The button sits at a fixed point in the client area; nothing moves it when the window is
        ' resized.
        cmdclose.Location = New System.Drawing.Point(12, 12)
        Me.Controls.Add(cmdclose)
    End Sub

    ''' <summary>
    ''' Subclasses inherit this handler with the WithEvents field, so Close works in every window
    ''' below without extra code.
    ''' </summary>
    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class

''' <summary>
''' Each class below only passes a caption to Me.Text, so apart from its title every window looks
''' and behaves the same.
''' </summary>
Public Class frmAboutUs1
    Inherits PlainWindow
    Public Sub New()
        Me.Text = "About Us"
    End Sub
End Class

Public Class frmSubScribeSettings
    Inherits PlainWindow
    Public Sub New()
        Me.Text = "SubScribe Settings"
    End Sub
End Class

Public Class frmSubCategory
    Inherits PlainWindow
    Public Sub New()
        Me.Text = "Category Management"
    End Sub
End Class

Public Class frmSubCompose
    Inherits PlainWindow
    Public Sub New()
        Me.Text = "Compose"
    End Sub
End Class

Public Class frmSubCategoryInfo
    Inherits PlainWindow
    Public Sub New()
        Me.Text = "SubScribe Information"
    End Sub
End Class

Public Class frmHttpSettings
    Inherits PlainWindow
    Public Sub New()
        Me.Text = "HTTP Settings"
    End Sub
End Class

Public Class frmUserManagement
    Inherits PlainWindow
    Public Sub New()
        Me.Text = "User Management"
    End Sub
End Class

Public Class frmStudentKeyword
    Inherits PlainWindow
    Public Sub New()
        Me.Text = "MobileNo Keywords"
    End Sub
End Class

Public Class frmCheckBalance
    Inherits PlainWindow
    Public Sub New()
        Me.Text = "USSD"
    End Sub
End Class

Public Class frmSimCardMap
    Inherits PlainWindow
    Public Sub New()
        Me.Text = "Map SIM Number"
    End Sub
End Class

Public Class frmDeleteFromSIM
    Inherits PlainWindow
    Public Sub New()
        Me.Text = "Delete SMS from SIM"
    End Sub
End Class

Public Class frmInitModem
    Inherits PlainWindow
    Public Sub New()
        Me.Text = "Initialize Modem"
    End Sub
End Class

Public Class frmForwardNotAllowed
    Inherits PlainWindow
    Public Sub New()
        Me.Text = "Not Allowed Users"
    End Sub
End Class

Public Class frmForwardAllowedSetting
    Inherits PlainWindow
    Public Sub New()
        Me.Text = "Allowed Users Settings"
    End Sub
End Class

Public Class frmTemplate
    Inherits PlainWindow
    Public Sub New()
        Me.Text = "Templates"
    End Sub
End Class
