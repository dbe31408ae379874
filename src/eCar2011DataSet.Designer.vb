Partial Public Class eCar2011DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("YZHS")) Is Nothing) Then
                MyBase.Tables.Add(New YZHSDataTable(ds.Tables("YZHS")))
            End If
            If (Not (ds.Tables("Fix")) Is Nothing) Then
                MyBase.Tables.Add(New FixDataTable(ds.Tables("Fix")))
            End If
            If (Not (ds.Tables("BuySafety")) Is Nothing) Then
                MyBase.Tables.Add(New BuySafetyDataTable(ds.Tables("BuySafety")))
            End If
            If (Not (ds.Tables("DataTable2")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable2DataTable(ds.Tables("DataTable2")))
            End If
            If (Not (ds.Tables("YuDing")) Is Nothing) Then
                MyBase.Tables.Add(New YuDingDataTable(ds.Tables("YuDing")))
            End If
            If (Not (ds.Tables("Vehicle")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleDataTable(ds.Tables("Vehicle")))
            End If
            If (Not (ds.Tables("Vehicle1")) Is Nothing) Then
                MyBase.Tables.Add(New Vehicle1DataTable(ds.Tables("Vehicle1")))
            End If
            If (Not (ds.Tables("DataTable3")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable3DataTable(ds.Tables("DataTable3")))
            End If
            If (Not (ds.Tables("OtherFee")) Is Nothing) Then
                MyBase.Tables.Add(New OtherFeeDataTable(ds.Tables("OtherFee")))
            End If
            If (Not (ds.Tables("BXGS")) Is Nothing) Then
                MyBase.Tables.Add(New BXGSDataTable(ds.Tables("BXGS")))
            End If
            If (Not (ds.Tables("YCD")) Is Nothing) Then
                MyBase.Tables.Add(New YCDDataTable(ds.Tables("YCD")))
            End If
            If (Not (ds.Tables("VehicleItem")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleItemDataTable(ds.Tables("VehicleItem")))
            End If
            If (Not (ds.Tables("ZFFS")) Is Nothing) Then
                MyBase.Tables.Add(New ZFFSDataTable(ds.Tables("ZFFS")))
            End If
            If (Not (ds.Tables("Employee")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeDataTable(ds.Tables("Employee")))
            End If
            If (Not (ds.Tables("DataTable4")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable4DataTable(ds.Tables("DataTable4")))
            End If
            If (Not (ds.Tables("DataTable5")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable5DataTable(ds.Tables("DataTable5")))
            End If
            If (Not (ds.Tables("YHDLJL")) Is Nothing) Then
                MyBase.Tables.Add(New YHDLJLDataTable(ds.Tables("YHDLJL")))
            End If
            If (Not (ds.Tables("DataTable6")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable6DataTable(ds.Tables("DataTable6")))
            End If
            If (Not (ds.Tables("TaxAndCharges")) Is Nothing) Then
                MyBase.Tables.Add(New TaxAndChargesDataTable(ds.Tables("TaxAndCharges")))
            End If
            If (Not (ds.Tables("RepairShop")) Is Nothing) Then
                MyBase.Tables.Add(New RepairShopDataTable(ds.Tables("RepairShop")))
            End If
            If (Not (ds.Tables("CanIn")) Is Nothing) Then
                MyBase.Tables.Add(New CanInDataTable(ds.Tables("CanIn")))
            End If
            If (Not (ds.Tables("GeneralOptions")) Is Nothing) Then
                MyBase.Tables.Add(New GeneralOptionsDataTable(ds.Tables("GeneralOptions")))
            End If
            If (Not (ds.Tables("DataTable7")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable7DataTable(ds.Tables("DataTable7")))
            End If
            If (Not (ds.Tables("Agreement")) Is Nothing) Then
                MyBase.Tables.Add(New AgreementDataTable(ds.Tables("Agreement")))
            End If
            If (Not (ds.Tables("ChargesTax")) Is Nothing) Then
                MyBase.Tables.Add(New ChargesTaxDataTable(ds.Tables("ChargesTax")))
            End If
            If (Not (ds.Tables("Invoice")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceDataTable(ds.Tables("Invoice")))
            End If
            If (Not (ds.Tables("Payment")) Is Nothing) Then
                MyBase.Tables.Add(New PaymentDataTable(ds.Tables("Payment")))
            End If
            If (Not (ds.Tables("FuelLevel")) Is Nothing) Then
                MyBase.Tables.Add(New FuelLevelDataTable(ds.Tables("FuelLevel")))
            End If
            If (Not (ds.Tables("RefulOption")) Is Nothing) Then
                MyBase.Tables.Add(New RefulOptionDataTable(ds.Tables("RefulOption")))
            End If
            If (Not (ds.Tables("VehicleItem1")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleItem1DataTable(ds.Tables("VehicleItem1")))
            End If
            If (Not (ds.Tables("Agreement1")) Is Nothing) Then
                MyBase.Tables.Add(New Agreement1DataTable(ds.Tables("Agreement1")))
            End If
            If (Not (ds.Tables("Agreement2")) Is Nothing) Then
                MyBase.Tables.Add(New Agreement2DataTable(ds.Tables("Agreement2")))
            End If
            If (Not (ds.Tables("VehicleItem2")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleItem2DataTable(ds.Tables("VehicleItem2")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDataTable1 = CType(MyBase.Tables("DataTable1"),DataTable1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable1) Is Nothing) Then
                Me.tableDataTable1.InitVars
            End If
        End If
        Me.tableYZHS = CType(MyBase.Tables("YZHS"),YZHSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableYZHS) Is Nothing) Then
                Me.tableYZHS.InitVars
            End If
        End If
        Me.tableFix = CType(MyBase.Tables("Fix"),FixDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFix) Is Nothing) Then
                Me.tableFix.InitVars
            End If
        End If
        Me.tableBuySafety = CType(MyBase.Tables("BuySafety"),BuySafetyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBuySafety) Is Nothing) Then
                Me.tableBuySafety.InitVars
            End If
        End If
        Me.tableDataTable2 = CType(MyBase.Tables("DataTable2"),DataTable2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable2) Is Nothing) Then
                Me.tableDataTable2.InitVars
            End If
        End If
        Me.tableYuDing = CType(MyBase.Tables("YuDing"),YuDingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableYuDing) Is Nothing) Then
                Me.tableYuDing.InitVars
            End If
        End If
        Me.tableVehicle = CType(MyBase.Tables("Vehicle"),VehicleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicle) Is Nothing) Then
                Me.tableVehicle.InitVars
            End If
        End If
        Me.tableVehicle1 = CType(MyBase.Tables("Vehicle1"),Vehicle1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicle1) Is Nothing) Then
                Me.tableVehicle1.InitVars
            End If
        End If
        Me.tableDataTable3 = CType(MyBase.Tables("DataTable3"),DataTable3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable3) Is Nothing) Then
                Me.tableDataTable3.InitVars
            End If
        End If
        Me.tableOtherFee = CType(MyBase.Tables("OtherFee"),OtherFeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOtherFee) Is Nothing) Then
                Me.tableOtherFee.InitVars
            End If
        End If
        Me.tableBXGS = CType(MyBase.Tables("BXGS"),BXGSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBXGS) Is Nothing) Then
                Me.tableBXGS.InitVars
            End If
        End If
        Me.tableYCD = CType(MyBase.Tables("YCD"),YCDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableYCD) Is Nothing) Then
                Me.tableYCD.InitVars
            End If
        End If
        Me.tableVehicleItem = CType(MyBase.Tables("VehicleItem"),VehicleItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleItem) Is Nothing) Then
                Me.tableVehicleItem.InitVars
            End If
        End If
        Me.tableZFFS = CType(MyBase.Tables("ZFFS"),ZFFSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZFFS) Is Nothing) Then
                Me.tableZFFS.InitVars
            End If
        End If
        Me.tableEmployee = CType(MyBase.Tables("Employee"),EmployeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployee) Is Nothing) Then
                Me.tableEmployee.InitVars
            End If
        End If
        Me.tableDataTable4 = CType(MyBase.Tables("DataTable4"),DataTable4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable4) Is Nothing) Then
                Me.tableDataTable4.InitVars
            End If
        End If
        Me.tableDataTable5 = CType(MyBase.Tables("DataTable5"),DataTable5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable5) Is Nothing) Then
                Me.tableDataTable5.InitVars
            End If
        End If
        Me.tableYHDLJL = CType(MyBase.Tables("YHDLJL"),YHDLJLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableYHDLJL) Is Nothing) Then
                Me.tableYHDLJL.InitVars
            End If
        End If
        Me.tableDataTable6 = CType(MyBase.Tables("DataTable6"),DataTable6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable6) Is Nothing) Then
                Me.tableDataTable6.InitVars
            End If
        End If
        Me.tableTaxAndCharges = CType(MyBase.Tables("TaxAndCharges"),TaxAndChargesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTaxAndCharges) Is Nothing) Then
                Me.tableTaxAndCharges.InitVars
            End If
        End If
        Me.tableRepairShop = CType(MyBase.Tables("RepairShop"),RepairShopDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepairShop) Is Nothing) Then
                Me.tableRepairShop.InitVars
            End If
        End If
        Me.tableCanIn = CType(MyBase.Tables("CanIn"),CanInDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCanIn) Is Nothing) Then
                Me.tableCanIn.InitVars
            End If
        End If
        Me.tableGeneralOptions = CType(MyBase.Tables("GeneralOptions"),GeneralOptionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneralOptions) Is Nothing) Then
                Me.tableGeneralOptions.InitVars
            End If
        End If
        Me.tableDataTable7 = CType(MyBase.Tables("DataTable7"),DataTable7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable7) Is Nothing) Then
                Me.tableDataTable7.InitVars
            End If
        End If
        Me.tableAgreement = CType(MyBase.Tables("Agreement"),AgreementDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgreement) Is Nothing) Then
                Me.tableAgreement.InitVars
            End If
        End If
        Me.tableChargesTax = CType(MyBase.Tables("ChargesTax"),ChargesTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChargesTax) Is Nothing) Then
                Me.tableChargesTax.InitVars
            End If
        End If
        Me.tableInvoice = CType(MyBase.Tables("Invoice"),InvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoice) Is Nothing) Then
                Me.tableInvoice.InitVars
            End If
        End If
        Me.tablePayment = CType(MyBase.Tables("Payment"),PaymentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayment) Is Nothing) Then
                Me.tablePayment.InitVars
            End If
        End If
        Me.tableFuelLevel = CType(MyBase.Tables("FuelLevel"),FuelLevelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFuelLevel) Is Nothing) Then
                Me.tableFuelLevel.InitVars
            End If
        End If
        Me.tableRefulOption = CType(MyBase.Tables("RefulOption"),RefulOptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRefulOption) Is Nothing) Then
                Me.tableRefulOption.InitVars
            End If
        End If
        Me.tableVehicleItem1 = CType(MyBase.Tables("VehicleItem1"),VehicleItem1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleItem1) Is Nothing) Then
                Me.tableVehicleItem1.InitVars
            End If
        End If
        Me.tableAgreement1 = CType(MyBase.Tables("Agreement1"),Agreement1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgreement1) Is Nothing) Then
                Me.tableAgreement1.InitVars
            End If
        End If
        Me.tableAgreement2 = CType(MyBase.Tables("Agreement2"),Agreement2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgreement2) Is Nothing) Then
                Me.tableAgreement2.InitVars
            End If
        End If
        Me.tableVehicleItem2 = CType(MyBase.Tables("VehicleItem2"),VehicleItem2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleItem2) Is Nothing) Then
                Me.tableVehicleItem2.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "eCar2011DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/eCar2011DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDataTable1 = New DataTable1DataTable()
        MyBase.Tables.Add(Me.tableDataTable1)
        Me.tableYZHS = New YZHSDataTable()
        MyBase.Tables.Add(Me.tableYZHS)
        Me.tableFix = New FixDataTable()
        MyBase.Tables.Add(Me.tableFix)
        Me.tableBuySafety = New BuySafetyDataTable()
        MyBase.Tables.Add(Me.tableBuySafety)
        Me.tableDataTable2 = New DataTable2DataTable()
        MyBase.Tables.Add(Me.tableDataTable2)
        Me.tableYuDing = New YuDingDataTable()
        MyBase.Tables.Add(Me.tableYuDing)
        Me.tableVehicle = New VehicleDataTable()
        MyBase.Tables.Add(Me.tableVehicle)
        Me.tableVehicle1 = New Vehicle1DataTable()
        MyBase.Tables.Add(Me.tableVehicle1)
        Me.tableDataTable3 = New DataTable3DataTable()
        MyBase.Tables.Add(Me.tableDataTable3)
        Me.tableOtherFee = New OtherFeeDataTable()
        MyBase.Tables.Add(Me.tableOtherFee)
        Me.tableBXGS = New BXGSDataTable()
        MyBase.Tables.Add(Me.tableBXGS)
        Me.tableYCD = New YCDDataTable()
        MyBase.Tables.Add(Me.tableYCD)
        Me.tableVehicleItem = New VehicleItemDataTable()
        MyBase.Tables.Add(Me.tableVehicleItem)
        Me.tableZFFS = New ZFFSDataTable()
        MyBase.Tables.Add(Me.tableZFFS)
        Me.tableEmployee = New EmployeeDataTable()
        MyBase.Tables.Add(Me.tableEmployee)
        Me.tableDataTable4 = New DataTable4DataTable()
        MyBase.Tables.Add(Me.tableDataTable4)
        Me.tableDataTable5 = New DataTable5DataTable()
        MyBase.Tables.Add(Me.tableDataTable5)
        Me.tableYHDLJL = New YHDLJLDataTable()
        MyBase.Tables.Add(Me.tableYHDLJL)
        Me.tableDataTable6 = New DataTable6DataTable()
        MyBase.Tables.Add(Me.tableDataTable6)
        Me.tableTaxAndCharges = New TaxAndChargesDataTable()
        MyBase.Tables.Add(Me.tableTaxAndCharges)
        Me.tableRepairShop = New RepairShopDataTable()
        MyBase.Tables.Add(Me.tableRepairShop)
        Me.tableCanIn = New CanInDataTable()
        MyBase.Tables.Add(Me.tableCanIn)
        Me.tableGeneralOptions = New GeneralOptionsDataTable()
        MyBase.Tables.Add(Me.tableGeneralOptions)
        Me.tableDataTable7 = New DataTable7DataTable()
        MyBase.Tables.Add(Me.tableDataTable7)
        Me.tableAgreement = New AgreementDataTable()
        MyBase.Tables.Add(Me.tableAgreement)
        Me.tableChargesTax = New ChargesTaxDataTable()
        MyBase.Tables.Add(Me.tableChargesTax)
        Me.tableInvoice = New InvoiceDataTable()
        MyBase.Tables.Add(Me.tableInvoice)
        Me.tablePayment = New PaymentDataTable()
        MyBase.Tables.Add(Me.tablePayment)
        Me.tableFuelLevel = New FuelLevelDataTable()
        MyBase.Tables.Add(Me.tableFuelLevel)
        Me.tableRefulOption = New RefulOptionDataTable()
        MyBase.Tables.Add(Me.tableRefulOption)
        Me.tableVehicleItem1 = New VehicleItem1DataTable()
        MyBase.Tables.Add(Me.tableVehicleItem1)
        Me.tableAgreement1 = New Agreement1DataTable()
        MyBase.Tables.Add(Me.tableAgreement1)
        Me.tableAgreement2 = New Agreement2DataTable()
        MyBase.Tables.Add(Me.tableAgreement2)
        Me.tableVehicleItem2 = New VehicleItem2DataTable()
        MyBase.Tables.Add(Me.tableVehicleItem2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeDataTable1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeYZHS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeFix() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeBuySafety() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeDataTable2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeYuDing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeVehicle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeVehicle1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeDataTable3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeOtherFee() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeBXGS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeYCD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeVehicleItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeZFFS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeEmployee() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeDataTable4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeDataTable5() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeYHDLJL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeDataTable6() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTaxAndCharges() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRepairShop() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeCanIn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeGeneralOptions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeDataTable7() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeAgreement() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeChargesTax() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeInvoice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializePayment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeFuelLevel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRefulOption() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeVehicleItem1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeAgreement1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeAgreement2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeVehicleItem2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As eCar2011DataSet = New eCar2011DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
End Class
