Public Class frmSettingsMain
    Inherits System.Windows.Forms.Form
    Public strFooterType As String
End Class
