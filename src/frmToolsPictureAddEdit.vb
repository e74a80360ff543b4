''' <summary>
''' Lets the user view, replace or remove a vehicle picture that sits in the configured picture
''' folder, while keeping only its file name in strImageName. On load, when opened from the vehicle
''' editor, it takes that editor's current name and shows the file. Choosing a file copies it into
''' the folder and shows the copy, and Remove clears both the picture and the name. Save and Close
''' passes the name and a freshly loaded image back to the editor's default instance, or clears them
''' there. WriteMainImage stores the name in SettingsMain instead.
''' </summary>
Public Class frmToolsPictureAddEdit
    ''' <summary>
    ''' Holds a bare file name, never a path; each load and copy joins it to
    ''' My.Settings.PictureFolder.
    ''' </summary>
    Private strImageName As String
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub frmToolsPictureAddEdit_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Disposing the picture releases the file it was loaded from.
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = Nothing
    End Sub
    Private Sub frmToolsPictureAddEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ' Any failure here, such as a missing file, is swallowed and leaves the picture box empty.
        Try
            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
            ' Only this caller is handled; opened from any other form, the dialog starts with no
            ' picture and a Nothing name.
            If strPublicPictureAddEditCalledFrom = "frmCustomersAddEditVehicle" Then
                Me.Text = "Vehicle Picture"
                strImageName = frmCustomersAddEditVehicle.strImageName
                If strImageName <> "" Then
                    PictureBox1.Image = Image.FromFile(My.Settings.PictureFolder & "\" & strImageName)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnFindPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindPicture.Click
        Dim oDlg As New OpenFileDialog()
        Dim strFilePath As String = ""
        Dim strFileName As String
        With oDlg
            .Filter = "Supported Images|*.bmp;*.jpg|Bitmap Images|*.bmp|JPEG Images|*.jpg|All Files|*.*"
            .Title = "Select Image to Open"
            .Multiselect = True
            .CheckFileExists = True
            .InitialDirectory = System.IO.Directory.GetCurrentDirectory
            If .ShowDialog() <> DialogResult.OK Then
                .Dispose()
                Exit Sub
            End If

            ' With Multiselect on, FileName gives only the first of the chosen files.
            strFileName = System.IO.Path.GetFileName(.FileName)
            strImageName = strFileName
            strFilePath = .FileName
            .Dispose()
        End With
        ''------------------Copy The Image to our folder-------------------------------------
        Try
            FileSystem.FileCopy(strFilePath, My.Settings.PictureFolder & "\" & strImageName)
            ' The picture is shown from the copy in the folder, so the name that gets saved refers
            ' to that copy.
            PictureBox1.Image = Image.FromFile(My.Settings.PictureFolder & "\" & strImageName)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub WriteMainImage()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim cnAccess As New SqlServerCe.SqlCeConnection
        Try
            Dim objCommand As SqlServerCe.SqlCeCommand
            cnAccess = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnAccess.Open()

            ' The statement has no WHERE clause, so it sets MainImageName on every row of
            ' SettingsMain.
            Dim strSQL As String = "Update SettingsMain SET "
            strSQL = strSQL & "MainImageName=@MainImageName"
            objCommand = New SqlServerCe.SqlCeCommand(strSQL, cnAccess)
            ' A name that was never set (Nothing) is written as an empty string.
            objCommand.Parameters.AddWithValue("@MainImageName", If(strImageName, ""))
            objCommand.ExecuteNonQuery()
            cnAccess.Close()
        Catch ex As Exception
            cnAccess.Close()
            modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        If strPublicPictureAddEditCalledFrom = "frmCustomersAddEditVehicle" Then
            ' A blank or whitespace name (after Remove) clears the editor's picture and its name.
            If Trim(strImageName) <> "" Then
                frmCustomersAddEditVehicle.strImageName = strImageName
                ' The editor gets its own image loaded from the file, separate from the one this
                ' dialog disposes when it closes.
                frmCustomersAddEditVehicle.PictureBox1.Image = Image.FromFile(My.Settings.PictureFolder & "\" & strImageName)
                frmCustomersAddEditVehicle.PictureBox1.Visible = True
            Else
                frmCustomersAddEditVehicle.strImageName = ""
                frmCustomersAddEditVehicle.PictureBox1.Image = Nothing
            End If
        End If
        Me.Close()
    End Sub
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = Nothing
        ' Clearing the name is what makes Save clear the editor's picture.
        strImageName = ""
    End Sub
End Class
