Option Strict Off
Option Explicit On

Namespace eCar2011DataSet1TableAdapters
    
    '''<summary>
    '''Type of TableAdapterManager.Agreement1TableAdapter, which frmCus.Designer.vb sets to Nothing; it has no members.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Agreement1TableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    '''<summary>
    '''Type of TableAdapterManager.Agreement2TableAdapter, which frmCus.Designer.vb sets to Nothing; it has no members.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Agreement2TableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    '''<summary>
    '''Type of TableAdapterManager.Agreement5TableAdapter, which frmCus.Designer.vb sets to Nothing; it has no members.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Agreement5TableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    '''<summary>
    '''Type of TableAdapterManager.HCJLTableAdapter, which frmCus.Designer.vb sets to Nothing; it has no members.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class HCJLTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    '''<summary>
    '''Type of TableAdapterManager.VehicleItemTableAdapter, which frmCus.Designer.vb sets to Nothing; it has no members.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class VehicleItemTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    '''<summary>
    '''Type of TableAdapterManager.YHDLJLTableAdapter, which frmCus.Designer.vb sets to Nothing; it has no members.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class YHDLJLTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _agreement1TableAdapter As Agreement1TableAdapter
        
        Private _agreement2TableAdapter As Agreement2TableAdapter
        
        Private _agreement3TableAdapter As Agreement3TableAdapter
        
        Private _agreement4TableAdapter As Agreement4TableAdapter
        
        Private _agreement5TableAdapter As Agreement5TableAdapter
        
        Private _agreementTableAdapter As AgreementTableAdapter
        
        Private _cusCLTableAdapter As CusCLTableAdapter
        
        Private _customerTableAdapter As CustomerTableAdapter
        
        Private _hCJLTableAdapter As HCJLTableAdapter
        
        Private _reservationTableAdapter As ReservationTableAdapter
        
        Private _vehicleItemTableAdapter As VehicleItemTableAdapter
        
        Private _yHDLJLTableAdapter As YHDLJLTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agreement1TableAdapter() As Agreement1TableAdapter
            Get
                Return Me._agreement1TableAdapter
            End Get
            Set
                Me._agreement1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agreement2TableAdapter() As Agreement2TableAdapter
            Get
                Return Me._agreement2TableAdapter
            End Get
            Set
                Me._agreement2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agreement3TableAdapter() As Agreement3TableAdapter
            Get
                Return Me._agreement3TableAdapter
            End Get
            Set
                Me._agreement3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agreement4TableAdapter() As Agreement4TableAdapter
            Get
                Return Me._agreement4TableAdapter
            End Get
            Set
                Me._agreement4TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agreement5TableAdapter() As Agreement5TableAdapter
            Get
                Return Me._agreement5TableAdapter
            End Get
            Set
                Me._agreement5TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgreementTableAdapter() As AgreementTableAdapter
            Get
                Return Me._agreementTableAdapter
            End Get
            Set
                Me._agreementTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusCLTableAdapter() As CusCLTableAdapter
            Get
                Return Me._cusCLTableAdapter
            End Get
            Set
                Me._cusCLTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerTableAdapter() As CustomerTableAdapter
            Get
                Return Me._customerTableAdapter
            End Get
            Set
                Me._customerTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HCJLTableAdapter() As HCJLTableAdapter
            Get
                Return Me._hCJLTableAdapter
            End Get
            Set
                Me._hCJLTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReservationTableAdapter() As ReservationTableAdapter
            Get
                Return Me._reservationTableAdapter
            End Get
            Set
                Me._reservationTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VehicleItemTableAdapter() As VehicleItemTableAdapter
            Get
                Return Me._vehicleItemTableAdapter
            End Get
            Set
                Me._vehicleItemTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YHDLJLTableAdapter() As YHDLJLTableAdapter
            Get
                Return Me._yHDLJLTableAdapter
            End Get
            Set
                Me._yHDLJLTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._customerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._customerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._customerTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '''<summary>
        '''Update all changes to the dataset. Of the managed adapters only CustomerTableAdapter saves rows.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As eCar2011DataSet1) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If ((dataSet.HasChanges = false)  _
                        OrElse (Me._customerTableAdapter Is Nothing)) Then
                Return 0
            End If
            Return Me._customerTableAdapter.Update(dataSet.Customer)
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
        
            InsertUpdateDelete = 0
        
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
