Public Class frmCustomersMod
    Inherits System.Windows.Forms.Form
    Public strImageName As String
    Friend txtEmail As New System.Windows.Forms.TextBox
End Class
