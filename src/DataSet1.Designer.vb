Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AgreementDataTable
        Inherits Global.System.Data.TypedTableBase(Of AgreementRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property EMChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMCharges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RefuelOptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefuelOption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property OtherChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherCharges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CheckinOdometerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckinOdometer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CheckinEFuelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckinEFuel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AgreementRow
            Get
                Return CType(Me.Rows(index),AgreementRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AgreementRowChanging As AgreementRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AgreementRowChanged As AgreementRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AgreementRowDeleting As AgreementRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AgreementRowDeleted As AgreementRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddAgreementRow(ByVal row As AgreementRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddAgreementRow( _
                    ByVal AgreementNr As String,  _
                    ByVal ActionType As String,  _
                    ByVal VeClass As String,  _
                    ByVal VeYear As String,  _
                    ByVal VeBrand As String,  _
                    ByVal VeModel As String,  _
                    ByVal VePlateNr As String,  _
                    ByVal CusNr As String,  _
                    ByVal FName As String,  _
                    ByVal LName As String,  _
                    ByVal CusBirth As Date,  _
                    ByVal Cell As String,  _
                    ByVal Address As String,  _
                    ByVal DLicense As String,  _
                    ByVal ExpDate As Date,  _
                    ByVal ADFName As String,  _
                    ByVal ADLName As String,  _
                    ByVal ADBirth As Date,  _
                    ByVal ADCell As String,  _
                    ByVal ADDlicense As String,  _
                    ByVal ADExpDate As Date,  _
                    ByVal PickupDate As Date,  _
                    ByVal ReturnDate As Date,  _
                    ByVal PickupLocation As String,  _
                    ByVal ReturnLocation As String,  _
                    ByVal DepositMethod As String,  _
                    ByVal DepositAmount As Decimal,  _
                    ByVal CreditCardType As String,  _
                    ByVal CreditCardNr As String,  _
                    ByVal DayR As Decimal,  _
                    ByVal HourlyR As Decimal,  _
                    ByVal WeeklyR As Decimal,  _
                    ByVal MonthlyR As Decimal,  _
                    ByVal CheckoutFuel As String,  _
                    ByVal Odometer As String,  _
                    ByVal FreeKperDay As String,  _
                    ByVal ExMiR As String,  _
                    ByVal ExTiR As String,  _
                    ByVal Totaldays As Integer,  _
                    ByVal F1 As Decimal,  _
                    ByVal MonthRate As String,  _
                    ByVal F2 As Decimal,  _
                    ByVal WeekRate As String,  _
                    ByVal F3 As Decimal,  _
                    ByVal DailyRate As String,  _
                    ByVal F4 As Decimal,  _
                    ByVal HourlyRate As String,  _
                    ByVal F5 As Decimal,  _
                    ByVal ChangesTotal As Decimal,  _
                    ByVal TaxTotal As Decimal,  _
                    ByVal DiscountTotal As Decimal,  _
                    ByVal InvoiceTotal As Decimal,  _
                    ByVal AmountPaid As Decimal,  _
                    ByVal AmountDue As Decimal,  _
                    ByVal Status As String,  _
                    ByVal CheckoutTime As String,  _
                    ByVal CheckinTime As String,  _
                    ByVal ETH As String,  _
                    ByVal ETHCharges As Decimal,  _
                    ByVal EFuel As String,  _
                    ByVal EFuelCharges As Decimal,  _
                    ByVal EM As String,  _
                    ByVal EMCharges As Decimal,  _
                    ByVal RefuelOption As String,  _
                    ByVal OtherCharges As Decimal,  _
                    ByVal CheckinOdometer As Decimal,  _
                    ByVal CheckinEFuel As Decimal) As AgreementRow
            Dim rowAgreementRow As AgreementRow = CType(Me.NewRow,AgreementRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, AgreementNr, ActionType, VeClass, VeYear, VeBrand, VeModel, VePlateNr, CusNr, FName, LName, CusBirth, Cell, Address, DLicense, ExpDate, ADFName, ADLName, ADBirth, ADCell, ADDlicense, ADExpDate, PickupDate, ReturnDate, PickupLocation, ReturnLocation, DepositMethod, DepositAmount, CreditCardType, CreditCardNr, DayR, HourlyR, WeeklyR, MonthlyR, CheckoutFuel, Odometer, FreeKperDay, ExMiR, ExTiR, Totaldays, F1, MonthRate, F2, WeekRate, F3, DailyRate, F4, HourlyRate, F5, ChangesTotal, TaxTotal, DiscountTotal, InvoiceTotal, AmountPaid, AmountDue, Status, CheckoutTime, CheckinTime, ETH, ETHCharges, EFuel, EFuelCharges, EM, EMCharges, RefuelOption, OtherCharges, CheckinOdometer, CheckinEFuel}
            rowAgreementRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAgreementRow)
            Return rowAgreementRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AgreementDataTable = CType(MyBase.Clone,AgreementDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AgreementDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAgreementID = MyBase.Columns("AgreementID")
            Me.columnAgreementNr = MyBase.Columns("AgreementNr")
            Me.columnActionType = MyBase.Columns("ActionType")
            Me.columnVeClass = MyBase.Columns("VeClass")
            Me.columnVeYear = MyBase.Columns("VeYear")
            Me.columnVeBrand = MyBase.Columns("VeBrand")
            Me.columnVeModel = MyBase.Columns("VeModel")
            Me.columnVePlateNr = MyBase.Columns("VePlateNr")
            Me.columnCusNr = MyBase.Columns("CusNr")
            Me.columnFName = MyBase.Columns("FName")
            Me.columnLName = MyBase.Columns("LName")
            Me.columnCusBirth = MyBase.Columns("CusBirth")
            Me.columnCell = MyBase.Columns("Cell")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnDLicense = MyBase.Columns("DLicense")
            Me.columnExpDate = MyBase.Columns("ExpDate")
            Me.columnADFName = MyBase.Columns("ADFName")
            Me.columnADLName = MyBase.Columns("ADLName")
            Me.columnADBirth = MyBase.Columns("ADBirth")
            Me.columnADCell = MyBase.Columns("ADCell")
            Me.columnADDlicense = MyBase.Columns("ADDlicense")
            Me.columnADExpDate = MyBase.Columns("ADExpDate")
            Me.columnPickupDate = MyBase.Columns("PickupDate")
            Me.columnReturnDate = MyBase.Columns("ReturnDate")
            Me.columnPickupLocation = MyBase.Columns("PickupLocation")
            Me.columnReturnLocation = MyBase.Columns("ReturnLocation")
            Me.columnDepositMethod = MyBase.Columns("DepositMethod")
            Me.columnDepositAmount = MyBase.Columns("DepositAmount")
            Me.columnCreditCardType = MyBase.Columns("CreditCardType")
            Me.columnCreditCardNr = MyBase.Columns("CreditCardNr")
            Me.columnDayR = MyBase.Columns("DayR")
            Me.columnHourlyR = MyBase.Columns("HourlyR")
            Me.columnWeeklyR = MyBase.Columns("WeeklyR")
            Me.columnMonthlyR = MyBase.Columns("MonthlyR")
            Me.columnCheckoutFuel = MyBase.Columns("CheckoutFuel")
            Me.columnOdometer = MyBase.Columns("Odometer")
            Me.columnFreeKperDay = MyBase.Columns("FreeKperDay")
            Me.columnExMiR = MyBase.Columns("ExMiR")
            Me.columnExTiR = MyBase.Columns("ExTiR")
            Me.columnTotaldays = MyBase.Columns("Totaldays")
            Me.columnF1 = MyBase.Columns("F1")
            Me.columnMonthRate = MyBase.Columns("MonthRate")
            Me.columnF2 = MyBase.Columns("F2")
            Me.columnWeekRate = MyBase.Columns("WeekRate")
            Me.columnF3 = MyBase.Columns("F3")
            Me.columnDailyRate = MyBase.Columns("DailyRate")
            Me.columnF4 = MyBase.Columns("F4")
            Me.columnHourlyRate = MyBase.Columns("HourlyRate")
            Me.columnF5 = MyBase.Columns("F5")
            Me.columnChangesTotal = MyBase.Columns("ChangesTotal")
            Me.columnTaxTotal = MyBase.Columns("TaxTotal")
            Me.columnDiscountTotal = MyBase.Columns("DiscountTotal")
            Me.columnInvoiceTotal = MyBase.Columns("InvoiceTotal")
            Me.columnAmountPaid = MyBase.Columns("AmountPaid")
            Me.columnAmountDue = MyBase.Columns("AmountDue")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnCheckoutTime = MyBase.Columns("CheckoutTime")
            Me.columnCheckinTime = MyBase.Columns("CheckinTime")
            Me.columnETH = MyBase.Columns("ETH")
            Me.columnETHCharges = MyBase.Columns("ETHCharges")
            Me.columnEFuel = MyBase.Columns("EFuel")
            Me.columnEFuelCharges = MyBase.Columns("EFuelCharges")
            Me.columnEM = MyBase.Columns("EM")
            Me.columnEMCharges = MyBase.Columns("EMCharges")
            Me.columnRefuelOption = MyBase.Columns("RefuelOption")
            Me.columnOtherCharges = MyBase.Columns("OtherCharges")
            Me.columnCheckinOdometer = MyBase.Columns("CheckinOdometer")
            Me.columnCheckinEFuel = MyBase.Columns("CheckinEFuel")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAgreementID = New Global.System.Data.DataColumn("AgreementID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgreementID)
            Me.columnAgreementNr = New Global.System.Data.DataColumn("AgreementNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgreementNr)
            Me.columnActionType = New Global.System.Data.DataColumn("ActionType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionType)
            Me.columnVeClass = New Global.System.Data.DataColumn("VeClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeClass)
            Me.columnVeYear = New Global.System.Data.DataColumn("VeYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeYear)
            Me.columnVeBrand = New Global.System.Data.DataColumn("VeBrand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeBrand)
            Me.columnVeModel = New Global.System.Data.DataColumn("VeModel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeModel)
            Me.columnVePlateNr = New Global.System.Data.DataColumn("VePlateNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVePlateNr)
            Me.columnCusNr = New Global.System.Data.DataColumn("CusNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusNr)
            Me.columnFName = New Global.System.Data.DataColumn("FName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFName)
            Me.columnLName = New Global.System.Data.DataColumn("LName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLName)
            Me.columnCusBirth = New Global.System.Data.DataColumn("CusBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusBirth)
            Me.columnCell = New Global.System.Data.DataColumn("Cell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnDLicense = New Global.System.Data.DataColumn("DLicense", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLicense)
            Me.columnExpDate = New Global.System.Data.DataColumn("ExpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpDate)
            Me.columnADFName = New Global.System.Data.DataColumn("ADFName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADFName)
            Me.columnADLName = New Global.System.Data.DataColumn("ADLName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADLName)
            Me.columnADBirth = New Global.System.Data.DataColumn("ADBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADBirth)
            Me.columnADCell = New Global.System.Data.DataColumn("ADCell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADCell)
            Me.columnADDlicense = New Global.System.Data.DataColumn("ADDlicense", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDlicense)
            Me.columnADExpDate = New Global.System.Data.DataColumn("ADExpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADExpDate)
            Me.columnPickupDate = New Global.System.Data.DataColumn("PickupDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPickupDate)
            Me.columnReturnDate = New Global.System.Data.DataColumn("ReturnDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturnDate)
            Me.columnPickupLocation = New Global.System.Data.DataColumn("PickupLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPickupLocation)
            Me.columnReturnLocation = New Global.System.Data.DataColumn("ReturnLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturnLocation)
            Me.columnDepositMethod = New Global.System.Data.DataColumn("DepositMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositMethod)
            Me.columnDepositAmount = New Global.System.Data.DataColumn("DepositAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositAmount)
            Me.columnCreditCardType = New Global.System.Data.DataColumn("CreditCardType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditCardType)
            Me.columnCreditCardNr = New Global.System.Data.DataColumn("CreditCardNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditCardNr)
            Me.columnDayR = New Global.System.Data.DataColumn("DayR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayR)
            Me.columnHourlyR = New Global.System.Data.DataColumn("HourlyR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHourlyR)
            Me.columnWeeklyR = New Global.System.Data.DataColumn("WeeklyR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeeklyR)
            Me.columnMonthlyR = New Global.System.Data.DataColumn("MonthlyR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthlyR)
            Me.columnCheckoutFuel = New Global.System.Data.DataColumn("CheckoutFuel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckoutFuel)
            Me.columnOdometer = New Global.System.Data.DataColumn("Odometer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOdometer)
            Me.columnFreeKperDay = New Global.System.Data.DataColumn("FreeKperDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreeKperDay)
            Me.columnExMiR = New Global.System.Data.DataColumn("ExMiR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExMiR)
            Me.columnExTiR = New Global.System.Data.DataColumn("ExTiR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExTiR)
            Me.columnTotaldays = New Global.System.Data.DataColumn("Totaldays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaldays)
            Me.columnF1 = New Global.System.Data.DataColumn("F1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1)
            Me.columnMonthRate = New Global.System.Data.DataColumn("MonthRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthRate)
            Me.columnF2 = New Global.System.Data.DataColumn("F2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2)
            Me.columnWeekRate = New Global.System.Data.DataColumn("WeekRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekRate)
            Me.columnF3 = New Global.System.Data.DataColumn("F3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF3)
            Me.columnDailyRate = New Global.System.Data.DataColumn("DailyRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDailyRate)
            Me.columnF4 = New Global.System.Data.DataColumn("F4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4)
            Me.columnHourlyRate = New Global.System.Data.DataColumn("HourlyRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHourlyRate)
            Me.columnF5 = New Global.System.Data.DataColumn("F5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF5)
            Me.columnChangesTotal = New Global.System.Data.DataColumn("ChangesTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangesTotal)
            Me.columnTaxTotal = New Global.System.Data.DataColumn("TaxTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxTotal)
            Me.columnDiscountTotal = New Global.System.Data.DataColumn("DiscountTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountTotal)
            Me.columnInvoiceTotal = New Global.System.Data.DataColumn("InvoiceTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceTotal)
            Me.columnAmountPaid = New Global.System.Data.DataColumn("AmountPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountPaid)
            Me.columnAmountDue = New Global.System.Data.DataColumn("AmountDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDue)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnCheckoutTime = New Global.System.Data.DataColumn("CheckoutTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckoutTime)
            Me.columnCheckinTime = New Global.System.Data.DataColumn("CheckinTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckinTime)
            Me.columnETH = New Global.System.Data.DataColumn("ETH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETH)
            Me.columnETHCharges = New Global.System.Data.DataColumn("ETHCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETHCharges)
            Me.columnEFuel = New Global.System.Data.DataColumn("EFuel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFuel)
            Me.columnEFuelCharges = New Global.System.Data.DataColumn("EFuelCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFuelCharges)
            Me.columnEM = New Global.System.Data.DataColumn("EM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEM)
            Me.columnEMCharges = New Global.System.Data.DataColumn("EMCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMCharges)
            Me.columnRefuelOption = New Global.System.Data.DataColumn("RefuelOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefuelOption)
            Me.columnOtherCharges = New Global.System.Data.DataColumn("OtherCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherCharges)
            Me.columnCheckinOdometer = New Global.System.Data.DataColumn("CheckinOdometer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckinOdometer)
            Me.columnCheckinEFuel = New Global.System.Data.DataColumn("CheckinEFuel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckinEFuel)
            Me.columnAgreementID.AutoIncrement = true
            Me.columnAgreementID.AutoIncrementSeed = -1
            Me.columnAgreementID.AutoIncrementStep = -1
            Me.columnAgreementID.AllowDBNull = false
            Me.columnAgreementID.ReadOnly = true
            Me.columnAgreementNr.MaxLength = 50
            Me.columnActionType.MaxLength = 50
            Me.columnVeClass.MaxLength = 50
            Me.columnVeYear.MaxLength = 50
            Me.columnVeBrand.MaxLength = 50
            Me.columnVeModel.MaxLength = 50
            Me.columnVePlateNr.MaxLength = 50
            Me.columnCusNr.MaxLength = 50
            Me.columnFName.MaxLength = 50
            Me.columnLName.MaxLength = 50
            Me.columnCell.MaxLength = 50
            Me.columnAddress.MaxLength = 50
            Me.columnDLicense.MaxLength = 50
            Me.columnADFName.MaxLength = 50
            Me.columnADLName.MaxLength = 50
            Me.columnADCell.MaxLength = 50
            Me.columnADDlicense.MaxLength = 50
            Me.columnPickupLocation.MaxLength = 50
            Me.columnReturnLocation.MaxLength = 50
            Me.columnDepositMethod.MaxLength = 50
            Me.columnCreditCardType.MaxLength = 50
            Me.columnCreditCardNr.MaxLength = 50
            Me.columnCheckoutFuel.MaxLength = 50
            Me.columnOdometer.MaxLength = 50
            Me.columnFreeKperDay.MaxLength = 50
            Me.columnExMiR.MaxLength = 50
            Me.columnExTiR.MaxLength = 50
            Me.columnMonthRate.MaxLength = 50
            Me.columnWeekRate.MaxLength = 50
            Me.columnDailyRate.MaxLength = 50
            Me.columnHourlyRate.MaxLength = 50
            Me.columnStatus.MaxLength = 50
            Me.columnCheckoutTime.MaxLength = 50
            Me.columnCheckinTime.MaxLength = 50
            Me.columnETH.MaxLength = 50
            Me.columnEFuel.MaxLength = 50
            Me.columnEM.MaxLength = 50
            Me.columnRefuelOption.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewAgreementRow() As AgreementRow
            Return CType(Me.NewRow,AgreementRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AgreementRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AgreementRow)
        End Function
        
    End Class
    
End Class
