Imports System.Data.SqlClient
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNewReservation
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonDay As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonWeek As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonMonth As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnYear As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnTimeLine As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ECar2011DataSet2 As eCar2011.eCar2011DataSet
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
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
    Friend WithEvents ECar2011DataSet As eCar2011.eCar2011DataSet
    Friend WithEvents AgreementTableAdapter As eCar2011.eCar2011DataSetTableAdapters.AgreementTableAdapter
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ECar2011DataSet1 As eCar2011.eCar2011DataSet1
    Friend WithEvents CustomerTableAdapter As eCar2011.eCar2011DataSet1TableAdapters.CustomerTableAdapter
    Friend WithEvents AgreementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable2TableAdapter As eCar2011.eCar2011DataSetTableAdapters.DataTable2TableAdapter
    Friend WithEvents DataTable1TableAdapter As eCar2011.eCar2011DataSetTableAdapters.DataTable1TableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ReservationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReservationTableAdapter As eCar2011.eCar2011DataSet1TableAdapters.ReservationTableAdapter
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents GeneralOptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GeneralOptionsTableAdapter As eCar2011.eCar2011DataSetTableAdapters.GeneralOptionsTableAdapter
    Friend WithEvents DateNavigator1 As DevComponents.DotNetBar.Schedule.DateNavigator
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label

#Region "Private Declarations"
    Private allUsers() As String
#End Region

End Class
