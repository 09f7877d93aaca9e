Public Class frmCompose
    Inherits PlainWindow
    Friend txtmobileno As New TextBox, txtsms1 As New TextBox
End Class
Public Class frmAutoreply
    Inherits PlainWindow
End Class
Public Class frmSettings
    Inherits PlainWindow
End Class
Public Class frmSettings1
    Inherits PlainWindow
End Class
Public Class frmOutboxDirectory
    Inherits PlainWindow
End Class
Public Class frmSent
    Inherits PlainWindow
End Class
Public Class frmContacts
    Inherits PlainWindow
End Class
Public Class frmGroups
    Inherits PlainWindow
End Class
Public Class frmKeywords
    Inherits PlainWindow
End Class
