''' <summary>
''' Shows strPublicErrorSendEmailMessage for CustomizedErrorHandling.
''' </summary>
Public Class frmToolsErrorSendEmailMain

    Private Sub frmToolsErrorSendEmailMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ' The text is read once, on load; a later change to strPublicErrorSendEmailMessage does
        ' not reach a form already shown.
        lblMessage.Text = strPublicErrorSendEmailMessage
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
