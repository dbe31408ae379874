Namespace eCar2011DataSetTableAdapters
    
    '''<summary>
    '''Nothing fills the Agreement1 table; the type exists for TableAdapterManager.Agreement1TableAdapter.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class Agreement1TableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
End Namespace
