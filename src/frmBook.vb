<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBook
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods elsewhere in the class attach to this field's events with a Handles
    ''' clause. Assigning another instance to the field moves those handlers to it, and setting it
    ''' to Nothing detaches them.
    ''' </summary>
    Friend WithEvents ECar2011DataSet As eCar2011.eCar2011DataSet
    Friend WithEvents DataTable2BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This adapter comes from eCar2011DataSetTableAdapters. DataTable2TableAdapter1 below has the
    ''' same class name but comes from DataSet1TableAdapters, so the two are different types and
    ''' cannot be swapped.
    ''' </summary>
    Friend WithEvents DataTable2TableAdapter As eCar2011.eCar2011DataSetTableAdapters.DataTable2TableAdapter
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CalendarView1 As DevComponents.DotNetBar.Schedule.CalendarView
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonDay As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonWeek As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonMonth As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnYear As DevComponents.DotNetBar.ButtonItem

    Friend WithEvents btnTimeLine As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents contextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents InContentContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InContentAddAppContextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderShowSideBarContextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderHideSideBarContextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents labelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents InHeaderCalColorGreen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorMaroon As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorSteel As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorTeal As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorBlue As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorPurple As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorOlive As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorRed As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorDarkPeach As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorDarkSteel As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorDarkGreen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorYellow As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorAutomatic As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InSideBarContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InSideBarHideContextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppointmentContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppDeleteContextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents labelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents AppCatDefault As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppCatBlue As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppCatGreen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a third typed DataSet class, DataSet1, separate from both eCar2011DataSet and
    ''' eCar2011DataSet1.
    ''' </summary>
    Friend WithEvents DataSet1 As eCar2011.DataSet1
    Friend WithEvents DataTable2BindingSource1 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The 1 suffix only distinguishes this field name from DataTable2TableAdapter. Its type is
    ''' DataSet1TableAdapters.DataTable2TableAdapter, which goes with DataSet1 and not with
    ''' eCar2011DataSet.
    ''' </summary>
    Friend WithEvents DataTable2TableAdapter1 As eCar2011.DataSet1TableAdapters.DataTable2TableAdapter
    Friend WithEvents WZDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents VehicleNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents order_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DictlabelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RepairShopName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents startTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Days As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Phone As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These column fields are separate from RepairShopName, order_id, startTime, MC, Phone and
    ''' Days declared above, even where the names are close. Code that refers to a column through
    ''' its field must use the one it means.
    ''' </summary>
    Friend WithEvents RepairShopNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DaysDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreateTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UpdateTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountMoneyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DepositDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PremiumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServiceChargeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DailyHireChargeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level makes this a Private field. It holds Nothing until an array is assigned,
    ''' so reading its Length or indexing it before then throws a NullReferenceException.
    ''' </summary>
    Dim allUsers As String()
End Class
