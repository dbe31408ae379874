' Stand-in for DevComponents DotNetBar's CalendarView (DevComponents.DotNetBar.Schedule), on
' Control. A plain grid: one row per DisplayedOwners entry, one column per day of the dates that
' SelectedView and ShowDate give (Day 1, Week 7, Month its days, Year its days, TimeLine 30 days
' from the shown date). Each appointment of the CalendarModel is a bar in its owner's row,
' coloured by CategoryColor and labelled with its Subject.
' A press selects the owner row, the appointment and (left button, dragging) a range of days.
' MouseUp, MouseClick, DoubleClick, ItemClick and ItemDoubleClick come with the AppointmentView
' under the pointer as sender, else the TimeLineHeaderPanel (time-line header) or the view object
' (BaseView, MonthView, YearView or TimeLineView), whose GetViewAreaFromPoint tells the area.
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Globalization
Imports System.Windows.Forms
Imports DevComponents.Schedule.Model

Namespace DevComponents.DotNetBar.Schedule

    Public Class CalendarView
        Inherits Control

        Private Const OwnerWidth As Integer = 180
        Private Const LaneHeight As Integer = 18
        Private Const RowPadding As Integer = 4
        Private Shared ReadOnly AltRowBrush As New SolidBrush(Color.FromArgb(247, 248, 250))

        Private _model As CalendarModel
        Private ReadOnly _owners As New OwnerCollection()
        Private _view As eCalendarView = eCalendarView.Day
        Private _date As Date = Date.Today
        Private _selectedOwner As Integer = -1
        Private _selStart As Date?
        Private _selEnd As Date?
        Private _selectedApp As Appointment
        Private _dragAnchor As Date?
        Private _downPoint As Point
        Private _hoverApp As Appointment

        Private ReadOnly _scroll As New VScrollBar()
        Private ReadOnly _tip As New ToolTip()
        Private ReadOnly _baseView As BaseView
        Private ReadOnly _monthView As MonthView
        Private ReadOnly _yearView As YearView
        Private ReadOnly _timeLineView As TimeLineView
        Private ReadOnly _headerPanel As TimeLineHeaderPanel

        ' Layout of the rows and bars, rebuilt when anything shown changes.
        Private _layoutDirty As Boolean = True
        Private ReadOnly _rowTops As New List(Of Integer)
        Private ReadOnly _rowHeights As New List(Of Integer)
        Private ReadOnly _bars As New List(Of KeyValuePair(Of Appointment, Rectangle))
        Private _rowsHeight As Integer

        Public Event ItemClick As EventHandler
        Public Event ItemDoubleClick As MouseEventHandler
        Public Shadows Event MouseUp As MouseEventHandler
        Public Shadows Event MouseClick As MouseEventHandler
        Public Shadows Event DoubleClick As EventHandler

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
            SetStyle(ControlStyles.StandardClick Or ControlStyles.StandardDoubleClick Or ControlStyles.Selectable, True)
            _baseView = New BaseView(Me)
            _monthView = New MonthView(Me)
            _yearView = New YearView(Me)
            _timeLineView = New TimeLineView(Me)
            _headerPanel = New TimeLineHeaderPanel(Me)
            _scroll.Dock = DockStyle.Right
            AddHandler _scroll.ValueChanged, Sub(s, e) Invalidate()
            Controls.Add(_scroll)
            AddHandler _owners.Changed, AddressOf OwnersChanged
            _model = New CalendarModel()
            AddHandler _model.Changed, AddressOf ModelChanged
        End Sub

        Public Property CalendarModel As CalendarModel
            Get
                Return _model
            End Get
            Set(ByVal value As CalendarModel)
                If _model IsNot Nothing Then RemoveHandler _model.Changed, AddressOf ModelChanged
                _model = value
                If _model IsNot Nothing Then AddHandler _model.Changed, AddressOf ModelChanged
                _selectedApp = Nothing
                Relayout()
            End Set
        End Property

        ' The owner keys shown, one row each.
        Public ReadOnly Property DisplayedOwners As OwnerCollection
            Get
                Return _owners
            End Get
        End Property

        Public Property SelectedOwnerIndex As Integer
            Get
                Return _selectedOwner
            End Get
            Set(ByVal value As Integer)
                _selectedOwner = value
                Invalidate()
            End Set
        End Property

        ' The owner of the selected row, or "" when no row is selected.
        Public ReadOnly Property SelectedOwner As String
            Get
                If _selectedOwner >= 0 AndAlso _selectedOwner < _owners.Count Then Return _owners(_selectedOwner)
                Return ""
            End Get
        End Property

        Public Property SelectedView As eCalendarView
            Get
                Return _view
            End Get
            Set(ByVal value As eCalendarView)
                _view = value
                Relayout()
            End Set
        End Property

        ' Moves the shown dates so that they hold the given date.
        Public Sub ShowDate(ByVal d As Date)
            _date = d
            Relayout()
        End Sub

        Public Property DateSelectionStart As Date?
            Get
                Return _selStart
            End Get
            Set(ByVal value As Date?)
                _selStart = value
                Invalidate()
            End Set
        End Property

        Public Property DateSelectionEnd As Date?
            Get
                Return _selEnd
            End Get
            Set(ByVal value As Date?)
                _selEnd = value
                Invalidate()
            End Set
        End Property

        ' The day under a point of the grid, as start and end (the next day).
        Public Function GetDateSelectionFromPoint(ByVal pt As Point, ByRef startDate As Date, ByRef endDate As Date) As Boolean
            If RowAt(pt.Y) < 0 Then Return False
            Dim d As Date? = DayAt(pt.X)
            If Not d.HasValue Then Return False
            startDate = d.Value
            endDate = d.Value.AddDays(1)
            Return True
        End Function

        ' These view settings are kept for the callers; the plain grid has no all-day panel,
        ' page navigator or condensed view.
        Public Property FixedAllDayPanelHeight As Integer = -1
        Public Property TimeLineShowPageNavigation As Boolean = True
        Public Property TimeLineCondensedViewVisibility As eCondensedViewVisibility = eCondensedViewVisibility.Hidden
        Public Property TimeLineInterval As Integer = 1
        Public Property TimeLinePeriod As eTimeLinePeriod = eTimeLinePeriod.Days
        Public Property TimeLineShowPeriodHeader As Boolean = True
        Public Property YearViewShowGridLines As Boolean = True

        Friend Property SelectedAppointment As Appointment
            Get
                Return _selectedApp
            End Get
            Set(ByVal value As Appointment)
                _selectedApp = value
                Invalidate()
            End Set
        End Property

        Private Sub ModelChanged(ByVal sender As Object, ByVal e As EventArgs)
            Relayout()
        End Sub

        Private Sub OwnersChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _selectedOwner >= _owners.Count Then _selectedOwner = _owners.Count - 1
            Relayout()
        End Sub

        Private Sub Relayout()
            _layoutDirty = True
            Invalidate()
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            Relayout()
        End Sub

