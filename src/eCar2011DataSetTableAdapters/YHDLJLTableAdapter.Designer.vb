Namespace eCar2011DataSetTableAdapters
    
    '''<summary>
    '''Nothing fills the YHDLJL table; the type exists for TableAdapterManager.YHDLJLTableAdapter.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class YHDLJLTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
End Namespace
