Imports System.Data.SqlServerCe

''' <summary>
''' The shop's settings: its details and e-mail settings in SettingsMain, the picture folder in
''' My.Settings, and the work order footer through frmSettingsFooters.
''' </summary>
Public Class frmSettingsMain
    ''' <summary>
    ''' Read by frmSettingsFooters to choose which footer it edits.
    ''' </summary>
    Public strFooterType As String
    ''' <summary>
    ''' Shared by ReadData and WriteData; each sets it before building its command, so no text
    ''' carries over from one to the other.
    ''' </summary>
    Dim strSQL As String
    ''' <summary>
    ''' cn and cmd serve only WriteData; ReadData declares locals of the same names that hide these
    ''' fields.
    ''' </summary>
    Dim cn As New SqlCeConnection
    Dim cmd As SqlCeCommand

    ''' <summary>
    ''' The boxes are blanked first, so if SettingsMain has no row or the read fails the database
    ''' boxes stay empty; the picture folder is filled either way.
    ''' </summary>
    Private Sub frmSettingsMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Escape presses btnClose, which closes without saving.
        Me.CancelButton = btnClose
        Call ClearFields()
        Call ReadData()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        ' WriteData logs any database error and returns normally, so the form closes even when the
        ' update did not go through.
        Call WriteData()
        Me.Close()
    End Sub

    Private Sub btnFooter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFooter.Click
        ' The work order footer is the one frmSettingsFooters saves under "repair order".
        strFooterType = "repair order"
        ' Shown modally, so this form waits until the footer form closes; strFooterType must
        ' already be set because the footer form reads it.
        frmSettingsFooters.ShowDialog()
    End Sub

    Private Sub ClearFields()
        txtBusinessName.Text = ""
        txtStreet.Text = ""
        txtCity.Text = ""
        txtState.Text = ""
        txtPostalCode.Text = ""
        txtPhone.Text = ""
        txtEmailAddress.Text = ""
        txtSMTPHost.Text = ""
        txtEmailPassword.Text = ""
        txtPictureFolder.Text = ""
    End Sub

    Private Sub ReadData()
        ' Kept for the Catch, whose log line joins the form name, this method name and the
        ' exception message with ": " between them.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Try
            Dim cmd As SqlCeCommand
            Dim cn As New SqlCeConnection

            ' SettingsMain holds one row, so there is no WHERE clause and only the first row is
            ' read.
            strSQL = "select BusinessName, Street, City, State, PostalCode, Phone, EmailAddress, SMTPHost, EmailPassword from SettingsMain"
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            ' With no row the boxes keep the empty text ClearFields gave them.
            If dr.Read() Then
                ' Joining with "" turns a NULL column (DBNull) into an empty string, where
                ' assigning DBNull straight to Text would throw.
                txtBusinessName.Text = "" & dr("BusinessName")
                txtStreet.Text = "" & dr("Street")
                txtCity.Text = "" & dr("City")
                txtState.Text = "" & dr("State")
                txtPostalCode.Text = "" & dr("PostalCode")
                txtPhone.Text = "" & dr("Phone")
                txtEmailAddress.Text = "" & dr("EmailAddress")
                txtSMTPHost.Text = "" & dr("SMTPHost")
                txtEmailPassword.Text = "" & dr("EmailPassword")
            End If
            dr.Close()
            cn.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' Outside the Try, so the folder from My.Settings is shown even when the database read
        ' fails.
        txtPictureFolder.Text = My.Settings.PictureFolder
    End Sub

    Private Sub WriteData()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Try
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            ' No WHERE clause: SettingsMain holds the shop's one row.
            strSQL = "Update SettingsMain SET "
            strSQL = strSQL & "BusinessName=@BusinessName, "
            strSQL = strSQL & "Street=@Street, "
            strSQL = strSQL & "City=@City, "
            strSQL = strSQL & "State=@State, "
            strSQL = strSQL & "PostalCode=@PostalCode, "
            strSQL = strSQL & "Phone=@Phone, "
            strSQL = strSQL & "EmailAddress=@EmailAddress, "
            strSQL = strSQL & "SMTPHost=@SMTPHost, "
            strSQL = strSQL & "EmailPassword=@EmailPassword"
            ' Values are bound by name, so each box's text is stored as typed; an empty box stores
            ' an empty string, not NULL.
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@BusinessName", txtBusinessName.Text)
            cmd.Parameters.AddWithValue("@Street", txtStreet.Text)
            cmd.Parameters.AddWithValue("@City", txtCity.Text)
            cmd.Parameters.AddWithValue("@State", txtState.Text)
            cmd.Parameters.AddWithValue("@PostalCode", txtPostalCode.Text)
            cmd.Parameters.AddWithValue("@Phone", txtPhone.Text)
            cmd.Parameters.AddWithValue("@EmailAddress", txtEmailAddress.Text)
            cmd.Parameters.AddWithValue("@SMTPHost", txtSMTPHost.Text)
            cmd.Parameters.AddWithValue("@EmailPassword", txtEmailPassword.Text)
            ' With no row in SettingsMain this affects 0 rows and raises no error.
            cmd.ExecuteNonQuery()
            cn.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' Saved at once: the program ends with End, which skips saving My.Settings on exit.
        My.Settings.PictureFolder = txtPictureFolder.Text
        ' Runs after the Try, so the folder is saved even when the database update failed.
        My.Settings.Save()
    End Sub
End Class
