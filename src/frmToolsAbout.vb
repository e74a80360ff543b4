''' <summary>
''' Shows the running assembly's file version in an about box, which closes on its Close button or
''' on Escape, since that button is the form's CancelButton.
''' </summary>
Public Class frmToolsAbout

    Private Sub frmToolsAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ' The version reads as the splash shows it, e.g. "ver. 1.0".
        Dim myFvi As System.Diagnostics.FileVersionInfo
        myFvi = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        lblVersion.Text = "ver. " & CStr(myFvi.FileMajorPart) & "." & CStr(myFvi.FileBuildPart)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
