Public Class frmOrdersMod
    Inherits System.Windows.Forms.Form
    Public Sub PopulateVehicleCombo()
    End Sub
End Class
