Imports System.Data
Imports System.Data.SqlServerCe
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Work orders, from the main window's Work Orders button: find a customer, add
''' and edit an order, quick-add a vehicle, notes, the printed work order and delete.
''' </summary>
Public Class OrdersTests

    <Fact>
    Public Sub FindCustomerNarrowsByNameAndHandsTheChoiceToTheEditor()
        StartWithCustomers()
        Dim listed, narrowed As Integer
        ' afterClose starts as True, so the False assert proves the list form cleared
        ' booFoundCustomer itself, rather than the flag simply keeping its default.
        Dim afterClose As Boolean = True
        Dim chosen As Object() = Nothing
        WhenShown(Of frmOrdersMain)(
            Sub(m)
                ' Close leaves no customer found, so no editor opens and no order is reserved.
                WhenShown(Of frmOrdersFindCustomer)(Sub(f) f.btnClose.PerformClick())
                m.btnAdd.PerformClick()
                afterClose = m.booFoundCustomer
                WhenShown(Of frmOrdersFindCustomer)(
                    Sub(f)
                        ' The count is taken before any text is typed, which gives both inserted
                        ' customers. Typing "Lov" should narrow the list to one row, the first
                        ' customer.
                        listed = Rows(f.DataGridView1)
                        f.txtFind.Text = "Lov"
                        narrowed = Rows(f.DataGridView1)
                        ClickRow(f, f.DataGridView1, 0)
                        f.btnSelect.PerformClick()
                    End Sub)
                WhenShown(Of frmOrdersMod)(
                    Sub(o)
                        ' These are read from the list form's public fields while the editor is
                        ' open. Customer ID 1 is the first inserted customer, and the title
                        ' carries 301, the first order number.
                        chosen = {m.booFoundCustomer, m.intCustomerID, m.strCustomerName, o.Text}
                        o.btnClose.PerformClick()
                    End Sub)
                m.btnAdd.PerformClick()
                m.Close()
            End Sub)
        Run(Sub() Main().btnWorkOrders.PerformClick())
        Assert.False(afterClose)
        Assert.Equal(2, listed)
        Assert.Equal(1, narrowed)
        Assert.Equal(New Object() {True, 1, "Ada Lovelace", "Work Order 301 - Ada Lovelace"}, chosen)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub AddAnOrderWithVehicleMileageSymptomsAndItems()
        StartWithCustomers()
        Dim symptoms As String() = Nothing
        Dim itemsAfterRemove As Integer
        Dim listed As Object() = Nothing
        WhenShown(Of frmOrdersMain)(
            Sub(m)
                WhenShown(Of frmOrdersFindCustomer)(Sub(f) PickCustomer(f, "Ada"))
                WhenShown(Of frmOrdersMod)(
                    Sub(o)
                        FillOrder(o)
                        ' The symptoms are read in list order: the two that FillOrder added, in
                        ' the order it added them.
                        symptoms = o.lstSymptoms.Items.Cast(Of String)().ToArray()
                        ' A third line is added, then clicked and removed.
                        AddItem(o, "MiscItems", "SH1", "Shop rags", "1", "5")
                        ' Rows are counted from zero, so index 2 is the third line, the one
                        ' AddItem just added. Removing it asks for confirmation, and the count
                        ' should drop from 3 to 2.
                        ClickRow(o, o.DataGridView1, 2)
                        o.btnRemoveItem.PerformClick()
                        itemsAfterRemove = Rows(o.DataGridView1)
                        o.btnSaveAndClose.PerformClick()
                    End Sub)
                m.btnAdd.PerformClick()
                ' The list holds one row, the saved order, with its number, customer name and
                ' vehicle.
                Dim row = CType(m.DataGridView1.DataSource, DataTable).Rows
                listed = {row.Count, row(0)("OrderNumber"), row(0)("CustomerName"), row(0)("YearMakeModel")}
                m.Close()
            End Sub)
        Run(Sub() Main().btnWorkOrders.PerformClick())
        Assert.Equal(New String() {"Brake squeal", "Oil leak"}, symptoms)
        Assert.Equal(2, itemsAfterRemove)
        Assert.Equal(New Object() {1, 301, "Ada Lovelace", "1967 Ford Mustang"}, listed)
        ' The joined row expects OrderType "Work Order", customer and vehicle IDs both 1, mileage
        ' 45000 and the AppID, showing that the picked customer's first vehicle was stored.
        Assert.Equal(New Object() {"Work Order|1|1|45000|k"}, Query("select OrderType || '|' || CustomerID || '|' || VehicleID || '|' || VehicleMileageCurrent || '|' || AppID from OrdersMainRh").ToArray())
        ' A quantity of 2 becomes Loc1PartQty for a part and LaborHours for labor, with the other
        ' field zero. The totals are 2 × 15.5 = 31 and 2 × 60 = 120. The removed shop-rags line is
        ' not stored.
        Assert.Equal(New Object() {"Parts|BP1|Brake pads|2.0|0.0|15.5|31", "Labor|L1|Brake job|0.0|2.0|60|120"},
                     Query("select ItemType || '|' || ItemCode || '|' || ItemName || '|' || Loc1PartQty || '|' || LaborHours || '|' || SinglePrice || '|' || TotalPrice from OrdersItemsRh order by ID").ToArray())
        Assert.Equal(New String() {"Delete this item?" & vbNewLine}, Messages.ToArray())
    End Sub

    <Fact>
    Public Sub EditShowsWhatWasSavedAndCloseKeepsIt()
        StartWithCustomers()
        AddOrder("Ada")
        Dim shown As Object() = Nothing
        WhenShown(Of frmOrdersMain)(
            Sub(m)
                ' Selecting row 0 before btnEdit makes the editor open the order just added.
                ClickRow(m, m.DataGridView1, 0)
                WhenShown(Of frmOrdersMod)(
                    Sub(o)
                        ' The shown values are the title, the selected vehicle, the mileage, and
                        ' the counts of symptoms and items. Each count should be 2, as AddOrder
                        ' saved them.
                        shown = {o.Text, o.cmbVehicle.Text, o.txtMileage.Text, o.lstSymptoms.Items.Count, Rows(o.DataGridView1)}
                        o.txtMileage.Text = "46000"
                        o.btnSaveAndClose.PerformClick()
                    End Sub)
                m.btnEdit.PerformClick()
                ' A double-click opens the same editor; Close there saves nothing.
                WhenShown(Of frmOrdersMod)(
                    Sub(o)
                        o.txtMileage.Text = "99999"
                        o.btnClose.PerformClick()
                    End Sub)
                ' The private double-click handler is called directly with a cell of row 0, which
                ' opens the same editor that btnEdit opens.
                InvokeHandler(m, "DataGridView1_CellDoubleClick", m.DataGridView1, New DataGridViewCellEventArgs(1, 0))
                m.Close()
            End Sub)
        Run(Sub() Main().btnWorkOrders.PerformClick())
        Assert.Equal(New Object() {"Work Order 301 - Ada Lovelace", "1967 Ford Mustang", "45000", 2, 2}, shown)
        ' The stored mileage is 46000, from the first editor's Save. The 99999 typed before Close
        ' was discarded.
        Assert.Equal(New Object() {"301|46000|Ada Lovelace"}, Query("select OrderNumber || '|' || VehicleMileageCurrent || '|' || CustomerName from OrdersMainRh").ToArray())
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub QuickAddVehicleRefusesBlankAndDuplicatePlatesAndAddsTheNewVehicle()
        StartWithCustomers()
        Dim vehicles As String() = Nothing
        WhenShown(Of frmOrdersMain)(
            Sub(m)
                WhenShown(Of frmOrdersFindCustomer)(Sub(f) PickCustomer(f, "Ada"))
                WhenShown(Of frmOrdersMod)(
                    Sub(o)
                        WhenShown(Of frmOrdersVehiclesQuickAdd)(
                            Sub(q)
                                q.txtYear.Text = "1931" : q.cmbMake.Text = "Cord" : q.cmbModel.Text = "L-29"
                                ' The first save has no plate, so it is refused with the first
                                ' message. The dialog stays open with the year, make and model
                                ' still in place.
                                q.btnSaveAndClose.PerformClick()
                                ' ABC123 is already the plate of the first customer's vehicle from
                                ' StartWithCustomers, so this save gives the duplicate message.
                                q.txtLicensePlate.Text = "ABC123"
                                q.btnSaveAndClose.PerformClick()
                                q.txtLicensePlate.Text = "CORD31"
                                ' The third save uses an unused plate and succeeds, and the dialog
                                ' closes.
                                q.btnSaveAndClose.PerformClick()
                            End Sub)
                        o.btnAddVehicle.PerformClick()
                        ' The combo is read after the quick-add returns. The new vehicle is listed
                        ' after the customer's existing one.
                        vehicles = o.cmbVehicle.Items.Cast(Of Object)().Select(Function(v) v.ToString()).ToArray()
                        o.btnClose.PerformClick()
                    End Sub)
                m.btnAdd.PerformClick()
                m.Close()
            End Sub)
        Run(Sub() Main().btnWorkOrders.PerformClick())
        Assert.Equal(New String() {"Please License Plate, Year, Make and Model in all fields", "Duplicate License Plate."}, Messages.ToArray())
        Assert.Equal(New String() {"1967 Ford Mustang", "1931 Cord L-29"}, vehicles)
        ' The new make and model are added to the makes table exactly once.
        Assert.Equal(1L, Query("select count(*) from VehicleMakesModelsRh where Make='Cord' and Model='L-29'")(0))
        ' The new vehicle belongs to customer 1, the customer picked for this order.
        Assert.Equal(New Object() {"1|k"}, Query("select CustomerID || '|' || AppID from CustomersVehicles where LicensePlate='CORD31'").ToArray())
    End Sub

    <Fact>
    Public Sub NotesAreRefusedWhenEmptyAndSavedAndReadBack()
        StartWithCustomers()
        Dim readBack As String = ""
        Dim openAfterFailure As Boolean
        WhenShown(Of frmOrdersMain)(
            Sub(m)
                WhenShown(Of frmOrdersFindCustomer)(Sub(f) PickCustomer(f, "Ada"))
                WhenShown(Of frmOrdersMod)(
                    Sub(o)
                        WhenShown(Of frmOrdersNotes)(
                            Sub(n)
                                ' Saving with no notes gives "No notes entered." and stores
                                ' nothing.
                                n.btnSaveAndClose.PerformClick()
                                ' An update that fails shows its error and leaves the dialog open
                                ' with the notes, to save again.
                                Execute("alter table OrdersMainRh rename to OrdersAway")
                                n.txtNotes.Text = "Customer waits"
                                n.btnSaveAndClose.PerformClick()
                                ' The table is renamed back before the retry, so the third save
                                ' can write the notes that the failed save left in the box.
                                Execute("alter table OrdersAway rename to OrdersMainRh")
                                openAfterFailure = n.Visible AndAlso n.txtNotes.Text = "Customer waits"
                                n.btnSaveAndClose.PerformClick()
                            End Sub)
                        o.btnNotes.PerformClick()
                        WhenShown(Of frmOrdersNotes)(
                            Sub(n)
                                readBack = n.txtNotes.Text
                                n.btnClose.PerformClick()
                            End Sub)
                        o.btnNotes.PerformClick()
                        o.btnSaveAndClose.PerformClick()
                    End Sub)
                m.btnAdd.PerformClick()
                m.Close()
            End Sub)
        Run(Sub() Main().btnWorkOrders.PerformClick())
        Assert.True(openAfterFailure)
        Assert.Equal(2, Messages.Count)
        Assert.Equal("No notes entered.", Messages(0))
        ' The failed update's error message is expected to start with the form name and WriteData.
        Assert.StartsWith("frmOrdersNotes: WriteData: ", Messages(1))
        Assert.Equal("Customer waits", readBack)
        Assert.Equal(New Object() {"301|Customer waits"}, Query("select OrderNumber || '|' || Notes from OrdersMainRh").ToArray())
    End Sub

    <Fact>
    Public Sub PrintHoldsOneRowPerItemWithShopCustomerVehicleNotesAndSymptoms()
        StartWithCustomers()
        ' The business name is set straight in SettingsMain and is repeated on every printed row.
        Execute("update SettingsMain set BusinessName='Vik Restorations'")
        AddOrder("Ada", "Customer waits")
        Dim rows As String() = Print(0)
        ' There is one row per item, and each row repeats the order, shop, customer, vehicle,
        ' notes and symptoms. The symptoms are joined with vbNewLine, including a trailing one.
        ' Qty is 2 for both lines, and the totals are 31 and 120.
        Assert.Equal(New String() {
            "301|Vik Restorations|Ada Lovelace|1967 Ford Mustang|Notes: Customer waits|Brake squeal" & vbNewLine & "Oil leak" & vbNewLine & "|BP1|Brake pads|2|31",
            "301|Vik Restorations|Ada Lovelace|1967 Ford Mustang|Notes: Customer waits|Brake squeal" & vbNewLine & "Oil leak" & vbNewLine & "|L1|Brake job|2|120"}, rows)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedOrderAndPrintAsksForOne()
        StartWithCustomers()
        AddOrder("Ada")
        Dim left As Integer = -1
        WhenShown(Of frmOrdersMain)(
            Sub(m)
                ' Print is clicked before any row is selected, which gives the first "Please
                ' select a Work Order." message.
                m.btnPrint.PerformClick()
                ClickRow(m, m.DataGridView1, 0)
                ' The confirmation text for deleting an order, "Delete Item?", is spelled
                ' differently from the item-removal prompt in the order editor.
                m.btnDelete.PerformClick()
                left = Rows(m.DataGridView1)
                ' The deleted order is no longer selected either.
                m.btnPrint.PerformClick()
                m.Close()
            End Sub)
        Run(Sub() Main().btnWorkOrders.PerformClick())
        Assert.Equal(New String() {"Please select a Work Order.", "Delete Item?" & vbNewLine, "Please select a Work Order."}, Messages.ToArray())
        Assert.Equal(0, left)
        Assert.Equal(0L, Query("select count(*) from OrdersMainRh")(0))
    End Sub

    <Fact>
    Public Sub OrderNumbersCountOnInTheSettingsTableAndEachPrintShowsOnlyItsOrder()
        StartWithCustomers()
        AddOrder("Ada")
        AddOrder("Bob")
        ' Order numbers start at 301 and rise by one per order.
        Assert.Equal(New Object() {301, 302}, Query("select OrderNumber from OrdersMainRh where OrderType='Work Order' order by ID").ToArray())
        ' SettingsRh keeps the last number issued, 302.
        Assert.Equal(302, Query("select CurrentRepairOrderNumber from SettingsRh")(0))
        ' The second printout is rebuilt from the second order, not left with the first one's rows.
        Print(0)
        Dim second As String() = Print(1)
        Assert.Equal(2, second.Length)
        ' Business name is not set in this test, so the second field is empty. Both rows must
        ' carry 302 and the second customer's vehicle.
        Assert.All(second, Sub(r) Assert.StartsWith("302||Bob Builder|1972 Volvo P1800|", r))
        Assert.Empty(Messages)
        ' Numbering the orders and rebuilding the printout's table have closed their connections.
        Assert.Equal(0, OpenDatabaseFiles())
    End Sub

    <Fact>
    Public Sub AClosedAddLeavesNoOrderAndItsSymptomsDoNotReachTheNextOrder()
        StartWithCustomers()
        Dim listedAfterClose As Integer = -1
        Dim symptomsOfNext As Integer = -1
        WhenShown(Of frmOrdersMain)(
            Sub(m)
                WhenShown(Of frmOrdersFindCustomer)(Sub(f) PickCustomer(f, "Ada"))
                WhenShown(Of frmOrdersMod)(
                    Sub(o)
                        ' A symptom is added and then the editor is closed without saving.
                        o.txtSymptom.Text = "Rattle" : o.btnAddSymptom.PerformClick()
                        o.btnClose.PerformClick()
                    End Sub)
                m.btnAdd.PerformClick()
                ' After the closed add, the list shows no orders.
                listedAfterClose = Rows(m.DataGridView1)
                WhenShown(Of frmOrdersFindCustomer)(Sub(f) PickCustomer(f, "Ada"))
                WhenShown(Of frmOrdersMod)(
                    Sub(o)
                        ' The next order opens with no symptoms, so the unsaved "Rattle" was not
                        ' carried over to it.
                        symptomsOfNext = o.lstSymptoms.Items.Count
                        o.btnClose.PerformClick()
                    End Sub)
                m.btnAdd.PerformClick()
                m.Close()
            End Sub)
        Run(Sub() Main().btnWorkOrders.PerformClick())
        Assert.Equal(0, listedAfterClose)
        Assert.Equal(0, symptomsOfNext)
        ' Opening the list again clears the unsaved reservation.
        WhenShown(Of frmOrdersMain)(Sub(m) m.Close())
        Run(Sub() Main().btnWorkOrders.PerformClick())
        ' The reservation from the closed add is gone from the database after the list was opened
        ' again.
        Assert.Equal(0L, Query("select count(*) from OrdersMainRh")(0))
        Assert.Empty(Messages)
    End Sub

    ''' <summary>
    ''' A fresh start with two customers, each with one vehicle, put in with SQL. The closed Work
    ''' Orders window is not among the open forms that StartProgram disposes, so it goes here, as
    ''' it would with a new start of the program.
    ''' </summary>
    Private Shared Sub StartWithCustomers()
        ' The form is disposed through Run so it is torn down on the UI thread. The My.Forms
        ' default instance is then created anew the next time it is used.
        Run(Sub() My.MyProject.Forms.frmOrdersMain.Dispose())
        StartProgram()
        ' Both rows are inserted in one statement. The tests rely on a fresh database numbering
        ' these customers 1 and 2 in insert order.
        Execute("insert into CustomersMain (FirstName, LastName, FullName, CompanyName, AppID) values ('Ada', 'Lovelace', 'Ada Lovelace', 'Analytical Engines', 'k'), ('Bob', 'Builder', 'Bob Builder', 'Fix It Ltd', 'k')")
        ' The vehicles point at customer IDs 1 and 2 directly. ABC123 is the plate the quick-add
        ' test reuses, and the second vehicle's mileage is left empty.
        Execute("insert into CustomersVehicles (CustomerID, VehicleYear, Make, Model, LicensePlate, Mileage, YearMakeModel, AppID) values (1, '1967', 'Ford', 'Mustang', 'ABC123', '45000', '1967 Ford Mustang', 'k'), (2, '1972', 'Volvo', 'P1800', 'XYZ789', '', '1972 Volvo P1800', 'k')")
    End Sub

    ''' <summary>Work Orders > Add for the customer found by the text, saved with FillOrder's data.</summary>
    Private Shared Sub AddOrder(ByVal customer As String, Optional ByVal notes As String = "")
        WhenShown(Of frmOrdersMain)(
            Sub(m)
                WhenShown(Of frmOrdersFindCustomer)(Sub(f) PickCustomer(f, customer))
                WhenShown(Of frmOrdersMod)(
                    Sub(o)
                        FillOrder(o)
                        ' The notes dialog is opened only when notes are given, and its callback
                        ' is registered before btnNotes opens it.
                        If notes <> "" Then
                            WhenShown(Of frmOrdersNotes)(Sub(n)
                                                             n.txtNotes.Text = notes
                                                             n.btnSaveAndClose.PerformClick()
                                                         End Sub)
                            o.btnNotes.PerformClick()
                        End If
                        o.btnSaveAndClose.PerformClick()
                    End Sub)
                m.btnAdd.PerformClick()
                m.Close()
            End Sub)
        Run(Sub() Main().btnWorkOrders.PerformClick())
    End Sub

    Private Shared Sub PickCustomer(ByVal f As frmOrdersFindCustomer, ByVal name As String)
        ' The filter text must leave the wanted customer as row 0, because row 0 is always the one
        ' clicked.
        f.txtFind.Text = name
        ClickRow(f, f.DataGridView1, 0)
        f.btnSelect.PerformClick()
    End Sub

    ''' <summary>The customer's first vehicle, mileage 45000, two symptoms, a part and a labor line.</summary>
    Private Shared Sub FillOrder(ByVal o As frmOrdersMod)
        ' Index 0 is the customer's first vehicle in the combo.
        o.cmbVehicle.SelectedIndex = 0
        o.txtMileage.Text = "45000"
        o.txtSymptom.Text = "Brake squeal" : o.btnAddSymptom.PerformClick()
        o.txtSymptom.Text = "Oil leak" : o.btnAddSymptom.PerformClick()
        ' The price is typed as "15.50", and the database tests expect it stored as 15.5.
        AddItem(o, "Parts", "BP1", "Brake pads", "2", "15.50")
        AddItem(o, "Labor", "L1", "Brake job", "2", "60")
    End Sub

    Private Shared Sub AddItem(ByVal o As frmOrdersMod, ByVal type As String, ByVal code As String, ByVal name As String, ByVal quantity As String, ByVal price As String)
        ' The item type is set first, because the database tests expect the same typed quantity to
        ' be stored as part quantity or labor hours depending on the type.
        o.cmbItemType.Text = type
        o.txtItemCode.Text = code : o.txtItemName.Text = name
        o.txtQuantity.Text = quantity : o.txtPrice.Text = price
        o.btnAddItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Work Orders > click the row > Print: the printout's rows as "OrderNumber|BusinessName|
    ''' CustomerName|YearMakeModel|Notes|Symptoms|ItemCode|ItemName|Qty|TotalPrice".
    ''' </summary>
    Private Shared Function Print(ByVal row As Integer) As String()
        Dim rows As String() = Nothing
        WhenShown(Of frmOrdersMain)(
            Sub(m)
                ClickRow(m, m.DataGridView1, row)
                WhenShown(Of frmRptWorkOrder)(
                    Sub(r)
                        ' The listed columns are converted with CStr and joined with "|", in the
                        ' order the summary gives. The report is closed once its rows are
                        ' captured.
                        rows = r.CalvaTorDataSet.rptRepairOrderAll.Rows.Cast(Of DataRow)().Select(
                            Function(d) String.Join("|", {"OrderNumber", "BusinessName", "CustomerName", "YearMakeModel", "Notes", "Symptoms", "ItemCode", "ItemName", "Qty", "TotalPrice"}.Select(Function(c) CStr(d(c))))).ToArray()
                        r.Close()
                    End Sub)
                ' Print needs the order row selected by ClickRow above, or it asks for a Work
                ' Order instead.
                m.btnPrint.PerformClick()
                m.Close()
            End Sub)
        Run(Sub() Main().btnWorkOrders.PerformClick())
        Return rows
    End Function

    Private Shared Function Rows(ByVal grid As DataGridView) As Integer
        ' The grid's data source is cast to a DataTable, so this count works only for grids bound
        ' to a DataTable.
        Return CType(grid.DataSource, DataTable).Rows.Count
    End Function

    Private Shared Function Main() As frmMain
        ' This returns the My.Forms default instance of the main window, the same one
        ' StartProgram's tests click through.
        Return My.MyProject.Forms.frmMain
    End Function

    ''' <summary>Clicks a cell of the row, as a user does, and runs the form's CellClick handler.</summary>
    Private Shared Sub ClickRow(ByVal f As Form, ByVal grid As DataGridView, ByVal row As Integer)
        ' Column 1 of the row becomes CurrentCell before the handler is run, as a real click would
        ' leave it.
        grid.CurrentCell = grid.Item(1, row)
        InvokeHandler(f, "DataGridView1_CellClick", grid, New DataGridViewCellEventArgs(1, row))
    End Sub

    Private Shared Sub InvokeHandler(ByVal f As Form, ByVal handler As String, ByVal sender As Object, ByVal e As EventArgs)
        ' The handler is found by name among the form's private instance methods. If the name is
        ' wrong, GetMethod returns Nothing and Invoke throws.
        f.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {sender, e})
    End Sub
End Class
