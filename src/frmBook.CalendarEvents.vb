' Drives the booking calendar on frmBook. The four filter boxes and Button1/Button2 pick one
' AddAppointmentBy… loader for whichever boxes are filled, then run the six Show… routines in a
' fixed order. A right-click on the calendar is routed by the part under the cursor to a context
' menu that is rebuilt each time; the clicked element is left in the menu's Tag for item handlers.
' Clicking an owner copies it into Label8, whose TextChanged refills the booking table. Clicking
' an online order copies its fields into the labels, pickers and filter boxes that Button4 and
' frmBookingNew use.
Imports System.Data.OleDb
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Schedule
Imports DevComponents.Schedule.Model
Partial Public Class frmBook
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every condition below tests all four boxes, so at most one branch runs per change. Going by
    ''' the loader names, ComboBox3 is passed as make, ComboBox4 as model, ComboBox1 as class and
    ''' ComboBox2 as location. Ten combinations are handled here. Those not listed (nothing filled,
    ''' model alone, make with model only, class or location with model but no make, class, location
    ''' and model without make) leave the calendar as it is.
    ''' </summary>
    Private Sub ComboBox4_TextChanged(sender As Object, e As EventArgs) Handles ComboBox4.TextChanged
        ' Make, model and location set, class empty. Each branch loads the appointments first and
        ' then calls the Show… routines in the same order.
        If ComboBox1.Text = "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text <> "" Then
            AddAppointmentByMakeModelLocation(ComboBox3.Text, ComboBox4.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text <> "" Then
            AddAppointmentByMakeModelClassLocation(ComboBox3.Text, ComboBox4.Text, ComboBox1.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeClassLocation(ComboBox3.Text, ComboBox1.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByClassLocation(ComboBox1.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        If ComboBox1.Text <> "" And ComboBox3.Text <> "" And ComboBox2.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeClass(ComboBox3.Text, ComboBox1.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        If ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeLocation(ComboBox3.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        If ComboBox3.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" And ComboBox2.Text = "" Then
            AddAppointmentByMake(ComboBox3.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        If ComboBox1.Text <> "" And ComboBox3.Text = "" And ComboBox4.Text = "" And ComboBox2.Text = "" Then
            AddAppointmentByClass(ComboBox1.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        If ComboBox2.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" And ComboBox3.Text = "" Then
            AddAppointmentByLocation(ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        ' Make, model and class set with no location. Button2_Click has no branch for this
        ' combination.
        If ComboBox2.Text = "" And ComboBox1.Text <> "" And ComboBox4.Text <> "" And ComboBox3.Text <> "" Then
            AddAppointmentByMakeModelClass(ComboBox3.Text, ComboBox4.Text, ComboBox1.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Same decision table as ComboBox4_TextChanged, so editing either the location box or the
    ''' model box reloads the calendar for the current combination. The two tables must be kept in
    ''' step by hand.
    ''' </summary>
    Private Sub ComboBox2_TextChanged(sender As Object, e As EventArgs) Handles ComboBox2.TextChanged
        If ComboBox1.Text = "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text <> "" Then
            AddAppointmentByMakeModelLocation(ComboBox3.Text, ComboBox4.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text <> "" Then
            AddAppointmentByMakeModelClassLocation(ComboBox3.Text, ComboBox4.Text, ComboBox1.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeClassLocation(ComboBox3.Text, ComboBox1.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByClassLocation(ComboBox1.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        If ComboBox1.Text <> "" And ComboBox3.Text <> "" And ComboBox2.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeClass(ComboBox3.Text, ComboBox1.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        If ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeLocation(ComboBox3.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        If ComboBox3.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" And ComboBox2.Text = "" Then
            AddAppointmentByMake(ComboBox3.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        If ComboBox1.Text <> "" And ComboBox3.Text = "" And ComboBox4.Text = "" And ComboBox2.Text = "" Then
            AddAppointmentByClass(ComboBox1.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        If ComboBox2.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" And ComboBox3.Text = "" Then
            AddAppointmentByLocation(ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        If ComboBox2.Text = "" And ComboBox1.Text <> "" And ComboBox4.Text <> "" And ComboBox3.Text <> "" Then
            AddAppointmentByMakeModelClass(ComboBox3.Text, ComboBox4.Text, ComboBox1.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
    End Sub

    ''' <summary>
    ''' Resets the filters and loads every appointment.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Clearing ComboBox2 and ComboBox4 raises their TextChanged handlers mid-reset. An
        ' intermediate state can therefore run a filtered load first. For example, with class,
        ' location and make set, clearing the class box and then the location box leaves make
        ' alone, and AddAppointmentByMake runs. The unfiltered load below is the one that ends up
        ' shown.
        ComboBox1.Text = ""
        ComboBox2.Text = ""
        ComboBox3.Text = ""
        ComboBox4.Text = ""
        AddAppointmentByAll()
        ShowAgreenment()
        ShowInsurance()
        ShowBook()
        ShowReservation()
        ShowService()
        ShowOverDue()
    End Sub

    Private Sub btnTimeLine_Click(sender As Object, e As EventArgs) Handles btnTimeLine.Click
        CalendarView1.SelectedView = eCalendarView.TimeLine
    End Sub

    Private Sub btnYear_Click(sender As Object, e As EventArgs) Handles btnYear.Click
        CalendarView1.SelectedView = eCalendarView.Year
    End Sub

    Private Sub ButtonMonth_Click(sender As Object, e As EventArgs) Handles ButtonMonth.Click
        CalendarView1.SelectedView = eCalendarView.Month
    End Sub

    Private Sub ButtonWeek_Click(sender As Object, e As EventArgs) Handles ButtonWeek.Click
        CalendarView1.SelectedView = eCalendarView.Week
    End Sub

    Private Sub ButtonDay_Click(sender As Object, e As EventArgs) Handles ButtonDay.Click
        CalendarView1.SelectedView = eCalendarView.Day
    End Sub


    ''' <summary>
    ''' Keeps the return picker one day after the pickup picker and scrolls the calendar to the
    ''' pickup date. The one-day gap is what Button4_Click needs to pass its days &lt; 1 check.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        DateTimePicker2.Value = DateTimePicker1.Value.AddDays(1)
        CalendarView1.ShowDate(DateTimePicker1.Value)
    End Sub



    ''' <summary>
    ''' A new make clears the model. If the model was set, that raises ComboBox4_TextChanged and
    ''' reloads for the new combination.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        ComboBox4.Text = ""
    End Sub
    ''' <summary>
    ''' Label8 carries the selected owner to Label8_TextChanged. Blanking it first makes the second
    ''' assignment always change the text, so the fill reruns even when the same owner is clicked
    ''' twice. The blanking itself also raises TextChanged, which runs one fill with an empty
    ''' string.
    ''' </summary>
    Private Sub CalendarView1_ItemClick(sender As Object, e As EventArgs) Handles CalendarView1.ItemClick
        Label8.Text = ""
        Label8.Text = CalendarView1.SelectedOwner.ToString
    End Sub

    ''' <summary>
    ''' Returns the first entry of allUsers, in array order, that is not shown as a tab, or Nothing
    ''' when every user is already displayed.
    ''' </summary>
    Private Function GetFreeUser() As String
        For i As Integer = 0 To allUsers.Length - 1
            If Not CalendarView1.DisplayedOwners.Contains(allUsers(i)) Then
                Return allUsers(i)
            End If
        Next
        Return Nothing
    End Function

    Private Sub CalendarView1_DoubleClick(sender As Object, e As EventArgs) Handles CalendarView1.DoubleClick

    End Sub

    ''' <summary>
    ''' Shows an appointment's details in a message box. Blank category colour or time marking is
    ''' shown as "默认". The Tooltip value is the one listed under the payment label.
    ''' </summary>
    Private Sub CalendarView1_ItemDoubleClick(sender As Object, e As Windows.Forms.MouseEventArgs) Handles CalendarView1.ItemDoubleClick

        ' The calendar raises this event with the AppointmentView as sender. Any other sender is
        ' ignored.
        Dim av As AppointmentView = TryCast(sender, AppointmentView)
        If av Is Nothing Then
            Return
        End If

        Try
            Dim m As Appointment = av.Appointment
            Dim categoryColor As String = m.CategoryColor
            Dim marking As String = m.TimeMarkedAs
            If String.IsNullOrEmpty(categoryColor) Then
                categoryColor = "默认"
            End If
            If String.IsNullOrEmpty(marking) Then
                marking = "默认"
            End If
            Dim msg As String = String.Format("{0}" & vbLf & "{1}" & vbLf & "付款金额: {2}" & vbLf & vbLf & "计时开始: {3}" & vbLf & "计时结束: {4}" & vbLf & vbLf & "类型颜色: {5}" & vbLf & "时间标记: {6}", m.Subject, m.Description, m.Tooltip, m.StartTime, m.EndTime, categoryColor, marking)
            MessageBox.Show(msg)
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, vbExclamation, "Error")
        Catch ex As Exception

            MsgBox(ex.Message, vbExclamation, "Error")
        End Try
    End Sub

    Private Sub InCondensedViewMouseUp(ByVal e As MouseEventArgs)
        ShowContextMenu(CondensedViewContextMenu)
    End Sub

    ''' <summary>
    ''' Pops the menu at the current screen position of the mouse, not at the event's
    ''' control-relative location. That lets every handler share it.
    ''' </summary>
    Private Sub ShowContextMenu(ByVal cm As ButtonItem)
        Dim p As Point = Control.MousePosition
        cm.Popup(p)
    End Sub

    ''' <summary>
    ''' Removes the user entries that AddAltUsersToMenu inserted. Those are built with an empty
    ''' Name, while the fixed menu items carry names. The loop runs backwards so that each removal
    ''' does not shift items still to be visited.
    ''' </summary>
    Private Sub ResetTabContextMenu()
        For i As Integer = InTabContextMenu.SubItems.Count - 1 To 0 Step -1
            If InTabContextMenu.SubItems(i).Name = "" Then
                InTabContextMenu.SubItems.RemoveAt(i)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the tab menu on each right-click. Stale user entries are removed, and the free
    ''' users are inserted twice: once after InTabAddNewTab and once after InTabReplaceTab. For
    ''' example, with four users and two tabs shown, two entries follow each of those items. An item
    ''' with no entries after it is disabled.
    ''' </summary>
    Private Sub InTabMouseUp(ByVal e As MouseEventArgs)
        ResetTabContextMenu()

        ' Removing is offered only while more than one owner is displayed, so the last tab cannot
        ' be removed from this menu.
        If CalendarView1.DisplayedOwners.Count > 1 Then
            InTabRemoveTab.Visible = True
            InTabRemoveTab.Text = "Remove Tab '" & CalendarView1.SelectedOwner & "'"
        Else
            InTabRemoveTab.Visible = False
        End If

        Dim index As Integer = InTabContextMenu.SubItems.IndexOf(InTabAddNewTab)
        Dim count As Integer = AddAltUsersToMenu(index + 1, AddressOf miAddOwnerTab_Click)
        If count <= 0 Then
            InTabAddNewTab.Enabled = False
        Else
            InTabAddNewTab.Enabled = True
        End If

        InTabReplaceTab.Text = "Replace Tab '" & CalendarView1.SelectedOwner & "'"
        ' The index is looked up again here because the add-tab entries inserted just above have
        ' moved InTabReplaceTab down.
        index = InTabContextMenu.SubItems.IndexOf(InTabReplaceTab)
        count = AddAltUsersToMenu(index + 1, AddressOf Me.miReplaceTab_Click)
        If count <= 0 Then
            InTabReplaceTab.Enabled = False
        Else
            InTabReplaceTab.Enabled = True
        End If

        ShowContextMenu(InTabContextMenu)
    End Sub

    ''' <summary>
    ''' Inserts the chosen user at the selected tab's index, so the new tab appears before the
    ''' current one.
    ''' </summary>
    Private Sub miAddOwnerTab_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        If bi IsNot Nothing Then
            CalendarView1.DisplayedOwners.Insert(CalendarView1.SelectedOwnerIndex, bi.Text)
        End If
    End Sub

    ''' <summary>
    ''' Replaces the selected tab's owner with the user name kept in the clicked item's Tag.
    ''' </summary>
    Private Sub miReplaceTab_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        CalendarView1.DisplayedOwners(CalendarView1.SelectedOwnerIndex) = DirectCast(bi.Tag, String)
    End Sub

    ''' <summary>
    ''' Inserts a menu item for each user not yet displayed, starting at index and in allUsers
    ''' order, each wired to evh. Both Text and Tag hold the user name. The return value is the
    ''' number inserted; zero means every user already has a tab.
    ''' </summary>
    Private Function AddAltUsersToMenu(ByVal index As Integer, ByVal evh As EventHandler) As Integer
        Dim orig_index As Integer = index
        For i As Integer = 0 To allUsers.Length - 1
            If Not CalendarView1.DisplayedOwners.Contains(allUsers(i)) Then
                Dim bi As New ButtonItem("", allUsers(i))
                bi.Tag = allUsers(i)
                AddHandler bi.Click, evh
                InTabContextMenu.SubItems.Insert(index, bi)
                index += 1
            End If
        Next
        Return index - orig_index
    End Function
    ''' <summary>
    ''' True when a complete existing selection covers the given range: selection start &lt;=
    ''' startDate and selection end &gt;= endDate. For a selection of 9:00–12:00, a click on the
    ''' 10:00–10:30 slot returns True. A click on 11:30–12:30 returns False.
    ''' </summary>
    Private Function IsDateSelected(ByVal startDate As Date, ByVal endDate As Date) As Boolean
        If CalendarView1.DateSelectionStart.HasValue AndAlso CalendarView1.DateSelectionEnd.HasValue Then
            If CalendarView1.DateSelectionStart.Value <= startDate AndAlso (Not CalendarView1.DateSelectionEnd.Value < endDate) Then
                Return True
            End If
        End If

        Return False
    End Function

    Private Sub InContentMouseUp(ByVal view As BaseView, ByVal e As MouseEventArgs)
        Dim startTime As Date, endTime As Date
        ' A right-click inside the current selection keeps it. Otherwise the selection moves to
        ' the slot under the cursor, so menu actions act on what the user pointed at.
        If CalendarView1.GetDateSelectionFromPoint(e.Location, startTime, endTime) Then
            If Not IsDateSelected(startTime, endTime) Then
                CalendarView1.DateSelectionStart = startTime
                CalendarView1.DateSelectionEnd = endTime
            End If
        End If

        ' Drops every item except the first, which is the menu's fixed item. The time-line items
        ' below are then added fresh for each click.
        For i As Integer = InContentContextMenu.SubItems.Count - 1 To 1 Step -1
            InContentContextMenu.SubItems.RemoveAt(i)
        Next

        ' Only the time-line view gets the page-navigator toggle. It also gets "Show Condensed
        ' View", but only while the condensed view is hidden.
        If TypeOf view Is TimeLineView Then
            Dim bi As New ButtonItem()
            If CalendarView1.TimeLineShowPageNavigation Then
                bi.Text = "Hide Page Navigator"
            Else
                bi.Text = "Show Page Navigator"
            End If
            bi.BeginGroup = True
            AddHandler bi.Click, AddressOf Me.bi_PageNavigatorClick
            InContentContextMenu.SubItems.Add(bi)

            If CalendarView1.TimeLineCondensedViewVisibility = eCondensedViewVisibility.Hidden Then
                bi = New ButtonItem("", "Show Condensed View")
                AddHandler bi.Click, AddressOf Me.bi_CondensedClick
                InContentContextMenu.SubItems.Add(bi)
            End If
        End If

        ShowContextMenu(InContentContextMenu)
    End Sub

    Private Sub bi_CondensedClick(ByVal sender As Object, ByVal e As EventArgs)
        CalendarView1.TimeLineCondensedViewVisibility = eCondensedViewVisibility.AllResources
    End Sub

    ''' <summary>
    ''' Flips the navigator state. The menu text built in InContentMouseUp names the opposite of the
    ''' current state.
    ''' </summary>
    Private Sub bi_PageNavigatorClick(ByVal sender As Object, ByVal e As EventArgs)
        CalendarView1.TimeLineShowPageNavigation = Not CalendarView1.TimeLineShowPageNavigation
    End Sub

    ''' <summary>
    ''' The show/hide side-bar items are offered only in month view, and only the one that changes
    ''' the current state is visible. Other views hide both.
    ''' </summary>
    Private Sub InDayOfWeekHeaderMouseUp(ByVal view As BaseView, ByVal e As MouseEventArgs)
        If TypeOf view Is MonthView Then
            Dim mv As MonthView = TryCast(view, MonthView)
            If mv.IsSideBarVisible Then
                InHeaderHideSideBarContextItem.Visible = True
                InHeaderShowSideBarContextItem.Visible = False
            Else
                InHeaderHideSideBarContextItem.Visible = False
                InHeaderShowSideBarContextItem.Visible = True
            End If
        Else
            InHeaderHideSideBarContextItem.Visible = False
            InHeaderShowSideBarContextItem.Visible = False
        End If

        ' The clicked view is left in the menu's Tag, the same pattern by which
        ' CategoryColor_Click finds its appointment through AppointmentContextMenu.Tag.
        InHeaderContextMenu.Tag = view
        ShowContextMenu(InHeaderContextMenu)
    End Sub

    ''' <summary>
    ''' In year view, only the grid-line item that toggles the current setting is visible. For other
    ''' views both items keep whatever visibility they had before.
    ''' </summary>
    Private Sub InMonthHeaderMouseUp(ByVal view As BaseView, ByVal e As MouseEventArgs)
        If TypeOf view Is YearView Then
            Dim yv As YearView = TryCast(view, YearView)
            InMonthHeaderHideGridLinesContextItem.Visible = CalendarView1.YearViewShowGridLines
            InMonthHeaderShowGridLinesContextItem.Visible = Not CalendarView1.YearViewShowGridLines
        End If

        InMonthHeaderContextMenu.Tag = view
        ShowContextMenu(InMonthHeaderContextMenu)
    End Sub

    ''' <summary>
    ''' Routes a right-click on a calendar view by the area under the cursor. Areas not listed open
    ''' no menu. The tab and condensed-view handlers do not need the view.
    ''' </summary>
    Private Sub BaseViewMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim view As BaseView = TryCast(sender, BaseView)
        Dim area As eViewArea = view.GetViewAreaFromPoint(e.Location)
        If area = eViewArea.InContent Then
            InContentMouseUp(view, e)
        ElseIf area = eViewArea.InDayOfWeekHeader Then
            InDayOfWeekHeaderMouseUp(view, e)
        ElseIf area = eViewArea.InMonthHeader Then
            InMonthHeaderMouseUp(view, e)
        ElseIf area = eViewArea.InSideBarPanel Then
            InSideBarMouseUp(view, e)
        ElseIf area = eViewArea.InTab Then
            InTabMouseUp(e)
        ElseIf area = eViewArea.InCondensedView Then
            InCondensedViewMouseUp(e)
        End If
    End Sub

    Private Sub InSideBarMouseUp(ByVal view As BaseView, ByVal e As MouseEventArgs)
        InSideBarContextMenu.Tag = view
        ShowContextMenu(InSideBarContextMenu)
    End Sub

    ''' <summary>
    ''' Selects the clicked appointment so the menu visibly applies to it. The appointment view is
    ''' stored in Tag, where CategoryColor_Click reads it back.
    ''' </summary>
    Private Sub AppointmentViewMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim av As AppointmentView = TryCast(sender, AppointmentView)
        av.IsSelected = True
        ' Delete is disabled for an occurrence generated from a recurrence, so only stand-alone or
        ' master appointments can be deleted here.
        AppDeleteContextItem.Enabled = Not av.Appointment.IsRecurringInstance
        AppointmentContextMenu.Tag = av
        ShowContextMenu(AppointmentContextMenu)
    End Sub

    ''' <summary>
    ''' A FixedAllDayPanelHeight of -1 is treated as having no fixed height. In that state shrink
    ''' and grow are both allowed and reset is disabled.
    ''' </summary>
    Private Sub AllDayPanelMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' Shrink needs a height above 20 (or -1) and grow needs one below 200. For example, at 20
        ' only grow is enabled; at 200 only shrink and reset are enabled.
        AllDayShrinkContextItem.Enabled = ((CalendarView1.FixedAllDayPanelHeight = -1) OrElse (CalendarView1.FixedAllDayPanelHeight > 20))
        AllDayGrowContextItem.Enabled = (CalendarView1.FixedAllDayPanelHeight < 200)
        AllDayReset.Enabled = Not (CalendarView1.FixedAllDayPanelHeight = -1)
        AllDayPanelContextMenu.Tag = sender
        ShowContextMenu(AllDayPanelContextMenu)
    End Sub

    ''' <summary>
    ''' Only right-clicks open menus. The sender is the calendar part under the cursor, and each
    ''' part type has its own menu. Senders of any other type do nothing.
    ''' </summary>
    Private Sub CalendarView1_MouseUp(sender As Object, e As MouseEventArgs) Handles CalendarView1.MouseUp
        If e.Button <> Windows.Forms.MouseButtons.Right Then
            Exit Sub
        End If

        If TypeOf sender Is BaseView Then
            BaseViewMouseUp(sender, e)
        ElseIf TypeOf sender Is AppointmentView Then
            AppointmentViewMouseUp(sender, e)
        ElseIf TypeOf sender Is AllDayPanel Then
            AllDayPanelMouseUp(sender, e)
        ElseIf TypeOf sender Is TimeRulerPanel Then
            TimeRulerPanelMouseUp(sender, e)
        ElseIf TypeOf sender Is TimeLineHeaderPanel Then
            TimeLineHeaderPanelMouseUp(sender, e)
        End If
    End Sub

    Private Sub TimeRulerPanelMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        ShowContextMenu(TimeRulerPanelContextMenu)
    End Sub

    ''' <summary>
    ''' Time-line header clicks are split between the period row and the interval row. Other header
    ''' areas open nothing.
    ''' </summary>
    Private Sub TimeLineHeaderPanelMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim thp As TimeLineHeaderPanel = TryCast(sender, TimeLineHeaderPanel)
        If thp IsNot Nothing Then
            Dim eva As eViewArea = thp.GetViewAreaFromPoint(e.Location)
            If eva = eViewArea.InPeriodHeader Then
                InPeriodHeaderMouseUp(e)
            ElseIf eva = eViewArea.InIntervalHeader Then
                InIntervalHeaderMouseUp(e)
            End If
        End If
    End Sub

    Private Sub InPeriodHeaderMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        ShowContextMenu(Me.PeriodHeaderContextMenu)
    End Sub

    ''' <summary>
    ''' The interval menu keeps its first three items and regenerates the rest for the current
    ''' time-line period. Periods other than the four listed below add no interval choices.
    ''' </summary>
    Private Sub InIntervalHeaderMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim i As Integer
        Dim count As Integer = Me.IntervalHeaderContextMenu.SubItems.Count - 1
        For i = count To 3 Step -1
            Me.IntervalHeaderContextMenu.SubItems.RemoveAt(i)
        Next i
        ' The period-header label and the show button are visible only while the period header is
        ' hidden.
        Me.lblPeriodHeader2.Visible = Not Me.CalendarView1.TimeLineShowPeriodHeader
        Me.btnIntervalHeaderShow.Visible = Not Me.CalendarView1.TimeLineShowPeriodHeader
        Select Case Me.CalendarView1.TimeLinePeriod
            Case eTimeLinePeriod.Minutes
                AddIntervalMinutes()
            Case eTimeLinePeriod.Hours
                AddIntervalHours()
            Case eTimeLinePeriod.Days
                AddIntervalDays()
            Case eTimeLinePeriod.Years
                AddIntervalYears()
        End Select
        ShowContextMenu(Me.IntervalHeaderContextMenu)
    End Sub

    ''' <summary>
    ''' Offers only the divisors of 60, so intervals tile an hour evenly: 1, 2, 3, 4, 5, 6, 10, 12,
    ''' 15, 20, 30 and 60.
    ''' </summary>
    Private Sub AddIntervalMinutes()
        Dim i As Integer
        For i = 1 To 60
            If 60 Mod i = 0 Then
                AddIntervalItem(i)
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Offers only the divisors of 24: 1, 2, 3, 4, 6, 8, 12 and 24.
    ''' </summary>
    Private Sub AddIntervalHours()
        Dim i As Integer
        For i = 1 To 24
            If 24 Mod i = 0 Then
                AddIntervalItem(i)
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Offers 1 to 10 days, then every 30 days below 199 (30, 60, 90, 120, 150, 180), then 365.
    ''' </summary>
    Private Sub AddIntervalDays()
        Dim i As Integer
        For i = 1 To 10
            AddIntervalItem(i)
        Next i
        For i = 30 To 199 Step 30
            AddIntervalItem(i)
        Next i
        AddIntervalItem(365)
    End Sub

    Private Sub AddIntervalYears()
        Dim i As Integer
        For i = 1 To 10
            AddIntervalItem(i)
        Next i
    End Sub

    ''' <summary>
    ''' The item's text is the interval number that bi_IntervalClick parses back. The item matching
    ''' the current interval is shown checked.
    ''' </summary>
    Private Sub AddIntervalItem(ByVal i As Integer)
        Dim mi As New ButtonItem("", i.ToString)
        AddHandler mi.Click, AddressOf bi_IntervalClick
        If Me.CalendarView1.TimeLineInterval = i Then
            mi.Checked = True
        End If
        Me.IntervalHeaderContextMenu.SubItems.Add(mi)
    End Sub

    Private Sub bi_IntervalClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mi As ButtonItem = TryCast(sender, ButtonItem)
        Dim interval As Integer
        ' Text that does not parse leaves the interval unchanged.
        If Integer.TryParse(mi.Text, interval) Then
            Me.CalendarView1.TimeLineInterval = interval
        End If
    End Sub

    ''' <summary>
    ''' The parent menu's Tag is the AppointmentView stored by AppointmentViewMouseUp. The clicked
    ''' item's Text becomes the appointment's CategoryColor, so each of these item texts is used as
    ''' a colour value.
    ''' </summary>
    Private Sub CategoryColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AppCatBlue.Click, AppCatDefault.Click, _
         AppCatGreen.Click, AppCatOrange.Click, AppCatPurple.Click, AppCatRed.Click, AppCatYellow.Click
        Dim mi As ButtonItem = TryCast(sender, ButtonItem)
        Dim avp As AppointmentView = _
            TryCast(mi.Parent.Tag, AppointmentView)
        If Not (avp Is Nothing) Then
            avp.Appointment.CategoryColor = mi.Text
        End If
    End Sub

    ''' <summary>
    ''' Applies the current filters on demand. This table differs from the TextChanged handlers: it
    ''' adds an unfiltered load when all boxes are empty and a make+model load. It has no branch for
    ''' make, model and class without location.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComboBox1.Text = "" And ComboBox2.Text = "" And ComboBox3.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByAll()
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If

        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text <> "" Then
            AddAppointmentByMakeModelClassLocation(ComboBox3.Text, ComboBox4.Text, ComboBox1.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If

        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeClassLocation(ComboBox3.Text, ComboBox1.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If

        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByClassLocation(ComboBox1.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If

        If ComboBox1.Text <> "" And ComboBox3.Text <> "" And ComboBox2.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeClass(ComboBox3.Text, ComboBox1.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If

        If ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeLocation(ComboBox3.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If

        If ComboBox3.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" And ComboBox2.Text = "" Then
            AddAppointmentByMake(ComboBox3.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If

        If ComboBox1.Text <> "" And ComboBox3.Text = "" And ComboBox4.Text = "" And ComboBox2.Text = "" Then
            AddAppointmentByClass(ComboBox1.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If

        If ComboBox2.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" And ComboBox3.Text = "" Then
            AddAppointmentByLocation(ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If

        If ComboBox2.Text = "" And ComboBox1.Text = "" And ComboBox4.Text <> "" And ComboBox3.Text <> "" Then
            AddAppointmentByMakeModel(ComboBox3.Text, ComboBox4.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If


        If ComboBox2.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text <> "" And ComboBox3.Text <> "" Then
            AddAppointmentByMakeModelLocation(ComboBox3.Text, ComboBox4.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If

    End Sub

    Private Sub Button2_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.GotFocus

    End Sub

    ''' <summary>
    ''' Opens the new-booking dialog modally. This requires the return date to be at least one day
    ''' after pickup and TextBox6 to be non-empty.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim days As Long
        ' A pickup on 1 Mar 10:00 with a return on 1 Mar 18:00 gives 0 and is refused. A return on
        ' 2 Mar 10:00 gives 1 and passes.
        days = DateDiff(DateInterval.Day, DateTimePicker1.Value, DateTimePicker2.Value)
        If days < 1 Then
            MsgBox("取车时间不能晚于还车时间!", MsgBoxStyle.Exclamation, "Message")
        ElseIf TextBox6.Text = "" Then
            MsgBox("车牌号不能为空!", MsgBoxStyle.Exclamation, "Message")
        Else
            frmBookingNew.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Refills DataTable1 with the bookings for the owner name held in Label8. The table is
    ''' replaced on each owner change, including the empty string written by
    ''' CalendarView1_ItemClick.
    ''' </summary>
    Private Sub Label8_TextChanged(sender As Object, e As EventArgs) Handles Label8.TextChanged
        Try
            Me.DataTable1TableAdapter.FillByBooking(Me.ECar2011DataSet2.DataTable1, Label8.Text)
            ' The adapter's connection is closed explicitly once the fill returns.
            Me.DataTable1TableAdapter.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")

        End Try

    End Sub

    ''' <summary>车型年款 shows the year of the purchase date its binding gives it (Mono's Binding ignores a format string).</summary>
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        Try
            ' Assigning Text here raises TextChanged again. Text that CDate cannot read is left as
            ' it is, because the exception is ignored.
            TextBox8.Text = Format(CDate(TextBox8.Text), "yyyy")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The clicked online order goes to the labels and dates that frmBookingNew reads: order id,
    ''' contact and phone, pickup at the order's start, return Days later, and the order's outlet
    ''' and booked model (dict_label) in the filter boxes.
    ''' </summary>
    Private Sub WZDataGridView_Click(sender As Object, e As EventArgs) Handles WZDataGridView.Click
        If WZDataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim row As DataGridViewRow = WZDataGridView.CurrentRow
        Label18.Text = row.Cells(order_id.Index).Value.ToString
        Label15.Text = row.Cells(MC.Index).Value.ToString
        Label16.Text = row.Cells(Phone.Index).Value.ToString
        ' The start cell is read as a date and Days as a number of days. A start of 5 Mar with
        ' Days 3 gives a return of 8 Mar.
        Dim startDate As Date = row.Cells(startTime.Index).Value
        Dim returnDate As Date = startDate.AddDays(row.Cells(Days.Index).Value)
        ' Setting DateTimePicker1 raises its ValueChanged, which forces DateTimePicker2 to pickup
        ' + 1 day. DateTimePicker2 must therefore be assigned afterwards for the order's return
        ' date to stick.
        DateTimePicker1.Value = startDate
        DateTimePicker3.Value = startDate
        DateTimePicker2.Value = returnDate
        DateTimePicker4.Value = returnDate
        ' These assignments raise the TextChanged handlers of ComboBox2 and then ComboBox4. Each
        ' one can reload the calendar for whatever filter combination results at that moment.
        ComboBox2.Text = row.Cells(RepairShopName.Index).Value.ToString
        ComboBox4.Text = row.Cells(DictlabelDataGridViewTextBoxColumn.Index).Value.ToString
    End Sub

    Private Sub WZDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles WZDataGridView.CellContentClick

    End Sub

End Class
