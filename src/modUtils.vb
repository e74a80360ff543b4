' Shared helpers used across the program: one-row lookups against the local SQL Server Compact
' database (customer, supplier and employee names and IDs, settings values, part quantities,
' security flags), settings writers, tax arithmetic, file and log helpers, and a scheme that tags
' rows with the running application ID. Most database helpers follow one pattern: record their
' name in strPublicProcedureName, preset a default result, open a new connection from
' strPublicConnectionString, read at most the first row, close, and on any exception pass a
' message to LogError while the preset default stays as the result. Shared state lives in public
' variables declared outside this module (connection string, app ID, login ID, tax rates, security
' flags), so those must be set before these helpers are called. The app ID helpers share
' strExistingAppID: AppIDAlreadyExists fills it and WriteAppID reads it straight after, so that
' call order must be kept.
Imports System.Data.SqlServerCe
Imports System.IO

Module modUtils
    ''' <summary>
    ''' Set only by AppIDAlreadyExists, and only when the record's AppID is non-empty; it is never
    ''' cleared, so outside WriteAppID's check it may still hold an earlier record's list.
    ''' </summary>
    Private strExistingAppID As String 'used to hold temporary value when checking AppID

    ''' <summary>
    ''' Looks up one CustomersMain row by ID and joins FirstName and LastName with a single space.
    ''' The result stays "Unknown" when no row matches or the query fails. CustomerID is untyped, so
    ''' any value is accepted and turned into text before binding, e.g. 42 is sent as "42".
    ''' </summary>
    Public Function GetCustomerName(ByVal CustomerID) 'returns the name of a sales ticket customer
        ' The shared procedure name is set first so the Catch block logs this method's name; any
        ' helper called later overwrites it.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name 'get error procedure name
        GetCustomerName = "Unknown"
        Try
            Dim cmdFindCustomer As SqlCeCommand
            Dim conFindCustomer As New SqlCeConnection
            Dim strFindCustomer As String
            Dim CustomerRecords As SqlCeDataReader

            strFindCustomer = "Select ID, FirstName, LastName from CustomersMain where ID=@ID"
            conFindCustomer = New SqlCeConnection(strPublicConnectionString)
            conFindCustomer.Open()
            cmdFindCustomer = New SqlCeCommand(strFindCustomer, conFindCustomer)
            ' Prefixing "" turns the untyped ID into a string and turns Nothing into an empty
            ' string instead of a null parameter.
            cmdFindCustomer.Parameters.AddWithValue("@ID", "" & CustomerID)
            CustomerRecords = cmdFindCustomer.ExecuteReader
            ' Only the first matching row is read; ID is expected to be unique.
            If CustomerRecords.Read Then
                GetCustomerName = CustomerRecords("FirstName") & " " & CustomerRecords("LastName")
            End If
            CustomerRecords.Close()
            conFindCustomer.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try

    End Function
    ''' <summary>
    ''' Same lookup as GetCustomerName but returns the CompanyName column alone; "Unknown" when no
    ''' row matches or the query fails.
    ''' </summary>
    Public Function GetCompanyName(ByVal CustomerID) 'returns the Company name for a sales ticket customer
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name 'get error procedure name
        GetCompanyName = "Unknown"
        Try
            Dim cmdFindCustomer As SqlCeCommand
            Dim conFindCustomer As New SqlCeConnection
            Dim strFindCustomer As String
            Dim CustomerRecords As SqlCeDataReader

            strFindCustomer = "Select ID, CompanyName from CustomersMain where ID=@ID"
            conFindCustomer = New SqlCeConnection(strPublicConnectionString)
            conFindCustomer.Open()
            cmdFindCustomer = New SqlCeCommand(strFindCustomer, conFindCustomer)
            cmdFindCustomer.Parameters.AddWithValue("@ID", "" & CustomerID)
            CustomerRecords = cmdFindCustomer.ExecuteReader
            If CustomerRecords.Read Then
                GetCompanyName = CustomerRecords("CompanyName")
            End If
            CustomerRecords.Close()
            conFindCustomer.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Function
    ''' <summary>
    ''' Reverse lookup from an exact CompanyName to its SuppliersMain ID. Returns 0 when no supplier
    ''' has that name or the query fails; if several suppliers share the name, the first row the
    ''' reader returns wins.
    ''' </summary>
    Public Function GetSupplierID(ByVal SupplierName) 'returns the supplier ID for a part
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name 'get error procedure name
        GetSupplierID = 0
        Try
            Dim cmdFindSupplier As SqlCeCommand
            Dim conFindSupplier As New SqlCeConnection
            Dim strFindSupplier As String
            Dim SupplierRecords As SqlCeDataReader

            strFindSupplier = "Select ID from SuppliersMain where CompanyName=@CompanyName"
            conFindSupplier = New SqlCeConnection(strPublicConnectionString)
            conFindSupplier.Open()
            cmdFindSupplier = New SqlCeCommand(strFindSupplier, conFindSupplier)
            cmdFindSupplier.Parameters.AddWithValue("@CompanyName", "" & SupplierName)
            SupplierRecords = cmdFindSupplier.ExecuteReader
            If SupplierRecords.Read Then
                GetSupplierID = SupplierRecords("ID")
            End If
            SupplierRecords.Close()
            conFindSupplier.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Function
    ''' <summary>
    ''' Returns the CompanyName of a supplier, or "" when the ID is 0, no row matches or the query
    ''' fails.
    ''' </summary>
    Public Function GetSupplierName(ByVal SupplierID As Integer) 'returns the supplier name for a part
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name 'get error procedure name
        GetSupplierName = ""
        ' For an Integer, Nothing is 0, so an ID of 0 skips the database entirely and the result
        ' stays "".
        If Not SupplierID = Nothing Then
            Try
                Dim cmdFindSupplier As SqlCeCommand
                Dim conFindSupplier As New SqlCeConnection
                Dim strFindSupplier As String
                Dim SupplierRecords As SqlCeDataReader

                ' The ID is an Integer, so the concatenated text holds digits only, e.g. 7 gives
                ' "Select CompanyName from SuppliersMain where ID=7".
                strFindSupplier = "Select CompanyName from SuppliersMain where ID=" & SupplierID
                conFindSupplier = New SqlCeConnection(strPublicConnectionString)
                conFindSupplier.Open()
                cmdFindSupplier = New SqlCeCommand(strFindSupplier, conFindSupplier)
                SupplierRecords = cmdFindSupplier.ExecuteReader
                If SupplierRecords.Read Then
                    GetSupplierName = SupplierRecords("CompanyName")
                End If
                SupplierRecords.Close()
                conFindSupplier.Close()
            Catch ex As Exception
                LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
            End Try
        End If
    End Function
    ''' <summary>
    ''' Copies a file only when the target does not exist yet, so an existing copy is never
    ''' overwritten. There is no Try, so a failing File.Copy (missing source, bad path) reaches the
    ''' caller. The returned value is always "".
    ''' </summary>
    Public Function CopyFile(ByVal FileToCopy As String, ByVal NewCopy As String)
        CopyFile = ""
        If Not File.Exists(NewCopy) Then
            File.Copy(FileToCopy, NewCopy)
        End If
    End Function
    ''' <summary>
    ''' Blocks the calling thread for the given number of seconds, converted to milliseconds, e.g. 3
    ''' gives Sleep(3000). PauseTime(0) calls Sleep(0), which only gives up the rest of the thread's
    ''' time slice.
    ''' </summary>
    Public Function PauseTime(ByVal Seconds As Long)
        PauseTime = 0
        System.Threading.Thread.Sleep(Seconds * 1000)
    End Function
    Public Sub CreateServiceNameTempTable()

    End Sub
    Public Sub CreatePartNameTempTable()

    End Sub
    Public Sub PopulateServiceNameTempTable()

    End Sub
    Public Sub PopulatePartNameTempTable()

    End Sub
    Public Sub RemoveBlankOrders()

    End Sub

    ''' <summary>
    ''' First tax on a price: Price times dblPublicTax1Rate, rounded to
    ''' intPublicRoundingDecimalPlaces. With price 19.99, rate 0.07 and 2 places, 1.3993 becomes
    ''' 1.4. Math.Round with no mode rounds exact midpoints to the even digit, so 0.125 becomes
    ''' 0.12.
    ''' </summary>
    Public Function GetTax1(ByVal Price As Double)
        GetTax1 = Price * dblPublicTax1Rate
        GetTax1 = Math.Round(GetTax1, intPublicRoundingDecimalPlaces) 'rounds Tax1 to prevent computation errors
    End Function
    ''' <summary>
    ''' Second tax on a price. When booPublicSecondTaxApplyOnFirst is set, the tax is charged on the
    ''' price plus the first tax (compounding); otherwise on the bare price. With price 100, tax 1
    ''' at 0.05, tax 2 at 0.08 and 2 places: compounded gives 105.00 * 0.08 = 8.40, plain gives
    ''' 8.00.
    ''' </summary>
    Public Function GetTax2(ByVal Price As Double)
        Dim dblSubPrice As Double
        If booPublicSecondTaxApplyOnFirst Then 'apply second tax to price + tax 1
            ' The sub-price adds the unrounded first tax and is rounded once afterwards, not built
            ' from GetTax1's rounded result.
            dblSubPrice = Price + (Price * dblPublicTax1Rate)
            dblSubPrice = Math.Round(dblSubPrice, intPublicRoundingDecimalPlaces) 'rounds sub-price to prevent computation errors
            GetTax2 = dblSubPrice * dblPublicTax2Rate 'computes final Tax2
        Else
            GetTax2 = Price * dblPublicTax2Rate 'computes final Tax2
        End If
        GetTax2 = Math.Round(GetTax2, intPublicRoundingDecimalPlaces) 'rounds Tax2 to prevent computation errors
    End Function

    ''' <summary>
    ''' Any failure, such as a missing table, is silently ignored; the connection is closed either way.
    ''' </summary>
    Public Sub PublicDropTable(ByVal TableName As String)
        Dim conDropTable As New SqlCeConnection
        Try
            Dim cmdDropTable As New SqlCeCommand
            Dim strDropTable As String

            ' The table name goes straight into the SQL text, so it must be a valid table name in
            ' this database.
            strDropTable = "DROP TABLE " & TableName


            conDropTable = New SqlCeConnection(strPublicConnectionString)


            cmdDropTable = New SqlCeCommand(strDropTable, conDropTable)


            conDropTable.Open()
            cmdDropTable = New SqlCeCommand(strDropTable, conDropTable)
            cmdDropTable.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        conDropTable.Close()
    End Sub

    ''' <summary>
    ''' Informational message box only; it returns nothing, so callers decide on their own whether
    ''' to stop the action.
    ''' </summary>
    Public Sub ExpressVersion()
        MsgBox("This feature is not included in Smart Auto Shop Express." & vbCrLf & vbCrLf & "Please go to www.ralratec.example to obtain an upgrade.", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Returns the FullName of an employee, or "" when the ID is 0, no row matches or the query
    ''' fails.
    ''' </summary>
    Public Function GetEmployeeName(ByVal EmployeeID) 'returns the name of an employee
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name 'get error procedure name
        GetEmployeeName = ""
        ' An ID of 0 skips the query and the result stays "".
        If EmployeeID <> 0 Then
            Try
                Dim cmdFindEmployee As SqlCeCommand
                Dim conFindEmployee As New SqlCeConnection
                Dim strFindEmployee As String
                Dim EmployeeRecords As SqlCeDataReader

                strFindEmployee = "Select FullName from EmployeesMain where ID=@ID"
                conFindEmployee = New SqlCeConnection(strPublicConnectionString)
                conFindEmployee.Open()
                cmdFindEmployee = New SqlCeCommand(strFindEmployee, conFindEmployee)
                cmdFindEmployee.Parameters.AddWithValue("@ID", "" & EmployeeID)
                EmployeeRecords = cmdFindEmployee.ExecuteReader
                If EmployeeRecords.Read Then
                    GetEmployeeName = EmployeeRecords("FullName")
                End If
                EmployeeRecords.Close()
                conFindEmployee.Close()
            Catch ex As Exception
                LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
            End Try
        End If
    End Function
    ''' <summary>
    ''' Reverse lookup from an exact FullName to the employee's ID; 0 when no name matches or the
    ''' query fails, and the first row returned wins if names repeat.
    ''' </summary>
    Public Function GetEmployeeID(ByVal EmployeeName) 'returns the ID of an employee
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name 'get error procedure name
        GetEmployeeID = 0
        Try
            Dim cmdFindEmployee As SqlCeCommand
            Dim conFindEmployee As New SqlCeConnection
            Dim strFindEmployee As String
            Dim EmployeeRecords As SqlCeDataReader

            strFindEmployee = "Select ID from EmployeesMain where FullName=@FullName"
            conFindEmployee = New SqlCeConnection(strPublicConnectionString)
            conFindEmployee.Open()
            cmdFindEmployee = New SqlCeCommand(strFindEmployee, conFindEmployee)
            cmdFindEmployee.Parameters.AddWithValue("@FullName", "" & EmployeeName)
            EmployeeRecords = cmdFindEmployee.ExecuteReader
            If EmployeeRecords.Read Then
                GetEmployeeID = EmployeeRecords("ID")
            End If
            EmployeeRecords.Close()
            conFindEmployee.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Function
    ''' <summary>
    ''' Reads one column from a settings table. The SQL has no WHERE clause, so the value comes from
    ''' the first row the reader returns, which treats the table as a single-row settings store.
    ''' Table and field names are pasted into the SQL text and must be valid names. The raw column
    ''' value is returned as stored; False appears only when the table is empty or the query fails.
    ''' </summary>
    Public Function GetBooleanSetting(ByVal Table As String, ByVal FieldName As String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name 'get error procedure name
        GetBooleanSetting = False
        Try
            Dim cmdFindSetting As SqlCeCommand
            Dim conFindSetting As New SqlCeConnection
            Dim strFindSetting As String
            Dim SettingRecords As SqlCeDataReader

            strFindSetting = "Select " & FieldName & " from " & Table

            conFindSetting = New SqlCeConnection(strPublicConnectionString)
            conFindSetting.Open()
            cmdFindSetting = New SqlCeCommand(strFindSetting, conFindSetting)
            SettingRecords = cmdFindSetting.ExecuteReader
            If SettingRecords.Read Then
                GetBooleanSetting = SettingRecords(FieldName)
            End If
            SettingRecords.Close()
            conFindSetting.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Function
    ''' <summary>
    ''' Same single-row read as GetBooleanSetting, with 0 as the value for an empty table or a
    ''' failed query.
    ''' </summary>
    Public Function GetNumberSetting(ByVal Table As String, ByVal FieldName As String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name 'get error procedure name
        GetNumberSetting = 0
        Try
            Dim cmdFindSetting As SqlCeCommand
            Dim conFindSetting As New SqlCeConnection
            Dim strFindSetting As String
            Dim SettingRecords As SqlCeDataReader

            strFindSetting = "Select " & FieldName & " from " & Table

            conFindSetting = New SqlCeConnection(strPublicConnectionString)
            conFindSetting.Open()
            cmdFindSetting = New SqlCeCommand(strFindSetting, conFindSetting)
            SettingRecords = cmdFindSetting.ExecuteReader
            If SettingRecords.Read Then
                GetNumberSetting = SettingRecords(FieldName)
            End If
            SettingRecords.Close()
            conFindSetting.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Function
    ''' <summary>
    ''' Same single-row read as GetBooleanSetting, with "" as the value for an empty table or a
    ''' failed query. A null column comes back as DBNull rather than "".
    ''' </summary>
    Public Function GetStringSetting(ByVal Table As String, ByVal FieldName As String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name 'get error procedure name
        GetStringSetting = ""
        Try
            Dim cmdFindSetting As SqlCeCommand
            Dim conFindSetting As New SqlCeConnection
            Dim strFindSetting As String
            Dim SettingRecords As SqlCeDataReader

            strFindSetting = "Select " & FieldName & " from " & Table & ""
            conFindSetting = New SqlCeConnection(strPublicConnectionString)
            conFindSetting.Open()
            cmdFindSetting = New SqlCeCommand(strFindSetting, conFindSetting)
            SettingRecords = cmdFindSetting.ExecuteReader
            If SettingRecords.Read Then
                GetStringSetting = SettingRecords(FieldName)
            End If
            SettingRecords.Close()
            conFindSetting.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Function

    ''' <summary>
    ''' Sets the field to the given number on every row of the Settings table of strPublicAppInitials;
    ''' the caller passes the already incremented value.
    ''' </summary>
    Public Sub IncrementOrderNumber(ByVal FieldName As String, ByVal NewOrderNumber As Integer)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name 'get error procedure name
        Try
            Dim cmdUpdateOrderNumber As SqlCeCommand
            Dim conUpdateOrderNumber As New SqlCeConnection
            Dim strUpdateOrderNumber As String
            conUpdateOrderNumber = New SqlCeConnection(strPublicConnectionString)
            conUpdateOrderNumber.Open()
            ' The table name is "Settings" followed by the app initials, e.g. initials "XY", field
            ' "NextOrder" and 1005 give "Update SettingsXY SET NextOrder = 1005". With no WHERE
            ' clause, every row of that table is updated.
            strUpdateOrderNumber = "Update Settings" & strPublicAppInitials & " SET " & FieldName & " = " & NewOrderNumber

            cmdUpdateOrderNumber = New SqlCeCommand(strUpdateOrderNumber, conUpdateOrderNumber)
            cmdUpdateOrderNumber.ExecuteNonQuery()
            conUpdateOrderNumber.Close()

        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Sub

    ''' <summary>
    ''' Builds two-letter initials from FirstName and LastName, e.g. "Jane" and "Doe" give "JD".
    ''' Returns "" for an ID of 0, a missing row or a failed query.
    ''' </summary>
    Public Function GetEmployeeInitials(ByVal EmployeeID As Integer)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name 'get error procedure name
        GetEmployeeInitials = ""
        ' For an Integer parameter, Nothing equals 0, so ID 0 means no employee.
        If EmployeeID = Nothing Then
            'do nothing
        Else
            Try
                Dim cmdFindEmployee As SqlCeCommand
                Dim conFindEmployee As New SqlCeConnection
                Dim strFindEmployee As String
                Dim EmployeeRecords As SqlCeDataReader

                strFindEmployee = "Select FirstName, LastName from EmployeesMain where ID=" & EmployeeID
                conFindEmployee = New SqlCeConnection(strPublicConnectionString)
                conFindEmployee.Open()
                cmdFindEmployee = New SqlCeCommand(strFindEmployee, conFindEmployee)
                EmployeeRecords = cmdFindEmployee.ExecuteReader
                If EmployeeRecords.Read Then
                    GetEmployeeInitials = Left(EmployeeRecords("FirstName"), 1)
                    ' The result is built in two steps, so if LastName cannot be read as text
                    ' after FirstName succeeded, the exception is logged and the first initial
                    ' alone is returned, e.g. "J".
                    GetEmployeeInitials = GetEmployeeInitials + Left(EmployeeRecords("LastName"), 1)
                End If
                EmployeeRecords.Close()
                conFindEmployee.Close()
            Catch ex As Exception
                LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
            End Try
        End If
    End Function

    ''' <summary>
    ''' Writes a text value into one column of every row of the given table (no WHERE clause). The
    ''' value is bound as a parameter, while the table and field names go straight into the SQL
    ''' text.
    ''' </summary>
    Public Sub WriteTextSetting(ByVal Tablename As String, ByVal Fieldname As String, ByVal Value As String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name 'get error procedure name
        Try
            Dim cmdUpdateSetting As SqlCeCommand
            Dim conUpdateSetting As New SqlCeConnection
            Dim strUpdateSetting As String
            conUpdateSetting = New SqlCeConnection(strPublicConnectionString)
            cmdUpdateSetting = New SqlCeCommand
            conUpdateSetting.Open()
            strUpdateSetting = "Update " & Tablename & " SET " & Fieldname & " = @Value"
            cmdUpdateSetting = New SqlCeCommand(strUpdateSetting, conUpdateSetting)
            cmdUpdateSetting.Parameters.AddWithValue("@Value", "" & Value)
            cmdUpdateSetting.ExecuteNonQuery()
            conUpdateSetting.Close()

        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Sub
    ''' <summary>
    ''' Writes a Boolean into one column of every row of the given table. The Boolean is
    ''' concatenated as text, so the statement reads SET Field = 'True' or 'False', and the database
    ''' must accept that text for the column's type.
    ''' </summary>
    Public Sub WriteBooleanSetting(ByVal Tablename As String, ByVal Fieldname As String, ByVal Value As Boolean)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name 'get error procedure name
        Try
            Dim cmdUpdateSetting As SqlCeCommand
            Dim conUpdateSetting As New SqlCeConnection
            Dim strUpdateSetting As String
            conUpdateSetting = New SqlCeConnection(strPublicConnectionString)
            cmdUpdateSetting = New SqlCeCommand
            conUpdateSetting.Open()
            strUpdateSetting = "Update " & Tablename & " SET " & Fieldname & " = '" & Value & "'"
            cmdUpdateSetting = New SqlCeCommand(strUpdateSetting, conUpdateSetting)
            cmdUpdateSetting.ExecuteNonQuery()
            conUpdateSetting.Close()

        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Sub

    ''' <summary>
    ''' Reads a whole text file and returns its contents. On any failure it returns "" and puts the
    ''' exception message into the ByRef ErrInfo argument, so callers can tell an empty file from a
    ''' failure by checking ErrInfo.
    ''' </summary>
    Function GetFileContents(ByVal FullPath As String,
       Optional ByRef ErrInfo As String = "") As String

        Dim strContents As String
        Dim objReader As StreamReader
        GetFileContents = ""

        Try
            ' StreamReader detects the encoding from a byte order mark and otherwise reads UTF-8.
            objReader = New StreamReader(FullPath)
            strContents = objReader.ReadToEnd()
            objReader.Close()
            Return strContents
        Catch Ex As Exception
            ErrInfo = Ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Writes strData to a file, creating it or replacing any existing contents. Returns True only
    ''' after the write and close succeed. ErrInfo is ByVal, so the caller learns of a failure only
    ''' from the False result.
    ''' </summary>
    Function SaveTextToFile(ByVal strData As String,
       ByVal FullPath As String,
          Optional ByVal ErrInfo As String = "") As Boolean

        Dim bAns As Boolean = False
        Dim objReader As StreamWriter
        Try
            objReader = New StreamWriter(FullPath)
            objReader.Write(strData)
            objReader.Close()
            bAns = True
        Catch Ex As Exception
            ErrInfo = Ex.Message

        End Try
        Return bAns
    End Function

    ''' <summary>
    ''' Returns the on-hand quantity of one part at one of five stock locations. The row is found by
    ''' ItemCode and limited to ItemType 'Parts', and PartLocation 1 to 5 picks the matching
    ''' LocNQtyOnHand column. Any other location number, a missing row or a failure gives 0.
    ''' </summary>
    Public Function GetLocationPartQty(ByVal ItemCode, ByVal PartLocation)
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
        GetLocationPartQty = 0
        Try
            Dim cmdGetPartLocationQty As SqlCeCommand
            Dim conGetPartLocationQty As New SqlCeConnection
            Dim strGetPartLocationQty As String
            Dim recGetPartLocationQty As SqlCeDataReader

            strGetPartLocationQty = "Select ID, Loc1QtyOnHand, Loc2QtyOnHand, Loc3QtyOnHand, Loc4QtyOnHand, Loc5QtyOnHand " & _
            "from ItemsMain where ItemCode=@ItemCode and ItemType='Parts' "

            conGetPartLocationQty = New SqlCeConnection(strPublicConnectionString)
            conGetPartLocationQty.Open()
            cmdGetPartLocationQty = New SqlCeCommand(strGetPartLocationQty, conGetPartLocationQty)
            cmdGetPartLocationQty.Parameters.AddWithValue("@ItemCode", "" & ItemCode)
            recGetPartLocationQty = cmdGetPartLocationQty.ExecuteReader

            If recGetPartLocationQty.Read Then
                If PartLocation = 1 Then
                    ' Val on "" & value maps DBNull or empty text to 0 and reads leading digits
                    ' from text, e.g. "12" gives 12; the result is a Double.
                    GetLocationPartQty = Val("" & recGetPartLocationQty("Loc1QtyOnHand"))
                ElseIf PartLocation = 2 Then
                    GetLocationPartQty = Val("" & recGetPartLocationQty("Loc2QtyOnHand"))
                ElseIf PartLocation = 3 Then
                    GetLocationPartQty = Val("" & recGetPartLocationQty("Loc3QtyOnHand"))
                ElseIf PartLocation = 4 Then
                    GetLocationPartQty = Val("" & recGetPartLocationQty("Loc4QtyOnHand"))
                ElseIf PartLocation = 5 Then
                    GetLocationPartQty = Val("" & recGetPartLocationQty("Loc5QtyOnHand"))
                End If
            End If

            recGetPartLocationQty.Close()
            conGetPartLocationQty.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Function
    ''' <summary>
    ''' Sets the shared booPublicSecurityAllowView flag for the current login (strPublicLoginID) and
    ''' the named screen. The flag is reset to False first, so a missing SecuritySettings row, an
    ''' unknown screen name or any failure leaves viewing denied. Each screen name maps to one
    ''' permission column; most are the same Modify columns that SecurityModifyCheck reads, so view
    ''' and modify rights come from one setting. Callers must pass the exact string, e.g.
    ''' "Customers" here but "frmCustomersMain" for the modify check.
    ''' </summary>
    Public Sub SecurityViewCheck(ByVal strSecurityViewCheckModuleName)
        'Check if ModuleName is allowed to be viewed
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name

        booPublicSecurityAllowView = False
        'begin check login
        Try
            Dim cmdCheckSecurity As SqlCeCommand
            Dim conCheckSecurity As New SqlCeConnection
            Dim strCheckSecurity As String
            Dim recCheckSecurity As SqlCeDataReader

            strCheckSecurity = "Select * from SecuritySettings where LoginID=@LoginID"

            conCheckSecurity = New SqlCeConnection(strPublicConnectionString)
            conCheckSecurity.Open()
            cmdCheckSecurity = New SqlCeCommand(strCheckSecurity, conCheckSecurity)
            cmdCheckSecurity.Parameters.AddWithValue("@LoginID", "" & strPublicLoginID)
            recCheckSecurity = cmdCheckSecurity.ExecuteReader
            ' Only the first SecuritySettings row for this login is used.
            If recCheckSecurity.Read Then
                If strSecurityViewCheckModuleName = "Customers" Then
                    If recCheckSecurity("CustomersModify") = True Then
                        booPublicSecurityAllowView = True
                    End If
                ElseIf strSecurityViewCheckModuleName = "frmOrdersMod" Then
                    If recCheckSecurity("OrdersModify") = True Then
                        booPublicSecurityAllowView = True
                    End If
                ElseIf strSecurityViewCheckModuleName = "frmSalesTicketsMod" Then
                    If recCheckSecurity("SalesTicketsModify") = True Then
                        booPublicSecurityAllowView = True
                    End If
                ElseIf strSecurityViewCheckModuleName = "frmEmployeesMod" Then
                    If recCheckSecurity("Employees") = True Then
                        booPublicSecurityAllowView = True
                    End If
                ElseIf strSecurityViewCheckModuleName = "frmInventoryMod" Then
                    If recCheckSecurity("InventoryModify") = True Then
                        booPublicSecurityAllowView = True
                    End If
                ElseIf strSecurityViewCheckModuleName = "frmSuppliersMod" Then
                    If recCheckSecurity("SuppliersModify") = True Then
                        booPublicSecurityAllowView = True
                    End If
                ElseIf strSecurityViewCheckModuleName = "frmServicesMod" Then
                    If recCheckSecurity("ServicesModify") = True Then
                        booPublicSecurityAllowView = True
                    End If
                ElseIf strSecurityViewCheckModuleName = "frmJobPacksMod" Then
                    If recCheckSecurity("JobPacksModify") = True Then
                        booPublicSecurityAllowView = True
                    End If
                ElseIf strSecurityViewCheckModuleName = "frmMarketingMod" Then
                    If recCheckSecurity("MarketingModify") = True Then
                        booPublicSecurityAllowView = True
                    End If
                ElseIf strSecurityViewCheckModuleName = "RunReports" Then
                    If recCheckSecurity("ReportsRun") = True Then
                        booPublicSecurityAllowView = True
                    End If
                End If
            End If
            recCheckSecurity.Close()
            conCheckSecurity.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try

    End Sub
    ''' <summary>
    ''' Sets the shared booPublicSecurityAllowModify flag in the same way SecurityViewCheck sets the
    ''' view flag. It is reset to False first, so no row, an unrecognised screen name or any failure
    ''' denies modification. The customers entry here is keyed "frmCustomersMain", not "Customers".
    ''' </summary>
    Public Sub SecurityModifyCheck(ByVal strSecurityModifyCheckModuleName) 'Check if 'Modify' is allowed
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        booPublicSecurityAllowModify = False
        'begin check login
        Try
            Dim cmdCheckSecurity As SqlCeCommand
            Dim conCheckSecurity As New SqlCeConnection
            Dim strCheckSecurity As String
            Dim recCheckSecurity As SqlCeDataReader

            strCheckSecurity = "Select * from SecuritySettings where LoginID=@LoginID"

            conCheckSecurity = New SqlCeConnection(strPublicConnectionString)
            conCheckSecurity.Open()
            cmdCheckSecurity = New SqlCeCommand(strCheckSecurity, conCheckSecurity)
            cmdCheckSecurity.Parameters.AddWithValue("@LoginID", "" & strPublicLoginID)
            recCheckSecurity = cmdCheckSecurity.ExecuteReader
            If recCheckSecurity.Read Then


                If strSecurityModifyCheckModuleName = "frmCustomersMain" Then
                    If recCheckSecurity("CustomersModify") = True Then
                        booPublicSecurityAllowModify = True
                    End If

                ElseIf strSecurityModifyCheckModuleName = "frmOrdersMod" Then
                    If recCheckSecurity("OrdersModify") = True Then
                        booPublicSecurityAllowModify = True
                    End If

                ElseIf strSecurityModifyCheckModuleName = "frmSalesTicketsMod" Then
                    If recCheckSecurity("SalesTicketsModify") = True Then
                        booPublicSecurityAllowModify = True
                    End If


                ElseIf strSecurityModifyCheckModuleName = "frmEmployeesMod" Then
                    If recCheckSecurity("Employees") = True Then
                        booPublicSecurityAllowModify = True
                    End If

                ElseIf strSecurityModifyCheckModuleName = "frmInventoryMod" Then
                    If recCheckSecurity("InventoryModify") = True Then
                        booPublicSecurityAllowModify = True
                    End If
                ElseIf strSecurityModifyCheckModuleName = "frmSuppliersMod" Then
                    If recCheckSecurity("SuppliersModify") = True Then
                        booPublicSecurityAllowModify = True
                    End If

                ElseIf strSecurityModifyCheckModuleName = "frmServicesMod" Then
                    If recCheckSecurity("ServicesModify") = True Then
                        booPublicSecurityAllowModify = True
                    End If

                ElseIf strSecurityModifyCheckModuleName = "frmJobPacksMod" Then
                    If recCheckSecurity("JobPacksModify") = True Then
                        booPublicSecurityAllowModify = True
                    End If
                ElseIf strSecurityModifyCheckModuleName = "frmMarketingMod" Then
                    If recCheckSecurity("MarketingModify") = True Then
                        booPublicSecurityAllowModify = True
                    End If
                ElseIf strSecurityModifyCheckModuleName = "RunReports" Then
                    If recCheckSecurity("ReportsRun") = True Then
                        booPublicSecurityAllowModify = True
                    End If
                End If
            End If
            recCheckSecurity.Close()
            conCheckSecurity.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Sub

    ''' <summary>
    ''' Informational message only; it returns nothing, so the caller must skip the picture save
    ''' itself.
    ''' </summary>
    Public Sub LiteVersionPictureDisabled()
        MsgBox("Picture saving is disabled in Smart Auto Shop Express." & vbCrLf & vbCrLf & "To upgrade to the Professional Version" & vbCrLf & "contact ZennoVo Technologies Customer Support.", MsgBoxStyle.Information, "")
    End Sub

    ''' <summary>
    ''' Returns False and shows one message when the company email address or the outgoing mail
    ''' server in SettingsMain is empty. The address is tested first, so when both are empty only
    ''' the address message appears. Values are checked for emptiness only, not format. Both reads
    ''' go through GetStringSetting, so a failed read also counts as empty.
    ''' </summary>
    Public Function CheckEmailSettings() ' verify email settings are set!
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
        CheckEmailSettings = True
        Dim strEmailAddress As String = GetStringSetting("SettingsMain", "EmailAddress")
        Dim strSMTPHost As String = GetStringSetting("SettingsMain", "SMTPHOST")

        If strEmailAddress = "" Then 'if no company email address is entered!
            CheckEmailSettings = False
            MsgBox("Invalid Company Email Address." & vbCrLf & "Click Tools/Settings to change.", MsgBoxStyle.Information, "")
        ElseIf strSMTPHost = "" Then 'if no outgoing mail server is entered!
            CheckEmailSettings = False
            MsgBox("Invalid Outgoing Mail Server." & vbCrLf & "Click Tools/Settings to change.", MsgBoxStyle.Information, "")
        Else
        End If
    End Function
    ''' <summary>
    ''' Opens the support web page through DisplayURL, which falls back to xdg-open and finally a
    ''' message.
    ''' </summary>
    Public Sub ContactTechSupport()
        DisplayURL("http://support.ralratec.example")
    End Sub

    ''' <summary>
    ''' Reads field "LD2" through GetSettings2, passes it through Dcrypt and keeps the result in
    ''' strPublicAppType. booPublicTrial is True only when that result is exactly "trial"; any other
    ''' value, including "" from a failed read, clears the flag.
    ''' </summary>
    Public Sub CheckIfTrial()
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
        strPublicAppType = Dcrypt(GetSettings2("LD2"))
        If strPublicAppType = "trial" Then
            booPublicTrial = True
        Else : booPublicTrial = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the PDF manual through RunExternalProgram, so the file name is resolved against the
    ''' current working directory.
    ''' </summary>
    Public Sub ShowManual()
        RunExternalProgram("SaManual.pdf")
    End Sub

    ''' <summary>
    ''' Asks the user whether to give feedback, with a dialog title that depends on Demo, and on Yes
    ''' opens the feedback page. The business name from SettingsMain goes through Ncrypt before
    ''' being appended to the URL's TransType value.
    ''' </summary>
    Public Sub SendFeedbackRoutine(ByVal Demo As Boolean)
        Dim FeedbackChoice As String
        Dim FeedbackMessage As String
        If Demo Then
            FeedbackMessage = "ZennoVo Tech Demonstration Software Feedback"
        Else
            FeedbackMessage = "ZennoVo Tech Software Feedback"
        End If
        ' MsgBox returns a MsgBoxResult, stored here as its number in text, e.g. Yes is 6 and
        ' becomes "6"; the comparison below converts it back to a number.
        FeedbackChoice = MsgBox("Would you like to give Feedback on our Software?", MsgBoxStyle.YesNo, FeedbackMessage)
        If FeedbackChoice = MsgBoxResult.Yes Then
            DisplayURL("http://www.ralratec.example/SoftwareFeedback.asp?TransType=" & Ncrypt(GetStringSetting("SettingsMain", "BusinessName")))
        End If
    End Sub

    ''' <summary>
    ''' Process.Start opens the URL with the system's default handler; where that fails (Mono) the
    ''' URL goes to xdg-open, and only when that fails too is one generic message shown.
    ''' </summary>
    Public Sub DisplayURL(ByVal URL As String)
        Try
            System.Diagnostics.Process.Start(URL)
        Catch
            Try
                System.Diagnostics.Process.Start("xdg-open", URL)
            Catch
                MsgBox("Cannot find website requested.", MsgBoxStyle.Information)
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' A relative file name is resolved against the current working directory. Where Process.Start
    ''' cannot open it (Mono) it goes to xdg-open, and only when that fails too is a message shown.
    ''' </summary>
    Public Sub RunExternalProgram(ByVal FileName As String)
        Try
            System.Diagnostics.Process.Start(FileName)
        Catch
            Try
                System.Diagnostics.Process.Start("xdg-open", FileName)
            Catch
                MsgBox("Cannot find file requested.", MsgBoxStyle.Information)
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Informational message only; the caller must stop the feature itself.
    ''' </summary>
    Public Sub ThisFeatureDisabledInExpressVersion()
        MsgBox("This feature is disabled in the Express version." & vbCrLf & "Please go to www.ralratec.example to obtain an upgrade.", MsgBoxStyle.Information)
    End Sub
    ''' <summary>
    ''' Shows frmToolsErrorSendEmailMain modally, so the caller waits until the user closes it.
    ''' </summary>
    Public Sub CustomizedErrorHandling(ByVal strErrorMessage As String)
        frmToolsErrorSendEmailMain.ShowDialog()
        Exit Sub
    End Sub

    Public Function CreateAccessDatabase(ByVal DatabaseFullPath As String) As Boolean

    End Function
    Public Function CheckInternetConnection() As Boolean

    End Function
    ''' <summary>
    ''' Returns the AppID list to store on a record so that it includes the current strPublicAppID.
    ''' Without an existing list the result is the current ID alone. With a list that lacks it, the
    ''' ID is appended with no separator, e.g. "A1B2" plus "C3" gives "A1B2C3". A list that already
    ''' contains it comes back unchanged, e.g. "A1C3" stays "A1C3". Nothing is written here; the
    ''' caller stores the result.
    ''' </summary>
    Public Function WriteAppID(ByVal TableName As String, ByVal RecordID As Integer) 'returns and updates appID number
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name 'get error procedure name
        WriteAppID = strPublicAppID
        ' AppIDAlreadyExists must run first in this same call because it loads strExistingAppID,
        ' which the next lines read.
        If AppIDAlreadyExists(TableName, RecordID) = True Then 'update record
            ' InStr returns 0 when the text is absent. The check is by substring, so an ID found
            ' inside a longer ID also counts as present.
            If InStr(strExistingAppID, strPublicAppID) = 0 Then 'addtolist
                WriteAppID = strExistingAppID & strPublicAppID
            Else
                WriteAppID = strExistingAppID 'function allows for the id to be in the list more than once, but it doesn't add it.
            End If
        End If
    End Function
    ''' <summary>
    ''' True only when the record's row exists and its AppID is neither null nor empty; in that case
    ''' the list is also copied into strExistingAppID for WriteAppID. It does not set
    ''' strPublicProcedureName, so an error is logged under the name last stored by another helper.
    ''' </summary>
    Public Function AppIDAlreadyExists(ByVal TableName As String, ByVal RecordID As Integer) 'checks if appid already exists
        AppIDAlreadyExists = False
        Try
            Dim cmdFindAppID As SqlCeCommand
            Dim conFindAppID As New SqlCeConnection
            Dim strFindAppID As String
            Dim recAppIDList As SqlCeDataReader

            ' Table name and integer record ID are pasted into the SQL text, e.g. table
            ' "ItemsMain" and 15 give "Select AppID from ItemsMain where ID=15".
            strFindAppID = "Select AppID from " & TableName & " where ID=" & RecordID

            conFindAppID = New SqlCeConnection(strPublicConnectionString)
            conFindAppID.Open()
            cmdFindAppID = New SqlCeCommand(strFindAppID, conFindAppID)
            recAppIDList = cmdFindAppID.ExecuteReader
            If recAppIDList.Read Then 'update record
                If Not IsDBNull(recAppIDList("AppID")) Then
                    If Len(recAppIDList("AppID")) > 0 Then
                        AppIDAlreadyExists = True
                        strExistingAppID = "" & recAppIDList("AppID")
                    End If
                End If
            End If
            recAppIDList.Close()
            conFindAppID.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Function
    ''' <summary>
    ''' Returns the number of characters in a record's AppID list, e.g. "A1B2" gives 4. A missing
    ''' row, a null list or a failure gives 0, because "" &amp; DBNull yields "".
    ''' </summary>
    Public Function AppIDLength(ByVal TableName As String, ByVal RecordID As Integer) 'returns the length of the appid list
        AppIDLength = 0
        Try
            Dim cmdFindAppID As SqlCeCommand
            Dim conFindAppID As New SqlCeConnection
            Dim strFindAppID As String
            Dim recAppIDList As SqlCeDataReader

            strFindAppID = "Select AppID from " & TableName & " where ID=" & RecordID

            conFindAppID = New SqlCeConnection(strPublicConnectionString)
            conFindAppID.Open()
            cmdFindAppID = New SqlCeCommand(strFindAppID, conFindAppID)
            recAppIDList = cmdFindAppID.ExecuteReader
            If recAppIDList.Read Then 'update record
                AppIDLength = Len("" & recAppIDList("AppID"))
            End If
            recAppIDList.Close()
            conFindAppID.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Function
    ''' <summary>
    ''' Removes the current strPublicAppID from a record's AppID list and writes the list back.
    ''' Replace removes every occurrence of that text, e.g. list "A1C3" with current ID "C3" becomes
    ''' "A1". Failures are logged under whatever procedure name was last stored.
    ''' </summary>
    Public Sub RemoveAppID(ByVal TableName As String, ByVal RecordID As Integer) 'removes the current appid from the record
        Try
            ' An empty list means the row is missing or could not be read; nothing is written then.
            Dim strAppIDList As String = GetAppIDForRemove(TableName, RecordID)
            If strAppIDList = "" Then Exit Sub
            Dim cmdRemoveAppID As SqlCeCommand
            Dim conRemoveAppID As New SqlCeConnection
            Dim strUpdateAppIDList As String

            conRemoveAppID = New SqlCeConnection(strPublicConnectionString)
            cmdRemoveAppID = New SqlCeCommand

            conRemoveAppID.Open()
            ' The record ID is an Integer, so the WHERE text holds digits only; the new list
            ' itself is bound as a parameter.
            strUpdateAppIDList = "Update " & TableName & " SET AppID=@AppID " 'remove current appid
            strUpdateAppIDList = strUpdateAppIDList & "where ID=" & RecordID
            cmdRemoveAppID = New SqlCeCommand(strUpdateAppIDList, conRemoveAppID)
            cmdRemoveAppID.Parameters.AddWithValue("@AppID", "" & Replace(strAppIDList, strPublicAppID, ""))
            cmdRemoveAppID.ExecuteNonQuery()
            conRemoveAppID.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Sub
    ''' <summary>
    ''' Returns "" when the row is missing or the query fails, and RemoveAppID then writes nothing.
    ''' </summary>
    Public Function GetAppIDForRemove(ByVal TableName As String, ByVal RecordID As Integer) 'returns the appid list of the record
        GetAppIDForRemove = ""
        Try
            Dim cmdFindAppID As SqlCeCommand
            Dim conFindAppID As New SqlCeConnection
            Dim strFindAppID As String
            Dim recAppIDList As SqlCeDataReader

            strFindAppID = "Select AppID from " & TableName & " where ID=" & RecordID

            conFindAppID = New SqlCeConnection(strPublicConnectionString)
            conFindAppID.Open()
            cmdFindAppID = New SqlCeCommand(strFindAppID, conFindAppID)
            recAppIDList = cmdFindAppID.ExecuteReader
            If recAppIDList.Read Then 'update record
                GetAppIDForRemove = recAppIDList("AppID")
            End If
            recAppIDList.Close()
            conFindAppID.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Function
    ''' <summary>
    ''' Reserves a new row in a table and returns its ID. It inserts a placeholder with FieldName
    ''' set to "*" plus the login ID (login "jdoe" gives "*jdoe") and AppID set to the current app
    ''' ID, then reads back the ID of a row holding that placeholder. The caller must overwrite
    ''' FieldName with real data, or the row stays a placeholder that DeleteBlankRecords removes by
    ''' the same "*" plus login value. Returns 0 when the read-back finds nothing or fails.
    ''' </summary>
    Public Function GetMainID(ByVal TableName As String, ByVal FieldName As String)
        'RESERVE A SPACE IN THE MAINDB TABLE SELECTED
        GetMainID = 0
        Try
            Dim cmdInsertFieldName As SqlCeCommand
            Dim conInsertFieldName As New SqlCeConnection
            Dim strInsertFieldName As String

            conInsertFieldName = New SqlCeConnection(strPublicConnectionString)

            ' Table and field names are concatenated into the statement, while the placeholder and
            ' AppID values are bound as parameters.
            strInsertFieldName = "Insert into " & TableName & " ("
            strInsertFieldName = strInsertFieldName & FieldName & ","
            strInsertFieldName = strInsertFieldName & "AppID"
            strInsertFieldName = strInsertFieldName & ") Values ( "
            strInsertFieldName = strInsertFieldName & "@ReservedName,"
            strInsertFieldName = strInsertFieldName & "@AppID)"


            cmdInsertFieldName = New SqlCeCommand(strInsertFieldName, conInsertFieldName)
            cmdInsertFieldName.Parameters.AddWithValue("@ReservedName", "*" & strPublicLoginID)
            cmdInsertFieldName.Parameters.AddWithValue("@AppID", "" & strPublicAppID)


            conInsertFieldName.Open()
            cmdInsertFieldName.ExecuteNonQuery()

            conInsertFieldName.Close()

        Catch ex As Exception
            ' An insert failure shows a message and returns 0, so no older placeholder row is
            ' handed back.
            MsgBox(ex.Message)
            Exit Function
        End Try

        ' Sleep(0) only yields the thread's time slice before the placeholder is read back.
        PauseTime(0)

        'GET THE RESERVED FIELD ID AND RETURN IT TO THE LAST FIELD ID
        Try
            Dim cmdRetrieveFieldID As SqlCeCommand
            Dim conRetrieveFieldID As New SqlCeConnection
            Dim strRetrieveFieldID As String
            Dim recRetrieveFieldID As SqlCeDataReader


            ' The read-back matches on the placeholder alone, not on AppID, and takes the first
            ' row the reader returns.
            strRetrieveFieldID = "select ID from " & TableName & " where " & FieldName & "=@ReservedName"


            conRetrieveFieldID = New SqlCeConnection(strPublicConnectionString)

            conRetrieveFieldID.Open()

            cmdRetrieveFieldID = New SqlCeCommand(strRetrieveFieldID, conRetrieveFieldID)
            cmdRetrieveFieldID.Parameters.AddWithValue("@ReservedName", "*" & strPublicLoginID)

            recRetrieveFieldID = cmdRetrieveFieldID.ExecuteReader
            If recRetrieveFieldID.Read Then
                GetMainID = recRetrieveFieldID("ID")
            End If
            recRetrieveFieldID.Close()
            conRetrieveFieldID.Close()
        Catch EX As Exception
            ' The procedure name is stored only here, when the read-back fails.
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name 'get error procedure name
            LogError("modUtils: " & strPublicProcedureName & ": " & EX.Message & " ") 'log error
        End Try
    End Function

    ''' <summary>
    ''' Reads the LiveLogins rows for the current app ID and returns UsersLoggedIn plus 1, e.g. 2
    ''' gives 3. The loop overwrites the result on each row, so with several rows the last one read
    ''' decides. Returns 0 when no row matches or the query fails. Nothing is written back; the
    ''' caller stores the new count.
    ''' </summary>
    Public Function IncrementLogins()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        IncrementLogins = 0
        Try
            Dim cmdAddLogin As SqlCeCommand
            Dim conAddLogin As New SqlCeConnection
            Dim strAddLogin As String
            Dim recAddLogin As SqlCeDataReader

            strAddLogin = "Select * from LiveLogins where AppID=@AppID"

            conAddLogin = New SqlCeConnection(strPublicConnectionString)
            conAddLogin.Open()
            cmdAddLogin = New SqlCeCommand(strAddLogin, conAddLogin)
            cmdAddLogin.Parameters.AddWithValue("@AppID", "" & strPublicAppID)
            recAddLogin = cmdAddLogin.ExecuteReader
            While recAddLogin.Read
                IncrementLogins = recAddLogin("UsersLoggedIn") + 1
            End While
            recAddLogin.Close()
            conAddLogin.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Function

    ''' <summary>
    ''' Returns True when no row in the table has the given ItemCode together with an AppID that
    ''' contains the current app ID, and False when one does. ValidateItemField only appears in the
    ''' select list; the comparison is always against the ItemCode column. A failed query logs and
    ''' leaves True.
    ''' </summary>
    Public Function ValidateForDuplicates(ByVal ValidateItemTable As String, ByVal ValidateItemField As String, ByVal ValidateItemData As String)
        'validates part, service, etc number to prevent duplicates
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
        ValidateForDuplicates = True
        'begin validating
        Try
            Dim strValidateID As String
            strValidateID = "SELECT ID, " & ValidateItemField & " FROM " & ValidateItemTable & " where AppID LIKE @AppID and ItemCode=@ItemCode "

            Dim cmdValidateID As SqlCeCommand
            Dim conValidateID As New SqlCeConnection
            Dim recValidateID As SqlCeDataReader
            conValidateID = New SqlCeConnection(strPublicConnectionString)
            conValidateID.Open()
            cmdValidateID = New SqlCeCommand(strValidateID, conValidateID)
            ' The LIKE pattern wraps the app ID in %, e.g. "C3" becomes "%C3%", so it matches any
            ' AppID list that contains it.
            cmdValidateID.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            cmdValidateID.Parameters.AddWithValue("@ItemCode", "" & ValidateItemData)
            recValidateID = cmdValidateID.ExecuteReader
            If recValidateID.Read Then    'CANNOT VALIDATE
                ValidateForDuplicates = False
            End If
            recValidateID.Close()
            conValidateID.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Function

    ''' <summary>
    ''' Creates the log file that WriteLogFileEntry appends to, if it is missing.
    ''' </summary>
    Public Sub CreateLogFile()
        ' File.Create returns an open stream that is closed at once so the file is not left locked
        ' for WriteLogFileEntry.
        If Not File.Exists("CalvaTorLog.log") Then File.Create("CalvaTorLog.log").Close()
    End Sub

    ''' <summary>
    ''' Appends one line of the form time:app name:login:text to the fixed log file in the current
    ''' working directory; File.AppendText creates the file when it is missing. A failure is passed
    ''' to LogError, which shows a message box.
    ''' </summary>
    Public Sub WriteLogFileEntry(ByVal DataToWrite As String)
        Dim LogFilename As String = "CalvaTorLog.log"
        Dim strLogError As String

        Try
            Dim w As StreamWriter = File.AppendText(LogFilename)
            w.Write(DateTime.Now & ":" & strPublicAppName & ":" & strPublicLoginID & ":" & DataToWrite & vbCrLf)
            w.Close()

        Catch ex As Exception
            ' The procedure name is stored only when the append fails.
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name 'get error procedure name
            strLogError = strPublicProcedureName & ": " & ex.Message & " "
            ' LogError shows the message and writes it to the error log, not back to this file.
            LogError(strLogError)
        End Try

    End Sub

    ''' <summary>
    ''' Copies one file from a source path to a destination path; both arguments must be full file
    ''' paths, despite the parameter names. File.Copy with two arguments refuses to replace an
    ''' existing destination, and that failure, like every other one, is swallowed.
    ''' </summary>
    Private Sub FileCopy(ByVal FromDirectoryPath As String, ByVal ToDirectoryPath As String)
        'Copies ANY specified File from SourceFilePath to ToDirectoryPath location

        Dim VarSourceFilePath As String
        Dim VarDestinationFilePath As String

        VarDestinationFilePath = ToDirectoryPath

        VarSourceFilePath = FromDirectoryPath

        Try
            File.Copy(VarSourceFilePath, VarDestinationFilePath)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Returns False and shows a message when the PictureFolder setting is empty. It checks only
    ''' that the setting has text, not that the folder exists on disk.
    ''' </summary>
    Public Function PicturesFolderExists()
        PicturesFolderExists = True
        If My.Settings.PictureFolder = "" Then 'if pictures folder is not set
            PicturesFolderExists = False
            MsgBox("Your pictures folder has not been set." & vbCrLf & "Set your pictures folder in Settings.")
        End If
    End Function

    ''' <summary>
    ''' Deletes the placeholder rows GetMainID created for the current login, i.e. rows whose
    ''' FieldName equals "*" plus the login ID and whose AppID contains the current app ID. Failures
    ''' are shown in a message box instead of going to LogError.
    ''' </summary>
    Public Sub DeleteBlankRecords(ByVal TableName As String, ByVal FieldName As String)
        'DELETE BLANK ####### RECORDS

        Try
            Dim cmdDeleteBlankRecords As SqlCeCommand
            Dim conDeleteBlankRecords As New SqlCeConnection
            Dim strDeleteBlankRecords As String
            conDeleteBlankRecords = New SqlCeConnection(strPublicConnectionString)
            strDeleteBlankRecords = "DELETE FROM " & TableName & " where " & FieldName & "=@ReservedName and AppID LIKE @AppID"
            cmdDeleteBlankRecords = New SqlCeCommand(strDeleteBlankRecords, conDeleteBlankRecords)
            cmdDeleteBlankRecords.Parameters.AddWithValue("@ReservedName", "*" & strPublicLoginID)
            cmdDeleteBlankRecords.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")

            conDeleteBlankRecords.Open()
            cmdDeleteBlankRecords.ExecuteNonQuery()
            conDeleteBlankRecords.Close()
            PauseTime(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Returns "." for a blank or whitespace-only value and the value unchanged otherwise, e.g. "
    ''' " gives "." and "12" stays "12". Trim treats Nothing as "", so Nothing also gives ".".
    ''' </summary>
    Public Function FormatForOrderReport(ByVal TextToFormat) 'this function is to eliminate some crashes when a value is blank (can't convert blank to int32)
        FormatForOrderReport = TextToFormat
        If Trim(TextToFormat) = "" Then
            FormatForOrderReport = "."
        End If

    End Function

    ''' <summary>
    ''' Counts the rows an SQL statement returns by reading them one at a time, e.g. three rows give
    ''' 3. The statement runs exactly as passed in. If reading fails partway, the error is logged
    ''' and the count reached so far is returned.
    ''' </summary>
    Public Function GetRecordCount(ByVal SQLStatement As String)
        'returns the amount of recordss within an sql statement
        GetRecordCount = 0
        Try
            Dim cmdCountRecords As SqlCeCommand
            Dim conCountRecords As New SqlCeConnection
            Dim recCountRecords As SqlCeDataReader

            conCountRecords = New SqlCeConnection(strPublicConnectionString)
            conCountRecords.Open()
            cmdCountRecords = New SqlCeCommand(SQLStatement, conCountRecords)
            recCountRecords = cmdCountRecords.ExecuteReader
            While recCountRecords.Read
                GetRecordCount = GetRecordCount + 1
            End While
            recCountRecords.Close()
            conCountRecords.Close()
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Function

    ''' <summary>
    ''' Writes one value into every row of the fixed table Settings2Ai, while GetSettings2 reads
    ''' from "Settings2" plus strPublicAppInitials; the two reach the same table only when the
    ''' initials are "Ai". The value is bound as a parameter and the field name is concatenated.
    ''' </summary>
    Public Sub WriteSettings2(ByVal FieldName As String, ByVal Value As String)
        Try
            Dim cmdUpdateSetting As SqlCeCommand
            Dim conUpdateSetting As New SqlCeConnection
            Dim strUpdateSetting As String

            conUpdateSetting = New SqlCeConnection(strPublicConnectionString)
            strUpdateSetting = "Update Settings2Ai SET " & FieldName & " = @Value"
            cmdUpdateSetting = New SqlCeCommand(strUpdateSetting, conUpdateSetting)
            cmdUpdateSetting.Parameters.AddWithValue("@Value", "" & Value)

            conUpdateSetting.Open()
            cmdUpdateSetting.ExecuteNonQuery()
            conUpdateSetting.Close()

        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Sub
    ''' <summary>
    ''' Reads one field from the first row of "Settings2" plus strPublicAppInitials; "" when the
    ''' table is empty or the query fails. CheckIfTrial reads field "LD2" through this function.
    ''' </summary>
    Public Function GetSettings2(ByVal FieldName As String)
        GetSettings2 = ""
        Try
            Dim cmdFindSetting As SqlCeCommand
            Dim conFindSetting As New SqlCeConnection
            Dim strFindSetting As String
            Dim SettingRecords As SqlCeDataReader

            strFindSetting = "Select ID, " & FieldName & " from Settings2" & strPublicAppInitials

            conFindSetting = New SqlCeConnection(strPublicConnectionString)
            conFindSetting.Open()
            cmdFindSetting = New SqlCeCommand(strFindSetting, conFindSetting)
            SettingRecords = cmdFindSetting.ExecuteReader
            If SettingRecords.Read Then
                GetSettings2 = SettingRecords(FieldName)
            End If
            SettingRecords.Close()
            conFindSetting.Close()
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ") 'log error
        End Try
    End Function

    ''' <summary>
    ''' Shows the message in a blocking message box, then appends it with a timestamp and version
    ''' text to "&lt;log folder&gt;\&lt;app name&gt; LogFile.log", creating the folder and file when
    ''' the file is missing. Failures while writing are swallowed. This method does not call itself,
    ''' so a failed log write cannot loop.
    ''' </summary>
    Public Sub LogError(ByVal ErrorMessage As String)
        'Saves Error Message to a logfile
        MsgBox(ErrorMessage)
        Dim LogFileFolder As String
        Dim LogFilename As String

        Dim AssemblyVersioninfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        Dim strVersion As String = "ver. " & AssemblyVersioninfo.FileMajorPart & "." & AssemblyVersioninfo.FileBuildPart

        AssemblyVersioninfo = Nothing

        ' The folder and file paths are joined with a backslash, so strPublicLogFileLocation must
        ' be a folder path without a trailing separator.
        LogFileFolder = strPublicLogFileLocation & "\"
        LogFilename = strPublicLogFileLocation & "\" & strPublicAppName & " LogFile.log"
        Dim di As New DirectoryInfo(LogFileFolder)

        If File.Exists(LogFilename) Then
            Try
                Dim fs As New FileStream(LogFilename, FileMode.Append, FileAccess.Write)
                Dim sw As New StreamWriter(fs)
                sw.WriteLine(DateTime.Now & " - " & strVersion & " - " & ErrorMessage)
                sw.Close()
                fs.Close()
            Catch f As DirectoryNotFoundException
            Catch er As FileNotFoundException
            Catch ex As Exception
            End Try

        Else

            Try
                ' CreateDirectory also creates missing parent folders and does nothing when the
                ' folder already exists.
                di = Directory.CreateDirectory(di.FullName)
                ' File.Create is reached only when the file was absent at the check above.
                Dim fs As FileStream = File.Create(LogFilename)
                Dim sw As New StreamWriter(fs)
                sw.WriteLine(DateTime.Now & " - " & strVersion & " - " & ErrorMessage)
                sw.Close()
                fs.Close()
            Catch er As FileNotFoundException
            Catch f As DirectoryNotFoundException
            Catch ex As Exception
            End Try

        End If

    End Sub

    Public Sub LogInfo(ByVal message As String)
        Try

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Creates the folder and any missing parent folders when it does not exist; an existing folder
    ''' is left untouched. Path is untyped and is passed on as given.
    ''' </summary>
    Public Sub CreateNewFolder(ByVal Path)
        If Not Directory.Exists(Path) Then
            Directory.CreateDirectory(Path)
        End If
    End Sub
End Module
