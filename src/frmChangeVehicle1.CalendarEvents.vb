' Drives the schedule control on this vehicle-change form. A right mouse-up is routed by the kind
' of element under the pointer, and then by the area inside it, to handlers that rebuild and pop
' up a context menu at the cursor. Clicks on those menu items then change the view, the tabs, the
' timeline interval or an appointment. Several menus keep the right-clicked view or appointment in
' their Tag, so their item handlers can find it later. A filter button picks an
' appointment-loading method from which of four combo boxes are filled and refreshes six displays.
' Other handlers refill data tables, and one writes the vehicle replacement.
Imports DevComponents.DotNetBar
Imports DevComponents.Schedule.Model
Imports DevComponents.DotNetBar.Schedule
Imports DevComponents.DotNetBar.Controls

Partial Public Class frmChangeVehicle1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows a multiline summary of the double-clicked appointment. The Tooltip value fills the
    ''' third slot, under the amount label. The category colour and time marker are each replaced
    ''' with a default label when empty. Both catch blocks show the same error box.
    ''' </summary>
    Private Sub CalendarView1_ItemDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CalendarView1.ItemDoubleClick
        ' A sender that is not an AppointmentView produces no message at all.
        Dim av As AppointmentView = TryCast(sender, AppointmentView)
        If av IsNot Nothing Then
            Try
                Dim point As Appointment = av.Appointment
                Dim catColor As String = point.CategoryColor
                Dim timeMarker As String = point.TimeMarkedAs
                ' Empty strings are substituted here so the summary never shows a blank value for
                ' these two fields.
                If String.IsNullOrEmpty(catColor) Then catColor = "默认"
                If String.IsNullOrEmpty(timeMarker) Then timeMarker = "默认"
                Dim desc As String = String.Format("{0}" & vbLf & "{1}" & vbLf & "付款金额: {2}" & vbLf & vbLf & "计时开始: {3}" & vbLf & "计时结束: {4}" & vbLf & vbLf & "类型颜色: {5}" & vbLf & "时间标记: {6}", point.Subject, point.Description, point.Tooltip, point.StartTime, point.EndTime, catColor, timeMarker)
                MessageBox.Show(desc)
            Catch dbex As System.Data.DBConcurrencyException
                MsgBox(dbex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")

            End Try
        End If
    End Sub
    Private Sub InCondensedViewMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        ShowContextMenu(Me.CondensedViewContextMenu)
    End Sub
    ''' <summary>
    ''' Uses the screen-coordinate cursor position, not the event's control-relative location. The
    ''' popup therefore lands at the pointer whichever child element raised the mouse-up.
    ''' </summary>
    Private Sub ShowContextMenu(ByVal cm As DevComponents.DotNetBar.ButtonItem)
        Dim p As Point = MousePosition
        cm.Popup(p)
    End Sub
 
    ''' <summary>
    ''' Removes only items whose Name is empty, which are the per-user items that AddAltUsersToMenu
    ''' creates. Items made in the designer have names and stay. The loop runs backwards so each
    ''' RemoveAt does not shift items that have not been visited yet.
    ''' </summary>
    Private Sub ResetTabContextMenu()
        Dim i As Integer
        Dim count As Integer = InTabContextMenu.SubItems.Count - 1
        For i = count To 0 Step -1
            If InTabContextMenu.SubItems.Item(i).Name = "" Then
                InTabContextMenu.SubItems.RemoveAt(i)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Must reset first; otherwise every right-click on a tab would add another copy of the user
    ''' items. Remove Tab is offered only when more than one owner is displayed, so the menu cannot
    ''' remove the last tab.
    ''' </summary>
    Private Sub InTabMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        ResetTabContextMenu()
 
        If CalendarView1.DisplayedOwners.Count > 1 Then
            Me.InTabRemoveTab.Visible = True
            Me.InTabRemoveTab.Text = "Remove Tab '" & CalendarView1.SelectedOwner & "'"
        Else
            Me.InTabRemoveTab.Visible = False
        End If
 
        Dim idx As Integer
 
        ' Users are inserted right after Add New Tab. For example, if it sits at index 2 and three
        ' users are free, they take indexes 3 to 5.
        idx = InTabContextMenu.SubItems.IndexOf(Me.InTabAddNewTab)
        ' A return of zero means every user already has a tab, so the item is disabled rather than
        ' left with no sub-items.
        If AddAltUsersToMenu(idx + 1, AddressOf miAddOwnerTab_Click) <= 0 Then
            Me.InTabAddNewTab.Enabled = False
        Else
            Me.InTabAddNewTab.Enabled = True
        End If
 
        Me.InTabReplaceTab.Text = "Replace Tab '" & CalendarView1.SelectedOwner & "'"
        ' This lookup comes after the first insertion because those inserted items have shifted
        ' Replace Tab's index.
        idx = InTabContextMenu.SubItems.IndexOf(Me.InTabReplaceTab)
        If AddAltUsersToMenu(idx + 1, AddressOf miReplaceTab_Click) <= 0 Then
            Me.InTabReplaceTab.Enabled = False
        Else
            Me.InTabReplaceTab.Enabled = True
        End If
        ShowContextMenu(Me.InTabContextMenu)
 
    End Sub
 
    ''' <summary>
    ''' Inserts the chosen user at the selected tab's index, so the new tab appears before the
    ''' selected one. It reads Text, while replace reads Tag; AddAltUsersToMenu sets both to the
    ''' same user string.
    ''' </summary>
    Private Sub miAddOwnerTab_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mi As ButtonItem = TryCast(sender, ButtonItem)
 
        If mi IsNot Nothing Then
            CalendarView1.DisplayedOwners.Insert(CalendarView1.SelectedOwnerIndex, mi.Text)
        End If
    End Sub
 
    ''' <summary>
    ''' Overwrites the owner at the selected index with the user stored in the clicked item's Tag.
    ''' </summary>
    Private Sub miReplaceTab_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mi As ButtonItem = TryCast(sender, ButtonItem)
        CalendarView1.DisplayedOwners(CalendarView1.SelectedOwnerIndex) = CStr(mi.Tag)
    End Sub

    ''' <summary>
    ''' Inserts one button for each entry in allUsers that is not already a displayed owner. The
    ''' buttons go in consecutive slots starting at index and are given an empty name, which
    ''' ResetTabContextMenu relies on. Returns how many were inserted: starting at 3 with two free
    ''' users ends at 5, so it returns 2.
    ''' </summary>
    Private Function AddAltUsersToMenu(ByVal index As Integer, ByVal evh As System.EventHandler) As Integer
        Dim i As Integer
        Dim result As Integer = index
        For i = 0 To Me.allUsers.Length - 1
            If Me.CalendarView1.DisplayedOwners.Contains(allUsers(i)) = False Then
                Dim mi As New ButtonItem("", allUsers(i))
                mi.Tag = allUsers(i)
                AddHandler mi.Click, evh
                Me.InTabContextMenu.SubItems.Insert(index, mi)
                index = index + 1
            End If
        Next i
        Return index - result
    End Function
 
 
    ''' <summary>
    ''' True only when both ends of the calendar selection are set and the selection covers the
    ''' whole range given, ends included.
    ''' </summary>
    Private Function IsDateSelected(ByVal startDate As Date, ByVal endDate As Date) As Boolean

        If CalendarView1.DateSelectionStart.HasValue AndAlso CalendarView1.DateSelectionEnd.HasValue Then

            If CalendarView1.DateSelectionStart.Value <= startDate AndAlso CalendarView1.DateSelectionEnd.Value >= endDate Then
                Return True
            End If
        End If
        Return False
    End Function
 
    ''' <summary>
    ''' Moves the selection to the clicked slot only when that slot is not already inside the
    ''' current selection. A multi-slot selection therefore survives a right-click within it. The
    ''' menu is then rebuilt for the current view.
    ''' </summary>
    Private Sub InContentMouseUp(ByVal view As DevComponents.DotNetBar.Schedule.BaseView, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim nStart As Date
        Dim nEnd As Date
        If CalendarView1.GetDateSelectionFromPoint(e.Location, nStart, nEnd) Then
            If Not IsDateSelected(nStart, nEnd) Then
                CalendarView1.DateSelectionStart = nStart
                CalendarView1.DateSelectionEnd = nEnd
            End If
        End If
 
        Dim i As Integer
        Dim count As Integer = Me.InContentContextMenu.SubItems.Count - 1
        ' Stops at 1, so the item at index 0 is kept and everything after it is rebuilt on each
        ' right-click.
        For i = count To 1 Step -1
            Me.InContentContextMenu.SubItems.RemoveAt(i)
        Next i
 
        ' Only the timeline view gets extra items. The navigator item's text follows the current
        ' setting, and the condensed-view item is offered only while that view is hidden.
        If TypeOf view Is DevComponents.DotNetBar.Schedule.TimeLineView Then
            Dim mi As New ButtonItem
            If Me.CalendarView1.TimeLineShowPageNavigation = True Then
                mi.Text = "Hide Page Navigator"
            Else
                mi.Text = "Show Page Navigator"
            End If
            mi.BeginGroup = True
            AddHandler mi.Click, AddressOf bi_PageNavigatorClick
            Me.InContentContextMenu.SubItems.Add(mi)
            If Me.CalendarView1.TimeLineCondensedViewVisibility = eCondensedViewVisibility.Hidden Then
                mi = New ButtonItem("", "Show Condensed View")
                AddHandler mi.Click, AddressOf bi_CondensedClick
                Me.InContentContextMenu.SubItems.Add(mi)
            End If
        End If
 
        ShowContextMenu(Me.InContentContextMenu)
    End Sub
 
''' <summary>
''' Reachable only from the item added while the condensed view is hidden; it makes the view visible
''' for all resources.
''' </summary>
Private Sub bi_CondensedClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.CalendarView1.TimeLineCondensedViewVisibility = eCondensedViewVisibility.AllResources
    End Sub
 
    Private Sub bi_PageNavigatorClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.CalendarView1.TimeLineShowPageNavigation = Not Me.CalendarView1.TimeLineShowPageNavigation
    End Sub

    ''' <summary>
    ''' In a month view, exactly one of the hide and show sidebar items is visible, matching the
    ''' current state; other views hide both. The Tag lets the item handlers act on this view.
    ''' </summary>
    Private Sub InDayOfWeekHeaderMouseUp(ByVal view As DevComponents.DotNetBar.Schedule.BaseView, ByVal e As System.Windows.Forms.MouseEventArgs)
        If TypeOf view Is DevComponents.DotNetBar.Schedule.MonthView Then
            Dim mView As DevComponents.DotNetBar.Schedule.MonthView = TryCast(view, MonthView)
            If mView.IsSideBarVisible = True Then
                Me.InHeaderHideSideBarContextItem.Visible = True
                Me.InHeaderShowSideBarContextItem.Visible = False
            Else
                Me.InHeaderHideSideBarContextItem.Visible = False
                Me.InHeaderShowSideBarContextItem.Visible = True
            End If
        Else

            Me.InHeaderHideSideBarContextItem.Visible = False
            Me.InHeaderShowSideBarContextItem.Visible = False
        End If

        Me.InHeaderContextMenu.Tag = view
        ShowContextMenu(Me.InHeaderContextMenu)
    End Sub
 
    ''' <summary>
    ''' Only a year view changes the grid-line items, one shown for each state of the setting. Other
    ''' views leave them as they were last set.
    ''' </summary>
    Private Sub InMonthHeaderMouseUp(ByVal view As DevComponents.DotNetBar.Schedule.BaseView, ByVal e As System.Windows.Forms.MouseEventArgs)
        If TypeOf view Is DevComponents.DotNetBar.Schedule.YearView Then
            Dim yView As DevComponents.DotNetBar.Schedule.YearView = TryCast(view, YearView)
            Me.InMonthHeaderHideGridLinesContextItem.Visible = CalendarView1.YearViewShowGridLines

            Me.InMonthHeaderShowGridLinesContextItem.Visible = Not CalendarView1.YearViewShowGridLines
        End If
        Me.InMonthHeaderContextMenu.Tag = view
        ShowContextMenu(Me.InMonthHeaderContextMenu)
    End Sub

    ''' <summary>
    ''' Only called after the sender was checked to be a BaseView, so the cast succeeds. Areas not
    ''' listed here show no menu.
    ''' </summary>
    Private Sub BaseViewMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim bv As BaseView = TryCast(sender, BaseView)
        Dim view As eViewArea = bv.GetViewAreaFromPoint(e.Location)
        If view = eViewArea.InContent Then
            InContentMouseUp(bv, e)
        ElseIf view = eViewArea.InDayOfWeekHeader Then
            InDayOfWeekHeaderMouseUp(bv, e)
        ElseIf view = eViewArea.InMonthHeader Then
            InMonthHeaderMouseUp(bv, e)
        ElseIf view = eViewArea.InSideBarPanel Then
            InSideBarMouseUp(bv, e)
        ElseIf view = eViewArea.InTab Then
            InTabMouseUp(e)
        ElseIf view = eViewArea.InCondensedView Then
            InCondensedViewMouseUp(e)
        End If
    End Sub
 
 
    Private Sub InSideBarMouseUp(ByVal view As DevComponents.DotNetBar.Schedule.BaseView, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.InSideBarContextMenu.Tag = view
        ShowContextMenu(Me.InSideBarContextMenu)
    End Sub
 
    ''' <summary>
    ''' Marks the right-clicked appointment as selected before the menu opens. Delete is disabled
    ''' for recurring instances. The view goes into the menu Tag for the delete and category
    ''' handlers.
    ''' </summary>
    Private Sub AppointmentViewMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim av As AppointmentView = TryCast(sender, AppointmentView)
        av.IsSelected = True
        Me.AppDeleteContextItem.Enabled = Not av.Appointment.IsRecurringInstance
        Me.AppointmentContextMenu.Tag = av
        ShowContextMenu(Me.AppointmentContextMenu)
    End Sub
 
    Private Sub AllDayPanelMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' From these checks, -1 is the unfixed height, where Reset is disabled. Shrink needs -1 or
        ' more than 20, and Grow needs less than 200, which -1 also meets. At 20, Shrink is off
        ' while Grow and Reset are on.
        Me.AllDayShrinkContextItem.Enabled = (CalendarView1.FixedAllDayPanelHeight = -1 OrElse CalendarView1.FixedAllDayPanelHeight > 20)
        Me.AllDayGrowContextItem.Enabled = (CalendarView1.FixedAllDayPanelHeight < 200)
        Me.AllDayReset.Enabled = Not (CalendarView1.FixedAllDayPanelHeight = -1)
        Me.AllDayPanelContextMenu.Tag = sender
        ShowContextMenu(Me.AllDayPanelContextMenu)
    End Sub

    ''' <summary>
    ''' Acts on the right button only and dispatches on the sender's type; any other sender is
    ''' ignored.
    ''' </summary>
    Private Sub CalendarView1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CalendarView1.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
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
        ShowContextMenu(Me.TimeRulerPanelContextMenu)
    End Sub
 
    Private Sub TimeLineHeaderPanelMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim thp As TimeLineHeaderPanel = TryCast(sender, TimeLineHeaderPanel)
        If thp IsNot Nothing Then
            ' The header panel is split further into its period row and its interval row, each
            ' with its own menu.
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
    ''' Keeps the first three fixed items and rebuilds the interval choices below them. The
    ''' period-header label and show button appear only while that header is hidden.
    ''' </summary>
    Private Sub InIntervalHeaderMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim i As Integer
        Dim count As Integer = Me.IntervalHeaderContextMenu.SubItems.Count - 1
        For i = count To 3 Step -1
            Me.IntervalHeaderContextMenu.SubItems.RemoveAt(i)
        Next i
        Me.lblPeriodHeader2.Visible = Not Me.CalendarView1.TimeLineShowPeriodHeader
        Me.btnIntervalHeaderShow.Visible = Not Me.CalendarView1.TimeLineShowPeriodHeader
        ' Periods not listed in this Select get no interval choices.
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
    ''' Adds only divisors of 60, so intervals tile an hour evenly: 1, 2, 3, 4, 5, 6, 10, 12, 15,
    ''' 20, 30 and 60, twelve items.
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
    ''' Divisors of 24 give 1, 2, 3, 4, 6, 8, 12 and 24 hours.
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
    ''' Adds 1 to 10, then steps of 30 while the value is below 199 (30, 60, 90, 120, 150, 180),
    ''' then 365. That makes seventeen items.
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
    ''' The button text is the number itself, which bi_IntervalClick parses back. The item matching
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
        ' Item text that does not parse leaves the interval unchanged.
        If Integer.TryParse(mi.Text, interval) Then
            Me.CalendarView1.TimeLineInterval = interval
        End If
    End Sub

    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppDeleteContextItem.Click
        ' Delete the currently selected appointment.
        Dim mi As ButtonItem = TryCast(sender, ButtonItem)
        ' The item's parent is the appointment menu, whose Tag AppointmentViewMouseUp set. A
        ' missing view means nothing is removed.
        Dim av As AppointmentView = TryCast(mi.Parent.Tag, AppointmentView)
        If av IsNot Nothing Then
            CalendarView1.CalendarModel.Appointments.Remove(av.Appointment)
        End If
    End Sub
 
    ''' <summary>
    ''' Creates an appointment for the currently selected owner, adds it to the model and returns it
    ''' so the caller can adjust it further. Its Tooltip is what the double-click summary shows in
    ''' the amount slot.
    ''' </summary>
    Public Function AddNewAppointment1(ByVal startDate As Date, ByVal endDate As Date, ByVal sCus As String, ByVal sDes As String) As Appointment

        Dim app As New Appointment()
        app.StartTime = startDate
        app.EndTime = endDate
        app.OwnerKey = Me.CalendarView1.SelectedOwner
        app.Subject = sCus
        app.Description = sDes
        app.Tooltip = "This is a Custom tooltip for this new appointment"
        Me.CalendarView1.CalendarModel.Appointments.Add(app)
        Return app
    End Function

    ''' <summary>
    ''' The clicked item's text is stored directly as the category colour, and the double-click
    ''' summary shows that same text later.
    ''' </summary>
    Private Sub CategoryColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AppCatRed.Click, AppCatOrange.Click, _
        AppCatYellow.Click, AppCatGreen.Click, AppCatBlue.Click, AppCatPurple.Click, AppCatDefault.Click
        Dim mi As ButtonItem = TryCast(sender, ButtonItem)
        Dim av As AppointmentView = TryCast(mi.Parent.Tag, AppointmentView)
        If av IsNot Nothing Then
            ' Change the category
            av.Appointment.CategoryColor = mi.Text
        End If
    End Sub

    ''' <summary>
    ''' Label8 holds the owner key of the right-clicked tab and is passed as the booking filter. Any
    ''' exception is shown in a message box.
    ''' </summary>
    Private Sub Label8_TextChanged(sender As Object, e As EventArgs) Handles Label8.TextChanged
        Try
            ' Reloads DataTable1 with the rows for the owner in Label8 and closes the connection
            ' afterwards.
            Me.DataTable1TableAdapter.FillByBooking(Me.ECar2011DataSet2.DataTable1, Label8.Text)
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
            ' Assigning Text raises this event again. Text that CDate cannot read is left
            ' unchanged because the exception is swallowed.
            TextBox8.Text = Format(CDate(TextBox8.Text), "yyyy")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The called methods' parameter order pairs ComboBox3, 4, 1 and 2 with make, model, class and
    ''' location. The conditions are mutually exclusive, so at most one branch runs. Other
    ''' combinations, such as all empty, class with make and model but no location, or a model
    ''' without a make, load nothing.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text <> "" Then
            ' Every branch then runs the same six refresh calls in the same order, after its
            ' loading call.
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

            ShowInsurance() : ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()

        End If

    End Sub


    ''' <summary>
    ''' Loads every appointment whenever the button gains focus. Focus arrives on mouse-down, before
    ''' Click, so the first click runs this unfiltered load ahead of the filtered one.
    ''' </summary>
    Private Sub Button2_GotFocus(sender As Object, e As EventArgs) Handles Button2.GotFocus
        AddAppointmentByAll()
        ShowAgreenment()
        ShowInsurance()
  
        ShowBook()
        ShowReservation()

        ShowService()
        ShowOverDue()

    End Sub
    ''' <summary>
    ''' Clearing first forces a TextChanged even when the same owner is right-clicked twice. Setting
    ''' identical text would raise no event. Label8_TextChanged therefore fills once with an empty
    ''' filter and then with the owner.
    ''' </summary>
    Private Sub CalendarView1_MouseClick(sender As Object, e As MouseEventArgs) Handles CalendarView1.MouseClick
        If e.Button = MouseButtons.Right Then
            Label8.Text = ""
            Label8.Text = CalendarView1.SelectedOwner.ToString
        End If

    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged


    End Sub

    ''' <summary>
    ''' An empty TextBox6 stops with a message. Otherwise the agreement update runs first so the
    ''' refill of the reservations form sees the new values. Then a replacement record with the
    ''' current time is inserted.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If TextBox6.Text = "" Then
            MsgBox("There are no vehicles available!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
        Else

            ' The agreement row is chosen by TextBox18 on the reservations form, while the new
            ' values come from this form's text boxes.
            Me.AgreementTableAdapter.UpdateQueryChangeVehicle(TextBox9.Text, TextBox8.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, TextBox16.Text, TextBox31.Text, TextBox30.Text, TextBox29.Text, TextBox25.Text, TextBox26.Text, TextBox27.Text, frmReservationsAgreement.TextBox18.Text)
            Me.AgreementTableAdapter.Connection.Close()

            frmReservationsAgreement.AgreementTableAdapter.FillByNr(frmReservationsAgreement.ECar2011DataSet.Agreement, frmReservationsAgreement.TextBox1.Text)
            frmReservationsAgreement.AgreementTableAdapter.Connection.Close()


            Me.ReplaceVeTableAdapter.InsertQuery(frmReservationsAgreement.TextBox2.Text, TextBox3.Text, TextBox6.Text, Now())
            Me.ReplaceVeTableAdapter.Connection.Close()

            MsgBox("The vehicle has been replaced!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")


        End If


    End Sub

    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        ' Refills the Vehicle table with TextBox5's current text as the parameter on every text
        ' change, then closes the connection.
        Me.VehicleTableAdapter.Fill(Me.ECar2011DataSet.Vehicle, Me.TextBox5.Text)
        Me.VehicleTableAdapter.Connection.Close()
    End Sub

    Private Sub btnTimeLine_Click(sender As Object, e As EventArgs) Handles btnTimeLine.Click
        ' Switching the view changes which areas the right-click handlers see, for example the
        ' timeline headers or the year month headers.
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
End Class
