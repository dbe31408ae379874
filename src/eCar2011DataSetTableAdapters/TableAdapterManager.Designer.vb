Namespace eCar2011DataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _agreement1TableAdapter As Agreement1TableAdapter
        
        Private _agreement2TableAdapter As Agreement2TableAdapter
        
        Private _agreementTableAdapter As AgreementTableAdapter
        
        Private _buySafetyTableAdapter As BuySafetyTableAdapter
        
        Private _bXGSTableAdapter As BXGSTableAdapter
        
        Private _canInTableAdapter As CanInTableAdapter
        
        Private _chargesTaxTableAdapter As ChargesTaxTableAdapter
        
        Private _employeeTableAdapter As EmployeeTableAdapter
        
        Private _fixTableAdapter As FixTableAdapter
        
        Private _fuelLevelTableAdapter As FuelLevelTableAdapter
        
        Private _generalOptionsTableAdapter As GeneralOptionsTableAdapter
        
        Private _invoiceTableAdapter As InvoiceTableAdapter
        
        Private _otherFeeTableAdapter As OtherFeeTableAdapter
        
        Private _paymentTableAdapter As PaymentTableAdapter
        
        Private _refulOptionTableAdapter As RefulOptionTableAdapter
        
        Private _repairShopTableAdapter As RepairShopTableAdapter
        
        Private _taxAndChargesTableAdapter As TaxAndChargesTableAdapter
        
        Private _vehicleItem2TableAdapter As VehicleItem2TableAdapter
        
        Private _vehicleItemTableAdapter As VehicleItemTableAdapter
        
        Private _vehicleTableAdapter As VehicleTableAdapter
        
        Private _yCDTableAdapter As YCDTableAdapter
        
        Private _yHDLJLTableAdapter As YHDLJLTableAdapter
        
        Private _yuDingTableAdapter As YuDingTableAdapter
        
        Private _yZHSTableAdapter As YZHSTableAdapter
        
        Private _zFFSTableAdapter As ZFFSTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Agreement1TableAdapter() As Agreement1TableAdapter
            Get
                Return Me._agreement1TableAdapter
            End Get
            Set
                Me._agreement1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Agreement2TableAdapter() As Agreement2TableAdapter
            Get
                Return Me._agreement2TableAdapter
            End Get
            Set
                Me._agreement2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AgreementTableAdapter() As AgreementTableAdapter
            Get
                Return Me._agreementTableAdapter
            End Get
            Set
                Me._agreementTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BuySafetyTableAdapter() As BuySafetyTableAdapter
            Get
                Return Me._buySafetyTableAdapter
            End Get
            Set
                Me._buySafetyTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BXGSTableAdapter() As BXGSTableAdapter
            Get
                Return Me._bXGSTableAdapter
            End Get
            Set
                Me._bXGSTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CanInTableAdapter() As CanInTableAdapter
            Get
                Return Me._canInTableAdapter
            End Get
            Set
                Me._canInTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ChargesTaxTableAdapter() As ChargesTaxTableAdapter
            Get
                Return Me._chargesTaxTableAdapter
            End Get
            Set
                Me._chargesTaxTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EmployeeTableAdapter() As EmployeeTableAdapter
            Get
                Return Me._employeeTableAdapter
            End Get
            Set
                Me._employeeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FixTableAdapter() As FixTableAdapter
            Get
                Return Me._fixTableAdapter
            End Get
            Set
                Me._fixTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FuelLevelTableAdapter() As FuelLevelTableAdapter
            Get
                Return Me._fuelLevelTableAdapter
            End Get
            Set
                Me._fuelLevelTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GeneralOptionsTableAdapter() As GeneralOptionsTableAdapter
            Get
                Return Me._generalOptionsTableAdapter
            End Get
            Set
                Me._generalOptionsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InvoiceTableAdapter() As InvoiceTableAdapter
            Get
                Return Me._invoiceTableAdapter
            End Get
            Set
                Me._invoiceTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OtherFeeTableAdapter() As OtherFeeTableAdapter
            Get
                Return Me._otherFeeTableAdapter
            End Get
            Set
                Me._otherFeeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PaymentTableAdapter() As PaymentTableAdapter
            Get
                Return Me._paymentTableAdapter
            End Get
            Set
                Me._paymentTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RefulOptionTableAdapter() As RefulOptionTableAdapter
            Get
                Return Me._refulOptionTableAdapter
            End Get
            Set
                Me._refulOptionTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RepairShopTableAdapter() As RepairShopTableAdapter
            Get
                Return Me._repairShopTableAdapter
            End Get
            Set
                Me._repairShopTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TaxAndChargesTableAdapter() As TaxAndChargesTableAdapter
            Get
                Return Me._taxAndChargesTableAdapter
            End Get
            Set
                Me._taxAndChargesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VehicleItem2TableAdapter() As VehicleItem2TableAdapter
            Get
                Return Me._vehicleItem2TableAdapter
            End Get
            Set
                Me._vehicleItem2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VehicleItemTableAdapter() As VehicleItemTableAdapter
            Get
                Return Me._vehicleItemTableAdapter
            End Get
            Set
                Me._vehicleItemTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VehicleTableAdapter() As VehicleTableAdapter
            Get
                Return Me._vehicleTableAdapter
            End Get
            Set
                Me._vehicleTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property YCDTableAdapter() As YCDTableAdapter
            Get
                Return Me._yCDTableAdapter
            End Get
            Set
                Me._yCDTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property YHDLJLTableAdapter() As YHDLJLTableAdapter
            Get
                Return Me._yHDLJLTableAdapter
            End Get
            Set
                Me._yHDLJLTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property YuDingTableAdapter() As YuDingTableAdapter
            Get
                Return Me._yuDingTableAdapter
            End Get
            Set
                Me._yuDingTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property YZHSTableAdapter() As YZHSTableAdapter
            Get
                Return Me._yZHSTableAdapter
            End Get
            Set
                Me._yZHSTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ZFFSTableAdapter() As ZFFSTableAdapter
            Get
                Return Me._zFFSTableAdapter
            End Get
            Set
                Me._zFFSTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._agreementTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._agreementTableAdapter.Connection) Is Nothing)) Then
                    Return Me._agreementTableAdapter.Connection
                End If
                If ((Not (Me._buySafetyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._buySafetyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._buySafetyTableAdapter.Connection
                End If
                If ((Not (Me._employeeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._employeeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._employeeTableAdapter.Connection
                End If
                If ((Not (Me._fixTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fixTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fixTableAdapter.Connection
                End If
                If ((Not (Me._generalOptionsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._generalOptionsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._generalOptionsTableAdapter.Connection
                End If
                If ((Not (Me._invoiceTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._invoiceTableAdapter.Connection) Is Nothing)) Then
                    Return Me._invoiceTableAdapter.Connection
                End If
                If ((Not (Me._otherFeeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._otherFeeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._otherFeeTableAdapter.Connection
                End If
                If ((Not (Me._paymentTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._paymentTableAdapter.Connection) Is Nothing)) Then
                    Return Me._paymentTableAdapter.Connection
                End If
                If ((Not (Me._vehicleTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vehicleTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vehicleTableAdapter.Connection
                End If
                If ((Not (Me._yCDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._yCDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._yCDTableAdapter.Connection
                End If
                If ((Not (Me._yuDingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._yuDingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._yuDingTableAdapter.Connection
                End If
                If ((Not (Me._yZHSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._yZHSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._yZHSTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As eCar2011DataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Dim result As Integer = 0
            Try 
                If (Not (Me._agreementTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._agreementTableAdapter, Me._agreementTableAdapter.Connection)
                    Me._agreementTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._agreementTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                End If
                If (Not (Me._buySafetyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._buySafetyTableAdapter, Me._buySafetyTableAdapter.Connection)
                    Me._buySafetyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._buySafetyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                End If
                If (Not (Me._employeeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._employeeTableAdapter, Me._employeeTableAdapter.Connection)
                    Me._employeeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._employeeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                End If
                If (Not (Me._fixTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fixTableAdapter, Me._fixTableAdapter.Connection)
                    Me._fixTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._fixTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                End If
                If (Not (Me._generalOptionsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._generalOptionsTableAdapter, Me._generalOptionsTableAdapter.Connection)
                    Me._generalOptionsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._generalOptionsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                End If
                If (Not (Me._invoiceTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._invoiceTableAdapter, Me._invoiceTableAdapter.Connection)
                    Me._invoiceTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._invoiceTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                End If
                If (Not (Me._otherFeeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._otherFeeTableAdapter, Me._otherFeeTableAdapter.Connection)
                    Me._otherFeeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._otherFeeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                End If
                If (Not (Me._paymentTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._paymentTableAdapter, Me._paymentTableAdapter.Connection)
                    Me._paymentTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._paymentTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                End If
                If (Not (Me._vehicleTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vehicleTableAdapter, Me._vehicleTableAdapter.Connection)
                    Me._vehicleTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._vehicleTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                End If
                If (Not (Me._yCDTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._yCDTableAdapter, Me._yCDTableAdapter.Connection)
                    Me._yCDTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._yCDTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                End If
                If (Not (Me._yuDingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._yuDingTableAdapter, Me._yuDingTableAdapter.Connection)
                    Me._yuDingTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._yuDingTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                End If
                If (Not (Me._yZHSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._yZHSTableAdapter, Me._yZHSTableAdapter.Connection)
                    Me._yZHSTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._yZHSTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                End If
                Dim states() As Global.System.Data.DataViewRowState = New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    states = New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.Deleted}
                End If
                For Each state As Global.System.Data.DataViewRowState In states
                    If (Not (Me._agreementTableAdapter) Is Nothing) Then
                        result = (result + Me._agreementTableAdapter.Update(dataSet.Agreement.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._buySafetyTableAdapter) Is Nothing) Then
                        result = (result + Me._buySafetyTableAdapter.Update(dataSet.BuySafety.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._employeeTableAdapter) Is Nothing) Then
                        result = (result + Me._employeeTableAdapter.Update(dataSet.Employee.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._fixTableAdapter) Is Nothing) Then
                        result = (result + Me._fixTableAdapter.Update(dataSet.Fix.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._generalOptionsTableAdapter) Is Nothing) Then
                        result = (result + Me._generalOptionsTableAdapter.Update(dataSet.GeneralOptions.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._invoiceTableAdapter) Is Nothing) Then
                        result = (result + Me._invoiceTableAdapter.Update(dataSet.Invoice.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._otherFeeTableAdapter) Is Nothing) Then
                        result = (result + Me._otherFeeTableAdapter.Update(dataSet.OtherFee.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._paymentTableAdapter) Is Nothing) Then
                        result = (result + Me._paymentTableAdapter.Update(dataSet.Payment.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._vehicleTableAdapter) Is Nothing) Then
                        result = (result + Me._vehicleTableAdapter.Update(dataSet.Vehicle.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._yCDTableAdapter) Is Nothing) Then
                        result = (result + Me._yCDTableAdapter.Update(dataSet.YCD.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._yuDingTableAdapter) Is Nothing) Then
                        result = (result + Me._yuDingTableAdapter.Update(dataSet.YuDing.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._yZHSTableAdapter) Is Nothing) Then
                        result = (result + Me._yZHSTableAdapter.Update(dataSet.YZHS.Select(Nothing, Nothing, state)))
                    End If
                Next
                workTransaction.Commit
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                If (Not (backupDataSet) Is Nothing) Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._agreementTableAdapter) Is Nothing) Then
                    Me._agreementTableAdapter.Connection = CType(revertConnections(Me._agreementTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._agreementTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._buySafetyTableAdapter) Is Nothing) Then
                    Me._buySafetyTableAdapter.Connection = CType(revertConnections(Me._buySafetyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._buySafetyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._employeeTableAdapter) Is Nothing) Then
                    Me._employeeTableAdapter.Connection = CType(revertConnections(Me._employeeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._employeeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fixTableAdapter) Is Nothing) Then
                    Me._fixTableAdapter.Connection = CType(revertConnections(Me._fixTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._fixTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._generalOptionsTableAdapter) Is Nothing) Then
                    Me._generalOptionsTableAdapter.Connection = CType(revertConnections(Me._generalOptionsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._generalOptionsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._invoiceTableAdapter) Is Nothing) Then
                    Me._invoiceTableAdapter.Connection = CType(revertConnections(Me._invoiceTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._invoiceTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._otherFeeTableAdapter) Is Nothing) Then
                    Me._otherFeeTableAdapter.Connection = CType(revertConnections(Me._otherFeeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._otherFeeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._paymentTableAdapter) Is Nothing) Then
                    Me._paymentTableAdapter.Connection = CType(revertConnections(Me._paymentTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._paymentTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vehicleTableAdapter) Is Nothing) Then
                    Me._vehicleTableAdapter.Connection = CType(revertConnections(Me._vehicleTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._vehicleTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._yCDTableAdapter) Is Nothing) Then
                    Me._yCDTableAdapter.Connection = CType(revertConnections(Me._yCDTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._yCDTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._yuDingTableAdapter) Is Nothing) Then
                    Me._yuDingTableAdapter.Connection = CType(revertConnections(Me._yuDingTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._yuDingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._yZHSTableAdapter) Is Nothing) Then
                    Me._yZHSTableAdapter.Connection = CType(revertConnections(Me._yZHSTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._yZHSTableAdapter.Transaction = Nothing
                End If
            End Try
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
