''' <summary>
''' Holds application-wide state as public module fields, none initialized here, so earlier code
''' must set them before they are read. The vehicle makes and models form, for example, opens each
''' database connection from strPublicConnectionString and builds every table name from
''' strPublicAppInitials, so both must hold values before that form loads.
''' </summary>
Module modPublicVars

    ''''Private connection strings for local databases
    Public strPublicConnectionString As String
    ''' <summary>
    ''' Overwritten with the process's current directory each time the vehicle makes and models form
    ''' loads.
    ''' </summary>
    Public strPublicStartupDir As String
    Public strPathToApp As String
    Public strSettingsConnectionString As String
    Public strPublicSoftwareType As String
    Public strPublicVehicleQuickAddCalledFrom As String
    Public strPublicCompanyName As String
    Public strOnlineConnectionString As String
    Public strConnectionString As String
    Public strReportsConnectionString As String
    Public strPublicOrderType As String
    Public strPublicPictureAddEditCalledFrom As String
    Public strServerPath As String
    Public strPublicRptConnectionString As String
    Public strPublicfrmCustomersModCalledFrom As String
    Public strPublicfrmSuppliersMainCalledFrom As String
    Public booTraining As Boolean
    Public booPublicSecondTaxApplyOnFirst As Boolean
    Public strPublicReportsConnectionString As String
    Public strPublicReportName As String
    Public strPublicFrmRptPartialPayReceiptCalledFrom As String
    Public strPublicPathToApp As String
    Public strPublicFooterType As String
    Public dblPublicTax1Rate As Double
    Public dblPublicTax2Rate As Double
    Public booPublicSecurityAllowView, booPublicSecurityAllowModify As Boolean      ''''Security Dept Rights
    Public booPublicValidateLogin As Boolean
    Public booPublicTrial As Boolean
    Public booPublicFirstRun As Boolean
    Public strPublicLoginID As String
    Public strPublicLoadedForm As String
    Public strPublicAppType As String
    Public strPublicFirstRunForm As String
    ''' <summary>
    ''' Each database method in the vehicle form writes its own name here before its Try block, and
    ''' its Catch block reads it back to prefix the logged error message.
    ''' </summary>
    Public strPublicProcedureName As String
    Public strPublicErrorSendEmailMessage As String
    Public intPublicRoundingDecimalPlaces As Integer
    Public strPublicItemType As String
    Public strPublicAppID As String
    Public strPublicRegistryKey As String
    Public strPublicBusinessName As String
    Public strPublicItemsListReportType As String
    Public strPublicAppName As String
    ''' <summary>
    ''' Appended straight to the table name, so with AB the vehicle form reads and writes
    ''' VehicleMakesModelsAB.
    ''' </summary>
    Public strPublicAppInitials As String
    Public strPublicRptInvoiceCalledFrom As String
    Public strPublicDrasaNiaConnectionString As String
    Public strPublicError As String
    Public strPublicDataSource As String
    Public strPublicDataUserID As String
    Public strPublicDataPassword As String
    Public strPublicLogFileLocation As String

End Module
