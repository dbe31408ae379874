Namespace eCar2011DataSetTableAdapters
    
    '''<summary>
    '''Nothing fills the FuelLevel table; the type exists for TableAdapterManager.FuelLevelTableAdapter.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class FuelLevelTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
End Namespace
