Partial Public Class CalvaTorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EstimatesInvoicesMainRhRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderNumber() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.OrderNumberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderNumber' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.OrderNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrintDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.PrintDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintDate' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.PrintDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.BusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.BusinessStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessStreet' in table 'EstimatesInvoicesMainRh' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.BusinessStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessCityStatePostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.BusinessCityStatePostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessCityStatePostalCode' in table 'EstimatesInvoicesMain"& _ 
                            "Rh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.BusinessCityStatePostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessPhoneFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.BusinessPhoneFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessPhoneFax' in table 'EstimatesInvoicesMainRh' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.BusinessPhoneFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessEmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.BusinessEmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessEmailAddress' in table 'EstimatesInvoicesMainRh' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.BusinessEmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessWebsite() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.BusinessWebsiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessWebsite' in table 'EstimatesInvoicesMainRh' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.BusinessWebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.CustomerIDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerID' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'EstimatesInvoicesMainRh' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.CustomerStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerStreet' in table 'EstimatesInvoicesMainRh' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.CustomerStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerCityStatePostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.CustomerCityStatePostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerCityStatePostalCode' in table 'EstimatesInvoicesMainR"& _ 
                            "h' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.CustomerCityStatePostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.CustomerEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerEmail' in table 'EstimatesInvoicesMainRh' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.CustomerEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VehicleID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.VehicleIDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VehicleID' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.VehicleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YearMakeModel() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.YearMakeModelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YearMakeModel' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.YearMakeModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.VINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VIN' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.VINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property License() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.LicenseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'License' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.LicenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mileage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.MileageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mileage' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.MileageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTLLabor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.TTLLaborColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTLLabor' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.TTLLaborColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTLParts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.TTLPartsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTLParts' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.TTLPartsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTLSublets() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.TTLSubletsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTLSublets' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.TTLSubletsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTLFuelOil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.TTLFuelOilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTLFuelOil' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.TTLFuelOilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTLMisc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.TTLMiscColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTLMisc' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.TTLMiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTLSale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.TTLSaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTLSale' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.TTLSaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTLTax1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.TTLTax1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTLTax1' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.TTLTax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTLTax2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.TTLTax2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTLTax2' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.TTLTax2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTLTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.TTLTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTLTotal' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.TTLTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Footer() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.FooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Footer' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.FooterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.Tax1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1Name' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.Tax1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.Tax2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax2Name' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.Tax2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaidText() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.PaidTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaidText' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.PaidTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrintNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.PrintNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintNotes' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.PrintNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.AppIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppID' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.AppIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstimatesInvoicesID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.EstimatesInvoicesIDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimatesInvoicesID' in table 'EstimatesInvoicesMainRh' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.EstimatesInvoicesIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.InvoiceIDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceID' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.InvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.ItemTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemType' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.ItemTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.ItemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemCode' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.ItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.ItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemName' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.ItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.QtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qty' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.QtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LaborHours() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.LaborHoursColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LaborHours' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.LaborHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SinglePrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstimatesInvoicesMainRh.SinglePriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SinglePrice' in table 'EstimatesInvoicesMainRh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstimatesInvoicesMainRh.SinglePriceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
