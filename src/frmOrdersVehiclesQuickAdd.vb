''' <summary>
''' A dialog that records a customer's vehicle (year, make, model, plate and mileage) and keeps a
''' per-app list of makes and models for its drop-downs. On load it takes the customer ID from
''' frmMain and fills the make list, and choosing a make reloads the model list. Save &amp; Close
''' runs three steps in order: Validations sets the shared booPassValidations flag,
''' CheckAddToVehicleDB adds an unseen make/model pair to the lookup table, and WriteData fills the
''' CustomersVehicles row whose ID GetMainID returns. The handler checks the flag after validation
''' and after the write, and any close refreshes the vehicle list on frmOrdersMod.
''' </summary>
Public Class frmOrdersVehiclesQuickAdd
    ''' <summary>
    ''' Copied from frmMain at load. An Integer compared with Nothing is compared with 0, so
    ''' WriteData treats 0 as not set.
    ''' </summary>
    Dim intCustomerID As Integer
    ''' <summary>
    ''' Flag shared by the save steps. Validations resets it to True and clears it on any failed
    ''' check, and WriteData clears it when the update throws.
    ''' </summary>
    Dim booPassValidations As Boolean

    Private Sub frmOrdersVehiclesQuickAdd_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' FormClosing runs for Save & Close, the close button and the window's own close box
        ' alike, so the order form's vehicle list is reloaded however the dialog ends.
        Call frmOrdersMod.PopulateVehicleCombo()
    End Sub

    Private Sub frmOrdersVehiclesQuickAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With CancelButton set, pressing Esc clicks btnClose.
        Me.CancelButton = btnClose
        Call ClearFields()
        ' Read here so WriteData can use it later without going back to frmMain.
        intCustomerID = frmMain.intCustomerID
        Call PopulateCombos()
    End Sub

    Private Sub ClearFields()
        txtYear.Text = ""
        cmbMake.Text = ""
        cmbModel.Text = ""
        txtMileage.Text = ""
        txtLicensePlate.Text = ""
    End Sub

    Private Sub PopulateCombos() 'load the make combo
        'Populate Make Combo
        cmbMake.Items.Clear()
        Try
            ' The table name carries strPublicAppInitials as a suffix, so each app reads its own
            ' lookup table. The table holds one row per make/model pair, so Distinct folds rows
            ' such as (Ford, F150) and (Ford, Focus) into a single "Ford".
            Dim strSQLMake As String = "select Distinct Make from VehicleMakesModels" & strPublicAppInitials & " order by Make"
            Dim SQLConMake As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            SQLConMake.Open()
            Dim SQLCmdMake As SqlServerCe.SqlCeCommand = New SqlServerCe.SqlCeCommand(strSQLMake, SQLConMake)
            Dim SQLRdrMake As SqlServerCe.SqlCeDataReader
            SQLRdrMake = SQLCmdMake.ExecuteReader()
            While SQLRdrMake.Read = True
                cmbMake.Items.Add(SQLRdrMake("Make"))
            End While
            SQLRdrMake.Close()
            SQLConMake.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name 'populate variable with current sub or function name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ") 'report and log error
        End Try
    End Sub

    Private Sub cmbMake_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMake.SelectedIndexChanged
        'Populate Model Combo
        cmbModel.Items.Clear()
        Try
            ' Gets the models for the make the user chose, using the same suffixed table as the
            ' make list.
            Dim strSQLModel As String = "select DISTINCT Model" & " from VehicleMakesModels" & strPublicAppInitials & " where Make=@Make order by Model"
            Dim SQLConModel As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            SQLConModel.Open()
            Dim SQLCmdModel As SqlServerCe.SqlCeCommand = New SqlServerCe.SqlCeCommand(strSQLModel, SQLConModel)
            ' cmbMake.Text holds the item just picked at this point, and it is passed as a
            ' parameter rather than joined into the SQL.
            SQLCmdModel.Parameters.AddWithValue("@Make", cmbMake.Text)
            Dim SQLRdrModel As SqlServerCe.SqlCeDataReader
            SQLRdrModel = SQLCmdModel.ExecuteReader()
            While SQLRdrModel.Read = True
                cmbModel.Items.Add(SQLRdrModel("Model"))
            End While
            SQLRdrModel.Close()
            SQLConModel.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name 'populate variable with current sub or function name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ") 'report and log error
        End Try
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Call Validations()
        If booPassValidations = False Then Exit Sub
        ' CheckAddToVehicleDB reads the make and model before WriteData clears them.
        Call CheckAddToVehicleDB()
        Call WriteData()
        ' WriteData clears booPassValidations when the update fails; the form then stays open.
        If booPassValidations = False Then Exit Sub
        Me.Close()
    End Sub

    Private Sub WriteData()
        ' When the ID is 0 the sub returns without writing, and booPassValidations stays True, so
        ' the form still closes.
        If intCustomerID = Nothing Then Exit Sub 'test if the customerid has been set 
        ' The ID from GetMainID picks the row that the UPDATE below fills in, and the same ID is
        ' passed to WriteAppID.
        Dim intVehicleID As Integer = GetMainID("CustomersVehicles", "YearMakeModel")
        Try
            Dim strSQLCustomersVehicleWrite As String
            Dim SQLConCustomersVehicleWrite As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            strSQLCustomersVehicleWrite = "Update CustomersVehicles SET "
            ' The customer ID is an Integer, so it is joined in as a number, while the typed
            ' fields go in as parameters.
            strSQLCustomersVehicleWrite = strSQLCustomersVehicleWrite & "CustomerID=" & intCustomerID & ", "
            strSQLCustomersVehicleWrite = strSQLCustomersVehicleWrite & "VehicleYear=@VehicleYear, "
            strSQLCustomersVehicleWrite = strSQLCustomersVehicleWrite & "Make=@Make, "
            strSQLCustomersVehicleWrite = strSQLCustomersVehicleWrite & "Model=@Model, "
            ' A quick add has no detail fields, so the detail columns are set to empty strings and
            ' AirConditioning is set to 1.
            strSQLCustomersVehicleWrite += "ManufactureDate='', "
            strSQLCustomersVehicleWrite += "BodyType='', "
            strSQLCustomersVehicleWrite += "Engine='', "
            strSQLCustomersVehicleWrite = strSQLCustomersVehicleWrite & "LicensePlate=@LicensePlate, "
            strSQLCustomersVehicleWrite = strSQLCustomersVehicleWrite & "Mileage=@Mileage, "
            strSQLCustomersVehicleWrite += "VIN='', "
            strSQLCustomersVehicleWrite += "ImageName='', "
            strSQLCustomersVehicleWrite = strSQLCustomersVehicleWrite & "YearMakeModel=@YearMakeModel, "
            ' The value from WriteAppID is placed inside single quotes as a string literal.
            strSQLCustomersVehicleWrite = strSQLCustomersVehicleWrite + "AppID ='" & WriteAppID("CustomersVehicles", intVehicleID) & "', "
            strSQLCustomersVehicleWrite += "Notes='', "
            strSQLCustomersVehicleWrite += "Transmission='', "
            strSQLCustomersVehicleWrite += "Color='', "
            strSQLCustomersVehicleWrite += "GVW='', "
            strSQLCustomersVehicleWrite += "Brakes='', "
            strSQLCustomersVehicleWrite += "Steering='', "
            strSQLCustomersVehicleWrite += "TirePressureFront='', "
            strSQLCustomersVehicleWrite += "TirePressureRear='', "
            strSQLCustomersVehicleWrite += "AirConditioning=1 "
            strSQLCustomersVehicleWrite = strSQLCustomersVehicleWrite & "where ID=" & intVehicleID
            Dim SQLCmdCustomersVehicleWrite As SqlServerCe.SqlCeCommand = New SqlServerCe.SqlCeCommand(strSQLCustomersVehicleWrite, SQLConCustomersVehicleWrite)
            SQLCmdCustomersVehicleWrite.Parameters.AddWithValue("@VehicleYear", txtYear.Text)
            SQLCmdCustomersVehicleWrite.Parameters.AddWithValue("@Make", cmbMake.Text)
            SQLCmdCustomersVehicleWrite.Parameters.AddWithValue("@Model", cmbModel.Text)
            SQLCmdCustomersVehicleWrite.Parameters.AddWithValue("@LicensePlate", txtLicensePlate.Text)
            ' Val reads only the leading number, so "12,500" gives 12 and "abc" gives 0. A blank
            ' mileage is therefore stored as "0".
            SQLCmdCustomersVehicleWrite.Parameters.AddWithValue("@Mileage", CStr(Val(txtMileage.Text)))
            ' Built from the same three fields, for example "2015 Ford Focus".
            SQLCmdCustomersVehicleWrite.Parameters.AddWithValue("@YearMakeModel", txtYear.Text & " " & cmbMake.Text & " " & cmbModel.Text)
            SQLConCustomersVehicleWrite.Open()
            SQLCmdCustomersVehicleWrite.ExecuteNonQuery()
            SQLConCustomersVehicleWrite.Close()
            ' This runs only when the update succeeds, so the fields keep their values if the
            ' write throws and the form stays open.
            Call ClearFields()
        Catch ex As Exception
            booPassValidations = False
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name 'populate variable with current sub or function name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ") 'report and log error
        End Try
    End Sub

    Private Sub Validations()
        ' Reset on each call so that a failure on an earlier click does not block a later retry.
        booPassValidations = True
        'check to see the siring is not a blank string and this happens in all fields
        If Trim(txtLicensePlate.Text) = "" Or Trim(txtYear.Text) = "" Or Trim(cmbMake.Text) = "" Or Trim(cmbModel.Text) = "" Then
            MsgBox("Please License Plate, Year, Make and Model in all fields", MsgBoxStyle.Information, "")
            booPassValidations = False
            Exit Sub
        End If
        Try
            ' The check covers only rows whose AppID contains strPublicAppID as a substring. A
            ' matching plate on any customer's vehicle in that scope stops the save.
            Dim strSQLDupCheck As String = "select ID, LicensePlate from CustomersVehicles where AppID LIKE '%" & strPublicAppID & "%' and LicensePlate=@LicensePlate"
            Dim SQLConDupCheck As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            SQLConDupCheck.Open()
            Dim SQLCmdDupCheck As SqlServerCe.SqlCeCommand = New SqlServerCe.SqlCeCommand(strSQLDupCheck, SQLConDupCheck)
            SQLCmdDupCheck.Parameters.AddWithValue("@LicensePlate", txtLicensePlate.Text)
            Dim SQLRdrDupCheck As SqlServerCe.SqlCeDataReader
            SQLRdrDupCheck = SQLCmdDupCheck.ExecuteReader()
            ' One matching row is enough to reject the plate.
            If SQLRdrDupCheck.Read = True Then
                MsgBox("Duplicate License Plate.", MsgBoxStyle.Information)
                booPassValidations = False
                ' Closed here because the Exit Sub skips the closes below.
                SQLRdrDupCheck.Close()
                SQLConDupCheck.Close()
                Exit Sub
            End If
            SQLRdrDupCheck.Close()
            SQLConDupCheck.Close()
        Catch ex As Exception
            ' Without the check the save does not go ahead.
            booPassValidations = False
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name 'populate variable with current sub or function name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ") 'report and log error
        End Try
    End Sub

    Private Sub txtMileage_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMileage.LostFocus
        ' Math.Round rounds halves to the even number, so 12.5 becomes 12 and 13.5 becomes 14. Val
        ' drops trailing text, so "1500.7 km" becomes 1501.
        txtMileage.Text = Math.Round(Val(txtMileage.Text), 0) 'takes input and rounds to nearest whole number
    End Sub

    Private Sub txtMileage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMileage.TextChanged

    End Sub

    Private Sub CheckAddToVehicleDB()
        ' Set first so that LogError in the Catch can name this sub.
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Try
            Dim strSQLCheckVehicle As String = "select * from VehicleMakesModels" & strPublicAppInitials & " where Make=@Make and Model=@Model"
            Dim SQLConCheckVehicle As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            SQLConCheckVehicle.Open()
            Dim SQLCmdCheckVehicle As SqlServerCe.SqlCeCommand = New SqlServerCe.SqlCeCommand(strSQLCheckVehicle, SQLConCheckVehicle)
            SQLCmdCheckVehicle.Parameters.AddWithValue("@Make", cmbMake.Text)
            SQLCmdCheckVehicle.Parameters.AddWithValue("@Model", cmbModel.Text)
            Dim SQLRdrCheckVehicle As SqlServerCe.SqlCeDataReader
            SQLRdrCheckVehicle = SQLCmdCheckVehicle.ExecuteReader()
            ' The insert runs only when no row has this exact pair, and it uses its own connection
            ' while this reader is still open. Errors here are only logged and leave
            ' booPassValidations unchanged, so the vehicle write still goes ahead.
            If SQLRdrCheckVehicle.Read = False Then AddToVehicleDB()
            SQLRdrCheckVehicle.Close()
            SQLConCheckVehicle.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ") 'report and log error
        End Try
    End Sub

    Private Sub AddToVehicleDB()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        ' Created outside the Try so that the Catch can close it after a failed open or insert.
        Dim SQLConAddVehicle As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
        Try
            SQLConAddVehicle.Open()
            Dim strSQLWrite As String
            ' Inserts into the same suffixed table that PopulateCombos reads, so the new make
            ' appears the next time this form loads.
            strSQLWrite = "Insert into VehicleMakesModels" & strPublicAppInitials & " ("
            strSQLWrite += "Make, "
            strSQLWrite += "Model "
            strSQLWrite += ") Values ( "
            strSQLWrite = strSQLWrite & "@Make,"
            strSQLWrite = strSQLWrite & "@Model)"
            Dim SQLCmdAddVehicle As SqlServerCe.SqlCeCommand = New SqlServerCe.SqlCeCommand(strSQLWrite, SQLConAddVehicle)
            SQLCmdAddVehicle.Parameters.AddWithValue("@Make", cmbMake.Text)
            SQLCmdAddVehicle.Parameters.AddWithValue("@Model", cmbModel.Text)
            SQLCmdAddVehicle.ExecuteNonQuery()
            SQLConAddVehicle.Close()
        Catch ex As Exception
            SQLConAddVehicle.Close()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ") 'report and log error
        End Try
    End Sub

End Class
