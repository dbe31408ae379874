' Stand-in for the view and panel objects of DevComponents DotNetBar's CalendarView
' (DevComponents.DotNetBar.Schedule) that its events give as sender: BaseView (Day and Week),
' MonthView, YearView, TimeLineView, TimeLineHeaderPanel, AppointmentView; AllDayPanel and
' TimeRulerPanel exist for the callers' type tests only (the plain grid has neither); DateNavigator
' (declared by the forms, never linked) is a date picker. Also the
' enums the callers use; eViewArea holds both sets of area names the callers use, the second set
' being other names for the same areas.
Imports System.Drawing
Imports DevComponents.Schedule.Model

Namespace DevComponents.DotNetBar.Schedule

    Public Class BaseView
        Private ReadOnly _calendar As CalendarView

        Friend Sub New(ByVal calendar As CalendarView)
            _calendar = calendar
        End Sub

        ' The area under a point given in the CalendarView's client coordinates.
        Public Function GetViewAreaFromPoint(ByVal pt As Point) As eViewArea
            Return _calendar.AreaAt(pt)
        End Function
    End Class

    Public Class MonthView
        Inherits BaseView

        Friend Sub New(ByVal calendar As CalendarView)
            MyBase.New(calendar)
        End Sub

        Public ReadOnly Property IsSideBarVisible As Boolean
            Get
                Return False
            End Get
        End Property
    End Class

    Public Class YearView
        Inherits BaseView

        Friend Sub New(ByVal calendar As CalendarView)
            MyBase.New(calendar)
        End Sub
    End Class

    Public Class TimeLineView
        Inherits BaseView

        Friend Sub New(ByVal calendar As CalendarView)
            MyBase.New(calendar)
        End Sub
    End Class

    ' The header of the time-line view: the month row on top, the day row below.
    Public Class TimeLineHeaderPanel
        Private ReadOnly _calendar As CalendarView

        Friend Sub New(ByVal calendar As CalendarView)
            _calendar = calendar
        End Sub

        Public Function GetViewAreaFromPoint(ByVal pt As Point) As eViewArea
            Return _calendar.AreaAt(pt)
        End Function
    End Class

    ' An appointment as shown by a CalendarView.
    Public Class AppointmentView
        Private ReadOnly _calendar As CalendarView
        Private ReadOnly _appointment As Appointment

        Friend Sub New(ByVal calendar As CalendarView, ByVal appointment As Appointment)
            _calendar = calendar
            _appointment = appointment
        End Sub

        Public ReadOnly Property Appointment As Appointment
            Get
                Return _appointment
            End Get
        End Property

        Public Property IsSelected As Boolean
            Get
                Return _calendar.SelectedAppointment Is _appointment
            End Get
            Set(ByVal value As Boolean)
                If value Then
                    _calendar.SelectedAppointment = _appointment
                ElseIf IsSelected Then
                    _calendar.SelectedAppointment = Nothing
                End If
            End Set
        End Property
    End Class

    Public Class AllDayPanel
    End Class

    Public Class TimeRulerPanel
    End Class

    ' Declared by the forms but never linked to a CalendarView; a date picker.
    Public Class DateNavigator
        Inherits System.Windows.Forms.DateTimePicker
    End Class

    Public Enum eCalendarView
        Day
        Week
        Month
        Year
        TimeLine
    End Enum

    Public Enum eTimeLinePeriod
        Minutes
        Hours
        Days
        Years
    End Enum

    Public Enum eCondensedViewVisibility
        Hidden
        AllResources
    End Enum

    Public Enum eViewArea
        InContent = 1
        InDayOfWeekHeader
        InMonthHeader
        InSideBarPanel
        InTab
        InCondensedView
        InPeriodHeader
        InIntervalHeader
        Content = InContent
        DayOfWeekHeader = InDayOfWeekHeader
        MonthHeader = InMonthHeader
        DayPanel = InSideBarPanel
        TimeLineTab = InTab
        CondensedTimeLineBar = InCondensedView
        TimeLineHeaderPanelPeriodHeader = InPeriodHeader
        TimeLineHeaderPanelIntervalHeader = InIntervalHeader
    End Enum

End Namespace
