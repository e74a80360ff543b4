''' <summary>
''' The trial notice frmMain.CheckIfTrial shows while the trial flag is set.
''' </summary>
Public Class frmToolsFreeware

    Private Sub frmToolsFreeware_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
