Namespace eCar2011DataSetTableAdapters
    
    '''<summary>
    '''Nothing fills the ZFFS table; the type exists for TableAdapterManager.ZFFSTableAdapter.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class ZFFSTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
End Namespace
