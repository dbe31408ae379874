Imports DevComponents.DotNetBar.Schedule
Imports DevComponents.DotNetBar
Imports DevComponents.Schedule.Model
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmChangeVehicle1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these controls. With WithEvents, handlers
    ''' declared with Handles follow the field itself. Assigning a different object to a field
    ''' detaches those handlers from the old object and attaches them to the new one. A field
    ''' holding Nothing raises no events.
    ''' </summary>
    Friend WithEvents ButtonDay As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GeneralOptionsBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' ECar2011DataSet and ECar2011DataSet2 have the same typed dataset class but are separate
    ''' fields. Rows filled into one show up through the other only if both fields refer to the same
    ''' object.
    ''' </summary>
    Friend WithEvents ECar2011DataSet As eCar2011.eCar2011DataSet
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ECar2011DataSet2 As eCar2011.eCar2011DataSet
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonWeek As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonMonth As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnYear As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnTimeLine As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents contextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents InContentContextMenu As DevComponents.DotNetBar.ButtonItem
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
    Friend WithEvents AppCatOrange As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppCatPurple As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppCatRed As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppCatYellow As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AllDayPanelContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AllDayShrinkContextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AllDayGrowContextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AllDayReset As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InTabContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InTabRemoveTab As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InTabAddNewTab As DevComponents.DotNetBar.LabelItem
    Friend WithEvents InTabReplaceTab As DevComponents.DotNetBar.LabelItem
    Friend WithEvents TimeRulerPanelContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents labelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents TimeDuration30 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem15 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem16 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem22 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PeriodHeaderContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents lblPeriodHeader As DevComponents.DotNetBar.LabelItem
    Friend WithEvents InPeriodHeaderHide As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents labelItem6 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents btnPeriodMinutes As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnPeriodHours As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnPeriodDays As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnPeriodYears As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents IntervalHeaderContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents lblPeriodHeader2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents btnIntervalHeaderShow As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents labelItem7 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CondensedViewContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents labelItem8 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents btnCondensedViewAll As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnCondensedViewSelected As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnCondensedViewHidden As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InMonthHeaderContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InMonthHeaderHideGridLinesContextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InMonthHeaderShowGridLinesContextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InMonthHeaderCycleStyle As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CalendarView1 As DevComponents.DotNetBar.Schedule.CalendarView
    Friend WithEvents DataTable2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GeneralOptionsTableAdapter As eCar2011.eCar2011DataSetTableAdapters.GeneralOptionsTableAdapter
    Friend WithEvents AgreementTableAdapter As eCar2011.eCar2011DataSetTableAdapters.AgreementTableAdapter
    Friend WithEvents DataTable1TableAdapter As eCar2011.eCar2011DataSetTableAdapters.DataTable1TableAdapter
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ECar2011DataSet1 As eCar2011.eCar2011DataSet1
    ''' <summary>
    ''' CustomerTableAdapter is generated for eCar2011DataSet1, not eCar2011DataSet. It works on the
    ''' tables of ECar2011DataSet1, so customer rows sit in a different dataset type from the
    ''' agreement, vehicle and option rows.
    ''' </summary>
    Friend WithEvents CustomerTableAdapter As eCar2011.eCar2011DataSet1TableAdapters.CustomerTableAdapter
    Friend WithEvents AgreementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable2TableAdapter As eCar2011.eCar2011DataSetTableAdapters.DataTable2TableAdapter
    Friend WithEvents DateTimePicker7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker8 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker5 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' DataTable1BindingSource and DataTable1BindingSource1 each keep their own current position.
    ''' Moving one does not move controls bound through the other.
    ''' </summary>
    Friend WithEvents DataTable1BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents VehicleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VehicleTableAdapter As eCar2011.eCar2011DataSetTableAdapters.VehicleTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents DataSet1 As eCar2011.DataSet1
    Friend WithEvents ReplaceVeBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' ReplaceVeTableAdapter is generated for DataSet1, a third dataset type. Its rows are kept
    ''' apart from both eCar2011DataSet and eCar2011DataSet1.
    ''' </summary>
    Friend WithEvents ReplaceVeTableAdapter As eCar2011.DataSet1TableAdapters.ReplaceVeTableAdapter
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes this array Private to the form. It stays Nothing until something
    ''' assigns it, so reading Length or looping over it before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim allUsers() As String

End Class
