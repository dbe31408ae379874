Partial Public Class eCar2011DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Customer")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
            End If
            If (Not (ds.Tables("VehicleItem")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleItemDataTable(ds.Tables("VehicleItem")))
            End If
            If (Not (ds.Tables("CusCL")) Is Nothing) Then
                MyBase.Tables.Add(New CusCLDataTable(ds.Tables("CusCL")))
            End If
            If (Not (ds.Tables("HCJL")) Is Nothing) Then
                MyBase.Tables.Add(New HCJLDataTable(ds.Tables("HCJL")))
            End If
            If (Not (ds.Tables("VehicleItem1")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleItem1DataTable(ds.Tables("VehicleItem1")))
            End If
            If (Not (ds.Tables("VehicleItem2")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleItem2DataTable(ds.Tables("VehicleItem2")))
            End If
            If (Not (ds.Tables("BuySafety")) Is Nothing) Then
                MyBase.Tables.Add(New BuySafetyDataTable(ds.Tables("BuySafety")))
            End If
            If (Not (ds.Tables("Customer1")) Is Nothing) Then
                MyBase.Tables.Add(New Customer1DataTable(ds.Tables("Customer1")))
            End If
            If (Not (ds.Tables("DataTable4")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable4DataTable(ds.Tables("DataTable4")))
            End If
            If (Not (ds.Tables("DataTable5")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable5DataTable(ds.Tables("DataTable5")))
            End If
            If (Not (ds.Tables("Customer2")) Is Nothing) Then
                MyBase.Tables.Add(New Customer2DataTable(ds.Tables("Customer2")))
            End If
            If (Not (ds.Tables("VehicleType")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleTypeDataTable(ds.Tables("VehicleType")))
            End If
            If (Not (ds.Tables("Vehicle")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleDataTable(ds.Tables("Vehicle")))
            End If
            If (Not (ds.Tables("DataTable6")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable6DataTable(ds.Tables("DataTable6")))
            End If
            If (Not (ds.Tables("VehicleItem3")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleItem3DataTable(ds.Tables("VehicleItem3")))
            End If
            If (Not (ds.Tables("VehicleItem4")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleItem4DataTable(ds.Tables("VehicleItem4")))
            End If
            If (Not (ds.Tables("VehicleItem5")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleItem5DataTable(ds.Tables("VehicleItem5")))
            End If
            If (Not (ds.Tables("VehicleItem6")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleItem6DataTable(ds.Tables("VehicleItem6")))
            End If
            If (Not (ds.Tables("Customer3")) Is Nothing) Then
                MyBase.Tables.Add(New Customer3DataTable(ds.Tables("Customer3")))
            End If
            If (Not (ds.Tables("YHDLJL")) Is Nothing) Then
                MyBase.Tables.Add(New YHDLJLDataTable(ds.Tables("YHDLJL")))
            End If
            If (Not (ds.Tables("Agreement")) Is Nothing) Then
                MyBase.Tables.Add(New AgreementDataTable(ds.Tables("Agreement")))
            End If
            If (Not (ds.Tables("Agreement1")) Is Nothing) Then
                MyBase.Tables.Add(New Agreement1DataTable(ds.Tables("Agreement1")))
            End If
            If (Not (ds.Tables("Agreement2")) Is Nothing) Then
                MyBase.Tables.Add(New Agreement2DataTable(ds.Tables("Agreement2")))
            End If
            If (Not (ds.Tables("Agreement3")) Is Nothing) Then
                MyBase.Tables.Add(New Agreement3DataTable(ds.Tables("Agreement3")))
            End If
            If (Not (ds.Tables("Agreement4")) Is Nothing) Then
                MyBase.Tables.Add(New Agreement4DataTable(ds.Tables("Agreement4")))
            End If
            If (Not (ds.Tables("Reservation")) Is Nothing) Then
                MyBase.Tables.Add(New ReservationDataTable(ds.Tables("Reservation")))
            End If
            If (Not (ds.Tables("VehicleItem7")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleItem7DataTable(ds.Tables("VehicleItem7")))
            End If
            If (Not (ds.Tables("Agreement5")) Is Nothing) Then
                MyBase.Tables.Add(New Agreement5DataTable(ds.Tables("Agreement5")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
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
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCustomer = CType(MyBase.Tables("Customer"),CustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer) Is Nothing) Then
                Me.tableCustomer.InitVars
            End If
        End If
        Me.tableVehicleItem = CType(MyBase.Tables("VehicleItem"),VehicleItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleItem) Is Nothing) Then
                Me.tableVehicleItem.InitVars
            End If
        End If
        Me.tableCusCL = CType(MyBase.Tables("CusCL"),CusCLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCusCL) Is Nothing) Then
                Me.tableCusCL.InitVars
            End If
        End If
        Me.tableHCJL = CType(MyBase.Tables("HCJL"),HCJLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHCJL) Is Nothing) Then
                Me.tableHCJL.InitVars
            End If
        End If
        Me.tableVehicleItem1 = CType(MyBase.Tables("VehicleItem1"),VehicleItem1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleItem1) Is Nothing) Then
                Me.tableVehicleItem1.InitVars
            End If
        End If
        Me.tableVehicleItem2 = CType(MyBase.Tables("VehicleItem2"),VehicleItem2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleItem2) Is Nothing) Then
                Me.tableVehicleItem2.InitVars
            End If
        End If
        Me.tableBuySafety = CType(MyBase.Tables("BuySafety"),BuySafetyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBuySafety) Is Nothing) Then
                Me.tableBuySafety.InitVars
            End If
        End If
        Me.tableCustomer1 = CType(MyBase.Tables("Customer1"),Customer1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer1) Is Nothing) Then
                Me.tableCustomer1.InitVars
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
        Me.tableCustomer2 = CType(MyBase.Tables("Customer2"),Customer2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer2) Is Nothing) Then
                Me.tableCustomer2.InitVars
            End If
        End If
        Me.tableVehicleType = CType(MyBase.Tables("VehicleType"),VehicleTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleType) Is Nothing) Then
                Me.tableVehicleType.InitVars
            End If
        End If
        Me.tableVehicle = CType(MyBase.Tables("Vehicle"),VehicleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicle) Is Nothing) Then
                Me.tableVehicle.InitVars
            End If
        End If
        Me.tableDataTable6 = CType(MyBase.Tables("DataTable6"),DataTable6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable6) Is Nothing) Then
                Me.tableDataTable6.InitVars
            End If
        End If
        Me.tableVehicleItem3 = CType(MyBase.Tables("VehicleItem3"),VehicleItem3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleItem3) Is Nothing) Then
                Me.tableVehicleItem3.InitVars
            End If
        End If
        Me.tableVehicleItem4 = CType(MyBase.Tables("VehicleItem4"),VehicleItem4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleItem4) Is Nothing) Then
                Me.tableVehicleItem4.InitVars
            End If
        End If
        Me.tableVehicleItem5 = CType(MyBase.Tables("VehicleItem5"),VehicleItem5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleItem5) Is Nothing) Then
                Me.tableVehicleItem5.InitVars
            End If
        End If
        Me.tableVehicleItem6 = CType(MyBase.Tables("VehicleItem6"),VehicleItem6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleItem6) Is Nothing) Then
                Me.tableVehicleItem6.InitVars
            End If
        End If
        Me.tableCustomer3 = CType(MyBase.Tables("Customer3"),Customer3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer3) Is Nothing) Then
                Me.tableCustomer3.InitVars
            End If
        End If
        Me.tableYHDLJL = CType(MyBase.Tables("YHDLJL"),YHDLJLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableYHDLJL) Is Nothing) Then
                Me.tableYHDLJL.InitVars
            End If
        End If
        Me.tableAgreement = CType(MyBase.Tables("Agreement"),AgreementDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgreement) Is Nothing) Then
                Me.tableAgreement.InitVars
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
        Me.tableAgreement3 = CType(MyBase.Tables("Agreement3"),Agreement3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgreement3) Is Nothing) Then
                Me.tableAgreement3.InitVars
            End If
        End If
        Me.tableAgreement4 = CType(MyBase.Tables("Agreement4"),Agreement4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgreement4) Is Nothing) Then
                Me.tableAgreement4.InitVars
            End If
        End If
        Me.tableReservation = CType(MyBase.Tables("Reservation"),ReservationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReservation) Is Nothing) Then
                Me.tableReservation.InitVars
            End If
        End If
        Me.tableVehicleItem7 = CType(MyBase.Tables("VehicleItem7"),VehicleItem7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleItem7) Is Nothing) Then
                Me.tableVehicleItem7.InitVars
            End If
        End If
        Me.tableAgreement5 = CType(MyBase.Tables("Agreement5"),Agreement5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgreement5) Is Nothing) Then
                Me.tableAgreement5.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "eCar2011DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/eCar2011DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCustomer = New CustomerDataTable()
        MyBase.Tables.Add(Me.tableCustomer)
        Me.tableVehicleItem = New VehicleItemDataTable()
        MyBase.Tables.Add(Me.tableVehicleItem)
        Me.tableCusCL = New CusCLDataTable()
        MyBase.Tables.Add(Me.tableCusCL)
        Me.tableHCJL = New HCJLDataTable()
        MyBase.Tables.Add(Me.tableHCJL)
        Me.tableVehicleItem1 = New VehicleItem1DataTable()
        MyBase.Tables.Add(Me.tableVehicleItem1)
        Me.tableVehicleItem2 = New VehicleItem2DataTable()
        MyBase.Tables.Add(Me.tableVehicleItem2)
        Me.tableBuySafety = New BuySafetyDataTable()
        MyBase.Tables.Add(Me.tableBuySafety)
        Me.tableCustomer1 = New Customer1DataTable()
        MyBase.Tables.Add(Me.tableCustomer1)
        Me.tableDataTable4 = New DataTable4DataTable()
        MyBase.Tables.Add(Me.tableDataTable4)
        Me.tableDataTable5 = New DataTable5DataTable()
        MyBase.Tables.Add(Me.tableDataTable5)
        Me.tableCustomer2 = New Customer2DataTable()
        MyBase.Tables.Add(Me.tableCustomer2)
        Me.tableVehicleType = New VehicleTypeDataTable()
        MyBase.Tables.Add(Me.tableVehicleType)
        Me.tableVehicle = New VehicleDataTable()
        MyBase.Tables.Add(Me.tableVehicle)
        Me.tableDataTable6 = New DataTable6DataTable()
        MyBase.Tables.Add(Me.tableDataTable6)
        Me.tableVehicleItem3 = New VehicleItem3DataTable()
        MyBase.Tables.Add(Me.tableVehicleItem3)
        Me.tableVehicleItem4 = New VehicleItem4DataTable()
        MyBase.Tables.Add(Me.tableVehicleItem4)
        Me.tableVehicleItem5 = New VehicleItem5DataTable()
        MyBase.Tables.Add(Me.tableVehicleItem5)
        Me.tableVehicleItem6 = New VehicleItem6DataTable()
        MyBase.Tables.Add(Me.tableVehicleItem6)
        Me.tableCustomer3 = New Customer3DataTable()
        MyBase.Tables.Add(Me.tableCustomer3)
        Me.tableYHDLJL = New YHDLJLDataTable()
        MyBase.Tables.Add(Me.tableYHDLJL)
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
        Me.tableReservation = New ReservationDataTable()
        MyBase.Tables.Add(Me.tableReservation)
        Me.tableVehicleItem7 = New VehicleItem7DataTable()
        MyBase.Tables.Add(Me.tableVehicleItem7)
        Me.tableAgreement5 = New Agreement5DataTable()
        MyBase.Tables.Add(Me.tableAgreement5)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeCustomer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeVehicleItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeCusCL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeHCJL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeVehicleItem1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeVehicleItem2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeBuySafety() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeCustomer1() As Boolean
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
    Private Function ShouldSerializeCustomer2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeVehicleType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeVehicle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeDataTable6() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeVehicleItem3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeVehicleItem4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeVehicleItem5() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeVehicleItem6() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeCustomer3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeYHDLJL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeAgreement() As Boolean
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
    Private Function ShouldSerializeAgreement3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeAgreement4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeReservation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeVehicleItem7() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeAgreement5() As Boolean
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
        Dim ds As eCar2011DataSet1 = New eCar2011DataSet1()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CustomerDataTable
        Inherits Global.System.Data.TypedTableBase(Of CustomerRow)
        
        Private columnCustomerID As Global.System.Data.DataColumn
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnLicence As Global.System.Data.DataColumn
        
        Private columnCard As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnPostID As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnLoginName As Global.System.Data.DataColumn
        
        Private columnPasswords As Global.System.Data.DataColumn
        
        Private columnMyType As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnDelegate As Global.System.Data.DataColumn
        
        Private columnDPhone As Global.System.Data.DataColumn
        
        Private columnMyBank As Global.System.Data.DataColumn
        
        Private columnBankNumber As Global.System.Data.DataColumn
        
        Private columnCharter As Global.System.Data.DataColumn
        
        Private columnContract As Global.System.Data.DataColumn
        
        Private columndiscount As Global.System.Data.DataColumn
        
        Private columnDescriptio As Global.System.Data.DataColumn
        
        Private columnCustomerNumber As Global.System.Data.DataColumn
        
        Private columnCType As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnShenHe As Global.System.Data.DataColumn
        
        Private columnAccount As Global.System.Data.DataColumn
        
        Private columnLJGLS As Global.System.Data.DataColumn
        
        Private columnJF As Global.System.Data.DataColumn
        
        Private columnAge As Global.System.Data.DataColumn
        
        Private columnSex As Global.System.Data.DataColumn
        
        Private columnDBRName As Global.System.Data.DataColumn
        
        Private columnDBRSFZ As Global.System.Data.DataColumn
        
        Private columnDBRMP As Global.System.Data.DataColumn
        
        Private columnDBRPhone As Global.System.Data.DataColumn
        
        Private columnBDate As Global.System.Data.DataColumn
        
        Private columnMDate As Global.System.Data.DataColumn
        
        Private columnPhoneJ As Global.System.Data.DataColumn
        
        Private columnPostIDJ As Global.System.Data.DataColumn
        
        Private columnAddressJ As Global.System.Data.DataColumn
        
        Private columnLRSJ As Global.System.Data.DataColumn
        
        Private columnRHSJ As Global.System.Data.DataColumn
        
        Private columnFZRLX As Global.System.Data.DataColumn
        
        Private columnDJZK As Global.System.Data.DataColumn
        
        Private columnRShop As Global.System.Data.DataColumn
        
        Private columnLJGLS1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Customer"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event CustomerRowChanging As CustomerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event CustomerRowChanged As CustomerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event CustomerRowDeleting As CustomerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event CustomerRowDeleted As CustomerRowChangeEventHandler
        
    End Class
    
End Class
