' A start-up splash form that readies the local SQL Server Compact database and then hands off to
' the main form. On load it sets the shared connection string and application globals, and seeds
' default rows into any settings table that is still empty. It then shows the licensee and
' version, and OK opens frmMain. A separate group of trial routines keeps its state in values read
' and written through GetSettings2 and WriteSettings2. SetupExpirationDate must run before
' InitialKeyAndSettingsCreation, which stores the dates it computes; CheckRegistration later reads
' them back, and LockItDown saves a lock marker that later checks honour.
Option Strict Off
Option Explicit On

Imports System.Environment
Imports System.Data.SqlServerCe
Imports System.Math

Public Class frmToolsSplash

    Private DateToday As Date
    Private dtmLeaseRemind, dtmInstall, dtmLastRun As Date
    Public booExpired As Boolean
    Public booPassValidation As Boolean
    Public booShowRunButton As Boolean
    Private booLockProgram As Boolean
    Private strUnlockCode As String
    Private strFailMsg As String
    Private strAppType As String
    Public strServerPath As String
    ''' <summary>
    ''' These two fields have no As clause, so with Option Strict Off they are typed Object.
    ''' </summary>
    Public dtmExpireDate
    Public strTransExpireDate
    Private intMonthNow As Integer
    Private intMonthExpire As Integer
    Private intYearExpire As Integer
    Private intYearNow As Integer
    ''' <summary>
    ''' Set by SetupExpirationDate to the first day of the next month.
    ''' </summary>
    Private dtDateToExpire As Date
    Private dtTrialWareDateToExpire As Date
    ''' <summary>
    ''' Set by SetupExpirationDate to 30 days from now; stored as GD1 on first run, and that is the
    ''' trial end CheckRegistration compares against.
    ''' </summary>
    Private dtInitTrialWareDateToExpire As Date
    Private strAppTitle, strTrialWareDateToExpire, strLockKey As String
    Private booValidDbConnection, booFirstRun As Boolean
    Private strOnlineMessage, strHDSerNumber, strSoftwareType, strMultiUser, strDateToExpire As String
    Private intMultiUser As Integer
    ''' <summary>
    ''' The methods here that touch the database declare their own local cn, cmd and dr, which
    ''' shadow these fields inside those methods.
    ''' </summary>
    Private cn As SqlCeConnection
    Private cmd As SqlCeCommand
    Private dr As SqlCeDataReader
    Private cb As SqlCeCommandBuilder

    '================================================================
    '==========  Demo Expiration Related Subs:
    Private Sub InitialKeyAndSettingsCreation()
        ' Treats a null or empty D1 as a first run. Or does not short-circuit, so GetSettings2 is
        ' called twice.
        If IsDBNull(GetSettings2("D1")) = True Or GetSettings2("D1") = "" Then
            'this is a first run situation - initialize the trial settings
            booFirstRun = True
            WriteSettings2("XT", "1")
            ' Once D1 holds a value, later runs skip this block, so the trial dates are written
            ' only once.
            WriteSettings2("D1", Date.Now)
            WriteSettings2("E2", "*")
            WriteSettings2("LD", Ncrypt(Format(Date.Now, "MM/dd/yyyy")))
            ' Both stored dates come from fields SetupExpirationDate fills; called without it
            ' first, they would hold the default Date value.
            WriteSettings2("LD1", Ncrypt(Format(dtDateToExpire, "MM/dd/yyyy")))
            WriteSettings2("LD2", Ncrypt("trial"))
            WriteSettings2("GD1", Ncrypt(Format(dtInitTrialWareDateToExpire, "MM/dd/yyyy")))
            WriteSettings2("UC", "empty")
            ' XT3 starts as the encrypted word "empty"; CheckRegistration only locks on this key
            ' when it decrypts to "lockitdown", which LockItDown writes.
            WriteSettings2("XT3", Ncrypt("empty"))
            WriteSettings2("XT4", "empty")
            WriteSettings2("XT5", "empty")
        End If

        Dim strExDate As String
        Dim intLocatePosYear As Integer
        strExDate = Dcrypt(GetSettings2("LD1"))
        intLocatePosYear = InStr(4, strExDate, "/")
        strExDate = Mid(dtmExpireDate, 1, intLocatePosYear + 4)
    End Sub

    ''' <summary>
    ''' Chooses one of three screens. A stored lock marker shows the expired screen. A trial whose
    ''' GD1 date has passed also shows it and sets the marker. A trial still in date shows OK and
    ''' Activate with its end date. Any other LD2 value leaves the buttons and message as they were.
    ''' </summary>
    Private Sub CheckRegistration()
        btnOK.Location = New Point(370, 200)
        strUnlockCode = GetSettings2("UC")
        strAppType = GetSettings2("LD2")
        strAppType = Dcrypt(strAppType)
        Dim strLicensedTo, strRegistVerKey As String
        Dim dtSetupDate, dtRegister As Date
        Dim intInstallationID As Integer

        strLicensedTo = strUnlockCode
        strLockKey = GetSettings2("XT3")
        strLockKey = Dcrypt(strLockKey)
        Dim strDemoExpireDate As String = ""
        ' This branch is tested first, so once the marker is saved the program stays locked even
        ' if the stored trial date is later changed.
        If strLockKey = "lockitdown" Then
            'notify that the program has been locked to prevent further use.
            btnOK.Visible = False
            btnOK.Visible = False
            btnActivate.Location = New Point(280, 200)
            btnActivate.Location = New Point(370, 200)
            btnActivate.Visible = True
            btnActivate.Visible = True
            lblMessage.Text = _
                "This Unregistered Version has expired." & ControlChars.CrLf & _
                "Go to www.ralratec.com for Purchasing information."
            LockItDown()
        ElseIf strAppType = "trial" Then
            strDemoExpireDate = GetSettings2("GD1")
            strDemoExpireDate = Dcrypt(strDemoExpireDate)
            ' GD1 was written with Format "MM/dd/yyyy" and is read back with CDate, which parses
            ' by the current culture's date order. For example, a trial started 30 days ago has a
            ' GD1 earlier than now and takes the locking branch.
            If CDate(strDemoExpireDate) < Date.Now Then
                btnOK.Visible = False
                btnActivate.Location = New Point(280, 200)
                btnActivate.Location = New Point(370, 200)
                btnActivate.Visible = True
                lblMessage.Text = _
                    "This Unregistered Version has expired." & ControlChars.CrLf & _
                    "Go to www.ralratec.com for Purchasing information."
                ' Saving the marker here means the next start locks at the first check, without
                ' reading GD1 again.
                LockItDown()
            Else
                btnOK.Visible = True
                btnOK.Location = New Point(280, 200)
                btnActivate.Location = New Point(370, 200)
                btnActivate.Visible = True
                lblMessage.Text = "" & _
                    "  This Unregistered Version will expire on " & strDemoExpireDate
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works out both trial dates from the current clock. In December (month 12) of year Y the
    ''' month-end date becomes "1/1/" and Y+1. In May it becomes "6/1/" and Y.
    ''' </summary>
    Private Sub SetupExpirationDate()
        'the expire date is the first of next month.
        intMonthNow = Month(Now)
        intMonthExpire = intMonthNow + 1
        intYearNow = Year(Now)

        If intMonthNow = 12 Then
            intYearExpire = intYearNow + 1
            intMonthExpire = 1
        Else
            intYearExpire = intYearNow
        End If

        strDateToExpire = intMonthExpire & "/1/" & intYearExpire
        ' CDate turns the built "M/1/yyyy" text into a Date; the month comes first in that text.
        dtDateToExpire = CDate(strDateToExpire)
        dtInitTrialWareDateToExpire = DateAdd("d", 30, Date.Now)
    End Sub

    ''' <summary>
    ''' Besides changing the screen, this saves the encrypted "lockitdown" value in XT3, so the lock
    ''' lasts beyond this session.
    ''' </summary>
    Private Sub LockItDown()
        btnOK.Visible = False
        btnActivate.Top = 136
        btnActivate.Left = 368
        btnActivate.Visible = True
        btnClose.Visible = True
        lblMessage.Text = "This Unregistered Version has expired." & ControlChars.CrLf
        lblMessage.Text = lblMessage.Text & " Please click the Activate button to Activate."

        WriteSettings2("XT3", Ncrypt("lockitdown"))
        btnOK.Visible = False
        btnOK.Top = 2071
        btnOK.Left = 5184
        btnOK.Visible = True
        btnClose.Visible = True
    End Sub

    Private Sub ShowQuickStart()
        Dim strMessage As String
        strMessage = "Once the application has started, Click Help, Quick Start." & ControlChars.CrLf
        strMessage = strMessage & "This will give you information to get you up and running quickly."
        MsgBox(strMessage)
    End Sub

    ''' <summary>
    ''' Hard-coded to a single user; the note above says each build must set these by hand.
    ''' </summary>
    Private Sub GetMultiUserAndSoftwareType()
        'NOTE - change for every build. It's easy to forget.
        strMultiUser = "1 user"
        intMultiUser = 1
    End Sub

    ''' <summary>
    ''' strHDSerNumber is only assigned when a business name is present; otherwise it keeps its
    ''' previous value, which starts as Nothing.
    ''' </summary>
    Private Sub GrabHDSerNumber()
        'just using business name for activation as it is unlikely that 2 businesses with the same name will exist.
        If strPublicBusinessName <> "" Then
            strHDSerNumber = strPublicBusinessName
        End If
    End Sub

    ''' <summary>
    ''' Returns True unless opening the connection or running the query throws. An empty
    ''' SettingsMain still counts as valid. With Option Strict Off the result is typed Object.
    ''' The connection is closed either way.
    ''' </summary>
    Private Function ValidDBConnection()
        Dim strQuery As String
        ValidDBConnection = True
        ' The local cn shadows the class field, so this check leaves the form's shared connection
        ' untouched.
        Dim cn As New SqlCeConnection(strPublicConnectionString)

        Try
            strQuery = "Select ID from SettingsMain"
            cn.Open()
            Dim cmd As New SqlCeCommand(strQuery, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            cn.Close()
            ValidDBConnection = False
        End Try

    End Function

    Private Sub GetDB()
        ' Every later query in this form, including the GetRecordCount checks in Load, uses this
        ' shared connection string, so it has to be set first.
        strPublicConnectionString = "Data Source=C:\CalvaTor\db\CalvaTor.sdf;Encrypt Database=True;Password=YOUR_DB_PASSWORD;File Mode=read write;Persist Security Info=False;"
    End Sub

    Private Sub frmToolsSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Records this method's name in the global used by error logging, so failures during
        ' start-up name Load.
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
        ' The log folder is created before any database work that might log an error.
        CreateNewFolder("c:\calvator\logs")
        Call GetDB()
        ' strPublicAppInitials is appended to table names below, giving Settings2Rh and
        ' SettingsRh.
        strPublicAppID = "k"
        strPublicAppInitials = "Rh"
        strPublicLogFileLocation = "c:\calvator\logs"
        strPublicAppName = "Restoration Helper"

        'Check if database is setup, if not, initialize the settings.
        Dim strQuery As String = "select ID from SettingsMain"
        ' An empty SettingsMain means a fresh database. InitializeSettings inserts the single
        ' default row and the global first-run flag is raised.
        If GetRecordCount(strQuery) < 1 Then
            booPublicFirstRun = True
            Call InitializeSettings()
        End If

        'Check if the Settings2 record exists, if not, create the vehicle makes and models
        strQuery = "select ID from Settings2" & strPublicAppInitials
        ' This table is named Settings2Rh. When it is empty the vehicle makes and models are
        ' created here, and its record is written so that a later start does not make them again.
        If GetRecordCount(strQuery) < 1 Then
            CreateVehicleMakesAndModels()
            CreateSettings2Record()
        End If

        ' The same empty-table test applies to SettingsRh, which gets its own default row.
        strQuery = "select ID from Settings" & strPublicAppInitials
        If GetRecordCount(strQuery) < 1 Then
            Call InitializeSettingsRh()
        End If

        booFirstRun = False
        ' Read after seeding, so on a fresh database the label still fills in, with the blank
        ' business name the default row holds.
        lblLicensedTo.Text = "This software is Licensed to: " & GetStringSetting("SettingsMain", "BusinessName")
        lblMessage.Text = ""
        ' These flags are reset on each load, so btnOK_Click opens the main form instead of ending
        ' the program.
        booPassValidation = True
        booExpired = False
        Dim myFvi As System.Diagnostics.FileVersionInfo
        myFvi = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        lblVersion.Text = "ver. " & CStr(myFvi.FileMajorPart) & "." & CStr(myFvi.FileBuildPart)

        myFvi = Nothing
        Me.Text = "Auto Shop Invoicer"
    End Sub

    ''' <summary>
    ''' End stops the whole process at once, not just this form.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        End
    End Sub

    ''' <summary>
    ''' When booExpired is set, the program ends. Otherwise OK is disabled so a second click cannot
    ''' open the main form twice, and the default frmMain instance is shown.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If booExpired = True Then
            End
        Else
            btnOK.Enabled = False
            lblMessage.Text = "Preparing data ..."
            GetMultiUserAndSoftwareType()
            frmMain.Show()
        End If
    End Sub

    Private Sub lblWebAddress_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblWebAddress.Click
        DisplayURL("http://www.renrovik.com")
    End Sub

    ''' <summary>
    ''' Inserts one SettingsMain row with blank contact fields, both tax rates 0, the second tax not
    ''' applied on the first, 2 rounding places and the tax names Tax1 and Tax2. A failure is
    ''' logged, not raised, so Load carries on; the table stays empty and the insert is tried again
    ''' on the next start.
    ''' </summary>
    Private Sub InitializeSettings()
        Dim cn As New SqlCeConnection
        Try
            Dim strQuery As String
            Dim cmd As New SqlCeCommand

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            strQuery = "Insert into SettingsMain ("
            strQuery &= "BusinessName, "
            strQuery &= "Street, "
            strQuery &= "City, "
            strQuery &= "State, "
            strQuery &= "PostalCode, "
            strQuery &= "Phone, "
            strQuery &= "Fax, "
            strQuery &= "EmailAddress, "
            strQuery &= "Website, "
            strQuery &= "Tax1Rate, "
            strQuery &= "Tax2Rate, "
            strQuery &= "SecondTaxApplyOnFirstTax, "
            strQuery &= "RoundingDecimalPlaces, "
            strQuery &= "Tax1Name, "
            strQuery &= "Tax2Name "
            strQuery &= ")VALUES ("
            strQuery &= "'',"
            strQuery &= "'',"
            strQuery &= "'',"
            strQuery &= "'',"
            strQuery &= "'',"
            strQuery &= "'',"
            strQuery &= "'',"
            strQuery &= "'',"
            strQuery &= "'',"
            strQuery &= "0,"
            strQuery &= "0,"
            strQuery &= "0,"
            strQuery &= "2,"
            strQuery &= "'Tax1',"
            strQuery &= "'Tax2'"
            strQuery &= ")"

            cmd = New SqlCeCommand(strQuery, cn)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            cn.Close()
            ' Overwrites the global procedure name so the log entry names this method rather than
            ' Load.
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString() & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Seeds SettingsRh with default names, labor rates 70 to 90 in steps of 5, footer texts, every
    ''' document counter at 300 and every option flag at 0.
    ''' </summary>
    Private Sub InitializeSettingsRh()
        Dim cn As New SqlCeConnection
        Try
            Dim strQuery As String
            Dim cmd As New SqlCeCommand

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            ' Values match columns by position: the 40 column names pair in order with the 40
            ' values below, so a new column needs its value at the same place.
            strQuery = "Insert into Settings" & strPublicAppInitials & " ("
            strQuery &= "Markup1Name, "
            strQuery &= "Markup2Name, "
            strQuery &= "Markup3Name, "
            strQuery &= "Markup4Name, "
            strQuery &= "Markup5Name, "
            strQuery &= "LaborRate1Name, "
            strQuery &= "LaborRate1PerHourAmt, "
            strQuery &= "LaborRate2Name, "
            strQuery &= "LaborRate2PerHourAmt, "
            strQuery &= "LaborRate3Name, "
            strQuery &= "LaborRate3PerHourAmt, "
            strQuery &= "LaborRate4Name, "
            strQuery &= "LaborRate4PerHourAmt, "
            strQuery &= "LaborRate5Name, "
            strQuery &= "LaborRate5PerHourAmt, "
            strQuery &= "EstimateFooter, "
            strQuery &= "RepairOrderFooter, "
            strQuery &= "InvoiceFooter, "
            strQuery &= "ReceiptFooter, "
            strQuery &= "PrintReceipts, "
            strQuery &= "PrintInvoices, "
            strQuery &= "UseCategories, "
            strQuery &= "PrintPartCondition, "
            strQuery &= "CurrentEstimateNumber, "
            strQuery &= "CurrentPartialPaymentNumber, "
            strQuery &= "CurrentRepairOrderNumber, "
            strQuery &= "CurrentInvoiceNumber, "
            strQuery &= "EnableOnlineRepairHistory, "
            strQuery &= "EnableOnlineRepairStatus, "
            strQuery &= "PrintPartNumbers, "
            strQuery &= "RepairOrderMessage2, "
            strQuery &= "PrimaryPartsLocation, "
            strQuery &= "PaymentReceiptMessage, "
            strQuery &= "PartLoc1, "
            strQuery &= "GSTTPS, "
            strQuery &= "PhoneNumOnOrders, "
            strQuery &= "LaborEstimating, "
            strQuery &= "ProcessCreditCards, "
            strQuery &= "QuickBooksExport, "
            strQuery &= "UpdateInventory "
            strQuery &= ")VALUES ("
            strQuery &= "'Markup1',"
            strQuery &= "'Markup2',"
            strQuery &= "'Markup3',"
            strQuery &= "'Markup4',"
            strQuery &= "'Markup5',"
            strQuery &= "'LaborRate1',"
            strQuery &= "70,"
            strQuery &= "'LaborRate2',"
            strQuery &= "75,"
            strQuery &= "'LaborRate3',"
            strQuery &= "80,"
            strQuery &= "'LaborRate4',"
            strQuery &= "85,"
            strQuery &= "'LaborRate5',"
            strQuery &= "90,"
            strQuery &= "'Estimate Footer',"
            strQuery &= "'Repair Order Footer',"
            strQuery &= "'Invoice Footer',"
            strQuery &= "'Receipt Footer',"
            strQuery &= "0,"
            strQuery &= "0,"
            strQuery &= "0,"
            strQuery &= "0,"
            strQuery &= "300,"
            strQuery &= "300,"
            strQuery &= "300,"
            strQuery &= "300,"
            strQuery &= "0,"
            strQuery &= "0,"
            strQuery &= "0,"
            strQuery &= "'Repair Order Message2',"
            strQuery &= "'PartLoc1',"
            strQuery &= "'Pay Receipt Message',"
            strQuery &= "'PartLoc1',"
            ' This empty string is the value for GSTTPS.
            strQuery &= "'',"
            strQuery &= "0,"
            strQuery &= "0,"
            strQuery &= "0,"
            strQuery &= "0,"
            strQuery &= "0"
            strQuery &= ")"

            cmd = New SqlCeCommand(strQuery, cn)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            cn.Close()
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString() & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Inserts a Settings2Rh row with D1 set to an empty string. Load only checks that a row
    ''' exists, so this row stops the vehicle makes and models from being created again. Errors are
    ''' only logged, and the procedure name in the log is whatever was last stored in the global.
    ''' </summary>
    Private Sub CreateSettings2Record()
        Try
            Dim strQuery As String
            Dim cn As New SqlCeConnection(strPublicConnectionString)

            strQuery = "Insert into Settings2" & strPublicAppInitials & " (D1"
            strQuery &= ") Values ( "
            strQuery &= "'')"

            Dim cmd As New SqlCeCommand(strQuery, cn)

            cn.Open()
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString() & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
End Class
