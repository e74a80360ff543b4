-- Schema of CalvaTor.sdf: the tables and columns the program reads and writes.
-- Settings rows are made by the splash on first start; rptRepairOrderAll is made by the work order printout.
-- Text settings that the code reads into Strings before any is saved (Settings2Rh, SMTPHost, EmailPassword) start empty.
CREATE TABLE SettingsMain (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  BusinessName nvarchar(100), Street nvarchar(100), City nvarchar(50), State nvarchar(50), PostalCode nvarchar(20),
  Phone nvarchar(50), Fax nvarchar(50), EmailAddress nvarchar(100), Website nvarchar(100),
  Tax1Rate float, Tax2Rate float, SecondTaxApplyOnFirstTax bit, TwoLevelsTaxation bit, RoundingDecimalPlaces int,
  Tax1Name nvarchar(15), Tax2Name nvarchar(15), SMTPHost nvarchar(100) DEFAULT '', EmailPassword nvarchar(100) DEFAULT '', AdminLoggedIn bit
);
CREATE TABLE SettingsRh (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Markup1Name nvarchar(50), Markup2Name nvarchar(50), Markup3Name nvarchar(50), Markup4Name nvarchar(50), Markup5Name nvarchar(50),
  LaborRate1Name nvarchar(50), LaborRate1PerHourAmt money, LaborRate2Name nvarchar(50), LaborRate2PerHourAmt money,
  LaborRate3Name nvarchar(50), LaborRate3PerHourAmt money, LaborRate4Name nvarchar(50), LaborRate4PerHourAmt money,
  LaborRate5Name nvarchar(50), LaborRate5PerHourAmt money,
  EstimateFooter ntext, RepairOrderFooter ntext, InvoiceFooter ntext, ReceiptFooter ntext,
  PrintReceipts bit, PrintInvoices bit, UseCategories bit, PrintPartCondition bit,
  CurrentEstimateNumber int, CurrentPartialPaymentNumber int, CurrentRepairOrderNumber int, CurrentInvoiceNumber int,
  EnableOnlineRepairHistory bit, EnableOnlineRepairStatus bit, PrintPartNumbers bit,
  RepairOrderMessage2 ntext, PrimaryPartsLocation nvarchar(50), PaymentReceiptMessage ntext, PartLoc1 nvarchar(50), GSTTPS nvarchar(50), ReturnFooter ntext,
  PhoneNumOnOrders bit, LaborEstimating bit, ProcessCreditCards bit, QuickBooksExport bit, UpdateInventory bit
);
CREATE TABLE Settings2Rh (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  D1 nvarchar(100) DEFAULT '', XT nvarchar(100) DEFAULT '', E2 nvarchar(100) DEFAULT '', LD nvarchar(100) DEFAULT '',
  LD1 nvarchar(100) DEFAULT '', LD2 nvarchar(100) DEFAULT '', GD1 nvarchar(100) DEFAULT '', UC nvarchar(100) DEFAULT '',
  XT3 nvarchar(100) DEFAULT '', XT4 nvarchar(100) DEFAULT '', XT5 nvarchar(100) DEFAULT ''
);
CREATE TABLE VehicleMakesModelsRh (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Make nvarchar(50), Model nvarchar(50)
);
CREATE TABLE CustomersMain (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  FirstName nvarchar(50), LastName nvarchar(50), FullName nvarchar(100), CompanyName nvarchar(100),
  Street nvarchar(100), City nvarchar(50), State nvarchar(50), PostalCode nvarchar(20), Email nvarchar(100), AppID nvarchar(50)
);
CREATE TABLE CustomersVehicles (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  CustomerID int, VehicleYear nvarchar(10), Make nvarchar(50), Model nvarchar(50), ManufactureDate nvarchar(50), BodyType nvarchar(50),
  Engine nvarchar(50), LicensePlate nvarchar(50), Mileage nvarchar(50), VIN nvarchar(50), ImageName nvarchar(255),
  YearMakeModel nvarchar(150), AppID nvarchar(50), Notes ntext, Transmission nvarchar(50), Color nvarchar(50), GVW nvarchar(50),
  Brakes nvarchar(50), Steering nvarchar(50), TirePressureFront nvarchar(50), TirePressureRear nvarchar(50), AirConditioning bit
);
CREATE TABLE OrdersMainRh (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  OrderType nvarchar(50), OrderNumber int, CreationDateTime datetime, CustomerID int, CustomerName nvarchar(100),
  VehicleID int, YearMakeModel nvarchar(150), VehicleMileageCurrent nvarchar(50), Notes ntext,
  Removed bit DEFAULT 0, Closed bit DEFAULT 0, AppID nvarchar(50)
);
CREATE TABLE OrdersItemsRh (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  OrderID int, ItemType nvarchar(50), ItemCode nvarchar(50), ItemName nvarchar(100),
  Loc1PartQty float, Loc2PartQty float, Loc3PartQty float, Loc4PartQty float, Loc5PartQty float,
  LaborHours float, SinglePrice money, TotalPrice money, AppID nvarchar(50)
);
CREATE TABLE OrdersSymptoms (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  OrderID int, Symptom ntext, AppID nvarchar(50)
);
CREATE TABLE LiveLogins (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  LastPing nvarchar(50), LoginID nvarchar(50), MachineName nvarchar(100), AppID nvarchar(50), UsersLoggedIn int
);