#Region " Geometry "

        Private ReadOnly Property HeaderHeight As Integer
            Get
                Return If(_view = eCalendarView.TimeLine, 40, 24)
            End Get
        End Property

        Private ReadOnly Property ContentRight As Integer
            Get
                Return ClientSize.Width - If(_scroll.Visible, _scroll.Width, 0)
            End Get
        End Property

        ' The first day shown and the number of days.
        Private Sub GetRange(ByRef first As Date, ByRef days As Integer)
            Dim d As Date = _date.Date
            ' Each view here is one row of whole-day columns per owner, with no time slots. The
            ' library's views look different: Day and Week show appointments by time of day, Month
            ' shows a grid of weeks, and Year shows small month calendars.
            Select Case _view
                Case eCalendarView.Week
                    Dim fd As DayOfWeek = CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek
                    first = d.AddDays(-((7 + d.DayOfWeek - fd) Mod 7))
                    days = 7
                Case eCalendarView.Month
                    first = New Date(d.Year, d.Month, 1)
                    days = Date.DaysInMonth(d.Year, d.Month)
                Case eCalendarView.Year
                    first = New Date(d.Year, 1, 1)
                    days = If(Date.IsLeapYear(d.Year), 366, 365)
                ' This time line always has 30 whole-day columns starting at the shown date, and
                ' it never reads TimeLinePeriod or TimeLineInterval. The library's time line uses
                ' those two settings to set how much time each column spans.
                Case eCalendarView.TimeLine
                    first = d
                    days = 30
                Case Else
                    first = d
                    days = 1
            End Select
        End Sub

        Private Function ColumnWidth(ByVal days As Integer) As Single
            Return Math.Max(1, ContentRight - OwnerWidth) / CSng(days)
        End Function

        Private Function XOf(ByVal t As Date, ByVal first As Date, ByVal colW As Single) As Single
            Return OwnerWidth + CSng((t - first).TotalDays) * colW
        End Function

        Private Sub EnsureLayout()
            If Not _layoutDirty Then Return
            _layoutDirty = False
            Dim first As Date, days As Integer
            GetRange(first, days)
            Dim last As Date = first.AddDays(days)

            Dim byOwner As New Dictionary(Of String, List(Of Appointment))
            If _model IsNot Nothing Then
                For Each a As Appointment In _model.Appointments
                    If a.EndTime <= first OrElse a.StartTime >= last Then Continue For
                    Dim key As String = If(a.OwnerKey, "")
                    If Not byOwner.ContainsKey(key) Then byOwner(key) = New List(Of Appointment)
                    byOwner(key).Add(a)
                Next
            End If

            ' Rows first: each owner's appointments go in lanes, one above the other where they overlap.
            _rowTops.Clear()
            _rowHeights.Clear()
            _bars.Clear()
            Dim placed As New List(Of Tuple(Of Appointment, Integer))
            Dim top As Integer = 0
            For Each owner As String In _owners
                Dim lanes As New List(Of Date)
                Dim apps As List(Of Appointment) = Nothing
                If owner IsNot Nothing AndAlso byOwner.TryGetValue(owner, apps) Then
                    apps.Sort(Function(x, y) x.StartTime.CompareTo(y.StartTime))
                    For Each a As Appointment In apps
                        Dim lane As Integer = lanes.FindIndex(Function(endT) endT <= a.StartTime)
                        If lane < 0 Then
                            lane = lanes.Count
                            lanes.Add(a.EndTime)
                        Else
                            lanes(lane) = a.EndTime
                        End If
                        placed.Add(Tuple.Create(a, top + RowPadding \ 2 + lane * LaneHeight))
                    Next
                End If
                Dim h As Integer = Math.Max(26, RowPadding + Math.Max(1, lanes.Count) * LaneHeight)
                _rowTops.Add(top)
                _rowHeights.Add(h)
                top += h
            Next
            _rowsHeight = top

            ' The scroll bar shows only when the rows do not fit; then the columns take the width left.
            Dim visible As Integer = Math.Max(1, ClientSize.Height - HeaderHeight)
            _scroll.Visible = _rowsHeight > visible
            _scroll.Maximum = Math.Max(0, _rowsHeight - 1)
            _scroll.LargeChange = visible
            _scroll.SmallChange = LaneHeight
            If Not _scroll.Visible Then _scroll.Value = 0
            If _scroll.Value > Math.Max(0, _rowsHeight - visible) Then _scroll.Value = Math.Max(0, _rowsHeight - visible)

            Dim colW As Single = ColumnWidth(days)
            For Each p As Tuple(Of Appointment, Integer) In placed
                Dim a As Appointment = p.Item1
                Dim x1 As Single = XOf(If(a.StartTime < first, first, a.StartTime), first, colW)
                Dim x2 As Single = XOf(If(a.EndTime > last, last, a.EndTime), first, colW)
                Dim r As New Rectangle(CInt(x1), p.Item2, Math.Max(3, CInt(x2 - x1)), LaneHeight - 2)
                _bars.Add(New KeyValuePair(Of Appointment, Rectangle)(a, r))
            Next
            ' Setting the scroll bar above can paint the control before the bars are placed.
            Invalidate()
        End Sub

        ' The row under a client y, or -1.
        Private Function RowAt(ByVal y As Integer) As Integer
            EnsureLayout()
            If y < HeaderHeight Then Return -1
            Dim yc As Integer = y - HeaderHeight + _scroll.Value
            For i As Integer = 0 To _rowTops.Count - 1
                If yc >= _rowTops(i) AndAlso yc < _rowTops(i) + _rowHeights(i) Then Return i
            Next
            Return -1
        End Function

        ' The day under a client x of the grid, or Nothing over the owner column.
        Private Function DayAt(ByVal x As Integer) As Date?
            If x < OwnerWidth OrElse x >= ContentRight Then Return Nothing
            Dim first As Date, days As Integer
            GetRange(first, days)
            Dim i As Integer = CInt(Math.Floor((x - OwnerWidth) / ColumnWidth(days)))
            Return first.AddDays(Math.Max(0, Math.Min(days - 1, i)))
        End Function

        Private Function BarAt(ByVal pt As Point) As Appointment
            EnsureLayout()
            If pt.Y < HeaderHeight Then Return Nothing
            Dim p As New Point(pt.X, pt.Y - HeaderHeight + _scroll.Value)
            For i As Integer = _bars.Count - 1 To 0 Step -1
                If _bars(i).Value.Contains(p) Then Return _bars(i).Key
            Next
            Return Nothing
        End Function

        Friend Function CurrentView() As BaseView
            Select Case _view
                Case eCalendarView.Month : Return _monthView
                Case eCalendarView.Year : Return _yearView
                Case eCalendarView.TimeLine : Return _timeLineView
                Case Else : Return _baseView
            End Select
        End Function

        ' What the events give as sender for a point.
        Private Function SenderAt(ByVal pt As Point) As Object
            Dim a As Appointment = BarAt(pt)
            If a IsNot Nothing Then Return New AppointmentView(Me, a)
            If _view = eCalendarView.TimeLine AndAlso pt.Y < HeaderHeight AndAlso pt.X >= OwnerWidth Then Return _headerPanel
            Return CurrentView()
        End Function

        ' The area of the view under a point; 0 where no area applies (the top-left corner).
        Friend Function AreaAt(ByVal pt As Point) As eViewArea
            If pt.Y < HeaderHeight Then
                If pt.X < OwnerWidth Then Return CType(0, eViewArea)
                Select Case _view
                    Case eCalendarView.Year : Return eViewArea.InMonthHeader
                    Case eCalendarView.TimeLine : Return If(pt.Y < HeaderHeight \ 2, eViewArea.InPeriodHeader, eViewArea.InIntervalHeader)
                    Case Else : Return eViewArea.InDayOfWeekHeader
                End Select
            End If
            If pt.X < OwnerWidth Then Return eViewArea.InTab
            Return eViewArea.InContent
        End Function

