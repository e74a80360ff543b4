' Builds and shows a printable repair order for one order. On load the form drops and recreates a
' flat report table. UpdateRptRepairOrderAll then reads the order, its symptoms, the vehicle, the
' business settings and the customer, and calls WriteReportInfo once for each line item, so every
' inserted row carries a full copy of the header data plus one item. Finally the table adapter
' reads that table into the dataset behind the report viewer. The order ID comes from
' frmOrdersMain, and the steps must run in this order: the inserts need the table to exist, and
' the report sees only rows inserted before the fill.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports Microsoft.Reporting.WinForms
Public Class frmRptWorkOrder
    ''' <summary>
    ''' Holds the SQL text for UpdateRptRepairOrderAll. WriteReportInfo and CreateTables each
    ''' declare their own local strSQL, which hides this field inside them.
    ''' </summary>
    Dim strSQL As String
    ''' <summary>
    ''' Set once in Load from frmOrdersMain and used in every WHERE clause of
    ''' UpdateRptRepairOrderAll, so every lookup and item loop depends on it.
    ''' </summary>
    Dim intOrderID As Integer
    ''' <summary>
    ''' UpdateRptRepairOrderAll declares locals with these same names, and those locals hide the
    ''' fields, so the values it reads stay in the locals and never reach these fields.
    ''' </summary>
    Dim strComBusinessName As String
    Dim strComStreet As String
    Dim strComCityStateZip As String
    Dim strComPhone As String
    Dim strComFax As String
    Dim strComEmail As String
    Dim strVIN As String
    Dim strMileage As String
    Dim strReportType As String
    ''' <summary>
    ''' UpdateRptRepairOrderAll sets this from the order row, and WriteReportInfo reads it directly
    ''' for the Notes column, so it must be set before the item loops run. If no order row is read
    ''' it keeps its earlier value, which on a fresh form is Nothing and becomes an empty string in
    ''' the insert.
    ''' </summary>
    Dim strNotes As String
    Dim strFooterText As String
    Dim strTaxName1 As String
    Dim strTaxName2 As String
    Dim strPaid As String
    ''' <summary>
    ''' Each flag turns True only after its blank image file has been saved, and Load resets both to
    ''' False.
    ''' </summary>
    Dim booCreatedBlankImage1 As Boolean
    Dim booCreatedBlankImage2 As Boolean
    ''' <summary>
    ''' ConnectToDB2 fills ds with a copy of the report table.
    ''' </summary>
    Dim ds As DataSet
    Dim ds2 As DataSet
    Dim ds3 As DataSet
    Dim ds4 As DataSet
    Dim ds5 As DataSet
    Dim ds6 As DataSet
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder

    ''' <summary>
    ''' Each load rebuilds the report table from scratch, so the viewer shows only the current
    ''' order's items even though the same table name is used for every order.
    ''' </summary>
    Private Sub frmRptWorkOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'Set form level variables
        Me.CancelButton = Me.btnClose
        booCreatedBlankImage1 = False
        booCreatedBlankImage2 = False

        'Reset form defaults
        Me.CancelButton = btnClose
        ' Read from the frmOrdersMain default instance, so an order must be selected there before
        ' this form opens. If the ID matches no order, the item queries return nothing and the
        ' report is empty.
        intOrderID = frmOrdersMain.intOrderID

        'Drop rptRepairOrderAll
        PublicDropTable("rptRepairOrderAll")

        'Create rptRepairOrderAll
        CreateTables()
        ' CreateTables runs after the drop above because its CREATE TABLE fails when the table
        ' already exists, and that failure is only logged.
        PauseTime(1)

        'Populate table with data
        UpdateRptRepairOrderAll()
        ' The table must be fully populated before the adapter fill below, because the report
        ' reads only what the table holds at that moment.
        PauseTime(1)
        ' Loads this order's rows into the report's DataSet, then re-renders the report.
        Me.rptRepairOrderAllTableAdapter.Fill(Me.CalvaTorDataSet.rptRepairOrderAll)
        Me.ReportViewer1.RefreshReport()


    End Sub
    ''' <summary>
    ''' Draws a white 230×180 bitmap and saves it to a fixed path. Bitmap.Save does not create
    ''' folders, so c:\CalvaTor must already exist or Save throws. The flag is set only after a
    ''' successful save.
    ''' </summary>
    Private Sub CreateBlankImage1()
        Dim imgTmp As New Bitmap(230, 180)
        Dim g As Graphics
        g = Graphics.FromImage(imgTmp)
        Dim myBrush As New SolidBrush(Color.Red)
        Dim myBrush1 As New SolidBrush(Color.Blue)
        Dim myBrush2 As New SolidBrush(Color.Green)
        Dim myBrushBackground As New SolidBrush(Color.White)
        Dim myPen As New Pen(Color.Black, 2)

        ' A new Bitmap starts out transparent, so filling the whole 230×180 area is what makes the
        ' saved image solid white.
        g.FillRectangle(myBrushBackground, 0, 0, 230, 180)

        imgTmp.Save("c:\CalvaTor\tmpLogo1.bmp")
        booCreatedBlankImage1 = True
    End Sub
    ''' <summary>
    ''' Does the same as CreateBlankImage1 but writes the second file and sets the second flag. The
    ''' same folder must already exist.
    ''' </summary>
    Private Sub CreateBlankImage2()
        Dim imgTmp As New Bitmap(230, 180)
        Dim g As Graphics
        g = Graphics.FromImage(imgTmp)
        Dim rectf As RectangleF

        Dim myBrush As New SolidBrush(Color.Red)
        Dim myBrush1 As New SolidBrush(Color.Blue)
        Dim myBrush2 As New SolidBrush(Color.Green)
        Dim myBrushBackground As New SolidBrush(Color.White)
        Dim myPen As New Pen(Color.Black, 2)

        g.FillRectangle(myBrushBackground, 0, 0, 230, 180)
        imgTmp.Save("c:\CalvaTor\tmpLogo2.bmp")
        booCreatedBlankImage2 = True
    End Sub
    ''' <summary>
    ''' Each lookup sits in its own Try, so a failure is logged and the later steps continue with
    ''' the values read so far, which default to empty strings and zeros. The lookups must come
    ''' before the item loops because every inserted row copies these header values.
    ''' </summary>
    Private Sub UpdateRptRepairOrderAll()
        Dim datDate As Date

        'Initialize Variables
        Dim intNum As Integer = GetNumberSetting("Settings" & strPublicAppInitials, "CurrentRepairOrderNumber")
        Dim intCustID As Integer
        Dim intOrderNumber As Integer
        Dim intVehID As Integer
        ' These locals hide the class fields of the same names. Everything read below lives only
        ' in these locals and reaches the report through WriteReportInfo's arguments.
        Dim strComBusinessName As String = ""
        Dim strComStreet As String = ""
        Dim strComCityStatePostalCode As String = ""
        Dim strComPhone As String = ""
        Dim strComFax As String = ""
        Dim strComEmail As String = ""
        Dim strComWebsite As String = ""

        Dim strCustName As String = ""
        Dim strCustStreet As String = ""
        Dim strCustCityStatePostalCode As String = ""
        Dim strCustEmail As String = ""

        Dim strYrMkMod As String = ""
        Dim strVIN As String = ""
        Dim strLicense As String = ""
        Dim strMileage As String = ""

        Dim strPaidText As String = ""
        Dim strFooter As String = ""
        Dim strSymptoms As String = ""

        'Get Footer from the Settings table of these initials, where frmSettingsFooters saves it
        If IsDBNull(GetStringSetting("Settings" & strPublicAppInitials, "RepairOrderFooter")) Then
            ' A DBNull setting gives an empty footer; otherwise the setting is read a second time
            ' to get its value.
            strFooter = ""
        Else
            strFooter = GetStringSetting("Settings" & strPublicAppInitials, "RepairOrderFooter")
        End If

        'Get order info from db
        Try


            ' The orders and items tables carry the app initials as a table-name suffix, while
            ' OrdersSymptoms, CustomersVehicles, SettingsMain and CustomersMain do not.
            strSQL = "select * from OrdersMain" & strPublicAppInitials & " where ID=" & intOrderID
            Dim cn5 As New SqlCeConnection(strPublicConnectionString)
            cn5.Open()
            Dim cmd5 As New SqlCeCommand(strSQL, cn5)
            Dim dr5 As SqlCeDataReader = cmd5.ExecuteReader

            ' Only the first matching row is used. If none matches, intCustID and intVehID stay 0,
            ' so the vehicle and customer lookups below query ID 0.
            If dr5.Read Then

                ' Concatenating with "" turns DBNull into an empty string before Val. Val reads
                ' only the leading number, so "42" gives 42, "" gives 0 and "12abc" gives 12. The
                ' Double result is converted to Integer on assignment.
                intOrderNumber = Val("" & dr5("OrderNumber"))
                intCustID = Val("" & dr5("CustomerID"))
                intVehID = Val("" & dr5("VehicleID"))
                ' This is the order's current mileage; the vehicle lookup below overwrites it
                ' whenever that vehicle row is found.
                strMileage = "" & dr5("VehicleMileageCurrent")
                ' For example, notes of "Check tires" give "Notes: Check tires", while empty or
                ' null notes give just "Notes:". This sets the class field strNotes, not a local.
                If ("" & dr5("Notes") <> "") Then
                    strNotes = "Notes: " & dr5("Notes")
                Else
                    strNotes = "Notes:"
                End If

            End If
            dr5.Close()
            cn5.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        'Get Symptopms
        Try
            'Get the Symptoms for the current order
            strSQL = "select * from OrdersSymptoms where OrderID=" & intOrderID
            Dim cn6 As New SqlCeConnection(strPublicConnectionString)
            cn6.Open()
            Dim cmd6 As New SqlCeCommand(strSQL, cn6)
            Dim dr6 As SqlCeDataReader = cmd6.ExecuteReader

            ' Builds one block of text with each non-null symptom followed by a newline. Rows
            ' "Brakes squeal", null and "Pulls left" give "Brakes squeal", newline, "Pulls left",
            ' newline. With no rows the block stays empty, and the whole block is repeated on
            ' every report row.
            While dr6.Read
                If Not IsDBNull(dr6("Symptom")) Then
                    strSymptoms += "" & dr6("Symptom") & vbNewLine

                End If
            End While
            dr6.Close()
            cn6.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        'Get vehicle info
        'Get vehicle info from Db
        Try
            strSQL = "select * from CustomersVehicles where ID=" & intVehID
            Dim cn2 As New SqlCeConnection(strPublicConnectionString)
            cn2.Open()
            Dim cmd2 As New SqlCeCommand(strSQL, cn2)
            Dim dr2 As SqlCeDataReader = cmd2.ExecuteReader

            If dr2.Read Then
                ' FormatForOrderReport is applied to the vehicle and customer fields but not to
                ' the company fields below.
                strYrMkMod = FormatForOrderReport("" & dr2("YearMakeModel"))
                strVIN = FormatForOrderReport("" & dr2("VIN"))
                strLicense = FormatForOrderReport("" & dr2("LicensePlate"))
                ' Replaces the VehicleMileageCurrent value read from the order, so the report
                ' shows the vehicle record's mileage whenever that row exists.
                strMileage = FormatForOrderReport("" & dr2("Mileage"))
            End If
            dr2.Close()
            cn2.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        'Get Company Info from Db
        Try
            ' With no WHERE clause, only the first SettingsMain row returned is used.
            strSQL = "select BusinessName, Street, City, State, PostalCode, Phone, EmailAddress from SettingsMain"
            Dim cn4 As New SqlCeConnection(strPublicConnectionString)
            cn4.Open()
            Dim cmd4 As New SqlCeCommand(strSQL, cn4)
            Dim dr4 As SqlCeDataReader = cmd4.ExecuteReader

            If dr4.Read Then

                strComBusinessName = "" & dr4("BusinessName")
                strComStreet = "" & dr4("Street")
                ' Builds "City, State  PostalCode" with two spaces before the code, so Town, ST
                ' and 12345 give "Town, ST  12345". Nulls become empty strings, so a row with all
                ' three null gives a comma followed by three spaces.
                strComCityStatePostalCode = "" & dr4("City") & ", " & dr4("State") & "  " & dr4("PostalCode")
                ' Only the phone is read here, and it goes to the BusinessPhoneFax column.
                strComPhone = "" & dr4("Phone")
                strComEmail = "" & dr4("EmailAddress")
            End If
            dr4.Close()
            cn4.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        'Get customer info from Db
        Try
            strSQL = "select ID, FullName, Street, City, State, PostalCode, Email from CustomersMain where ID =" & intCustID
            Dim cn3 As New SqlCeConnection(strPublicConnectionString)
            cn3.Open()
            Dim cmd3 As New SqlCeCommand(strSQL, cn3)
            Dim dr3 As SqlCeDataReader = cmd3.ExecuteReader

            If dr3.Read Then
                strCustName = FormatForOrderReport("" & dr3("FullName"))
                strCustStreet = FormatForOrderReport("" & dr3("Street"))
                ' Puts " ," between city and state, unlike the company line. If each part formats
                ' to ".", the result is ". ,. .", which WriteReportInfo replaces with a single
                ' ".".
                strCustCityStatePostalCode = FormatForOrderReport("" & dr3("City")) & " ," & FormatForOrderReport("" & dr3("State")) & " " & FormatForOrderReport("" & dr3("PostalCode"))
                strCustEmail = FormatForOrderReport("" & dr3("Email"))
            End If
            dr3.Close()
            cn3.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        'Loop thru saved order and write record for each part item
        Try

            Dim intPartsSearch As Integer = 0

            ' Items are written in the order parts, labor, sublets, fuel/oil, then misc, so the
            ' identity IDs in the report table follow that order. Within one type, rows arrive in
            ' whatever order the query returns them.
            strSQL = "select * from OrdersItems" & strPublicAppInitials & " where ItemType='Parts' and OrderID=" & intOrderID
            Dim cn9 As New SqlCeConnection(strPublicConnectionString)
            cn9.Open()
            Dim cmd9 As New SqlCeCommand(strSQL, cn9)
            Dim dr9 As SqlCeDataReader = cmd9.ExecuteReader
            While dr9.Read

                ' The quantity is the sum of the five location quantities. For example 2, 0, 1,
                ' empty and null give 2+0+1+0+0 = 3, because Val turns empty and null into 0; a
                ' blank price likewise gives 0.
                intPartsSearch = Val("" & dr9("Loc1PartQty")) + Val("" & dr9("Loc2PartQty")) + Val("" & dr9("Loc3PartQty")) + Val("" & dr9("Loc4PartQty")) + Val("" & dr9("Loc5PartQty"))
                ' Every totals argument is 0, so all rows carry zero totals. Between rows, only
                ' the item code, name, total price, single price and quantity change.
                WriteReportInfo("Parts", intOrderID, datDate, intOrderNumber, strComBusinessName, strComStreet, strComCityStatePostalCode, strComPhone, strComEmail, strComWebsite, strCustName, strCustStreet, strCustCityStatePostalCode, strCustEmail, strYrMkMod, strVIN, strLicense, strMileage, strTaxName1, strTaxName2, 0, 0, 0, 0, 0, 0, 0, 0, strSymptoms, strPaidText, strFooter, "" & dr9("ItemCode"), "" & dr9("ItemName"), Val("" & dr9("TotalPrice")), Val("" & dr9("SinglePrice")), intPartsSearch)
            End While
            dr9.Close()
            cn9.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")

        End Try

        'Loop thru saved order and write record for each labor item
        Try
            ' PaidText is cleared before this loop and the later ones and is set nowhere else in
            ' this method, so each row gets an empty PaidText.
            strPaidText = ""
            strSQL = "select * from OrdersItems" & strPublicAppInitials & " where ItemType='Labor' and OrderID=" & intOrderID
            Dim cn7 As New SqlCeConnection(strPublicConnectionString)
            cn7.Open()
            Dim cmd7 As New SqlCeCommand(strSQL, cn7)
            Dim dr7 As SqlCeDataReader = cmd7.ExecuteReader

            While dr7.Read

                ' For labor, the quantity argument is the LaborHours value rather than a location
                ' sum, so "1.5" gives 1.5 and an empty or null value gives 0.
                WriteReportInfo("Labor", intOrderID, datDate, intOrderNumber, strComBusinessName, strComStreet, strComCityStatePostalCode, strComPhone, strComEmail, strComWebsite, strCustName, strCustStreet, strCustCityStatePostalCode, strCustEmail, strYrMkMod, strVIN, strLicense, strMileage, strTaxName1, strTaxName2, 0, 0, 0, 0, 0, 0, 0, 0, strSymptoms, strPaidText, strFooter, "" & dr7("ItemCode"), "" & dr7("ItemName"), Val("" & dr7("TotalPrice")), Val("" & dr7("SinglePrice")), Val("" & dr7("LaborHours")))
            End While
            dr7.Close()
            cn7.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        'Loop thru saved order and write record for each sublets item
        Try
            strPaidText = ""
            strSQL = "select * from OrdersItems" & strPublicAppInitials & " where ItemType='Sublets' and OrderID=" & intOrderID
            Dim cn8 As New SqlCeConnection(strPublicConnectionString)
            cn8.Open()
            Dim cmd8 As New SqlCeCommand(strSQL, cn8)
            Dim dr8 As SqlCeDataReader = cmd8.ExecuteReader

            While dr8.Read
                ' Sublets also use LaborHours as the quantity, with the same Val handling as the
                ' labor loop.
                WriteReportInfo("Sublets", intOrderID, datDate, intOrderNumber, strComBusinessName, strComStreet, strComCityStatePostalCode, strComPhone, strComEmail, strComWebsite, strCustName, strCustStreet, strCustCityStatePostalCode, strCustEmail, strYrMkMod, strVIN, strLicense, strMileage, strTaxName1, strTaxName2, 0, 0, 0, 0, 0, 0, 0, 0, strSymptoms, strPaidText, strFooter, "" & dr8("ItemCode"), "" & dr8("ItemName"), Val("" & dr8("TotalPrice")), Val("" & dr8("SinglePrice")), Val("" & dr8("LaborHours")))
            End While
            dr8.Close()
            cn8.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        'Loop thru saved order and write record for each fuel item
        Try
            strPaidText = ""
            strSQL = "select * from OrdersItems" & strPublicAppInitials & " where ItemType='FuelOil' and OrderID=" & intOrderID
            Dim cn10 As New SqlCeConnection(strPublicConnectionString)
            cn10.Open()
            Dim cmd10 As New SqlCeCommand(strSQL, cn10)
            Dim dr10 As SqlCeDataReader = cmd10.ExecuteReader

            While dr10.Read
                Dim intPartsSearch As Integer
                ' Uses the same five-location quantity sum as the parts loop.
                intPartsSearch = Val("" & dr10("Loc1PartQty")) + Val("" & dr10("Loc2PartQty")) + Val("" & dr10("Loc3PartQty")) + Val("" & dr10("Loc4PartQty")) + Val("" & dr10("Loc5PartQty"))
                WriteReportInfo("FuelOil", intOrderID, datDate, intOrderNumber, strComBusinessName, strComStreet, strComCityStatePostalCode, strComPhone, strComEmail, strComWebsite, strCustName, strCustStreet, strCustCityStatePostalCode, strCustEmail, strYrMkMod, strVIN, strLicense, strMileage, strTaxName1, strTaxName2, 0, 0, 0, 0, 0, 0, 0, 0, strSymptoms, strPaidText, strFooter, "" & dr10("ItemCode"), "" & dr10("ItemName"), Val("" & dr10("TotalPrice")), Val("" & dr10("SinglePrice")), intPartsSearch)
            End While
            dr10.Close()
            cn10.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        'Loop thru saved order and write record for each other item
        Try

            strSQL = "select * from OrdersItems" & strPublicAppInitials & " where ItemType='MiscItems' and OrderID=" & intOrderID
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            While dr.Read
                Dim intPartsSearch As Integer
                ' MiscItems rows also take their quantity from the five location quantities.
                intPartsSearch = Val("" & dr("Loc1PartQty")) + Val("" & dr("Loc2PartQty")) + Val("" & dr("Loc3PartQty")) + Val("" & dr("Loc4PartQty")) + Val("" & dr("Loc5PartQty"))
                WriteReportInfo("FuelOil", intOrderID, datDate, intOrderNumber, strComBusinessName, strComStreet, strComCityStatePostalCode, strComPhone, strComEmail, strComWebsite, strCustName, strCustStreet, strCustCityStatePostalCode, strCustEmail, strYrMkMod, strVIN, strLicense, strMileage, strTaxName1, strTaxName2, 0, 0, 0, 0, 0, 0, 0, 0, strSymptoms, strPaidText, strFooter, "" & dr("ItemCode"), "" & dr("ItemName"), Val("" & dr("TotalPrice")), Val("" & dr("SinglePrice")), intPartsSearch)
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Inserts one report row made of the order's header values plus one item, opening and closing
    ''' its own connection on each call, so an order with n items opens n connections. DatePrinted,
    ''' TTLSublets, TTLFuelOil, TTLMiscItems, Logo1 and Logo2 are not in the column list and stay
    ''' NULL, and ID comes from the identity.
    ''' </summary>
    Private Sub WriteReportInfo(ByVal ItemType As String, ByVal OrderID As Integer, _
        ByVal DatePrinted As Date, _
        ByVal OrderNumber As Integer, _
        ByVal BusinessName As String, ByVal BusinessStreet As String, ByVal BusinessCityStatePostalCode As String, ByVal BusinessPhoneFax As String, ByVal BusinessEmailAddress As String, ByVal BusinessWebsite As String, _
        ByVal CustomerName As String, ByVal CustomerStreet As String, ByVal CustomerCityStatePostalCode As String, ByVal CustomerEmail As String, _
        ByVal YearMakeModel As String, ByVal VIN As String, _
        ByVal License As String, ByVal Mileage As String, ByVal Tax1Name As String, ByVal Tax2Name As String, ByVal TTLLabor As Double, ByVal TTLParts As Double, ByVal TTLSublets As Double, ByVal TTLFuelOil As Double, ByVal TTLMiscItems As Double, ByVal TTLTax1 As Double, ByVal TTLTax2 As Double, ByVal TTLTTL As Double, _
        ByVal Symptoms As String, _
        ByVal PaidText As String, ByVal Footer As String, _
        ByVal ItemCode As String, ByVal ItemName As String, ByVal TTLTotal As Double, ByVal SinglePrice As Double, ByVal Qty As Double)


        'Connect to DB
        'Weirdness: If I simply had BusinessCityStatePostalCode passed thru as a string of . , . displayed, it was preserved. If I have BusinessCityStatePostal="", or any other value it totally changes the record for all below it to the same record
        'strange behavior. I am not sure why but this fixes It.
        Dim strSQL As String
        ' Only the exact string ". ,. ." is replaced; any other value passes through unchanged.
        If BusinessCityStatePostalCode = ". ,. ." Then
            BusinessCityStatePostalCode = "."
        End If
        If CustomerCityStatePostalCode = ". ,. ." Then
            CustomerCityStatePostalCode = "."
        End If
        'Connect to Db
        Dim cnAdd As New SqlCeConnection(strPublicConnectionString)
        Try
            cnAdd.Open()
            ' The column list and the @ placeholders are in the same order, 31 of each. A new
            ' column must be added to both lists, given a parameter below and defined in
            ' CreateTables.
            strSQL = "Insert into rptRepairOrderAll("
            strSQL = strSQL & "OrderNumber, "
            strSQL = strSQL & "BusinessName, "
            strSQL = strSQL & "BusinessStreet, "
            strSQL = strSQL & "BusinessCityStatePostalCode, "
            strSQL = strSQL & "BusinessPhoneFax, "
            strSQL = strSQL & "BusinessEmailAddress, "
            strSQL = strSQL & "BusinessWebsite, "
            strSQL = strSQL & "CustomerName, "
            strSQL = strSQL & "CustomerStreet, "
            strSQL = strSQL & "CustomerCityStatePostalCode, "
            strSQL = strSQL & "CustomerEmail, "
            strSQL = strSQL & "YearMakeModel, "
            strSQL = strSQL & "VIN, "
            strSQL = strSQL & "License, "
            strSQL = strSQL & "Mileage, "
            strSQL = strSQL & "Tax1Name, "
            strSQL = strSQL & "Tax2Name, "
            strSQL = strSQL & "TTLLabor, "
            strSQL = strSQL & "TTLParts, "
            strSQL = strSQL & "TTLTax1, "
            strSQL = strSQL & "TTLTax2, "
            strSQL = strSQL & "TTLTTL, "
            strSQL = strSQL & "Symptoms, "
            strSQL = strSQL & "PaidText, "
            strSQL = strSQL & "Footer, "
            strSQL = strSQL & "ItemCode, "
            strSQL = strSQL & "ItemName, "
            strSQL = strSQL & "TotalPrice, "
            strSQL = strSQL & "SinglePrice, "
            strSQL = strSQL & "Qty, "
            strSQL = strSQL & "Notes "
            strSQL = strSQL & ") Values ( "
            strSQL = strSQL & "@OrderNumber,"
            strSQL = strSQL & "@BusinessName,"
            strSQL = strSQL & "@BusinessStreet,"
            strSQL = strSQL & "@BusinessCityStatePostalCode,"
            strSQL = strSQL & "@BusinessPhoneFax,"
            strSQL = strSQL & "@BusinessEmailAddress,"
            strSQL = strSQL & "@BusinessWebsite,"
            strSQL = strSQL & "@CustomerName,"
            strSQL = strSQL & "@CustomerStreet,"
            strSQL = strSQL & "@CustomerCityStatePostalCode,"
            strSQL = strSQL & "@CustomerEmail,"
            strSQL = strSQL & "@YearMakeModel,"
            strSQL = strSQL & "@VIN,"
            strSQL = strSQL & "@License,"
            strSQL = strSQL & "@Mileage,"
            strSQL = strSQL & "@Tax1Name,"
            strSQL = strSQL & "@Tax2Name,"
            strSQL = strSQL & "@TTLLabor,"
            strSQL = strSQL & "@TTLParts,"
            strSQL = strSQL & "@TTLTax1,"
            strSQL = strSQL & "@TTLTax2,"
            strSQL = strSQL & "@TTLTTL,"
            strSQL = strSQL & "@Symptoms,"
            strSQL = strSQL & "@PaidText,"
            strSQL = strSQL & "@Footer,"
            strSQL = strSQL & "@ItemCode,"
            strSQL = strSQL & "@ItemName,"
            strSQL = strSQL & "@TotalPrice,"
            strSQL = strSQL & "@SinglePrice,"
            strSQL = strSQL & "@Qty,"
            strSQL = strSQL & "@Notes)"
            Dim cmdAdd As New SqlCeCommand(strSQL, cnAdd)
            ' Parameters are bound by name. The "" & on each string turns Nothing into an empty
            ' string, so no text parameter gets a null value.
            cmdAdd.Parameters.AddWithValue("@OrderNumber", OrderNumber)
            cmdAdd.Parameters.AddWithValue("@BusinessName", "" & BusinessName)
            cmdAdd.Parameters.AddWithValue("@BusinessStreet", "" & BusinessStreet)
            cmdAdd.Parameters.AddWithValue("@BusinessCityStatePostalCode", "" & BusinessCityStatePostalCode)
            cmdAdd.Parameters.AddWithValue("@BusinessPhoneFax", "" & BusinessPhoneFax)
            cmdAdd.Parameters.AddWithValue("@BusinessEmailAddress", "" & BusinessEmailAddress)
            cmdAdd.Parameters.AddWithValue("@BusinessWebsite", "" & BusinessWebsite)
            cmdAdd.Parameters.AddWithValue("@CustomerName", "" & CustomerName)
            cmdAdd.Parameters.AddWithValue("@CustomerStreet", "" & CustomerStreet)
            cmdAdd.Parameters.AddWithValue("@CustomerCityStatePostalCode", "" & CustomerCityStatePostalCode)
            cmdAdd.Parameters.AddWithValue("@CustomerEmail", "" & CustomerEmail)
            cmdAdd.Parameters.AddWithValue("@YearMakeModel", "" & YearMakeModel)
            cmdAdd.Parameters.AddWithValue("@VIN", "" & VIN)
            cmdAdd.Parameters.AddWithValue("@License", "" & License)
            cmdAdd.Parameters.AddWithValue("@Mileage", "" & Mileage)
            ' These two come from the form fields strTaxName1 and strTaxName2, not from the
            ' Tax1Name and Tax2Name arguments.
            cmdAdd.Parameters.AddWithValue("@Tax1Name", "" & strTaxName1)
            cmdAdd.Parameters.AddWithValue("@Tax2Name", "" & strTaxName2)
            cmdAdd.Parameters.AddWithValue("@TTLLabor", TTLLabor)
            cmdAdd.Parameters.AddWithValue("@TTLParts", TTLParts)
            cmdAdd.Parameters.AddWithValue("@TTLTax1", TTLTax1)
            cmdAdd.Parameters.AddWithValue("@TTLTax2", TTLTax2)
            cmdAdd.Parameters.AddWithValue("@TTLTTL", TTLTTL)
            ' Symptoms, Footer and Notes get an explicit NText type to match their ntext columns,
            ' instead of the type AddWithValue would infer from a String.
            cmdAdd.Parameters.Add("@Symptoms", SqlDbType.NText).Value = "" & Symptoms
            cmdAdd.Parameters.AddWithValue("@PaidText", "" & PaidText)
            cmdAdd.Parameters.Add("@Footer", SqlDbType.NText).Value = "" & Footer
            cmdAdd.Parameters.AddWithValue("@ItemCode", "" & ItemCode)
            cmdAdd.Parameters.AddWithValue("@ItemName", "" & ItemName)
            cmdAdd.Parameters.AddWithValue("@TotalPrice", TTLTotal)
            cmdAdd.Parameters.AddWithValue("@SinglePrice", SinglePrice)
            cmdAdd.Parameters.AddWithValue("@Qty", Qty)
            ' Notes has no argument of its own; it is read from the strNotes field set in
            ' UpdateRptRepairOrderAll.
            cmdAdd.Parameters.Add("@Notes", SqlDbType.NText).Value = "" & strNotes
            cmdAdd.ExecuteNonQuery()
            cnAdd.Close()

        Catch ex As Exception
            ' On any failure the connection is closed and the error is logged. That item is then
            ' simply missing from the report, and the caller's loop goes on to the next item.
            cnAdd.Close()
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the whole report table into a new DataSet in ds, under the table name
    ''' rptRepairOrderAll. The data adapter opens and closes the connection itself during Fill, so
    ''' no Open call is needed here.
    ''' </summary>
    Private Sub ConnectToDB2()

        Try
            Dim cnAdd As New SqlCeConnection(strPublicConnectionString)
            Dim cnAdd2 As New SqlCeConnection(strPublicConnectionString)
            Dim cnAdd3 As New SqlCeConnection(strPublicConnectionString)
            Dim da As New SqlCeDataAdapter("select * from rptRepairOrderAll", cnAdd)
            ds = New DataSet
            da.Fill(ds, "rptRepairOrderAll")
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Builds the temporary table the report reads. Its column names must match the INSERT in
    ''' WriteReportInfo and the rptRepairOrderAll table in CalvaTorDataSet that feeds the report.
    ''' </summary>
    Public Sub CreateTables()
        'Create report tables
        Dim cn20 As New SqlCeConnection(strPublicConnectionString)
        Try

            Dim strSQL As String

            strSQL = "CREATE TABLE rptRepairOrderAll ("
            ' The identity starts at 1 and steps by 1, so row IDs follow insert order after each
            ' drop and rebuild.
            strSQL = strSQL & "ID INTEGER IDENTITY(1,1) NOT NULL, "
            strSQL = strSQL & "DatePrinted datetime,"
            ' Most text columns hold 50 characters, the tax names 15, the logo paths 255, and
            ' symptoms, footer and notes use ntext for longer text.
            strSQL = strSQL & "BusinessName nvarchar(50),"
            strSQL = strSQL & "BusinessStreet nvarchar(50),"
            strSQL = strSQL & "BusinessCityStatePostalCode nvarchar(50),"
            strSQL = strSQL & "BusinessPhoneFax nvarchar(50),"
            strSQL = strSQL & "BusinessEmailAddress nvarchar(50),"
            strSQL = strSQL & "BusinessWebsite nvarchar(50),"
            strSQL = strSQL & "CustomerName nvarchar(50),"
            strSQL = strSQL & "CustomerStreet nvarchar(50),"
            strSQL = strSQL & "CustomerCityStatePostalCode nvarchar(50),"
            strSQL = strSQL & "CustomerEmail nvarchar(50),"
            strSQL = strSQL & "YearMakeModel nvarchar(50),"
            strSQL = strSQL & "VIN nvarchar(50),"
            strSQL = strSQL & "License nvarchar(50),"
            strSQL = strSQL & "Mileage nvarchar(50),"
            ' Totals and prices use the money type, and each insert fills these from Double
            ' arguments.
            strSQL = strSQL & "TTLLabor money,"
            strSQL = strSQL & "TTLParts money,"
            strSQL = strSQL & "TTLSublets money,"
            strSQL = strSQL & "TTLFuelOil money,"
            strSQL = strSQL & "TTLMiscItems money,"
            strSQL = strSQL & "TTLTax1 money,"
            strSQL = strSQL & "TTLTax2 money,"
            strSQL = strSQL & "TTLTTL money,"
            strSQL = strSQL & "Symptoms ntext,"
            strSQL = strSQL & "PaidText nvarchar(50),"
            strSQL = strSQL & "Tax1Name nvarchar(15),"
            strSQL = strSQL & "Tax2Name nvarchar(15),"
            strSQL = strSQL & "Footer ntext,"
            strSQL = strSQL & "OrderNumber int,"
            strSQL = strSQL & "Qty int,"
            strSQL = strSQL & "ItemCode nvarchar(50),"
            strSQL = strSQL & "ItemName nvarchar(50),"
            strSQL = strSQL & "SinglePrice money,"
            strSQL = strSQL & "TotalPrice money,"
            strSQL = strSQL & "Notes ntext,"
            strSQL = strSQL & "Logo1 nvarchar(255),"
            strSQL = strSQL & "Logo2 nvarchar(255))"
            Dim cmd20 As New SqlCeCommand(strSQL, cn20)
            cn20.Open()
            cmd20 = New SqlCeCommand(strSQL, cn20)
            cmd20.ExecuteNonQuery()
            cn20.Close()

        Catch ex As Exception
            ' Close also runs on failure; closing a connection that never opened does nothing.
            cn20.Close()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Closes the form. Load makes btnClose the form's CancelButton, so pressing Esc activates that
    ''' button.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

End Class
