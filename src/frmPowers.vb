' Declares, as fields of a partial Windows Forms class, the controls and data components of a
' window, so that other members of the class can reach them by name. Two data paths are declared:
' Employee data through ECar2011DataSet, EmployeeBindingSource and EmployeeTableAdapter, with
' HYBindingNavigator for record movement, and YHDLJL1 data through DataSet1, YHDLJL1BindingSource
' and YHDLJL1TableAdapter, alongside DataGridView2 and thirteen text box columns. Controls are
' declared WithEvents, so any method of the class can attach to their events with a Handles
' clause. The field theCheckBoxes is shared state that starts as Nothing until code assigns a
' list.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPowers
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls of the first tool strip. Because they are WithEvents fields, renaming one breaks
    ''' any Handles clause that names it, so rename through the designer or update handlers
    ''' together.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The usual BindingNavigator parts: a count label, first, previous, next and last buttons, and
    ''' a position text box. A BindingNavigator moves the Position of whichever BindingSource is
    ''' assigned to its BindingSource property, and these items are the ones it updates.
    ''' </summary>
    Friend WithEvents HYBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' Employee data chain. The typed table adapter fills a table of the typed dataset, and the
    ''' binding source exposes the current row of that table to bound controls and to the navigator.
    ''' </summary>
    Friend WithEvents ECar2011DataSet As eCar2011DataSet
    Friend WithEvents EmployeeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmployeeTableAdapter As eCar2011.eCar2011DataSetTableAdapters.EmployeeTableAdapter
    ''' <summary>
    ''' Tab pages are numbered 1 to 9 without a 5. The order of these declarations does not fix the
    ''' order of the tabs, which follows the order of the TabPages collection.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Group boxes and their check boxes. The number in each name does not give its position or its
    ''' group, so look up the Location, Parent and TabIndex of a control before relying on it.
    ''' </summary>
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Five text boxes declared out of numeric order. Declaration order has no effect on layout or
    ''' focus order.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A separator and another button, placed on whichever tool strip lists them in its Items
    ''' collection.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Numbering jumps from CheckBox38 to CheckBox225, so names are not a count of the check boxes
    ''' on the form.
    ''' </summary>
    Friend WithEvents CheckBox225 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox226 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox227 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox228 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox49 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox229 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox230 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox231 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox232 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox233 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox234 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox235 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox236 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Two more label and text box pairs for tool strip input. A ToolStripTextBox holds its text in
    ''' Text, as a TextBox does.
    ''' </summary>
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents CheckBox237 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox238 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A grid and a second tool strip with its own label, combo box, text box and button, declared
    ''' separately from the first strip's controls.
    ''' </summary>
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Second data chain, separate from the Employee one. Filling DataSet1 through
    ''' YHDLJL1TableAdapter does not touch ECar2011DataSet, so each dataset has to be loaded and
    ''' saved through its own adapter.
    ''' </summary>
    Friend WithEvents DataSet1 As eCar2011.DataSet1
    Friend WithEvents YHDLJL1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents YHDLJL1TableAdapter As eCar2011.DataSet1TableAdapters.YHDLJL1TableAdapter
    ''' <summary>
    ''' Grid columns whose names begin EmployeeID through Powers. The DataPropertyName of a column,
    ''' not its name, decides which data field it shows.
    ''' </summary>
    Friend WithEvents EmployeeIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmployeeNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DPhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PowersDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Six further columns whose names begin YHDLJLID through TCSJ. Whether they sit in the same
    ''' grid as the columns above depends on each grid's Columns collection, not on these
    ''' declarations.
    ''' </summary>
    Friend WithEvents YHDLJLIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZJMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IPADDRESSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DLMCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DLSJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TCSJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level makes this field Private. With no New it is Nothing until assigned, so
    ''' calling Add or For Each on it before then throws NullReferenceException.
    ''' </summary>
    Dim theCheckBoxes As List(Of CheckBox)

End Class
