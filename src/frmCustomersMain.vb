Public Class frmCustomersMain
    Inherits System.Windows.Forms.Form
End Class
