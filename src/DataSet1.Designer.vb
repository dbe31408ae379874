Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableAgreement As AgreementDataTable
    
    Private tableAgreement1 As Agreement1DataTable
    
    Private tableAgreement2 As Agreement2DataTable
    
    Private tableAgreement3 As Agreement3DataTable
    
    Private tableAgreement4 As Agreement4DataTable
    
    Private tableCustomer As CustomerDataTable
    
    Private tableCustomer2 As Customer2DataTable
    
    Private tableCustomer3 As Customer3DataTable
    
    Private tableDataTable2 As DataTable2DataTable
    
    Private tableFueLevel As FueLevelDataTable
    
    Private tableFueLevel1 As FueLevel1DataTable
    
    Private tableInvoice As InvoiceDataTable
    
    Private tableVehicle As VehicleDataTable
    
    Private tableVehicleType As VehicleTypeDataTable
    
    Private tableVehicleItem2 As VehicleItem2DataTable
    
    Private tableVehicleItem3 As VehicleItem3DataTable
    
    Private tableVehicleItem4 As VehicleItem4DataTable
    
    Private tableVehicleItem5 As VehicleItem5DataTable
    
    Private tableYDXQ As YDXQDataTable
    
    Private tableYHDLJL1 As YHDLJL1DataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Agreement() As AgreementDataTable
        Get
            Return Me.tableAgreement
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Agreement1() As Agreement1DataTable
        Get
            Return Me.tableAgreement1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Agreement2() As Agreement2DataTable
        Get
            Return Me.tableAgreement2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Agreement3() As Agreement3DataTable
        Get
            Return Me.tableAgreement3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Agreement4() As Agreement4DataTable
        Get
            Return Me.tableAgreement4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customer() As CustomerDataTable
        Get
            Return Me.tableCustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customer2() As Customer2DataTable
        Get
            Return Me.tableCustomer2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customer3() As Customer3DataTable
        Get
            Return Me.tableCustomer3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable2() As DataTable2DataTable
        Get
            Return Me.tableDataTable2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FueLevel() As FueLevelDataTable
        Get
            Return Me.tableFueLevel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FueLevel1() As FueLevel1DataTable
        Get
            Return Me.tableFueLevel1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Invoice() As InvoiceDataTable
        Get
            Return Me.tableInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vehicle() As VehicleDataTable
        Get
            Return Me.tableVehicle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VehicleType() As VehicleTypeDataTable
        Get
            Return Me.tableVehicleType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VehicleItem2() As VehicleItem2DataTable
        Get
            Return Me.tableVehicleItem2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VehicleItem3() As VehicleItem3DataTable
        Get
            Return Me.tableVehicleItem3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VehicleItem4() As VehicleItem4DataTable
        Get
            Return Me.tableVehicleItem4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VehicleItem5() As VehicleItem5DataTable
        Get
            Return Me.tableVehicleItem5
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property YDXQ() As YDXQDataTable
        Get
            Return Me.tableYDXQ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property YHDLJL1() As YHDLJL1DataTable
        Get
            Return Me.tableYHDLJL1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAgreement = New AgreementDataTable()
        MyBase.Tables.Add(Me.tableAgreement)
        Me.tableAgreement1 = New Agreement1DataTable()
        MyBase.Tables.Add(Me.tableAgreement1)
        Me.tableAgreement2 = New Agreement2DataTable()
        MyBase.Tables.Add(Me.tableAgreement2)
        Me.tableAgreement3 = New Agreement3DataTable()
        MyBase.Tables.Add(Me.tableAgreement3)
        Me.tableAgreement4 = New Agreement4DataTable()
        MyBase.Tables.Add(Me.tableAgreement4)
        Me.tableCustomer = New CustomerDataTable()
        MyBase.Tables.Add(Me.tableCustomer)
        Me.tableCustomer2 = New Customer2DataTable()
        MyBase.Tables.Add(Me.tableCustomer2)
        Me.tableCustomer3 = New Customer3DataTable()
        MyBase.Tables.Add(Me.tableCustomer3)
        Me.tableDataTable2 = New DataTable2DataTable()
        MyBase.Tables.Add(Me.tableDataTable2)
        Me.tableFueLevel = New FueLevelDataTable()
        MyBase.Tables.Add(Me.tableFueLevel)
        Me.tableFueLevel1 = New FueLevel1DataTable()
        MyBase.Tables.Add(Me.tableFueLevel1)
        Me.tableInvoice = New InvoiceDataTable()
        MyBase.Tables.Add(Me.tableInvoice)
        Me.tableVehicle = New VehicleDataTable()
        MyBase.Tables.Add(Me.tableVehicle)
        Me.tableVehicleType = New VehicleTypeDataTable()
        MyBase.Tables.Add(Me.tableVehicleType)
        Me.tableVehicleItem2 = New VehicleItem2DataTable()
        MyBase.Tables.Add(Me.tableVehicleItem2)
        Me.tableVehicleItem3 = New VehicleItem3DataTable()
        MyBase.Tables.Add(Me.tableVehicleItem3)
        Me.tableVehicleItem4 = New VehicleItem4DataTable()
        MyBase.Tables.Add(Me.tableVehicleItem4)
        Me.tableVehicleItem5 = New VehicleItem5DataTable()
        MyBase.Tables.Add(Me.tableVehicleItem5)
        Me.tableYDXQ = New YDXQDataTable()
        MyBase.Tables.Add(Me.tableYDXQ)
        Me.tableYHDLJL1 = New YHDLJL1DataTable()
        MyBase.Tables.Add(Me.tableYHDLJL1)
    End Sub
    
    Public Delegate Sub AgreementRowChangeEventHandler(ByVal sender As Object, ByVal e As AgreementRowChangeEvent)
    
    Partial Public Class AgreementDataTable
        Inherits Global.System.Data.TypedTableBase(Of AgreementRow)
        
        Private columnAgreementID As Global.System.Data.DataColumn
        
        Private columnAgreementNr As Global.System.Data.DataColumn
        
        Private columnActionType As Global.System.Data.DataColumn
        
        Private columnVeClass As Global.System.Data.DataColumn
        
        Private columnVeYear As Global.System.Data.DataColumn
        
        Private columnVeBrand As Global.System.Data.DataColumn
        
        Private columnVeModel As Global.System.Data.DataColumn
        
        Private columnVePlateNr As Global.System.Data.DataColumn
        
        Private columnCusNr As Global.System.Data.DataColumn
        
        Private columnFName As Global.System.Data.DataColumn
        
        Private columnLName As Global.System.Data.DataColumn
        
        Private columnCusBirth As Global.System.Data.DataColumn
        
        Private columnCell As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnDLicense As Global.System.Data.DataColumn
        
        Private columnExpDate As Global.System.Data.DataColumn
        
        Private columnADFName As Global.System.Data.DataColumn
        
        Private columnADLName As Global.System.Data.DataColumn
        
        Private columnADBirth As Global.System.Data.DataColumn
        
        Private columnADCell As Global.System.Data.DataColumn
        
        Private columnADDlicense As Global.System.Data.DataColumn
        
        Private columnADExpDate As Global.System.Data.DataColumn
        
        Private columnPickupDate As Global.System.Data.DataColumn
        
        Private columnReturnDate As Global.System.Data.DataColumn
        
        Private columnPickupLocation As Global.System.Data.DataColumn
        
        Private columnReturnLocation As Global.System.Data.DataColumn
        
        Private columnDepositMethod As Global.System.Data.DataColumn
        
        Private columnDepositAmount As Global.System.Data.DataColumn
        
        Private columnCreditCardType As Global.System.Data.DataColumn
        
        Private columnCreditCardNr As Global.System.Data.DataColumn
        
        Private columnDayR As Global.System.Data.DataColumn
        
        Private columnHourlyR As Global.System.Data.DataColumn
        
        Private columnWeeklyR As Global.System.Data.DataColumn
        
        Private columnMonthlyR As Global.System.Data.DataColumn
        
        Private columnCheckoutFuel As Global.System.Data.DataColumn
        
        Private columnOdometer As Global.System.Data.DataColumn
        
        Private columnFreeKperDay As Global.System.Data.DataColumn
        
        Private columnExMiR As Global.System.Data.DataColumn
        
        Private columnExTiR As Global.System.Data.DataColumn
        
        Private columnTotaldays As Global.System.Data.DataColumn
        
        Private columnF1 As Global.System.Data.DataColumn
        
        Private columnMonthRate As Global.System.Data.DataColumn
        
        Private columnF2 As Global.System.Data.DataColumn
        
        Private columnWeekRate As Global.System.Data.DataColumn
        
        Private columnF3 As Global.System.Data.DataColumn
        
        Private columnDailyRate As Global.System.Data.DataColumn
        
        Private columnF4 As Global.System.Data.DataColumn
        
        Private columnHourlyRate As Global.System.Data.DataColumn
        
        Private columnF5 As Global.System.Data.DataColumn
        
        Private columnChangesTotal As Global.System.Data.DataColumn
        
        Private columnTaxTotal As Global.System.Data.DataColumn
        
        Private columnDiscountTotal As Global.System.Data.DataColumn
        
        Private columnInvoiceTotal As Global.System.Data.DataColumn
        
        Private columnAmountPaid As Global.System.Data.DataColumn
        
        Private columnAmountDue As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnCheckoutTime As Global.System.Data.DataColumn
        
        Private columnCheckinTime As Global.System.Data.DataColumn
        
        Private columnETH As Global.System.Data.DataColumn
        
        Private columnETHCharges As Global.System.Data.DataColumn
        
        Private columnEFuel As Global.System.Data.DataColumn
        
        Private columnEFuelCharges As Global.System.Data.DataColumn
        
        Private columnEM As Global.System.Data.DataColumn
        
        Private columnEMCharges As Global.System.Data.DataColumn
        
        Private columnRefuelOption As Global.System.Data.DataColumn
        
        Private columnOtherCharges As Global.System.Data.DataColumn
        
        Private columnCheckinOdometer As Global.System.Data.DataColumn
        
        Private columnCheckinEFuel As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Agreement"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Agreement1DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnVePlateNr As Global.System.Data.DataColumn
        
        Private columnVeBrand As Global.System.Data.DataColumn
        
        Private columnVeModel As Global.System.Data.DataColumn
        
        Private columnRentals As Global.System.Data.DataColumn
        
        Private columnTotaldays As Global.System.Data.DataColumn
        
        Private columnInvoiceTotal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Agreement1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVePlateNr = New Global.System.Data.DataColumn("VePlateNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVePlateNr)
            Me.columnVeBrand = New Global.System.Data.DataColumn("VeBrand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeBrand)
            Me.columnVeModel = New Global.System.Data.DataColumn("VeModel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeModel)
            Me.columnRentals = New Global.System.Data.DataColumn("Rentals", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRentals)
            Me.columnTotaldays = New Global.System.Data.DataColumn("Totaldays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaldays)
            Me.columnInvoiceTotal = New Global.System.Data.DataColumn("InvoiceTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceTotal)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Agreement2DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnVeClass As Global.System.Data.DataColumn
        
        Private columnRentals As Global.System.Data.DataColumn
        
        Private columnTotaldays As Global.System.Data.DataColumn
        
        Private columnInvoiceTotal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Agreement2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVeClass = New Global.System.Data.DataColumn("VeClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeClass)
            Me.columnRentals = New Global.System.Data.DataColumn("Rentals", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRentals)
            Me.columnTotaldays = New Global.System.Data.DataColumn("Totaldays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaldays)
            Me.columnInvoiceTotal = New Global.System.Data.DataColumn("InvoiceTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceTotal)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Agreement3DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnVeBrand As Global.System.Data.DataColumn
        
        Private columnRentals As Global.System.Data.DataColumn
        
        Private columnTotaldays As Global.System.Data.DataColumn
        
        Private columnInvoiceTotal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Agreement3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVeBrand = New Global.System.Data.DataColumn("VeBrand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeBrand)
            Me.columnRentals = New Global.System.Data.DataColumn("Rentals", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRentals)
            Me.columnTotaldays = New Global.System.Data.DataColumn("Totaldays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaldays)
            Me.columnInvoiceTotal = New Global.System.Data.DataColumn("InvoiceTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceTotal)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Agreement4DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnVeBrand As Global.System.Data.DataColumn
        
        Private columnVeModel As Global.System.Data.DataColumn
        
        Private columnRentals As Global.System.Data.DataColumn
        
        Private columnTotaldays As Global.System.Data.DataColumn
        
        Private columnInvoiceTotal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Agreement4"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVeBrand = New Global.System.Data.DataColumn("VeBrand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeBrand)
            Me.columnVeModel = New Global.System.Data.DataColumn("VeModel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeModel)
            Me.columnRentals = New Global.System.Data.DataColumn("Rentals", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRentals)
            Me.columnTotaldays = New Global.System.Data.DataColumn("Totaldays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaldays)
            Me.columnInvoiceTotal = New Global.System.Data.DataColumn("InvoiceTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceTotal)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CustomerDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnLicence As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnDPhone As Global.System.Data.DataColumn
        
        Private columnContract As Global.System.Data.DataColumn
        
        Private columnCustomerNumber As Global.System.Data.DataColumn
        
        Private columnAge As Global.System.Data.DataColumn
        
        Private columnCustomerID As Global.System.Data.DataColumn
        
        Private columnPostID As Global.System.Data.DataColumn
        
        Private columnDescriptio As Global.System.Data.DataColumn
        
        Private columnShenHe As Global.System.Data.DataColumn
        
        Private columnLJGLS As Global.System.Data.DataColumn
        
        Private columnSex As Global.System.Data.DataColumn
        
        Private columnBDate As Global.System.Data.DataColumn
        
        Private columnMDate As Global.System.Data.DataColumn
        
        Private columnRShop As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Customer"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnLicence = New Global.System.Data.DataColumn("Licence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicence)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnDPhone = New Global.System.Data.DataColumn("DPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPhone)
            Me.columnContract = New Global.System.Data.DataColumn("Contract", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContract)
            Me.columnCustomerNumber = New Global.System.Data.DataColumn("CustomerNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerNumber)
            Me.columnAge = New Global.System.Data.DataColumn("Age", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge)
            Me.columnCustomerID = New Global.System.Data.DataColumn("CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerID)
            Me.columnPostID = New Global.System.Data.DataColumn("PostID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostID)
            Me.columnDescriptio = New Global.System.Data.DataColumn("Descriptio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescriptio)
            Me.columnShenHe = New Global.System.Data.DataColumn("ShenHe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShenHe)
            Me.columnLJGLS = New Global.System.Data.DataColumn("LJGLS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLJGLS)
            Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex)
            Me.columnBDate = New Global.System.Data.DataColumn("BDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDate)
            Me.columnMDate = New Global.System.Data.DataColumn("MDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDate)
            Me.columnRShop = New Global.System.Data.DataColumn("RShop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRShop)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Customer2DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnCustomerID As Global.System.Data.DataColumn
        
        Private columnCustomerNumber As Global.System.Data.DataColumn
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnContract As Global.System.Data.DataColumn
        
        Private columnDPhone As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Customer2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCustomerID = New Global.System.Data.DataColumn("CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerID)
            Me.columnCustomerNumber = New Global.System.Data.DataColumn("CustomerNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerNumber)
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnContract = New Global.System.Data.DataColumn("Contract", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContract)
            Me.columnDPhone = New Global.System.Data.DataColumn("DPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPhone)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Customer3DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnCustomerID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Customer3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCustomerID = New Global.System.Data.DataColumn("CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerID)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DataTable2DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnorder_id As Global.System.Data.DataColumn
        
        Private columnMC As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columncreateTime As Global.System.Data.DataColumn
        
        Private columndict_label As Global.System.Data.DataColumn
        
        Private columnRepairShopName As Global.System.Data.DataColumn
        
        Private columnstartTime As Global.System.Data.DataColumn
        
        Private columnDays As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        Private columndeposit As Global.System.Data.DataColumn
        
        Private columnpremium As Global.System.Data.DataColumn
        
        Private columnserviceCharge As Global.System.Data.DataColumn
        
        Private columnamountMoney As Global.System.Data.DataColumn
        
        Private columnpaymentTime As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnStatus1 As Global.System.Data.DataColumn
        
        Private columnupdateTime As Global.System.Data.DataColumn
        
        Private columndailyHireCharge As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DataTable2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnorder_id = New Global.System.Data.DataColumn("order_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorder_id)
            Me.columnMC = New Global.System.Data.DataColumn("MC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columncreateTime = New Global.System.Data.DataColumn("createTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreateTime)
            Me.columndict_label = New Global.System.Data.DataColumn("dict_label", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndict_label)
            Me.columnRepairShopName = New Global.System.Data.DataColumn("RepairShopName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepairShopName)
            Me.columnstartTime = New Global.System.Data.DataColumn("startTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstartTime)
            Me.columnDays = New Global.System.Data.DataColumn("Days", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDays)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.columndeposit = New Global.System.Data.DataColumn("deposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeposit)
            Me.columnpremium = New Global.System.Data.DataColumn("premium", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremium)
            Me.columnserviceCharge = New Global.System.Data.DataColumn("serviceCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserviceCharge)
            Me.columnamountMoney = New Global.System.Data.DataColumn("amountMoney", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamountMoney)
            Me.columnpaymentTime = New Global.System.Data.DataColumn("paymentTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymentTime)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnStatus1 = New Global.System.Data.DataColumn("Status1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus1)
            Me.columnupdateTime = New Global.System.Data.DataColumn("updateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdateTime)
            Me.columndailyHireCharge = New Global.System.Data.DataColumn("dailyHireCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndailyHireCharge)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class FueLevelDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnFuelLevelID As Global.System.Data.DataColumn
        
        Private columnFuelValue As Global.System.Data.DataColumn
        
        Private columnFuelImage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FueLevel"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFuelLevelID = New Global.System.Data.DataColumn("FuelLevelID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuelLevelID)
            Me.columnFuelValue = New Global.System.Data.DataColumn("FuelValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuelValue)
            Me.columnFuelImage = New Global.System.Data.DataColumn("FuelImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuelImage)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class FueLevel1DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnFuelLevelID As Global.System.Data.DataColumn
        
        Private columnFuelValue As Global.System.Data.DataColumn
        
        Private columnFuelImage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FueLevel1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFuelLevelID = New Global.System.Data.DataColumn("FuelLevelID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuelLevelID)
            Me.columnFuelValue = New Global.System.Data.DataColumn("FuelValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuelValue)
            Me.columnFuelImage = New Global.System.Data.DataColumn("FuelImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuelImage)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class InvoiceDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnInvoiceID As Global.System.Data.DataColumn
        
        Private columnAgreementNr As Global.System.Data.DataColumn
        
        Private columnInvoiceNr As Global.System.Data.DataColumn
        
        Private columnBillto As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnCell As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnDateOn As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnPayment As Global.System.Data.DataColumn
        
        Private columnSubTotal As Global.System.Data.DataColumn
        
        Private columnCharges As Global.System.Data.DataColumn
        
        Private columnOthers As Global.System.Data.DataColumn
        
        Private columnETHCharges As Global.System.Data.DataColumn
        
        Private columnEFuelCharges As Global.System.Data.DataColumn
        
        Private columnEMCharges As Global.System.Data.DataColumn
        
        Private columnTaxes As Global.System.Data.DataColumn
        
        Private columnAmountDue As Global.System.Data.DataColumn
        
        Private columnDeposit As Global.System.Data.DataColumn
        
        Private columnPayments As Global.System.Data.DataColumn
        
        Private columnBalanceDue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Invoice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnInvoiceID = New Global.System.Data.DataColumn("InvoiceID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceID)
            Me.columnAgreementNr = New Global.System.Data.DataColumn("AgreementNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgreementNr)
            Me.columnInvoiceNr = New Global.System.Data.DataColumn("InvoiceNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceNr)
            Me.columnBillto = New Global.System.Data.DataColumn("Billto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillto)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnCell = New Global.System.Data.DataColumn("Cell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnDateOn = New Global.System.Data.DataColumn("DateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOn)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnPayment = New Global.System.Data.DataColumn("Payment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment)
            Me.columnSubTotal = New Global.System.Data.DataColumn("SubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotal)
            Me.columnCharges = New Global.System.Data.DataColumn("Charges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharges)
            Me.columnOthers = New Global.System.Data.DataColumn("Others", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthers)
            Me.columnETHCharges = New Global.System.Data.DataColumn("ETHCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETHCharges)
            Me.columnEFuelCharges = New Global.System.Data.DataColumn("EFuelCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFuelCharges)
            Me.columnEMCharges = New Global.System.Data.DataColumn("EMCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMCharges)
            Me.columnTaxes = New Global.System.Data.DataColumn("Taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxes)
            Me.columnAmountDue = New Global.System.Data.DataColumn("AmountDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDue)
            Me.columnDeposit = New Global.System.Data.DataColumn("Deposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeposit)
            Me.columnPayments = New Global.System.Data.DataColumn("Payments", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayments)
            Me.columnBalanceDue = New Global.System.Data.DataColumn("BalanceDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalanceDue)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VehicleDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnTypeEn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Vehicle"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTypeEn = New Global.System.Data.DataColumn("TypeEn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeEn)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VehicleTypeDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnVehicleTypeName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VehicleType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVehicleTypeName = New Global.System.Data.DataColumn("VehicleTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleTypeName)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VehicleItem2DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VehicleItem2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VehicleItem3DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnZWS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VehicleItem3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnZWS = New Global.System.Data.DataColumn("ZWS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZWS)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VehicleItem4DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnEmployeeName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VehicleItem4"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEmployeeName = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VehicleItem5DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnRShopName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VehicleItem5"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRShopName = New Global.System.Data.DataColumn("RShopName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRShopName)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class YDXQDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnYDXQID As Global.System.Data.DataColumn
        
        Private columnKH As Global.System.Data.DataColumn
        
        Private columnMC As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnVeType As Global.System.Data.DataColumn
        
        Private columnDateOn As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "YDXQ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnYDXQID = New Global.System.Data.DataColumn("YDXQID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYDXQID)
            Me.columnKH = New Global.System.Data.DataColumn("KH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKH)
            Me.columnMC = New Global.System.Data.DataColumn("MC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnVeType = New Global.System.Data.DataColumn("VeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeType)
            Me.columnDateOn = New Global.System.Data.DataColumn("DateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOn)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class YHDLJL1DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnYHDLJLID As Global.System.Data.DataColumn
        
        Private columnZJM As Global.System.Data.DataColumn
        
        Private columnIPADDRESS As Global.System.Data.DataColumn
        
        Private columnDLMC As Global.System.Data.DataColumn
        
        Private columnDLSJ As Global.System.Data.DataColumn
        
        Private columnTCSJ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "YHDLJL1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnYHDLJLID = New Global.System.Data.DataColumn("YHDLJLID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYHDLJLID)
            Me.columnZJM = New Global.System.Data.DataColumn("ZJM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZJM)
            Me.columnIPADDRESS = New Global.System.Data.DataColumn("IPADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIPADDRESS)
            Me.columnDLMC = New Global.System.Data.DataColumn("DLMC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLMC)
            Me.columnDLSJ = New Global.System.Data.DataColumn("DLSJ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLSJ)
            Me.columnTCSJ = New Global.System.Data.DataColumn("TCSJ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCSJ)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AgreementRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class AgreementRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AgreementRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AgreementRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AgreementRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
