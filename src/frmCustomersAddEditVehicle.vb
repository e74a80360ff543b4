Imports System.Data.SqlServerCe

''' <summary>
''' Adds or edits one CustomersVehicles row of the customer open in frmCustomersMod, as its
''' strButtonClicked says. The picture is picked in frmToolsPictureAddEdit, which sets
''' strImageName and PictureBox1 here.
''' </summary>
Public Class frmCustomersAddEditVehicle

    ''' <summary>
    ''' The picture's bare file name inside My.Settings.PictureFolder; "" when there is none.
    ''' </summary>
    Public strImageName As String

    ''' <summary>
    ''' The customer this vehicle is written under, copied from frmCustomersMod on load; for an Add
    ''' there it is the row reserved at that form's load, so a vehicle can belong to a customer not
    ''' yet saved.
    ''' </summary>
    Dim intCustomerID As Integer
    ''' <summary>
    ''' 0 until an Add is saved, when WriteData reserves the row.
    ''' </summary>
    Dim intVehicleID As Integer

    Private Sub frmCustomersAddEditVehicle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Esc closes through btnClose, which writes nothing.
        Me.CancelButton = btnClose
        ' The form can be shown again with the last vehicle's values still in its controls, so
        ' they are blanked first; strImageName is reset too, so a vehicle given no picture saves
        ' "" as ImageName.
        ClearFields()
        intCustomerID = frmCustomersMod.intCustomerID
        ' The make list is filled before ReadData so the saved make is in the list when ReadData
        ' sets cmbMake.Text.
        PopulateCombos()
        ' Any value other than "Edit" takes the Add path.
        If frmCustomersMod.strButtonClicked = "Edit" Then
            intVehicleID = frmCustomersMod.intVehicleID
            ReadData()
        Else
            ' WriteData reads 0 as the sign that no row exists yet and reserves one then.
            intVehicleID = 0
        End If
    End Sub

    Private Sub ClearFields()
        txtYear.Text = ""
        cmbMake.Text = ""
        cmbModel.Text = ""
        txtLicensePlate.Text = ""
        txtMileage.Text = ""
        txtVIN.Text = ""
        strImageName = ""
        PictureBox1.Image = Nothing
    End Sub

    ''' <summary>
    ''' Fills the make list as frmOrdersVehiclesQuickAdd does; the models follow the chosen make.
    ''' </summary>
    Private Sub PopulateCombos()
        ' Set first so that LogError in the Catch names this method in the log line.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        cmbMake.Items.Clear()
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            ' Distinct lists each make once however many rows carry it; the table name takes the
            ' strPublicAppInitials suffix.
            Dim cmd As New SqlCeCommand("select Distinct Make from VehicleMakesModels" & strPublicAppInitials & " order by Make", cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader()
            While dr.Read = True
                cmbMake.Items.Add(dr("Make"))
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub cmbMake_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMake.SelectedIndexChanged
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        ' Cleared first so the models of the previous make never stay listed; if the query fails
        ' the list is left empty.
        cmbModel.Items.Clear()
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select DISTINCT Model from VehicleMakesModels" & strPublicAppInitials & " where Make=@Make order by Model", cn)
            cmd.Parameters.AddWithValue("@Make", cmbMake.Text)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader()
            While dr.Read = True
                cmbModel.Items.Add(dr("Model"))
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub ReadData()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select VehicleYear, Make, Model, LicensePlate, Mileage, VIN, ImageName from CustomersVehicles where ID=@ID", cn)
            cmd.Parameters.AddWithValue("@ID", intVehicleID)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            ' With no matching row the fields keep the blanks ClearFields gave them.
            If dr.Read() Then
                txtYear.Text = "" & dr("VehicleYear")
                ' The make goes first: choosing it reloads the model list.
                cmbMake.Text = "" & dr("Make")
                cmbModel.Text = "" & dr("Model")
                txtLicensePlate.Text = "" & dr("LicensePlate")
                txtMileage.Text = "" & dr("Mileage")
                txtVIN.Text = "" & dr("VIN")
                strImageName = "" & dr("ImageName")
            End If
            dr.Close()
            cn.Close()
            ' The picture is loaded only after the reader and connection are closed; an empty name
            ' leaves the PictureBox empty.
            If strImageName <> "" Then
                ' Example: folder F and name car.jpg give the path F\car.jpg; if the file cannot
                ' be opened the Catch logs it, and the text fields read above stay filled.
                PictureBox1.Image = Image.FromFile(My.Settings.PictureFolder & "\" & strImageName)
            End If
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub WriteData()
        ' An Add reserves its row here, as frmOrdersVehiclesQuickAdd does, and fills it below.
        If intVehicleID = 0 Then intVehicleID = GetMainID("CustomersVehicles", "YearMakeModel")
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            ' Only an Update is run: an Add's row already exists, reserved by GetMainID above.
            Dim strSQL As String = "Update CustomersVehicles SET "
            strSQL = strSQL & "CustomerID=@CustomerID, "
            strSQL = strSQL & "VehicleYear=@VehicleYear, "
            strSQL = strSQL & "Make=@Make, "
            strSQL = strSQL & "Model=@Model, "
            strSQL = strSQL & "LicensePlate=@LicensePlate, "
            strSQL = strSQL & "Mileage=@Mileage, "
            strSQL = strSQL & "VIN=@VIN, "
            strSQL = strSQL & "ImageName=@ImageName, "
            strSQL = strSQL & "YearMakeModel=@YearMakeModel, "
            strSQL = strSQL & "AppID=@AppID "
            strSQL = strSQL & "where ID=@ID"
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@CustomerID", intCustomerID)
            ' Year and mileage go to the database as the text typed, not as numbers.
            cmd.Parameters.AddWithValue("@VehicleYear", txtYear.Text)
            cmd.Parameters.AddWithValue("@Make", cmbMake.Text)
            cmd.Parameters.AddWithValue("@Model", cmbModel.Text)
            cmd.Parameters.AddWithValue("@LicensePlate", txtLicensePlate.Text)
            cmd.Parameters.AddWithValue("@Mileage", txtMileage.Text)
            cmd.Parameters.AddWithValue("@VIN", txtVIN.Text)
            cmd.Parameters.AddWithValue("@ImageName", strImageName)
            ' Example: year 1967, make Ford and model Mustang give "1967 Ford Mustang".
            cmd.Parameters.AddWithValue("@YearMakeModel", txtYear.Text & " " & cmbMake.Text & " " & cmbModel.Text)
            cmd.Parameters.AddWithValue("@AppID", WriteAppID("CustomersVehicles", intVehicleID))
            cmd.Parameters.AddWithValue("@ID", intVehicleID)
            ' The connection is opened only once the command and every parameter are ready.
            cn.Open()
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        ' WriteData logs its own errors and does not report them, so the form closes even when the
        ' write failed.
        WriteData()
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing an Add here reserves no row, since GetMainID runs only inside WriteData.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The picture dialog copies the chosen file into the picture folder, so it opens only once
    ''' that folder is set in Settings.
    ''' </summary>
    Private Sub btnPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPicture.Click
        If PicturesFolderExists() = False Then Exit Sub
        ' frmToolsPictureAddEdit reads this name to know which form gets the chosen picture.
        strPublicPictureAddEditCalledFrom = "frmCustomersAddEditVehicle"
        frmToolsPictureAddEdit.ShowDialog()
    End Sub
End Class
