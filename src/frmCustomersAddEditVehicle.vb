Public Class frmCustomersAddEditVehicle
    Inherits System.Windows.Forms.Form
    Public strImageName As String
    Friend PictureBox1 As New System.Windows.Forms.PictureBox
End Class
