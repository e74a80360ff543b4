Imports System.Data.SqlServerCe

''' <summary>
''' Adds or edits one CustomersMain row, as frmCustomersMain.strButtonClicked says, and lists that
''' customer's vehicles. An Add reserves the row when the form loads, so vehicles can be added to
''' the new customer before it is saved.
''' </summary>
Public Class frmCustomersMod

    ''' <summary>
    ''' Read by frmCustomersAddEditVehicle when it loads: the customer, "Add" or "Edit", and for Edit
    ''' the vehicle's ID.
    ''' </summary>
    Public intCustomerID As Integer
    Public strButtonClicked As String
    Public intVehicleID As Integer

    ''' <summary>
    ''' Database ID of the last clicked vehicle row. 0 means no row is selected.
    ''' </summary>
    Dim intCurrentRowDBID As Integer
    Dim booPassValidations As Boolean

    Private Sub frmCustomersMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ClearFields()
        If frmCustomersMain.strButtonClicked = "Add" Then
            Me.Text = "Add Customer"
            ' The row is reserved with '*' plus the login ID as FullName; WriteData overwrites it,
            ' and frmCustomersMain removes it if the form is closed without saving.
            intCustomerID = GetMainID("CustomersMain", "FullName")
        Else
            Me.Text = "Edit Customer"
            intCustomerID = frmCustomersMain.intCustomerID
            ReadData()
        End If
        FillDataGrid()
    End Sub

    Private Sub ClearFields()
        txtFirstName.Text = ""
        txtLastName.Text = ""
        txtCompanyName.Text = ""
        txtStreet.Text = ""
        txtCity.Text = ""
        txtState.Text = ""
        txtPostalCode.Text = ""
        txtEmail.Text = ""
    End Sub

    Private Sub ReadData()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select FirstName, LastName, CompanyName, Street, City, State, PostalCode, Email from CustomersMain where ID=@ID", cn)
            cmd.Parameters.AddWithValue("@ID", intCustomerID)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read() Then
                ' "" & turns a null column into an empty string.
                txtFirstName.Text = "" & dr("FirstName")
                txtLastName.Text = "" & dr("LastName")
                txtCompanyName.Text = "" & dr("CompanyName")
                txtStreet.Text = "" & dr("Street")
                txtCity.Text = "" & dr("City")
                txtState.Text = "" & dr("State")
                txtPostalCode.Text = "" & dr("PostalCode")
                txtEmail.Text = "" & dr("Email")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub Validations()
        booPassValidations = True
        ' Either name will do; a customer with neither is refused.
        If Trim(txtFirstName.Text) = "" And Trim(txtLastName.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid Customer Name.", MsgBoxStyle.Information)
            Exit Sub
        End If
    End Sub

    Private Sub WriteData()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            Dim strSQL As String = "Update CustomersMain SET "
            strSQL = strSQL & "FirstName=@FirstName, "
            strSQL = strSQL & "LastName=@LastName, "
            strSQL = strSQL & "FullName=@FullName, "
            strSQL = strSQL & "CompanyName=@CompanyName, "
            strSQL = strSQL & "Street=@Street, "
            strSQL = strSQL & "City=@City, "
            strSQL = strSQL & "State=@State, "
            strSQL = strSQL & "PostalCode=@PostalCode, "
            strSQL = strSQL & "Email=@Email, "
            strSQL = strSQL & "AppID=@AppID "
            strSQL = strSQL & "where ID=@ID"
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@FirstName", txtFirstName.Text)
            cmd.Parameters.AddWithValue("@LastName", txtLastName.Text)
            ' FullName is first and last name, as GetCustomerName joins them; the printed work
            ' order reads FullName.
            cmd.Parameters.AddWithValue("@FullName", txtFirstName.Text & " " & txtLastName.Text)
            cmd.Parameters.AddWithValue("@CompanyName", txtCompanyName.Text)
            cmd.Parameters.AddWithValue("@Street", txtStreet.Text)
            cmd.Parameters.AddWithValue("@City", txtCity.Text)
            cmd.Parameters.AddWithValue("@State", txtState.Text)
            cmd.Parameters.AddWithValue("@PostalCode", txtPostalCode.Text)
            cmd.Parameters.AddWithValue("@Email", txtEmail.Text)
            cmd.Parameters.AddWithValue("@AppID", WriteAppID("CustomersMain", intCustomerID))
            cmd.Parameters.AddWithValue("@ID", intCustomerID)
            cn.Open()
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Validations()
        If booPassValidations = False Then Exit Sub
        WriteData()
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' frmToolsSendSingleEmail reads the address from txtEmail when it loads.
    ''' </summary>
    Private Sub btnSendEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendEmail.Click
        frmToolsSendSingleEmail.ShowDialog()
    End Sub

    Private Sub FillDataGrid()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            Dim cmd As SqlCeCommand = cn.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "select ID, YearMakeModel, LicensePlate from CustomersVehicles where CustomerID=@CustomerID order by YearMakeModel"
            cmd.Parameters.AddWithValue("@CustomerID", intCustomerID)

            Dim da As New SqlCeDataAdapter(cmd)
            Dim ds As New DataSet

            cn.Open()
            da.Fill(ds)
            cn.Close()

            DataGridView1.DataSource = ds.Tables(0)
            SetupGrid()
            ' The refilled grid shows no clicked row, so no row is selected until one is clicked.
            intCurrentRowDBID = 0
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub SetupGrid()
        With DataGridView1
            .Columns(0).Visible = False
            .Columns(1).Visible = True : .Columns(1).Width = 130
            .Columns(2).Visible = True : .Columns(2).Width = 80
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .ReadOnly = True
        End With
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' Column 0 is the hidden ID column. Any error leaves the ID at 0.
            intCurrentRowDBID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
        Catch ex As Exception
            intCurrentRowDBID = 0
        End Try
    End Sub

    Private Sub btnAddVehicle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddVehicle.Click
        strButtonClicked = "Add"
        frmCustomersAddEditVehicle.ShowDialog()
        FillDataGrid()
    End Sub

    Private Sub btnEditVehicle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditVehicle.Click
        ' 0 means no row was clicked.
        If intCurrentRowDBID = 0 Then Exit Sub
        strButtonClicked = "Edit"
        intVehicleID = intCurrentRowDBID
        frmCustomersAddEditVehicle.ShowDialog()
        FillDataGrid()
    End Sub
End Class
