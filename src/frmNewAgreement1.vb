Imports DevComponents.Schedule.Model
Imports DevComponents.DotNetBar.Schedule
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNewAgreement1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' A DotNetBar ContextMenuBar shows the sub items of a top level ButtonItem as a popup menu.
    ''' The LabelItem entries are headings inside those menus.
    ''' </summary>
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
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GeneralOptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GeneralOptionsTableAdapter As eCar2011.eCar2011DataSetTableAdapters.GeneralOptionsTableAdapter
    Friend WithEvents ButtonMonth As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonDay As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonWeek As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnTimeLine As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents DateNavigator1 As DevComponents.DotNetBar.Schedule.DateNavigator
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label

    ''' <summary>
    ''' Declared without an initializer, so the array is Nothing until it is assigned. Reading
    ''' Length or indexing it before then throws a NullReferenceException.
    ''' </summary>
    Private allUsers As String()

End Class
