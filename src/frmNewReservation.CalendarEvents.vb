' Builds and pops up the right-click menus of CalendarView1, and saves reservations typed into the
' form's fields. A right mouse-up enters at CalendarView1_MouseUp, which chooses a handler by the
' sender's type and then by the view area under the pointer. That handler rebuilds the menu's
' dynamic items and shows it at the cursor through ShowContextMenu. Several handlers store the
' clicked view in the menu's Tag, and item click handlers read it back through bi.Parent.Tag, so
' those items act on whatever view last opened the menu. Selecting a calendar item writes its
' owner into Label8, whose TextChanged handler refills the booking table.
Imports DevComponents.Schedule.Model
Imports DevComponents.DotNetBar.Schedule
Imports DevComponents.DotNetBar

Partial Public Class frmNewReservation
    Inherits System.Windows.Forms.Form

#Region " Context Helpers Handlers "

    ''' <summary>
    ''' Attached to the item InContentMouseUp builds, whose caption was chosen from this same flag,
    ''' so clicking it always does what the caption said.
    ''' </summary>
    Private Sub bi_PageNavigatorClick(ByVal sender As Object, ByVal e As EventArgs)

        CalendarView1.TimeLineShowPageNavigation = Not CalendarView1.TimeLineShowPageNavigation

    End Sub

    Private Sub InCondensedViewMouseUp(ByVal e As MouseEventArgs)
        ShowContextMenu(CondensedViewContextMenu)
    End Sub

    ''' <summary>
    ''' Control.MousePosition is in screen coordinates, so the menu opens at the cursor whichever
    ''' panel raised the event; the mouse event's own client Location is not used here.
    ''' </summary>
    Private Sub ShowContextMenu(ByVal cm As ButtonItem)
        Dim p As Point = Control.MousePosition
        cm.Popup(p)
    End Sub

    ''' <summary>
    ''' Walks from the end so that RemoveAt does not shift items not yet visited. Every sub item
    ''' whose Name is empty is dropped, which is how the owner items created by AddAltUsersToMenu
    ''' are found and cleared before the menu is rebuilt.
    ''' </summary>
    Private Sub ResetTabContextMenu()
        For i As Integer = InTabContextMenu.SubItems.Count - 1 To 0 Step -1
            If InTabContextMenu.SubItems(i).Name = "" Then
                InTabContextMenu.SubItems.RemoveAt(i)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the tab menu each time it opens, because the list of owners not yet shown changes
    ''' as tabs are added, replaced or removed.
    ''' </summary>
    Private Sub InTabMouseUp(ByVal e As MouseEventArgs)
        ResetTabContextMenu()

        ' Removing a tab is offered only while more than one owner is displayed, so the last
        ' remaining tab cannot be removed from this menu.
        If CalendarView1.DisplayedOwners.Count > 1 Then
            InTabRemoveTab.Visible = True
            InTabRemoveTab.Text = "Remove Tab '" & CalendarView1.SelectedOwner & "'"
        Else
            InTabRemoveTab.Visible = False
        End If

        ' The owners not yet shown are inserted directly below InTabAddNewTab, as a list of
        ' choices under that entry.
        Dim index As Integer = InTabContextMenu.SubItems.IndexOf(InTabAddNewTab)
        Dim count As Integer = AddAltUsersToMenu(index + 1, AddressOf miAddOwnerTab_Click)
        ' A count of zero means every user in allUsers is already a tab, so the entry is disabled
        ' rather than left with nothing under it.
        If count <= 0 Then
            InTabAddNewTab.Enabled = False
        Else
            InTabAddNewTab.Enabled = True
        End If

        InTabReplaceTab.Text = "Replace Tab '" & CalendarView1.SelectedOwner & "'"
        ' IndexOf is looked up again at this point because the insertions above have shifted
        ' InTabReplaceTab further down.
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
    ''' Inserting at SelectedOwnerIndex places the new tab where the selected one was and pushes the
    ''' selected tab one place to the right. The owner key comes from the item's Text, which
    ''' AddAltUsersToMenu set to the same user as its Tag.
    ''' </summary>
    Private Sub miAddOwnerTab_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        If bi IsNot Nothing Then
            CalendarView1.DisplayedOwners.Insert(CalendarView1.SelectedOwnerIndex, bi.Text)
        End If
    End Sub

    ''' <summary>
    ''' Overwrites the owner at the selected index with the user stored in the clicked item's Tag,
    ''' so the tab count stays the same.
    ''' </summary>
    Private Sub miReplaceTab_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        CalendarView1.DisplayedOwners(CalendarView1.SelectedOwnerIndex) = DirectCast(bi.Tag, String)
    End Sub

    ''' <summary>
    ''' Inserts one item for each entry of allUsers that DisplayedOwners lacks, at consecutive
    ''' positions from index, and keeps allUsers order. It returns how many were inserted. For
    ''' example, five users with two already displayed gives three items at index, index+1 and
    ''' index+2, and a return value of 3.
    ''' </summary>
    Private Function AddAltUsersToMenu(ByVal index As Integer, ByVal evh As EventHandler) As Integer
        Dim orig_index As Integer = index
        For i As Integer = 0 To allUsers.Length - 1
            If Not CalendarView1.DisplayedOwners.Contains(allUsers(i)) Then
                ' The empty first argument becomes the item's Name, which is the mark
                ' ResetTabContextMenu uses to remove these items on the next open.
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
    ''' True only when both ends of the current selection are set and together cover the whole given
    ''' range. For example, a selection of 9:00 to 11:00 covers a clicked slot of 10:00 to 10:30, so
    ''' this returns True.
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
        ' GetDateSelectionFromPoint fills startTime and endTime ByRef with the slot under the
        ' pointer. The selection is replaced only when it does not already cover that slot, so
        ' right-clicking inside a multi-slot selection keeps it whole.
        If CalendarView1.GetDateSelectionFromPoint(e.Location, startTime, endTime) Then
            If Not IsDateSelected(startTime, endTime) Then
                CalendarView1.DateSelectionStart = startTime
                CalendarView1.DateSelectionEnd = endTime
            End If
        End If

        ' Item 0 is the fixed entry and stays. Everything after it was added by the previous open
        ' and is removed, so the items do not pile up.
        For i As Integer = InContentContextMenu.SubItems.Count - 1 To 1 Step -1
            InContentContextMenu.SubItems.RemoveAt(i)
        Next

        ' The page navigator and condensed view entries belong only to the timeline view.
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

            ' Showing the condensed view is offered only while it is hidden; bi_CondensedClick
            ' makes it visible for all resources.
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
    ''' Offers either "hide" or "show" for the month view's week sidebar, according to its current
    ''' state.
    ''' </summary>
    Private Sub InDayOfWeekHeaderMouseUp(ByVal view As BaseView, ByVal e As MouseEventArgs)

        'Show the Hide/Show Week SideBar, based on State of View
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
            'Week, Daily or Year Views don't have sidebars
            InHeaderHideSideBarContextItem.Visible = False
            InHeaderShowSideBarContextItem.Visible = False
        End If

        ' The view is stored in the menu's Tag so that the menu's item handlers can tell which
        ' view was clicked.
        InHeaderContextMenu.Tag = view
        ShowContextMenu(InHeaderContextMenu)

    End Sub

    ''' <summary>
    ''' Only for the year view are the grid line items set, so that just the opposite of the current
    ''' state is shown. For other views their visibility stays as it was last left.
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
    ''' The area under the pointer picks the menu. An area not listed here shows no menu.
    ''' </summary>
    Private Sub BaseViewMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim view As BaseView = TryCast(sender, BaseView)
        Dim viewArea As eViewArea = view.GetViewAreaFromPoint(e.Location)
        If viewArea = eViewArea.Content Then
            InContentMouseUp(view, e)
        ElseIf viewArea = eViewArea.DayOfWeekHeader Then
            InDayOfWeekHeaderMouseUp(view, e)
        ElseIf viewArea = eViewArea.MonthHeader Then
            InMonthHeaderMouseUp(view, e)
        ElseIf viewArea = eViewArea.DayPanel Then
            InSideBarMouseUp(view, e)
        ElseIf viewArea = eViewArea.TimeLineTab Then
            InTabMouseUp(e)
        ElseIf viewArea = eViewArea.CondensedTimeLineBar Then
            InCondensedViewMouseUp(e)
        End If
    End Sub

    Private Sub InSideBarMouseUp(ByVal view As BaseView, ByVal e As MouseEventArgs)
        InSideBarContextMenu.Tag = view
        ShowContextMenu(InSideBarContextMenu)
    End Sub

    ''' <summary>
    ''' Selects the clicked appointment first, so the menu's actions visibly apply to it.
    ''' </summary>
    Private Sub AppointmentViewMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim view As AppointmentView = TryCast(sender, AppointmentView)
        view.IsSelected = True
        ' Delete is disabled for an occurrence of a recurring appointment, so only standalone
        ' appointments can be removed from this menu.
        AppDeleteContextItem.Enabled = Not view.Appointment.IsRecurringInstance
        ' miDelete_Click and CategoryColor_Click read this Tag back through the clicked item's
        ' parent.
        AppointmentContextMenu.Tag = view
        ShowContextMenu(AppointmentContextMenu)
    End Sub

    ''' <summary>
    ''' A FixedAllDayPanelHeight of -1 is the unfixed state, which is why Reset is enabled only when
    ''' the height differs from it. Shrink is allowed when unfixed or above 20, and grow below 200.
    ''' For example, a height of 20 disables shrink but still allows grow.
    ''' </summary>
    Private Sub AllDayPanelMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        AllDayShrinkContextItem.Enabled = CalendarView1.FixedAllDayPanelHeight = -1 OrElse CalendarView1.FixedAllDayPanelHeight > 20
        AllDayGrowContextItem.Enabled = CalendarView1.FixedAllDayPanelHeight < 200
        AllDayReset.Enabled = CalendarView1.FixedAllDayPanelHeight <> -1

        AllDayPanelContextMenu.Tag = sender
        ShowContextMenu(AllDayPanelContextMenu)
    End Sub

    ''' <summary>
    ''' Only a right-button release shows a menu. The sender is the calendar part that was clicked,
    ''' not CalendarView1 itself.
    ''' </summary>
    Private Sub CalendarView1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CalendarView1.MouseUp
        'Show a Context Menu based on the displayed view
        If e.Button = MouseButtons.Right Then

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

        End If
    End Sub

    Private Sub TimeRulerPanelMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ShowContextMenu(TimeRulerPanelContextMenu)
    End Sub

    ''' <summary>
    ''' Opens the period header or interval header menu, depending on which header band of the
    ''' timeline the pointer is over.
    ''' </summary>
    Private Sub TimeLineHeaderPanelMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim view As TimeLineHeaderPanel = TryCast(sender, TimeLineHeaderPanel)
        If view Is Nothing Then Return
        Dim viewArea As eViewArea = view.GetViewAreaFromPoint(e.Location)
        If viewArea = eViewArea.TimeLineHeaderPanelPeriodHeader Then
            InPeriodHeaderMouseUp(e)
        ElseIf viewArea = eViewArea.TimeLineHeaderPanelIntervalHeader Then
            InIntervalHeaderMouseUp(e)
        End If
    End Sub
    Private Sub InPeriodHeaderMouseUp(ByVal e As MouseEventArgs)
        ShowContextMenu(PeriodHeaderContextMenu)
    End Sub

    ''' <summary>
    ''' The first three items, indexes 0 to 2, are fixed. Every item after them is an interval
    ''' choice from the last open and is removed before the new list is added.
    ''' </summary>
    Private Sub InIntervalHeaderMouseUp(ByVal e As MouseEventArgs)
        Dim i As Integer = CInt(IntervalHeaderContextMenu.SubItems.Count - 1)
        Do While (i >= 3)
            IntervalHeaderContextMenu.SubItems.RemoveAt(i)
            i = (i - 1)
        Loop

        ' The label and the show button for the period header appear only while that header is
        ' hidden.
        lblPeriodHeader2.Visible = Not CalendarView1.TimeLineShowPeriodHeader
        btnIntervalHeaderShow.Visible = Not CalendarView1.TimeLineShowPeriodHeader

        ' Each period adds its own list of interval choices. Any period not listed here adds none,
        ' which leaves just the fixed items.
        Select Case CalendarView1.TimeLinePeriod
            Case eTimeLinePeriod.Minutes
                AddIntervalMinutes()

            Case eTimeLinePeriod.Hours
                AddIntervalHours()

            Case eTimeLinePeriod.Days
                AddIntervalDays()

            Case eTimeLinePeriod.Years
                AddIntervalYears()

        End Select

        ShowContextMenu(IntervalHeaderContextMenu)
    End Sub
    ''' <summary>
    ''' Adds only the divisors of 60: 1, 2, 3, 4, 5, 6, 10, 12, 15, 20, 30 and 60.
    ''' </summary>
    Private Sub AddIntervalMinutes()
        Dim i As Integer = 1

        Do While (i <= 60)
            If (60 Mod i = 0) Then
                AddIntervalItem(i)
            End If

            i += 1
        Loop
    End Sub

    ''' <summary>
    ''' Adds only the divisors of 24: 1, 2, 3, 4, 6, 8, 12 and 24.
    ''' </summary>
    Private Sub AddIntervalHours()
        Dim i As Integer = 1
        Do While (i <= 24)
            If (24 Mod i = 0) Then
                AddIntervalItem(i)
            End If

            i += 1
        Loop
    End Sub

    ''' <summary>
    ''' Adds 1 to 10, then 30, 60, 90, 120, 150 and 180 (the next step, 210, is past 199), and
    ''' finally 365.
    ''' </summary>
    Private Sub AddIntervalDays()
        Dim i As Integer = 1
        Do While (i <= 10)
            AddIntervalItem(i)
            i += 1
        Loop

        i = 30
        Do While (i <= 199)
            AddIntervalItem(i)
            i += 30
        Loop

        AddIntervalItem(365)
    End Sub

    ''' <summary>
    ''' Adds the values 1 to 10.
    ''' </summary>
    Private Sub AddIntervalYears()
        Dim i As Integer = 1
        Do While (i <= 10)
            AddIntervalItem(i)
            i += 1
        Loop
    End Sub

    ''' <summary>
    ''' The item caption is the bare number, which bi_IntervalClick parses back. The entry equal to
    ''' the current TimeLineInterval is shown checked.
    ''' </summary>
    Private Sub AddIntervalItem(ByVal i As Integer)
        Dim bi As ButtonItem = New ButtonItem("", i.ToString())
        AddHandler bi.Click, AddressOf bi_IntervalClick
        If (CalendarView1.TimeLineInterval = i) Then
            bi.Checked = True
        End If

        IntervalHeaderContextMenu.SubItems.Add(bi)
    End Sub

    ''' <summary>
    ''' The interval is taken from the caption. If the text does not parse as an Integer, the
    ''' interval stays unchanged.
    ''' </summary>
    Private Sub bi_IntervalClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        Dim i As Integer = 0
        If (Integer.TryParse(bi.Text, i)) Then
            CalendarView1.TimeLineInterval = i
        End If
    End Sub

    ''' <summary>
    ''' The appointment comes from the view that AppointmentViewMouseUp stored in the menu's Tag.
    ''' Removing it from CalendarModel takes it off the calendar.
    ''' </summary>
    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppDeleteContextItem.Click
        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        Dim view As AppointmentView = TryCast(bi.Parent.Tag, AppointmentView)

        If view IsNot Nothing Then
            CalendarView1.CalendarModel.Appointments.Remove(view.Appointment)
        End If

    End Sub

    ''' <summary>
    ''' Creates an appointment for the currently selected owner with the given span, subject and
    ''' description, adds it to CalendarModel, and returns it to the caller.
    ''' </summary>
    Public Function AddNewAppointment1(ByVal startDate As Date, ByVal endDate As Date, ByVal sCus As String, ByVal sDes As String) As Appointment


        Dim apt As Appointment = New Appointment()

        apt.StartTime = startDate
        apt.EndTime = endDate
        apt.OwnerKey = CalendarView1.SelectedOwner

        apt.Subject = sCus
        apt.Description = sDes

        apt.Tooltip = "This is a Custom tooltip for this new appointment"

        CalendarView1.CalendarModel.Appointments.Add(apt)

        Return apt

    End Function

    ''' <summary>
    ''' Validates the pickup and return fields, inserts a reservation row, and then adds the
    ''' matching appointments and refreshes the lists, according to which combo boxes are filled.
    ''' </summary>
    Private Sub InContentAddAppContextItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InContentAddAppContextItem.Click

        ' DateDiff with "d" counts calendar-day boundaries crossed. Return on the same day gives 0
        ' and an earlier return gives a negative number, so both are rejected, while return on the
        ' next day gives 1 and passes.
        If DateDiff("d", DateTimePicker1.Value, DateTimePicker2.Value) < 1 Then
            MsgBox("取车时间不能晚于还车时间!", MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        ElseIf TextBox6.Text = "" Then
            MsgBox("车牌号不能为空!", MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End If

        ' The date comes from one picker and the time of day from another, and the numbers are
        ' joined without padding. For example, 9 hours, 5 minutes and 0 seconds becomes "9:5:0".
        Dim hseats As String = DateTimePicker3.Value.Hour & ":" & DateTimePicker3.Value.Minute & ":" & DateTimePicker3.Value.Second
        Dim hsdate As String = DateTimePicker1.Value.Year & "/" & DateTimePicker1.Value.Month & "/" & DateTimePicker1.Value.Day

        Dim heeats As String = DateTimePicker4.Value.Hour & ":" & DateTimePicker4.Value.Minute & ":" & DateTimePicker4.Value.Second
        Dim heedate As String = DateTimePicker2.Value.Year & "/" & DateTimePicker2.Value.Month & "/" & DateTimePicker2.Value.Day


        ' Assigning the joined text to a Date converts it by parsing with the current culture, so
        ' the "year/month/day time" layout must be readable in that culture.
        Dim hsdh As Date = hsdate & " " & hseats
        Dim heeh As Date = heedate & " " & heeats
        ReservationTableAdapter.InsertQuery(TextBox2.Text, TextBox9.Text, TextBox8.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, TextBox7.Text, hsdh, heeh)
        MsgBox("预留完成.", MsgBoxStyle.Exclamation, "Message")
        ' TextBox2 gets a fresh value from GetRandomSeed after the insert, so the next reservation
        ' starts with a different value in that field.
        TextBox2.Text = Math.Abs(CLng(GetRandomSeed())).ToString
        ReservationTableAdapter.Connection.Close()


        ' Each of the nine branches fixes which of the four combo boxes are filled and which are
        ' empty, so at most one runs. The combinations {none}, {4}, {1,4}, {2,4}, {3,4}, {1,2,4}
        ' and {1,3,4} match no branch, and then the reservation is saved but no appointments are
        ' added and no lists are refreshed.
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

        ' The only branch in which ComboBox4 is filled while ComboBox1 is empty; it needs
        ' ComboBox2 and ComboBox3 filled as well.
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

    ''' <summary>
    ''' The clicked item's caption is used directly as the category color name of the appointment
    ''' that opened the menu.
    ''' </summary>
    Private Sub CategoryColor_Click(ByVal sender As Object, ByVal e As EventArgs) _
    Handles AppCatDefault.Click, AppCatBlue.Click, _
            AppCatGreen.Click, AppCatOrange.Click, _
            AppCatPurple.Click, AppCatRed.Click, _
            AppCatYellow.Click

        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        Dim view As AppointmentView = TryCast(bi.Parent.Tag, AppointmentView)

        If view IsNot Nothing Then
            view.Appointment.CategoryColor = bi.Text
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Runs the same validation, insert and combo-box dispatch as InContentAddAppContextItem_Click,
    ''' but from a button on the form.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If DateDiff("d", DateTimePicker1.Value, DateTimePicker2.Value) < 1 Then
            MsgBox("取车时间不能晚于还车时间!", MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        ElseIf TextBox6.Text = "" Then
            MsgBox("车牌号不能为空!", MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End If

        Dim hseats As String = DateTimePicker3.Value.Hour & ":" & DateTimePicker3.Value.Minute & ":" & DateTimePicker3.Value.Second
        Dim hsdate As String = DateTimePicker1.Value.Year & "/" & DateTimePicker1.Value.Month & "/" & DateTimePicker1.Value.Day

        Dim heeats As String = DateTimePicker4.Value.Hour & ":" & DateTimePicker4.Value.Minute & ":" & DateTimePicker4.Value.Second
        Dim heedate As String = DateTimePicker2.Value.Year & "/" & DateTimePicker2.Value.Month & "/" & DateTimePicker2.Value.Day


        Dim hsdh As Date = hsdate & " " & hseats
        Dim heeh As Date = heedate & " " & heeats
        ReservationTableAdapter.InsertQuery(TextBox2.Text, TextBox9.Text, TextBox8.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, TextBox7.Text, hsdh, heeh)
        MsgBox("预留完成.", MsgBoxStyle.Exclamation, "Message")
        TextBox2.Text = Math.Abs(CLng(GetRandomSeed())).ToString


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

    ''' <summary>
    ''' Each view button switches CalendarView1 to one display mode.
    ''' </summary>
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
    ''' Clearing the label first makes sure TextChanged fires even when the same owner is clicked
    ''' again, because setting an unchanged Text raises no event. This also runs one fill with an
    ''' empty key before the owner's fill.
    ''' </summary>
    Private Sub CalendarView1_ItemClick(sender As Object, e As EventArgs) Handles CalendarView1.ItemClick
        Label8.Text = ""
        Label8.Text = CalendarView1.SelectedOwner.ToString
    End Sub

    ''' <summary>
    ''' Refills DataTable1 with the bookings for the owner shown in Label8, then closes the
    ''' adapter's connection. Concurrency errors and any other errors are reported in the same way,
    ''' in a message box.
    ''' </summary>
    Private Sub Label8_TextChanged(sender As Object, e As EventArgs) Handles Label8.TextChanged
        Try
            Me.DataTable1TableAdapter.FillByBooking(Me.ECar2011DataSet2.DataTable1, Label8.Text)
            Me.DataTable1TableAdapter.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")

        End Try

    End Sub

    ''' <summary>年款 shows the year of the purchase date its binding gives it (Mono's Binding ignores a format string).</summary>
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        Try
            ' Setting Text here raises TextChanged again. On that pass the text either converts
            ' and formats to the same year, leaving Text unchanged so no further event is raised,
            ' or fails CDate and the exception is swallowed. Empty or non-date text is left as it
            ' is.
            TextBox8.Text = Format(CDate(TextBox8.Text), "yyyy")
        Catch ex As Exception

        End Try
    End Sub
End Class
