Partial Class frmAutoReplySettings
    Inherits System.Windows.Forms.Form

End Class