#End Region

#Region " Mouse "

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            _downPoint = e.Location
            Dim row As Integer = RowAt(e.Y)
            If row >= 0 Then _selectedOwner = row
            _selectedApp = BarAt(e.Location)
            If e.Button = MouseButtons.Left AndAlso row >= 0 Then
                Dim d As Date? = DayAt(e.X)
                If d.HasValue Then
                    _dragAnchor = d
                    _selStart = d
                    _selEnd = d.Value.AddDays(1)
                End If
            End If
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If _dragAnchor.HasValue AndAlso e.Button = MouseButtons.Left Then
                Dim d As Date? = DayAt(Math.Max(OwnerWidth, Math.Min(ContentRight - 1, e.X)))
                If d.HasValue Then
                    _selStart = If(d.Value < _dragAnchor.Value, d.Value, _dragAnchor.Value)
                    _selEnd = If(d.Value < _dragAnchor.Value, _dragAnchor.Value, d.Value).AddDays(1)
                    Invalidate()
                End If
            End If
            Dim a As Appointment = BarAt(e.Location)
            If a IsNot _hoverApp Then
                _hoverApp = a
                If a Is Nothing Then
                    _tip.SetToolTip(Me, "")
                Else
                    _tip.SetToolTip(Me, a.Subject & vbLf & a.Description & vbLf & a.Tooltip)
                End If
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            _dragAnchor = Nothing
            MyBase.OnMouseUp(e)
            RaiseEvent MouseUp(SenderAt(e.Location), e)
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim s As Object = SenderAt(e.Location)
            RaiseEvent MouseClick(s, e)
            If RowAt(e.Y) >= 0 Then RaiseEvent ItemClick(s, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            RaiseEvent ItemDoubleClick(SenderAt(e.Location), e)
        End Sub

        Protected Overrides Sub OnDoubleClick(ByVal e As EventArgs)
            MyBase.OnDoubleClick(e)
            RaiseEvent DoubleClick(SenderAt(_downPoint), e)
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If Not _scroll.Visible Then Return
            Dim maxValue As Integer = Math.Max(0, _scroll.Maximum - _scroll.LargeChange + 1)
            _scroll.Value = Math.Max(0, Math.Min(maxValue, _scroll.Value - Math.Sign(e.Delta) * 3 * LaneHeight))
        End Sub

#End Region

#Region " Painting "

        Friend Shared Function CategoryToColor(ByVal name As String) As Color
            Select Case If(name, "").Trim().ToLowerInvariant()
                Case "", "default" : Return Color.FromArgb(196, 204, 216)
                Case "red" : Return Color.FromArgb(236, 112, 112)
                Case "green" : Return Color.FromArgb(112, 192, 112)
                Case "blue" : Return Color.FromArgb(112, 152, 228)
                Case "orange" : Return Color.FromArgb(245, 168, 76)
                Case "purple" : Return Color.FromArgb(172, 126, 212)
                Case "yellow" : Return Color.FromArgb(240, 216, 84)
            End Select
            Dim c As Color = Color.FromName(name.Trim())
            Return If(c.IsKnownColor, c, Color.FromArgb(196, 204, 216))
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            EnsureLayout()
            Dim g As Graphics = e.Graphics
            Dim first As Date, days As Integer
            GetRange(first, days)
            Dim colW As Single = ColumnWidth(days)
            Dim right As Integer = ContentRight
            Dim headerH As Integer = HeaderHeight
            Dim offset As Integer = headerH - _scroll.Value

            g.SetClip(New Rectangle(0, headerH, right, Math.Max(0, ClientSize.Height - headerH)))
            Using fmt As New StringFormat() With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                ' Rows: owner cell, weekend shading, and the date selection of the selected row.
                For i As Integer = 0 To _rowTops.Count - 1
                    Dim y As Integer = _rowTops(i) + offset
                    Dim h As Integer = _rowHeights(i)
                    If y > ClientSize.Height Then Exit For
                    If y + h < headerH Then Continue For
                    Dim selected As Boolean = (i = _selectedOwner)
                    g.FillRectangle(If(i Mod 2 = 0, Brushes.White, AltRowBrush), OwnerWidth, y, right - OwnerWidth, h)
                    For d As Integer = 0 To days - 1
                        Dim dow As DayOfWeek = first.AddDays(d).DayOfWeek
                        If dow = DayOfWeek.Saturday OrElse dow = DayOfWeek.Sunday Then
                            Using b As New SolidBrush(Color.FromArgb(236, 238, 242))
                                g.FillRectangle(b, OwnerWidth + d * colW, y, colW, h)
                            End Using
                        End If
                    Next
                    If selected AndAlso _selStart.HasValue AndAlso _selEnd.HasValue Then
                        Dim x1 As Single = XOf(If(_selStart.Value < first, first, _selStart.Value), first, colW)
                        Dim x2 As Single = XOf(If(_selEnd.Value > first.AddDays(days), first.AddDays(days), _selEnd.Value), first, colW)
                        If x2 > x1 Then
                            Using b As New SolidBrush(Color.FromArgb(204, 226, 250))
                                g.FillRectangle(b, x1, y, x2 - x1, h)
                            End Using
                        End If
                    End If
                    g.FillRectangle(If(selected, SystemBrushes.Highlight, SystemBrushes.Control), 0, y, OwnerWidth, h)
                    g.DrawString(_owners(i), Font, If(selected, SystemBrushes.HighlightText, SystemBrushes.ControlText), New RectangleF(4, y, OwnerWidth - 6, h), fmt)
                    g.DrawLine(SystemPens.ControlLight, 0, y + h - 1, right, y + h - 1)
                Next

                ' Day lines, where the columns are wide enough to tell apart.
                If colW >= 4 OrElse _view = eCalendarView.Year Then
                    For d As Integer = 0 To days
                        If colW < 4 AndAlso first.AddDays(d).Day <> 1 Then Continue For
                        Dim x As Single = OwnerWidth + d * colW
                        g.DrawLine(SystemPens.ControlLight, x, headerH, x, Math.Min(ClientSize.Height, offset + _rowsHeight))
                    Next
                End If
                g.DrawLine(SystemPens.ControlDark, OwnerWidth - 1, headerH, OwnerWidth - 1, Math.Min(ClientSize.Height, offset + _rowsHeight))

                ' Appointments.
                For Each kv As KeyValuePair(Of Appointment, Rectangle) In _bars
                    Dim r As Rectangle = kv.Value
                    r.Offset(0, offset)
                    If r.Bottom < headerH OrElse r.Top > ClientSize.Height Then Continue For
                    Dim c As Color = CategoryToColor(kv.Key.CategoryColor)
                    Using b As New SolidBrush(c)
                        g.FillRectangle(b, r)
                    End Using
                    Using p As New Pen(ControlPaint.Dark(c), If(kv.Key Is _selectedApp, 2, 1))
                        g.DrawRectangle(p, r)
                    End Using
                    g.DrawString(kv.Key.Subject, Font, Brushes.Black, New RectangleF(r.X + 2, r.Y, Math.Max(0, r.Width - 3), r.Height), fmt)
                Next
            End Using
            g.ResetClip()

            PaintHeader(g, first, days, colW, right, headerH)
        End Sub

        Private Sub PaintHeader(ByVal g As Graphics, ByVal first As Date, ByVal days As Integer, ByVal colW As Single, ByVal right As Integer, ByVal headerH As Integer)
            g.FillRectangle(SystemBrushes.Control, 0, 0, right, headerH)
            Using fmt As New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                Dim corner As String = first.ToString("yyyy-MM-dd")
                If days > 1 Then corner &= " - " & first.AddDays(days - 1).ToString("yyyy-MM-dd")
                g.DrawString(corner, Font, SystemBrushes.ControlText, New RectangleF(0, 0, OwnerWidth, headerH), fmt)

                Dim dayTop As Integer = 0
                If _view = eCalendarView.Year OrElse _view = eCalendarView.TimeLine Then
                    ' One span per month.
                    Dim spanH As Integer = If(_view = eCalendarView.Year, headerH, headerH \ 2)
                    Dim d As Integer = 0
                    While d < days
                        Dim monthStart As Date = first.AddDays(d)
                        Dim n As Integer = Math.Min(days - d, Date.DaysInMonth(monthStart.Year, monthStart.Month) - monthStart.Day + 1)
                        Dim r As New RectangleF(OwnerWidth + d * colW, 0, n * colW, spanH)
                        g.DrawString(monthStart.ToString(If(_view = eCalendarView.Year, "MMM", "yyyy-MM")), Font, SystemBrushes.ControlText, r, fmt)
                        g.DrawLine(SystemPens.ControlDark, r.X, 0, r.X, spanH)
                        d += n
                    End While
                    dayTop = spanH
                End If
                If _view <> eCalendarView.Year Then
                    For d As Integer = 0 To days - 1
                        Dim day As Date = first.AddDays(d)
                        Dim text As String
                        If colW >= 110 Then
                            text = day.ToString("ddd yyyy-MM-dd")
                        ElseIf colW >= 70 Then
                            text = day.ToString("ddd M/d")
                        ElseIf colW >= 16 Then
                            text = day.Day.ToString()
                        Else
                            text = ""
                        End If
                        Dim r As New RectangleF(OwnerWidth + d * colW, dayTop, colW, headerH - dayTop)
                        If day = Date.Today Then g.FillRectangle(Brushes.LightYellow, r)
                        g.DrawString(text, Font, SystemBrushes.ControlText, r, fmt)
                        g.DrawLine(SystemPens.ControlDark, r.X, dayTop, r.X, headerH)
                    Next
                End If
            End Using
            g.DrawLine(SystemPens.ControlDark, 0, headerH - 1, right, headerH - 1)
        End Sub

#End Region

    End Class

    ' The owner keys of a CalendarView.
    Public Class OwnerCollection
        Inherits Collection(Of String)

        Friend Event Changed As EventHandler

        Public Sub AddRange(ByVal owners As String())
            For Each o As String In owners
                Add(o)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As String)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As String)
            MyBase.SetItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace
