Imports System.Data.SqlServerCe
Imports System.Data
Imports System.IO

''' <summary>The shop's settings, and the work order footer.</summary>
Public Class SettingsTests

    <Fact>
    Public Sub SettingsAreSavedLoadedBackAndNamedOnTheSplash()
        ' StartProgram gives each test a new run folder, a database built from the schema and
        ' newly created forms, so every value asserted below comes from this test's own steps.
        StartProgram()
        ' The new GUID makes this path differ from any value an earlier run left in My.Settings,
        ' so the reload check passes only if this save wrote the path.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "rh-pictures-" & Guid.NewGuid().ToString("N"))
        ' My.Settings lives on in the user's settings file, so the earlier folder is put back at the end.
        Dim earlierFolder As String = My.MySettings.Default.PictureFolder
        Try
            ' These steps are queued before the Settings button is clicked. WhenShown polls every
            ' 50 ms and runs them once the settings form is visible.
            WhenShown(Of frmSettingsMain)(Sub(f)
                                              f.txtBusinessName.Text = "Bayside Restorations"
                                              f.txtStreet.Text = "12 Harbour Rd"
                                              f.txtCity.Text = "Bayside"
                                              f.txtEmailAddress.Text = "shop@bayside.example"
                                              f.txtSMTPHost.Text = "localhost"
                                              f.txtEmailPassword.Text = "secret"
                                              f.txtPictureFolder.Text = folder
                                              f.btnSaveAndClose.PerformClick()
                                          End Sub)
            ' Run returns only after the click's work has finished, so by the next statement the
            ' first dialog has been filled, saved and closed.
            Run(Sub() My.MyProject.Forms.frmMain.btnSettings.PerformClick())
            Dim shown As String() = Nothing
            ' This is registered after the first Run has returned, so the poll finds the reopened
            ' form, not the first one.
            WhenShown(Of frmSettingsMain)(Sub(f)
                                              shown = {f.txtBusinessName.Text, f.txtStreet.Text, f.txtCity.Text, f.txtEmailAddress.Text, f.txtSMTPHost.Text, f.txtEmailPassword.Text, f.txtPictureFolder.Text}
                                              ' Close, not Save and Close, so the assertion checks
                                              ' what the form loaded rather than anything this
                                              ' visit wrote.
                                              f.btnClose.PerformClick()
                                          End Sub)
            Run(Sub() My.MyProject.Forms.frmMain.btnSettings.PerformClick())
            Assert.Equal(New String() {"Bayside Restorations", "12 Harbour Rd", "Bayside", "shop@bayside.example", "localhost", "secret", folder}, shown)
            ' The picture folder is on disk already, since the program ends without saving My.Settings.
            My.MySettings.Default.Reload()
            ' Reload rereads the stored settings and drops the in-memory value, so this checks
            ' what was written to the user's settings file.
            Assert.Equal(folder, My.MySettings.Default.PictureFolder)
            ' E-mail and pictures now find what they need, and a restart's splash names the business.
            Dim checks As Object() = Nothing
            Dim licensed As String = ""
            Run(Sub()
                    checks = {CheckEmailSettings(), PicturesFolderExists()}
                    ' Disposing the default splash instance makes the next My.Forms access create
                    ' a new one. Its load then reads the saved business name, as a restart would.
                    My.MyProject.Forms.frmToolsSplash.Dispose()
                    My.MyProject.Forms.frmToolsSplash.Show()
                    licensed = My.MyProject.Forms.frmToolsSplash.lblLicensedTo.Text
                End Sub)
            Assert.Equal(New Object() {True, True}, checks)
            Assert.Equal("This software is Licensed to: Bayside Restorations", licensed)
            ' Messages holds the text of each message box answered during the test, so an empty
            ' list means no error or warning was shown.
            Assert.Empty(Messages)
            ' No open handles on the database file means every connection opened while saving and
            ' loading settings was closed.
            Assert.Equal(0, OpenDatabaseFiles())
        Finally
            ' This sits in Finally so the user's own picture folder comes back even when an
            ' assertion fails. Save writes it back to the settings file.
            My.MySettings.Default.PictureFolder = earlierFolder
            My.MySettings.Default.Save()
        End Try
    End Sub

    <Fact>
    Public Sub FooterDialogShowsTheDefaultSavesShowsItAgainAndRefusesEmpty()
        StartProgram()
        Dim first, reopened As String
        Dim openAfterRefusal As Boolean
        WhenShown(Of frmSettingsMain)(
            Sub(f)
                ' The footer dialog's steps are queued inside the settings form's steps, before
                ' its Footer button is clicked, so they run while the settings form stays open.
                WhenShown(Of frmSettingsFooters)(Sub(g)
                                                     first = g.txtFooter.Text
                                                     g.txtFooter.Text = "Thank you for your business"
                                                     g.btnSaveAndClose.PerformClick()
                                                 End Sub)
                f.btnFooter.PerformClick()
                WhenShown(Of frmSettingsFooters)(Sub(g)
                                                     reopened = g.txtFooter.Text
                                                     g.txtFooter.Text = "   "
                                                     g.btnSaveAndClose.PerformClick()
                                                     ' After a save of only spaces the dialog is still
                                                     ' visible, and that is how the refusal shows. Close
                                                     ' then leaves without saving.
                                                     openAfterRefusal = g.Visible
                                                     g.btnClose.PerformClick()
                                                 End Sub)
                f.btnFooter.PerformClick()
                f.btnClose.PerformClick()
            End Sub)
        Run(Sub() My.MyProject.Forms.frmMain.btnSettings.PerformClick())
        ' This is the footer a new database holds, shown on first open.
        Assert.Equal("Repair Order Footer", first)
        Assert.Equal("Thank you for your business", reopened)
        Assert.True(openAfterRefusal)
        ' Only the refusal raised a message box; the successful save showed none.
        Assert.Equal(New String() {"Invalid Footer."}, Messages.ToArray())
        ' The refused blank text never reached SettingsRh, which still holds the first save.
        Assert.Equal(New Object() {"Thank you for your business"}, Query("select RepairOrderFooter from SettingsRh").ToArray())
    End Sub

    <Fact>
    Public Sub PrintedWorkOrderCarriesTheSavedFooterAndTheShop()
        StartProgram()
        WhenShown(Of frmSettingsMain)(
            Sub(f)
                WhenShown(Of frmSettingsFooters)(Sub(g)
                                                     g.txtFooter.Text = "Thank you for your business"
                                                     g.btnSaveAndClose.PerformClick()
                                                 End Sub)
                f.btnFooter.PerformClick()
                f.txtBusinessName.Text = "Bayside Restorations"
                f.txtStreet.Text = "12 Harbour Rd"
                f.btnSaveAndClose.PerformClick()
            End Sub)
        Run(Sub() My.MyProject.Forms.frmMain.btnSettings.PerformClick())
        ' There is only one order, so the ID queries below return a single row whose first value
        ' is this order's ID.
        Execute("insert into OrdersMainRh (OrderType, OrderNumber, CustomerID, CustomerName) values ('Work Order', 301, 0, 'Pat Lee')")
        ' A part without a price prints with 0, and the parts after it still print.
        Execute("insert into OrdersItemsRh (OrderID, ItemType, ItemCode, ItemName, Loc1PartQty) values (" & Query("select ID from OrdersMainRh")(0) & ", 'Parts', 'TR1', 'Trim ring', 1)")
        ' The Hubcap is inserted after the trim ring, and the expected report rows list them in
        ' that order.
        Execute("insert into OrdersItemsRh (OrderID, ItemType, ItemCode, ItemName, Loc1PartQty, SinglePrice, TotalPrice) values (" & Query("select ID from OrdersMainRh")(0) & ", 'Parts', 'HC1', 'Hubcap', 2, 10, 20)")
        Dim rows As Object()() = Nothing
        WhenShown(Of frmOrdersMain)(
            Sub(f)
                f.DataGridView1.CurrentCell = f.DataGridView1.Item(1, 0)
                ' Setting CurrentCell raises no CellClick, so the form's private handler is
                ' invoked by reflection with the same cell. This selects the order as a user's
                ' click would.
                f.GetType().GetMethod("DataGridView1_CellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.DataGridView1, New DataGridViewCellEventArgs(1, 0)})
                WhenShown(Of frmRptWorkOrder)(Sub(r)
                                                  ' The report form's dataset is read directly. Each
                                                  ' row carries the item's name and total, plus the
                                                  ' footer and shop fields repeated on every item.
                                                  rows = r.CalvaTorDataSet.rptRepairOrderAll.Rows.Cast(Of DataRow)().Select(Function(x) New Object() {x("ItemName"), x("TotalPrice"), x("Footer"), x("BusinessName"), x("BusinessStreet")}).ToArray()
                                                  r.btnClose.PerformClick()
                                              End Sub)
                f.btnPrint.PerformClick()
                f.btnClose.PerformClick()
            End Sub)
        Run(Sub() My.MyProject.Forms.frmMain.btnWorkOrders.PerformClick())
        ' The trim ring's missing TotalPrice comes out as 0D, a decimal zero. Both rows carry the
        ' same footer and shop details.
        Assert.Equal(New Object()() {New Object() {"Trim ring", 0D, "Thank you for your business", "Bayside Restorations", "12 Harbour Rd"},
                                     New Object() {"Hubcap", 20D, "Thank you for your business", "Bayside Restorations", "12 Harbour Rd"}}, rows)
    End Sub

    <Fact>
    Public Sub EachFooterTypeShowsWhatItSavedWhenOpenedAgain()
        StartProgram()
        Dim shown As New List(Of String)
        ' Each type is saved and reopened within one Run before the next type starts, so the
        ' lambdas see the current type.
        For Each footerType As String In {"estimate", "repair order 2", "invoice", "pay receipt", "return"}
            Run(Sub()
                    ' strFooterType is set on the default settings instance without that form
                    ' being shown. It chooses which footer the dialog edits.
                    My.MyProject.Forms.frmSettingsMain.strFooterType = footerType
                    WhenShown(Of frmSettingsFooters)(Sub(g)
                                                         g.txtFooter.Text = "Footer for " & footerType
                                                         g.btnSaveAndClose.PerformClick()
                                                     End Sub)
                    ' ShowDialog blocks inside its own message loop, so the queued steps' timer
                    ' still fires. Those steps close the dialog, which lets ShowDialog return.
                    My.MyProject.Forms.frmSettingsFooters.ShowDialog()
                    WhenShown(Of frmSettingsFooters)(Sub(g)
                                                         shown.Add(g.txtFooter.Text)
                                                         g.btnClose.PerformClick()
                                                     End Sub)
                    ' The dialog is opened a second time, and its text box must now show what the
                    ' first opening saved.
                    My.MyProject.Forms.frmSettingsFooters.ShowDialog()
                End Sub)
        Next
        Assert.Equal(New String() {"Footer for estimate", "Footer for repair order 2", "Footer for invoice", "Footer for pay receipt", "Footer for return"}, shown.ToArray())
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub SettingHelpersWriteTheirValueAndCloseTheirConnection()
        StartProgram()
        ' 'kq' is the AppID that RemoveAppID works on below, and 'q' is what the assertion expects
        ' afterwards.
        Execute("insert into CustomersVehicles (YearMakeModel, AppID) values ('1967 Ford Mustang', 'kq')")
        Run(Sub()
                WriteTextSetting("SettingsMain", "BusinessName", "Bayside Restorations")
                WriteBooleanSetting("SettingsMain", "AdminLoggedIn", False)
                RemoveAppID("CustomersVehicles", CInt(Query("select ID from CustomersVehicles")(0)))
            End Sub)
        Assert.Equal(New Object() {"Bayside Restorations"}, Query("select BusinessName from SettingsMain").ToArray())
        Assert.Equal(New Object() {"q"}, Query("select AppID from CustomersVehicles").ToArray())
        ' Each helper opened its own connection, and a connection left open would leave a handle
        ' on the database file.
        Assert.Equal(0, OpenDatabaseFiles())
    End Sub

    <Fact>
    Public Sub CloseKeepsTheSavedSettingsAndFooter()
        StartProgram()
        WhenShown(Of frmSettingsMain)(
            Sub(f)
                ' Text typed here is dropped by Close, so nothing reaches SettingsRh.
                WhenShown(Of frmSettingsFooters)(Sub(g)
                                                     g.txtFooter.Text = "Not saved"
                                                     g.btnClose.PerformClick()
                                                 End Sub)
                f.btnFooter.PerformClick()
                f.txtBusinessName.Text = "Not saved"
                f.btnClose.PerformClick()
            End Sub)
        Run(Sub() My.MyProject.Forms.frmMain.btnSettings.PerformClick())
        ' BusinessName keeps the new database's value, since Close on the settings form saves
        ' nothing.
        Assert.Equal(New Object() {""}, Query("select BusinessName from SettingsMain").ToArray())
        Assert.Equal(New Object() {"Repair Order Footer"}, Query("select RepairOrderFooter from SettingsRh").ToArray())
    End Sub
End Class
