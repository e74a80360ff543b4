Imports System.Data.SqlServerCe

''' <summary>
''' Adds or edits one order of strPublicOrderType for frmOrdersMain's customer: its vehicle and
''' mileage, its symptoms and its items. Symptoms and items are written when they are added;
''' Save And Close writes the order's own columns.
''' </summary>
Public Class frmOrdersMod
    ''' <summary>
    ''' The OrdersMain row that every symptom, item and note written from this form is keyed by.
    ''' </summary>
    Dim intOrderID As Integer
    Dim intCustomerID As Integer
    ''' <summary>
    ''' For an Add it is the stored counter plus one; for an Edit it is read from the row. It feeds
    ''' the title and WriteData.
    ''' </summary>
    Dim intOrderNumber As Integer
    ''' <summary>
    ''' Set to Now for an Add and read from the row for an Edit; WriteData writes it back unchanged.
    ''' </summary>
    Dim datCreationDateTime As Date
    ''' <summary>
    ''' The vehicle to select when the vehicle combo is filled. 0 means none.
    ''' </summary>
    Dim intVehicleID As Integer
    ''' <summary>
    ''' Database ID of the last clicked item row. 0 means no row is selected.
    ''' </summary>
    Dim intCurrentRowDBID As Integer
    ''' <summary>
    ''' Shared by every method here; each one rebuilds it before running it.
    ''' </summary>
    Dim strSQL As String

    Private Sub frmOrdersMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lets Esc close the form through btnClose without saving.
        Me.CancelButton = btnClose
        ' For an Add this is the customer frmOrdersFindCustomer put in frmOrdersMain on Select.
        intCustomerID = frmOrdersMain.intCustomerID
        ClearFields()
        ' Any value other than "Add" takes the Edit path.
        If frmOrdersMain.strButtonClicked = "Add" Then
            ' An unsaved row from an earlier Add goes first, so GetMainID cannot hand it back with
            ' that Add's symptoms and items.
            frmOrdersMain.DeleteBlankRecordsOrdersMain()
            ' The row carries "*" plus the login ID as CustomerName until Save And Close writes it.
            intOrderID = GetMainID("OrdersMain" & strPublicAppInitials, "CustomerName")
            ' Example: a stored counter of 41 gives this order 42, and IncrementOrderNumber is
            ' handed 42, so the next Add starts from it. This runs at load, before anything is
            ' saved.
            intOrderNumber = GetNumberSetting("Settings" & strPublicAppInitials, "CurrentRepairOrderNumber") + 1
            IncrementOrderNumber("CurrentRepairOrderNumber", intOrderNumber)
            datCreationDateTime = Now
        Else
            ' For an Edit, ReadData fills the number, date, vehicle and mileage from this ID.
            intOrderID = frmOrdersMain.intOrderID
            ReadData()
        End If
        ' The number is read only after either path has set it; a type T, number 42 and customer
        ' name N give the title "T 42 - N".
        Me.Text = strPublicOrderType & " " & intOrderNumber & " - " & GetCustomerName(intCustomerID)
        ' Runs after ReadData so intVehicleID already holds the saved vehicle, which the combo
        ' then selects.
        PopulateVehicleCombo()
        ' Symptoms and items are read by intOrderID, so they can only load once one of the paths
        ' above has set it.
        FillSymptoms()
        FillDataGrid()
    End Sub

    Private Sub ClearFields()
        intVehicleID = 0
        intCurrentRowDBID = 0
        ' Emptied so the first PopulateVehicleCombo call finds nothing selected and keeps the
        ' intVehicleID set here or by ReadData instead of the last order's choice.
        cmbVehicle.Items.Clear()
        txtMileage.Text = ""
        txtSymptom.Text = ""
        ' The item type starts at the first entry of the list each time the form opens.
        cmbItemType.SelectedIndex = 0
        ClearItemFields()
    End Sub

    ''' <summary>
    ''' Runs after each item is added, so the next item starts blank while the chosen item type
    ''' stays.
    ''' </summary>
    Private Sub ClearItemFields()
        txtItemCode.Text = ""
        txtItemName.Text = ""
        txtQuantity.Text = ""
        txtPrice.Text = ""
    End Sub

    Private Sub ReadData()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Try
            strSQL = "select OrderNumber, CreationDateTime, VehicleID, VehicleMileageCurrent from OrdersMain" & strPublicAppInitials & " where ID=@ID"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@ID", intOrderID)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                ' Val of an empty string is 0, so a null OrderNumber reads as 0.
                intOrderNumber = Val("" & dr("OrderNumber"))
                ' A null date leaves datCreationDateTime holding whatever it held before.
                If Not IsDBNull(dr("CreationDateTime")) Then datCreationDateTime = dr("CreationDateTime")
                ' A null VehicleID becomes 0, which selects no vehicle in the combo.
                intVehicleID = Val("" & dr("VehicleID"))
                txtMileage.Text = "" & dr("VehicleMileageCurrent")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Fills the vehicle combo with the customer's vehicles. frmOrdersVehiclesQuickAdd calls it
    ''' when it closes, so a vehicle added there shows at once; the chosen vehicle stays chosen.
    ''' </summary>
    Public Sub PopulateVehicleCombo()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        ' The current choice is kept as an ID before the list is cleared. Example: vehicle 7 is
        ' chosen, frmOrdersVehiclesQuickAdd adds vehicle 9, and the refill lists both with 7 still
        ' chosen.
        If cmbVehicle.SelectedItem IsNot Nothing Then intVehicleID = cmbVehicle.SelectedItem.Value
        cmbVehicle.Items.Clear()
        Try
            strSQL = "select ID, YearMakeModel from CustomersVehicles where CustomerID=@CustomerID order by ID"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@CustomerID", intCustomerID)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            While dr.Read
                Dim pair As New VDPair(dr("ID"), "" & dr("YearMakeModel"))
                cmbVehicle.Items.Add(pair)
                ' Only the pair whose ID equals intVehicleID is selected; if none matches, the
                ' combo is left with nothing chosen.
                If pair.Value = intVehicleID Then cmbVehicle.SelectedItem = pair
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub FillSymptoms()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        lstSymptoms.Items.Clear()
        Try
            ' Ordered by ID, so symptoms show in the order they were added.
            strSQL = "select Symptom from OrdersSymptoms where OrderID=@OrderID order by ID"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@OrderID", intOrderID)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            While dr.Read
                lstSymptoms.Items.Add("" & dr("Symptom"))
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnAddSymptom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddSymptom.Click
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Try
            ' The row is written at once under intOrderID, whether or not the order itself is ever
            ' saved.
            strSQL = "Insert into OrdersSymptoms (OrderID, Symptom, AppID) Values (@OrderID, @Symptom, @AppID)"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@OrderID", intOrderID)
            cmd.Parameters.AddWithValue("@Symptom", txtSymptom.Text)
            cmd.Parameters.AddWithValue("@AppID", strPublicAppID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' The box is cleared and the list read again whether or not the insert succeeded.
        txtSymptom.Text = ""
        FillSymptoms()
    End Sub

    Private Sub FillDataGrid()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            Dim cmd As SqlCeCommand = cn.CreateCommand
            cmd.CommandType = CommandType.Text
            ' Column 0 is the hidden ID that a grid click keeps for Remove.
            cmd.CommandText = "select ID, ItemType, ItemCode, ItemName, Loc1PartQty, LaborHours, SinglePrice, TotalPrice from OrdersItems" & strPublicAppInitials & " where OrderID=@OrderID order by ID"
            cmd.Parameters.AddWithValue("@OrderID", intOrderID)

            Dim da As New SqlCeDataAdapter(cmd)
            Dim ds As New DataSet

            cn.Open()
            da.Fill(ds)
            cn.Close()

            DataGridView1.DataSource = ds.Tables(0)
            SetupGrid()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub SetupGrid()
        With DataGridView1
            ' The indexes follow the select list: 1 ItemType, 2 ItemCode, 3 ItemName, 4
            ' Loc1PartQty, 5 LaborHours, 6 SinglePrice, 7 TotalPrice, so reordering that list
            ' changes which widths apply.
            .Columns(0).Visible = False
            .Columns(1).Width = 60
            .Columns(2).Width = 60
            .Columns(3).Width = 120
            .Columns(4).Width = 50
            .Columns(5).Width = 50
            .Columns(6).Width = 60
            .Columns(7).Width = 60
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .ReadOnly = True
        End With
    End Sub

    ''' <summary>
    ''' Inserts one OrdersItems row for this order from the item fields, then clears them and
    ''' refills the grid.
    ''' </summary>
    Private Sub btnAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem.Click
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        ' Val reads the leading number, so a blank quantity or price counts as 0.
        Dim dblQuantity As Double = Val(txtQuantity.Text)
        Dim dblPrice As Double = Val(txtPrice.Text)
        Try
            strSQL = "Insert into OrdersItems" & strPublicAppInitials & " (OrderID, ItemType, ItemCode, ItemName, Loc1PartQty, LaborHours, SinglePrice, TotalPrice, AppID) "
            strSQL = strSQL & "Values (@OrderID, @ItemType, @ItemCode, @ItemName, @Loc1PartQty, @LaborHours, @SinglePrice, @TotalPrice, @AppID)"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@OrderID", intOrderID)
            cmd.Parameters.AddWithValue("@ItemType", cmbItemType.Text)
            cmd.Parameters.AddWithValue("@ItemCode", txtItemCode.Text)
            cmd.Parameters.AddWithValue("@ItemName", txtItemName.Text)
            ' Labor and Sublets are counted in hours, which the printout reads from LaborHours; the
            ' other types are counted in Loc1PartQty.
            If cmbItemType.Text = "Labor" Or cmbItemType.Text = "Sublets" Then
                ' Example: Labor with quantity 1.5 writes Loc1PartQty 0 and LaborHours 1.5.
                cmd.Parameters.AddWithValue("@Loc1PartQty", 0)
                cmd.Parameters.AddWithValue("@LaborHours", dblQuantity)
            Else
                ' Example: a part with quantity 3 writes Loc1PartQty 3 and LaborHours 0.
                cmd.Parameters.AddWithValue("@Loc1PartQty", dblQuantity)
                cmd.Parameters.AddWithValue("@LaborHours", 0)
            End If
            cmd.Parameters.AddWithValue("@SinglePrice", dblPrice)
            ' Example: quantity 2.5 at price 40 stores a TotalPrice of 100.
            cmd.Parameters.AddWithValue("@TotalPrice", dblQuantity * dblPrice)
            cmd.Parameters.AddWithValue("@AppID", strPublicAppID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ClearItemFields()
        FillDataGrid()
    End Sub

    Private Sub btnRemoveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveItem.Click
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        ' With no row clicked since the last reset, nothing is asked and nothing is deleted.
        If intCurrentRowDBID = 0 Then Exit Sub

        Dim Response As DialogResult = MessageBox.Show("Delete this item?" & vbNewLine, "", MessageBoxButtons.YesNo)
        ' Any answer but Yes, including closing the box, leaves the item in place.
        If Response <> DialogResult.Yes Then Exit Sub

        Try
            strSQL = "DELETE FROM OrdersItems" & strPublicAppInitials & " where ID=@ID"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@ID", intCurrentRowDBID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' The deleted row's ID is cleared so a second Remove cannot point at a row that no longer
        ' exists.
        intCurrentRowDBID = 0
        FillDataGrid()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' Column 0 is the hidden ID column.
            intCurrentRowDBID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
        Catch ex As Exception
            intCurrentRowDBID = 0
        End Try
    End Sub

    Private Sub btnAddVehicle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddVehicle.Click
        ' frmOrdersVehiclesQuickAdd reads the customer from frmMain when it loads.
        frmMain.intCustomerID = intCustomerID
        ' Handed over too, so that form has the order as well as the customer.
        frmMain.intOrderID = intOrderID
        frmOrdersVehiclesQuickAdd.ShowDialog()
    End Sub

    Private Sub btnNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNotes.Click
        ' frmOrdersNotes reads and writes the notes of frmMain.intOrderID.
        frmMain.intCustomerID = intCustomerID
        frmMain.intOrderID = intOrderID
        frmOrdersNotes.ShowDialog()
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        ' WriteData runs first so that frmOrdersMain's refill shows the saved values.
        WriteData()
        ' WriteData logs its own errors and does not report them, so the refill and close happen
        ' even when the write failed.
        frmOrdersMain.FillDataGrid()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the order's own columns; the notes are written by frmOrdersNotes, and symptoms and
    ''' items when they are added.
    ''' </summary>
    Private Sub WriteData()
        Try
            ' With no vehicle chosen the order is saved without one.
            Dim pairVehicle As VDPair = cmbVehicle.SelectedItem
            If pairVehicle Is Nothing Then pairVehicle = New VDPair(0, "")

            strSQL = "Update OrdersMain" & strPublicAppInitials & " SET "
            strSQL = strSQL & "OrderType=@OrderType, "
            strSQL = strSQL & "OrderNumber=@OrderNumber, "
            strSQL = strSQL & "CreationDateTime=@CreationDateTime, "
            strSQL = strSQL & "CustomerID=@CustomerID, "
            strSQL = strSQL & "CustomerName=@CustomerName, "
            strSQL = strSQL & "VehicleID=@VehicleID, "
            strSQL = strSQL & "YearMakeModel=@YearMakeModel, "
            strSQL = strSQL & "VehicleMileageCurrent=@VehicleMileageCurrent, "
            strSQL = strSQL & "AppID=@AppID "
            strSQL = strSQL & "where ID=@ID"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@OrderType", strPublicOrderType)
            cmd.Parameters.AddWithValue("@OrderNumber", intOrderNumber)
            cmd.Parameters.AddWithValue("@CreationDateTime", datCreationDateTime)
            cmd.Parameters.AddWithValue("@CustomerID", intCustomerID)
            ' Writing the real name here replaces the placeholder CustomerName that an Add's
            ' reserved row carried.
            cmd.Parameters.AddWithValue("@CustomerName", GetCustomerName(intCustomerID))
            cmd.Parameters.AddWithValue("@VehicleID", pairVehicle.Value)
            cmd.Parameters.AddWithValue("@YearMakeModel", pairVehicle.Description)
            ' The mileage goes in as the text typed.
            cmd.Parameters.AddWithValue("@VehicleMileageCurrent", txtMileage.Text)
            cmd.Parameters.AddWithValue("@AppID", WriteAppID("OrdersMain" & strPublicAppInitials, intOrderID))
            cmd.Parameters.AddWithValue("@ID", intOrderID)
            cn.Open()
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            ' Set here because GetCustomerName and WriteAppID overwrite strPublicProcedureName.
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closes without WriteData; symptoms and items added during this visit are already in
        ' their tables.
        Me.Close()
    End Sub
End Class
