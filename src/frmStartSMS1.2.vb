Imports System.IO.Ports
Imports System.ComponentModel

Partial Public Class frmStartSMS1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
