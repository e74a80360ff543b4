' Starts a user session and routes the user to the shop modules. On load it sets shared values and
' reads tax settings from SettingsMain, then shows a dialog if the install is a trial. It then
' registers this machine in the LiveLogins table: it clears this machine's stale row, inserts a
' fresh row, signs out if the login ID is in use on too many machines, and stamps LastPing. The
' tim5Minute timer repeats those checks, and EndProgram deletes the login rows through LogOut
' before ending the process. Module buttons open modal dialogs, and the Customers button first
' consults SecuritySettings through CheckLogin.
Imports System.Data.SqlServerCe
Public Class frmMain
    Private booExitFirstRun As Boolean
    ''' <summary>
    ''' Result of CheckLogin. It is reset to False at the start of each check and read by
    ''' btnCustomers_Click right after the check.
    ''' </summary>
    Private booAllowAccess As Boolean
    ''' <summary>
    ''' Form-level SQL text used by LogIn, LogOut and PingLiveLogins; other methods declare a local
    ''' strSQL that hides this one.
    ''' </summary>
    Private strSQL As String
    Private strAppType As String
    ''' <summary>
    ''' Must be set before CheckLogin runs, because it picks which permission column is tested and
    ''' is the module name shown in the denial message.
    ''' </summary>
    Private strModuleToAccess As String
    ''' <summary>
    ''' Filled in by CheckLicenseCompliance and shown on every tick of timSoftwareExpired.
    ''' </summary>
    Private strSoftwareExpiredMessage As String
    Private strMultiUser As String
    ''' <summary>
    ''' Maximum number of LiveLogins rows one login ID may have before CheckDuplicatedLogin signs
    ''' this machine out.
    ''' </summary>
    Private intMultiUser As Integer
    Private int10MinuteCounter As Integer
    ''' <summary>
    ''' Set to "Work Order", together with the module-level strPublicOrderType, just before the
    ''' orders dialog opens.
    ''' </summary>
    Public strOrderType As String
    Public booFoundCustomer As Boolean
    Public intCustomerID As Integer
    Public intVehicleID As Integer
    Public intOrderID As Integer

    ''' <summary>
    ''' Runs once SetupSoftwareExpiredRoutine enables the timer, so the expiry warning pops up again
    ''' every 30 seconds until the program ends.
    ''' </summary>
    Private Sub timSoftwareExpired_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timSoftwareExpired.Tick
        MsgBox(strSoftwareExpiredMessage, MsgBoxStyle.Exclamation)
    End Sub


    ''' <summary>
    ''' Fixed at one seat, so a second LiveLogins row for the same login ID is enough to trigger the
    ''' duplicate-login sign-out.
    ''' </summary>
    Private Sub GetMultiUserAndSoftwareType()

        strMultiUser = "1 user"
        intMultiUser = 1
    End Sub

    ''' <summary>
    ''' Reads the stored application type and, for a trial, the stored expiry date, passing each
    ''' settings value through Dcrypt first. Once that date has passed, it writes the lock marker,
    ''' sets the expiry message and starts the repeating warning timer, in that order.
    ''' </summary>
    Private Sub CheckLicenseCompliance()
        'Use this to check activated issues
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim strActCode, strDate, strUser As String
        Dim booGoodOne As Boolean
        Dim strGetVersKey As String
        Dim strEncryptedLicDate As String
        strAppType = GetSettings2("LD2")
        strAppType = Dcrypt(strAppType)

        'trial
        strEncryptedLicDate = Dcrypt(GetSettings2("LD1"))
        strEncryptedLicDate = AlphaTranss3(DateAdd("d", 30, strEncryptedLicDate))
        strActCode = Dcrypt(GetSettings2("UC"))
        strUser = Dcrypt(GetSettings2("XT3"))

        'check trial issues
        If strAppType = "trial" Then
            'check to see if trial is over
            strDate = Dcrypt(GetSettings2("GD1"))
            ' The decrypted text is compared as a date, so the trial ends as soon as the stored
            ' moment is earlier than the current one.
            If strDate < Date.Now Then
                LockItDown()

                strSoftwareExpiredMessage = "This 'Trialware' has expired." & vbCrLf & "Go to www.ralraTec.com to obtain Purchasing information."
                ' The message must be set before the timer starts, because each tick displays
                ' whatever strSoftwareExpiredMessage holds.
                SetupSoftwareExpiredRoutine()
            End If
        End If

    End Sub
    Private Sub LockItDown()
        ' Overwrites the XT3 setting, the same key that CheckLicenseCompliance decrypts into
        ' strUser.
        WriteSettings2("XT3", Ncrypt("lockitdown"))
    End Sub


    ''' <summary>
    ''' booAllowAccess becomes True only when a SecuritySettings row exists for this login and app
    ''' and, for the "Customers" module, its CustomersView column is True. Any other module name, a
    ''' missing row or an exception leaves it False, so the caller denies access.
    ''' </summary>
    Private Sub CheckLogin()
        'A failed check = deny access to module
        booAllowAccess = False
        Dim cmdPublic As SqlCeCommand
        Dim conPublic As SqlCeConnection
        Dim rdrPublic As SqlCeDataReader
        Dim strSQL As String
        Try
            conPublic = New SqlCeConnection

            strSQL = "select * from SecuritySettings where AppID LIKE @AppID and LoginID=@LoginID"
            conPublic = New SqlCeConnection(strPublicConnectionString)
            conPublic.Open()
            cmdPublic = New SqlCeCommand(strSQL, conPublic)
            ' The app ID is wrapped in % for LIKE, so any row whose AppID contains it matches. For
            ' example, the ID "k" matches an AppID holding "k" anywhere in it.
            cmdPublic.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            cmdPublic.Parameters.AddWithValue("@LoginID", strPublicLoginID)
            rdrPublic = cmdPublic.ExecuteReader

            ' Only the first matching row is examined; any further rows are ignored.
            If rdrPublic.Read Then
                Select Case strModuleToAccess
                    Case "Customers"
                        If rdrPublic("CustomersView") = True Then
                            booAllowAccess = True
                        End If

                End Select


            End If
            rdrPublic.Close()

            conPublic.Close()

        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")

        End Try
    End Sub
    ''' <summary>
    ''' Shows a modal warning naming the module; the caller leaves its handler after this returns.
    ''' </summary>
    Private Sub SecurityAccessDenied()
        MsgBox("Access to " & strModuleToAccess & " is Denied." & vbNewLine & "Please contact your Administrator to obtain access permissions.", MsgBoxStyle.Exclamation, "")




    End Sub
    ''' <summary>
    ''' Shows the freeware dialog modally when the decrypted LD2 setting equals "trial", so form
    ''' loading waits until the dialog is closed.
    ''' </summary>
    Private Sub CheckIfTrial()
        'Use this to check activated issues
        strAppType = GetSettings2("LD2")
        strAppType = Dcrypt(strAppType)
        If strAppType = "trial" Then
            frmToolsFreeware.ShowDialog()
        End If
    End Sub




    Private Sub ValidateLogin()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
    End Sub

    ''' <summary>
    ''' The admin login only clears the AdminLoggedIn flag in SettingsMain and does not touch
    ''' LiveLogins. Any other login deletes its LiveLogins rows for this app, so the ID can sign in
    ''' again without waiting out the 10-minute stale check. Errors are logged and not raised, so
    ''' EndProgram still reaches End.
    ''' </summary>
    Private Sub LogOut()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        If strPublicLoginID = "admin" Then
            WriteBooleanSetting("SettingsMain", "AdminLoggedIn", False)
        Else
            Dim cmdPublic As SqlCeCommand
            Dim conPublic As SqlCeConnection
            Try
                conPublic = New SqlCeConnection

                conPublic = New SqlCeConnection(strPublicConnectionString)
                ' This command is built from whatever the form-level strSQL holds, but it is
                ' replaced by the DELETE command below before anything executes.
                cmdPublic = New SqlCeCommand(strSQL, conPublic)
                conPublic.Open()

                ' There is no MachineName filter, so rows for this login ID on other machines are
                ' removed as well.
                strSQL = "DELETE from LiveLogins where LoginID=@LoginID and AppID LIKE @AppID"
                cmdPublic = New SqlCeCommand(strSQL, conPublic)
                cmdPublic.Parameters.AddWithValue("@LoginID", strPublicLoginID)
                cmdPublic.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
                cmdPublic.ExecuteNonQuery()

            Catch exError As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Stores the chosen sales report name in the shared strPublicReportName; the handlers below do
    ''' the same for other report names.
    ''' </summary>
    Private Sub AllSalesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strPublicReportName = "All Sales"
    End Sub

    Private Sub PartsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strPublicReportName = "Parts Sales"
    End Sub

    Private Sub LaborToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strPublicReportName = "Labor Sales"
    End Sub

    Private Sub SalesByCustomerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strPublicReportName = "Sales By Customer"
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        frmToolsAbout.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Exiting goes through EndProgram so the LiveLogins row is removed before the process stops.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        EndProgram()

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The items-list report type is kept in the shared strPublicItemsListReportType; the Parts
        ' and Labor handlers set "Parts" and "Labor".
        strPublicItemsListReportType = "MiscItems"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Creates the log file first and then writes a single "test" entry to it.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CreateLogFile()
        WriteLogFileEntry("test")
    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button1_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PartsListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strPublicItemsListReportType = "Parts"
    End Sub

    Private Sub CustomerListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strPublicItemsListReportType = "Labor"
    End Sub

    Private Sub VehicleHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strPublicReportName = "Vehicle History"
    End Sub

    Private Sub TechnicianListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub btnBranoVia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBranoVia.Click
        DisplayURL("http://www.renrovik.com")
    End Sub


    Private Sub VehicleMakesAndModelsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VehicleMakesAndModelsToolStripMenuItem.Click
        frmToolsVehicleMakesAndModels.ShowDialog()

    End Sub


    ''' <summary>
    ''' ShowDialog blocks until the orders dialog closes, so the wait cursor stays on the button for
    ''' the whole time the dialog is open and is restored afterwards.
    ''' </summary>
    Private Sub btnWorkOrders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWorkOrders.Click
        btnWorkOrders.Cursor = Cursors.WaitCursor

        strOrderType = "Work Order"
        strPublicOrderType = "Work Order"
        frmOrdersMain.ShowDialog()
        btnWorkOrders.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The permission check runs only when booPublicValidateLogin is True and the user is not
    ''' "admin"; otherwise the customers dialog opens directly.
    ''' </summary>
    Private Sub btnCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomers.Click
        If booPublicValidateLogin = True Then
            If strPublicLoginID <> "admin" Then
                strModuleToAccess = "Customers"
                CheckLogin()
                If booAllowAccess = False Then
                    SecurityAccessDenied()
                    Exit Sub
                End If
            End If
        End If
        btnCustomers.Cursor = Cursors.WaitCursor
        frmCustomersMain.ShowDialog()
        btnCustomers.Cursor = Cursors.Default

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        EndProgram()

    End Sub

    ''' <summary>
    ''' LogOut must come first, because End terminates the process at once and no code or closing
    ''' handler runs after it.
    ''' </summary>
    Private Sub EndProgram()
        LogOut()

        End

    End Sub


    ''' <summary>
    ''' A trial install sends feedback before shutdown. Closing the form by any route also runs
    ''' LogOut through EndProgram.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If booPublicTrial = True Then
            SendFeedbackRoutine(True)
        End If

        EndProgram()
    End Sub

    ''' <summary>
    ''' The steps run in a fixed order. LoadPublicVars sets strPublicAppID, which the LiveLogins
    ''' queries filter on. CheckLoginPingTime then removes this machine's stale row left by an
    ''' earlier session before LogIn inserts a new one, so CheckDuplicatedLogin does not count the
    ''' old row.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        frmToolsSplash.Visible = False

        'Temporary loginid
        strPublicLoginID = "qerFwoL"

        ' Pressing Esc clicks btnExit, which ends the program through EndProgram.
        Me.CancelButton = btnExit
        LoadPublicVars()

        CheckIfTrial()
        GetMultiUserAndSoftwareType()
        SetupCaption()

        booExitFirstRun = False

        CheckLoginPingTime()
        LogIn()
        CheckDuplicatedLogin()
        PingLiveLogins()

    End Sub

    ''' <summary>
    ''' With the 10000 ms interval from SetupTimers, this runs every 10 seconds. Each run keeps this
    ''' machine's LastPing fresh and re-checks for the same login on other machines.
    ''' </summary>
    Private Sub tim5Minute_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim5Minute.Tick
        CheckDuplicatedLogin()
        PingLiveLogins()
        CheckLoginPingTime()
    End Sub

    ''' <summary>
    ''' Counts the LiveLogins rows for this login and app across all machines and remembers the ID
    ''' of the last row read. When the count exceeds intMultiUser (with 1 seat, two rows are
    ''' enough), it deletes that row, shows a warning, deletes every row for this machine and app,
    ''' and ends the process. If the query throws, intCount stays 0 and no sign-out happens.
    ''' </summary>
    Private Sub CheckDuplicatedLogin()

        Dim strUser As String = Environment.MachineName.ToString
        Dim intCount As Integer = 0
        Dim intID As Integer = 0

        Dim cmdPublic As SqlCeCommand
        Dim conPublic As SqlCeConnection
        Dim rdrPublic As SqlCeDataReader
        Dim strSQL As String

        Try
            conPublic = New SqlCeConnection

            strSQL = "select * from LiveLogins where AppID LIKE @AppID and LoginID=@LoginID"
            conPublic = New SqlCeConnection(strPublicConnectionString)
            conPublic.Open()
            cmdPublic = New SqlCeCommand(strSQL, conPublic)
            cmdPublic.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            cmdPublic.Parameters.AddWithValue("@LoginID", strPublicLoginID)
            rdrPublic = cmdPublic.ExecuteReader

            Do While rdrPublic.Read
                intCount += 1
                ' The query has no ORDER BY, so which row ends up in intID is the last one the
                ' reader happens to return.
                intID = rdrPublic("ID")
            Loop
            rdrPublic.Close()
            conPublic.Close()

        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")

        End Try

        ' Uses the count from the block above even if that block failed part-way through.
        If intCount > intMultiUser Then
            Dim strDeleteSQL As String
            'Delete last login
            Try
                Dim cmdDelete As SqlCeCommand
                Dim conDelete As New SqlCeConnection
                conDelete = New SqlCeConnection(strPublicConnectionString)
                conDelete.Open()
                strDeleteSQL = "DELETE from LiveLogins where ID=" & intID
                cmdDelete = New SqlCeCommand(strDeleteSQL, conDelete)
                cmdDelete.ExecuteNonQuery()
                Dim strDuplicateLoginMessage As String
                strDuplicateLoginMessage = "More than 1 computer logged in with this id." & vbNewLine & "Logging out." & vbNewLine
                strDuplicateLoginMessage = strDuplicateLoginMessage & "If you stopped the application unexpectedly, you may need to wait several minutes before attempting login again."
                ' The message is modal, so the machine's rows are deleted only after the user
                ' dismisses it.
                MsgBox(strDuplicateLoginMessage)
            Catch exError As Exception
                strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")

            End Try

            Try
                Dim cmdDelete As SqlCeCommand
                Dim conDelete As New SqlCeConnection
                conDelete = New SqlCeConnection(strPublicConnectionString)
                conDelete.Open()
                ' Filters on machine name and app but not on login ID, so any login's rows from
                ' this computer are removed.
                strDeleteSQL = "DELETE from LiveLogins where MachineName=@MachineName and AppID LIKE @AppID"
                cmdDelete = New SqlCeCommand(strDeleteSQL, conDelete)
                cmdDelete.Parameters.AddWithValue("@MachineName", strUser)
                cmdDelete.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
                ' End is inside the Try block and runs only if this delete succeeds; if the delete
                ' throws, the error is logged and the application keeps running.
                cmdDelete.ExecuteNonQuery()

                End
            Catch exError As Exception
                strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")

            End Try

        End If

    End Sub
    ''' <summary>
    ''' Inserts this session's row with the current time as text, the login ID, the machine name and
    ''' the exact app ID, without % wrapping. PingLiveLogins refreshes this row, CheckLoginPingTime
    ''' ages it, and CheckDuplicatedLogin counts it.
    ''' </summary>
    Private Sub LogIn()

        Try
            Dim cmdPublic As New SqlCeCommand
            Dim conPublic As New SqlCeConnection
            Dim rdrPublic As SqlCeDataReader

            conPublic = New SqlCeConnection(strPublicConnectionString)
            conPublic.Open()

            strSQL = "Insert into LiveLogins ("
            strSQL = strSQL & "LastPing, "
            strSQL = strSQL & "LoginID, "
            strSQL = strSQL & "MachineName, "
            strSQL = strSQL & "AppID "
            strSQL = strSQL & ") Values ("

            strSQL = strSQL & "@LastPing,"
            strSQL = strSQL & "@LoginID,"
            strSQL = strSQL & "@MachineName,"
            strSQL = strSQL & "@AppID)"

            cmdPublic = New SqlCeCommand(strSQL, conPublic)
            ' The time is stored as the CStr text of Date.Now in the current culture's format;
            ' CheckLoginPingTime later converts it back with DateAdd.
            cmdPublic.Parameters.AddWithValue("@LastPing", CStr(Date.Now))
            cmdPublic.Parameters.AddWithValue("@LoginID", strPublicLoginID)
            cmdPublic.Parameters.AddWithValue("@MachineName", Environment.MachineName.ToString)
            cmdPublic.Parameters.AddWithValue("@AppID", strPublicAppID)
            cmdPublic.ExecuteNonQuery()
            conPublic.Close()

        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")

        End Try

    End Sub

    ''' <summary>
    ''' Updates LastPing on the rows matching this login, app and machine. If no row matches,
    ''' nothing changes and no error is raised. Called on load right after LogIn and on each
    ''' tim5Minute tick, which keeps the row inside the 10-minute cutoff.
    ''' </summary>
    Private Sub PingLiveLogins()
        Dim cmdPublic As SqlCeCommand
        Dim conPublic As SqlCeConnection

        Try
            conPublic = New SqlCeConnection
            conPublic = New SqlCeConnection(strPublicConnectionString)
            conPublic.Open()

            strSQL = "Update LiveLogins SET LastPing = @LastPing where LoginID=@LoginID and AppID LIKE @AppID and MachineName=@MachineName"

            cmdPublic = New SqlCeCommand(strSQL, conPublic)
            cmdPublic.Parameters.AddWithValue("@LastPing", CStr(Date.Now))
            cmdPublic.Parameters.AddWithValue("@LoginID", strPublicLoginID)
            cmdPublic.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            cmdPublic.Parameters.AddWithValue("@MachineName", Environment.MachineName.ToString)
            cmdPublic.ExecuteNonQuery()
            conPublic.Close()

        Catch exError As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")

        End Try
    End Sub
    ''' <summary>
    ''' The admin login is skipped. Only the first row returned for this login, app and machine
    ''' (sorted by LastPing) is checked. It is deleted, through a second connection opened while the
    ''' reader is still open, when its LastPing is more than 10 minutes old.
    ''' </summary>
    Private Sub CheckLoginPingTime()

        If strPublicLoginID = "admin" Then
            Exit Sub
        End If
        Dim cmdPublic, cmdPublic2 As SqlCeCommand
        Dim conPublic, conPublic2 As SqlCeConnection
        Dim rdrPublic As SqlCeDataReader
        Dim strSQL, strSQL2 As String

        Try
            conPublic = New SqlCeConnection
            conPublic2 = New SqlCeConnection

            strSQL = "select * from LiveLogins where AppID LIKE @AppID and LoginID=@LoginID and MachineName=@MachineName order by LastPing"
            conPublic = New SqlCeConnection(strPublicConnectionString)
            conPublic.Open()
            cmdPublic = New SqlCeCommand(strSQL, conPublic)
            cmdPublic.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            cmdPublic.Parameters.AddWithValue("@LoginID", strPublicLoginID)
            cmdPublic.Parameters.AddWithValue("@MachineName", Environment.MachineName.ToString)
            rdrPublic = cmdPublic.ExecuteReader

            If rdrPublic.Read = True Then
                ' "n" means minutes. For a LastPing of 09:00 and a current time of 09:15, 09:10 is
                ' earlier than 09:15, so the row is deleted; at 09:05 it is kept.
                If DateAdd("n", 10, rdrPublic("LastPing")) < Now Then
                    Try

                        conPublic2 = New SqlCeConnection(strPublicConnectionString)
                        conPublic2.Open()
                        strSQL2 = "DELETE from LiveLogins where ID=" & rdrPublic("ID")

                        cmdPublic2 = New SqlCeCommand(strSQL2, conPublic2)
                        cmdPublic2.ExecuteNonQuery()
                        conPublic2.Close()

                    Catch exError As Exception
                        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
                        LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")

                    End Try
                End If

                rdrPublic.Close()
                conPublic.Close()
            End If
            rdrPublic.Close()
            conPublic.Close()

        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")

        End Try
    End Sub
    ''' <summary>
    ''' The interval is 30000 ms, so the first warning appears 30 seconds after expiry is detected.
    ''' </summary>
    Private Sub SetupSoftwareExpiredRoutine()

        timSoftwareExpired.Enabled = True
        timSoftwareExpired.Interval = 30000

    End Sub
    ''' <summary>
    ''' Public, and called on load after the seat count is set; it writes fixed title-bar text.
    ''' </summary>
    Public Sub SetupCaption()
        Me.Text = "Restoration Helper   RenroVik.com"

    End Sub

    Private Sub SetupMenu()

    End Sub
    ''' <summary>
    ''' Rebuilds the two order lookup tables, service names and part names. Each goes through drop,
    ''' create and populate in that order, and the part names are filled from PartsMain and
    ''' OrdersParts.
    ''' </summary>
    Public Sub OrderTempTableRoutines()

        PublicDropTable("tmpOrderServiceNames")
        CreateServiceNameTempTable()
        PopulateServiceNameTempTable()


        PublicDropTable("tmpOrderPartNames")
        CreatePartNameTempTable()
        PopulatePartNameTempTable()

    End Sub
    Private Sub CreateServiceNameTempTable()

    End Sub
    Private Sub CreatePartNameTempTable()

    End Sub

    Private Sub PopulateServiceNameTempTable()

    End Sub
    Public Sub RemoveBlankOrders()

    End Sub
    ''' <summary>
    ''' The intervals are in milliseconds: timBusinessName fires every 10 seconds, tim10Minute every
    ''' 100 seconds and tim5Minute every 10 seconds.
    ''' </summary>
    Private Sub SetupTimers()
        timBusinessName.Enabled = True
        timBusinessName.Interval = 10000

        tim10Minute.Enabled = True
        tim10Minute.Interval = 100000

        tim5Minute.Enabled = True
        tim5Minute.Interval = 10000


    End Sub
    ''' <summary>
    ''' Copies LaborName, Category and SubCategory from each LaborMain row for this app into
    ''' tmpOrderLaborNames. A second connection is opened for each insert, since the first
    ''' connection is held by the open reader. A failed insert is logged and the loop moves on to
    ''' the next row. ID is selected but not copied.
    ''' </summary>
    Private Sub PopulateLaborNameTempTable()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name

        Dim cmdPublic, cmdPublic2 As SqlCeCommand
        Dim conPublic, conPublic2 As SqlCeConnection
        Dim rdrPublic As SqlCeDataReader
        Dim strSQL, strSQL2 As String
        Try
            conPublic = New SqlCeConnection
            conPublic2 = New SqlCeConnection

            strSQL = "select ID, LaborName, Category, SubCategory from LaborMain where AppID LIKE @AppID"
            conPublic = New SqlCeConnection(strPublicConnectionString)
            conPublic.Open()
            cmdPublic = New SqlCeCommand(strSQL, conPublic)
            cmdPublic.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            rdrPublic = cmdPublic.ExecuteReader


            Do While rdrPublic.Read
                Try

                    conPublic2 = New SqlCeConnection(strPublicConnectionString)
                    conPublic2.Open()

                    strSQL2 = "Insert into tmpOrderLaborNames ("
                    strSQL2 = strSQL2 & "LaborName, "
                    strSQL2 = strSQL2 & "Category, "
                    strSQL2 = strSQL2 & "SubCategory "
                    strSQL2 = strSQL2 & ") Values ("

                    strSQL2 += "@LaborName,"
                    strSQL2 += "@Category,"
                    strSQL2 += "@SubCategory)"

                    cmdPublic2 = New SqlCeCommand(strSQL2, conPublic2)
                    cmdPublic2.Parameters.AddWithValue("@LaborName", rdrPublic("LaborName"))
                    cmdPublic2.Parameters.AddWithValue("@Category", rdrPublic("Category"))
                    cmdPublic2.Parameters.AddWithValue("@SubCategory", rdrPublic("SubCategory"))
                    cmdPublic2.ExecuteNonQuery()
                    conPublic2.Close()
                Catch exError As Exception
                    LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")

                End Try
            Loop

            rdrPublic.Close()

            conPublic.Close()

        Catch exError As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")

        End Try
    End Sub


    ''' <summary>
    ''' Fills tmpOrderPartNames in two passes: inventoried parts from PartsMain, then
    ''' non-inventoried part names recorded on OrdersParts. Each pass has its own Try, so a failure
    ''' in the first pass does not stop the second. Rows that appear in both passes are inserted
    ''' twice.
    ''' </summary>
    Private Sub PopulatePartNameTempTable()
        ''''Inventoried Parts''''

        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name


        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name

        Dim cmdPublic, cmdPublic2 As SqlCeCommand
        Dim conPublic, conPublic2 As SqlCeConnection
        Dim rdrPublic As SqlCeDataReader
        Dim strSQL, strSQL2 As String
        Try
            conPublic = New SqlCeConnection
            conPublic2 = New SqlCeConnection

            strSQL = "select ID, PartName, Category, SubCategory from PartsMain where AppID LIKE @AppID "
            conPublic = New SqlCeConnection(strPublicConnectionString)
            conPublic.Open()
            cmdPublic = New SqlCeCommand(strSQL, conPublic)
            cmdPublic.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            rdrPublic = cmdPublic.ExecuteReader


            Do While rdrPublic.Read
                Try

                    conPublic2 = New SqlCeConnection(strPublicConnectionString)
                    conPublic2.Open()

                    strSQL2 = "Insert into tmpOrderPartNames ("
                    strSQL2 = strSQL2 & "PartName, "
                    strSQL2 = strSQL2 & "Category, "
                    strSQL2 = strSQL2 & "SubCategory"
                    strSQL2 = strSQL2 & ") Values ("

                    strSQL2 += "@PartName,"
                    strSQL2 += "@Category,"
                    strSQL2 += "@SubCategory)"

                    cmdPublic2 = New SqlCeCommand(strSQL2, conPublic2)
                    cmdPublic2.Parameters.AddWithValue("@PartName", rdrPublic("PartName"))
                    cmdPublic2.Parameters.AddWithValue("@Category", rdrPublic("Category"))
                    cmdPublic2.Parameters.AddWithValue("@SubCategory", rdrPublic("SubCategory"))
                    cmdPublic2.ExecuteNonQuery()
                    conPublic2.Close()
                Catch exError As Exception
                    LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")

                End Try
            Loop

            rdrPublic.Close()

            conPublic.Close()

        Catch exError As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")

        End Try

        ''''Non-Inventoried Parts''''
        Try
            Dim cmdPublicNI, cmdPublicNI2 As SqlCeCommand
            Dim conPublicNI, conPublicNI2 As SqlCeConnection
            Dim rdrPublicNI As SqlCeDataReader
            Dim strSQLNI, strSQLNI2 As String

            conPublicNI = New SqlCeConnection
            conPublicNI2 = New SqlCeConnection

            ' DISTINCT covers all three columns, so one part name filed under two categories
            ' produces two rows.
            strSQLNI = "select DISTINCT PartName, Category, SubCategory from OrdersParts where AppID LIKE @AppID and NonInventoriedPart=true "
            conPublicNI = New SqlCeConnection(strPublicConnectionString)
            conPublicNI.Open()
            cmdPublicNI = New SqlCeCommand(strSQLNI, conPublicNI)
            cmdPublicNI.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            rdrPublicNI = cmdPublicNI.ExecuteReader


            Do While rdrPublicNI.Read
                Try

                    conPublicNI2 = New SqlCeConnection(strPublicConnectionString)
                    conPublicNI2.Open()

                    strSQLNI2 = "Insert into tmpOrderPartNames ("
                    strSQLNI2 = strSQLNI2 & "PartName, "
                    strSQLNI2 = strSQLNI2 & "Category, "
                    strSQLNI2 = strSQLNI2 & "SubCategory "
                    strSQLNI2 = strSQLNI2 & ") Values ("

                    strSQLNI2 += "@PartName,"
                    strSQLNI2 += "@Category,"
                    strSQLNI2 += "@SubCategory)"

                    cmdPublicNI2 = New SqlCeCommand(strSQLNI2, conPublicNI2)
                    cmdPublicNI2.Parameters.AddWithValue("@PartName", rdrPublicNI("PartName"))
                    cmdPublicNI2.Parameters.AddWithValue("@Category", rdrPublicNI("Category"))
                    cmdPublicNI2.Parameters.AddWithValue("@SubCategory", rdrPublicNI("SubCategory"))
                    cmdPublicNI2.ExecuteNonQuery()
                    conPublicNI2.Close()
                Catch exError As Exception
                    LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")

                End Try
            Loop

            rdrPublicNI.Close()

            conPublicNI.Close()

        Catch exError As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")

        End Try

    End Sub
    ''' <summary>
    ''' Sets the fixed app ID, app name, data source, user ID and log folder in module-level
    ''' variables. It then reads the first SettingsMain row for the tax rates, the
    ''' second-tax-on-first flag and the rounding places. Tax names and TwoLevelsTaxation are
    ''' selected but not stored. If no row exists or the query fails, those values keep whatever
    ''' they held before.
    ''' </summary>
    Private Sub LoadPublicVars()

        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        ' Every LiveLogins, SecuritySettings and lookup query matches this ID with LIKE wrapped in
        ' %.
        strPublicAppID = "k"
        strPublicAppName = "Auto Shop Invoicer"

        strPublicDataSource = "localhost\CalvaTor"
        strPublicDataUserID = "Rh"
        strPublicDataPassword = "YOUR_DB_PASSWORD"
        strPublicLogFileLocation = "C:\CalvaTor\logs"


        Dim cmdPublic As SqlCeCommand

        Dim conPublic As New SqlCeConnection
        Dim rdrPublic As SqlCeDataReader
        Dim strSQL As String
        Try

            strSQL = "select SecondTaxApplyOnFirstTax, TwoLevelsTaxation, Tax1Rate, Tax2Rate, Tax1Name, Tax2Name, RoundingDecimalPlaces from SettingsMain"

            conPublic = New SqlCeConnection(strPublicConnectionString)
            conPublic.Open()
            cmdPublic = New SqlCeCommand(strSQL, conPublic)
            rdrPublic = cmdPublic.ExecuteReader

            If rdrPublic.Read Then

                dblPublicTax1Rate = rdrPublic("Tax1Rate")
                dblPublicTax2Rate = rdrPublic("Tax2Rate")
                booPublicSecondTaxApplyOnFirst = rdrPublic("SecondTaxApplyOnFirstTax")
                intPublicRoundingDecimalPlaces = rdrPublic("RoundingDecimalPlaces")

            End If

            rdrPublic.Close()

            conPublic.Close()

        Catch exError As Exception

            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try


    End Sub
    ''' <summary>
    ''' Closes the customers form and discards any exception the close raises.
    ''' </summary>
    Private Sub CloseForms()


        Try
            frmCustomersMain.Close()
        Catch exError As Exception

        End Try
    End Sub

    ''' <summary>
    ''' For non-trial installs, each tick decrypts the E2 setting with BusDcrypt and writes the
    ''' result into the Businessname field of SettingsMain, every 10 seconds under SetupTimers.
    ''' </summary>
    Private Sub timBusinessName_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timBusinessName.Tick
        If booPublicTrial <> True Then
            Dim strDEcryptedBusinessName As String

            strDEcryptedBusinessName = BusDcrypt(GetSettings2("E2"))
            WriteTextSetting("SettingsMain", "Businessname", strDEcryptedBusinessName)
        End If
    End Sub

    Private Sub ManualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualToolStripMenuItem.Click

        ' The file name is the app initials followed by "Manual.pdf"; for example, initials "AB"
        ' open "ABManual.pdf".
        RunExternalProgram(strPublicAppInitials & "Manual.pdf")

    End Sub


    Private Sub Button1_Click_5(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub btnSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSettings.Click
        ' Opens the settings dialog modally; the main form waits until it closes.
        frmSettingsMain.ShowDialog()

    End Sub
End Class
