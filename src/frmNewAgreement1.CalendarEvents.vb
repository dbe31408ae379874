' Event handlers for a form built around a DevComponents CalendarView: they fill and pop up the
' timeline interval menu, change or remove appointments from the appointment menu, check input
' before opening frmBooking modally, reload appointments from the four combo-box filters, and
' switch the calendar's view mode. Label8 is shared state: right-clicking the calendar and the
' add-appointment menu item both write the selected owner into it, and its TextChanged handler
' refills DataTable1 from that text. The interval menu is rebuilt on every header mouse-up: extra
' items are cleared first, the period-specific values are added, and only then is the menu shown.
Imports DevComponents.Schedule.Model
Imports DevComponents.DotNetBar.Schedule
Imports DevComponents.DotNetBar
Imports DevComponents.Schedule.Rendering
Imports DevComponents.Schedule.Model.ScheduleHelper

Partial Public Class frmNewAgreement1
    Inherits System.Windows.Forms.Form

    Private Sub ShowContextMenu(ByVal cm As ButtonItem)
        ' Control.MousePosition is in screen coordinates, so the menu opens where the cursor is,
        ' whichever control raised the event.
        Dim p As Point = Control.MousePosition
        cm.Popup(p)
    End Sub

    Private Sub InIntervalHeaderMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Removes items from the end down to index 3, so the first three sub-items stay and the
        ' added interval values from the previous popup are dropped. Going backwards keeps the
        ' remaining indexes valid during each RemoveAt.
        For i As Integer = IntervalHeaderContextMenu.SubItems.Count - 1 To 3 Step -1
            IntervalHeaderContextMenu.SubItems.RemoveAt(i)
        Next
        ' The period-header label and its show button appear only while the timeline's period
        ' header is hidden.
        lblPeriodHeader2.Visible = Not (CalendarView1.TimeLineShowPeriodHeader)
        btnIntervalHeaderShow.Visible = Not (CalendarView1.TimeLineShowPeriodHeader)

        ' Only these four periods get interval values; any other period shows the menu with just
        ' its first three items.
        Select Case CalendarView1.TimeLinePeriod
            Case eTimeLinePeriod.Minutes : AddIntervalMinutes()
            Case eTimeLinePeriod.Hours : AddIntervalHours()
            Case eTimeLinePeriod.Days : AddIntervalDays()
            Case eTimeLinePeriod.Years : AddIntervalYears()
        End Select

        ' Showing Interval context menu
        ShowContextMenu(IntervalHeaderContextMenu)
    End Sub
    ''' <summary>
    ''' Offers only the divisors of 60, so intervals divide an hour evenly: 1, 2, 3, 4, 5, 6, 10,
    ''' 12, 15, 20, 30 and 60, twelve items.
    ''' </summary>
    Private Sub AddIntervalMinutes()
        For i As Integer = 1 To 60
            If (60 Mod i = 0) Then
                AddIntervalItem(i)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Offers only the divisors of 24: 1, 2, 3, 4, 6, 8, 12 and 24.
    ''' </summary>
    Private Sub AddIntervalHours()
        For i As Integer = 1 To 24
            If ((24 Mod i) = 0) Then
                AddIntervalItem(i)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Offers 1 to 10, then multiples of 30 below 199 (30, 60, 90, 120, 150, 180), then 365.
    ''' </summary>
    Private Sub AddIntervalDays()
        For i As Integer = 1 To 10
            AddIntervalItem(i)
        Next
        For i As Integer = 30 To 199 Step 30
            AddIntervalItem(i)
        Next
        AddIntervalItem(365)
    End Sub
    Private Sub AddIntervalYears()
        For i As Integer = 1 To 10
            AddIntervalItem(i)
        Next
    End Sub
    ''' <summary>
    ''' The caption is the bare number, which bi_IntervalClick parses back into the interval. The
    ''' item matching the current TimeLineInterval is shown checked.
    ''' </summary>
    Private Sub AddIntervalItem(ByVal i As Integer)
        Dim b As New ButtonItem("", i.ToString())
        AddHandler b.Click, AddressOf bi_IntervalClick
        If (CalendarView1.TimeLineInterval = i) Then
            b.Checked = True
        End If
        IntervalHeaderContextMenu.SubItems.Add(b)
    End Sub
    Private Sub bi_IntervalClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer
        Dim mi As ButtonItem = TryCast(sender, ButtonItem)
        ' A caption that does not parse as an integer leaves the interval unchanged.
        If (Integer.TryParse(mi.Text, i)) Then
            CalendarView1.TimeLineInterval = i
        End If
    End Sub

    Private Sub miDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AppDeleteContextItem.Click
        Dim mi As ButtonItem = TryCast(sender, ButtonItem)
        ' Relies on the parent menu's Tag holding the AppointmentView that was clicked; any other
        ' Tag leaves the model untouched.
        Dim avp As AppointmentView = _
            TryCast(mi.Parent.Tag, AppointmentView)
        If Not (avp Is Nothing) Then
            ' Removing the appointment from the model is what takes it off the calendar.
            Me.CalendarView1.CalendarModel.Appointments.Remove(avp.Appointment)
        End If
    End Sub

    ''' <summary>
    ''' Builds an appointment for the currently selected owner with the customer text as subject.
    ''' Adding it to CalendarModel.Appointments makes it appear in the view, and it is returned so
    ''' the caller can change it further.
    ''' </summary>
    Public Function AddNewAppointment1(ByVal startDate As Date, ByVal endDate As Date, ByVal sCus As String, ByVal sDes As String) As Appointment
        Dim apt As New Appointment()
        apt.StartTime = startDate
        apt.EndTime = endDate
        apt.OwnerKey = CalendarView1.SelectedOwner
        apt.Subject = sCus
        apt.Description = sDes
        apt.Tooltip = "This is a Custom tooltip for this new appointment"
        ' Add appointment to the calendar model
        CalendarView1.CalendarModel.Appointments.Add(apt)
        Return apt
    End Function

    Private Sub InContentAddAppContextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InContentAddAppContextItem.Click
        Dim dtm1 As Date
        dtm1 = DateTimePicker1.Value
        Dim dtm2 As Date
        dtm2 = DateTimePicker2.Value

        Dim d As Date
        Dim dayAfterTom As Date
        ' Default span: midnight today plus three days plus five hours, so the start is 05:00
        ' three days ahead and the end 07:30 the same day.
        d = Date.Today
        d = d.AddDays(3)
        dayAfterTom = d.AddHours(5)

        Dim dayAfterTom4 As Date
        dayAfterTom4 = dayAfterTom.AddHours(2.5)

        ' No plate number stops here with a message; nothing is loaded or opened.
        If TextBox7.Text = "" Then
            MsgBox("Plate Number cannot be empty!", MsgBoxStyle.Exclamation, "Message")
        Else
            ' Clearing first makes the text change twice, so Label8_TextChanged reloads the
            ' booking data even when the owner is the same as last time. The first change also
            ' runs the fill with an empty key.
            Label8.Text = ""
            Label8.Text = CalendarView1.SelectedOwner.ToString


            ' A selected range on the calendar replaces the default start and end only when both
            ' ends are set.
            If CalendarView1.DateSelectionStart.HasValue AndAlso CalendarView1.DateSelectionEnd.HasValue Then
                dayAfterTom = CalendarView1.DateSelectionStart.Value
                dayAfterTom4 = CalendarView1.DateSelectionEnd.Value
            End If

            ' ShowDialog blocks until frmBooking closes.
            My.Forms.frmBooking.ShowDialog()

        End If
    End Sub

    Private Sub CategoryColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AppCatBlue.Click, AppCatDefault.Click, _
         AppCatGreen.Click, AppCatOrange.Click, AppCatPurple.Click, AppCatRed.Click, AppCatYellow.Click
        Dim mi As ButtonItem = TryCast(sender, ButtonItem)
        Dim avp As AppointmentView = _
            TryCast(mi.Parent.Tag, AppointmentView)
        If Not (avp Is Nothing) Then
            ' The clicked item's caption becomes the category colour string, so each of the seven
            ' items must be captioned with the colour name the scheduler expects.
            avp.Appointment.CategoryColor = mi.Text
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim days As Long
        ' Day count from pick-up to return; a return on the same date as pick-up or earlier gives
        ' less than 1 and is rejected.
        days = DateDiff(DateInterval.Day, DateTimePicker1.Value, DateTimePicker2.Value)
        If days < 1 Then
            MsgBox("Pick-up time cannot be later than the return time!", MsgBoxStyle.Exclamation, "Message")
        ElseIf TextBox6.Text = "" Then
            MsgBox("Plate Number cannot be empty!", MsgBoxStyle.Exclamation, "Message")
        Else
            My.Forms.frmBooking.ShowDialog()
        End If
    End Sub

    Private Sub Label8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.TextChanged
        Try
            ' Label8's text is the booking key. A concurrency error is shown, and so is any other
            ' exception.
            Me.DataTable1TableAdapter.FillByBooking(ECar2011DataSet2.DataTable1, Label8.Text)
        Catch ex As DBConcurrencyException
            ' Both handlers show only the message text in the same box. The general clause follows
            ' the specific one, since the reverse order would leave the concurrency clause
            ' unreachable.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' 车型年款 shows the year of the purchase date that its binding gives it (Mono's Binding
    ''' ignores a format string); frmBooking saves that text as the agreement's VeYear.
    ''' </summary>
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        Try
            ' Setting Text here raises TextChanged again. On that pass the year text either fails
            ' to convert into the empty Catch or formats to the same text, which raises no further
            ' event, so the recursion ends. Text that is not a date is left as typed.
            TextBox8.Text = Format(CDate(TextBox8.Text), "yyyy")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmBook_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' ComboBox1, 2, 3 and 4 are passed as the class, location, make and model arguments. Each
        ' block tests a different empty/filled pattern, so at most one runs. Every block reloads
        ' appointments, then calls the six Show methods in the same order. Five patterns match no
        ' block and do nothing: model alone, and model with class, with location, with class and
        ' location, or with class and make.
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

        ' Make and model with class and location empty; the next block adds location.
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

    Private Sub CalendarView1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CalendarView1.MouseClick
        ' Same clear-then-set as the add-appointment item, so a right click always reloads the
        ' booking table for the selected owner.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Label8.Text = ""
            Label8.Text = CalendarView1.SelectedOwner.ToString
        End If
    End Sub

    Private Sub frmNewAgreement1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Disposes the form as closing starts; a disposed instance cannot be shown again, so later
        ' use needs a new one.
        Me.Dispose()

    End Sub

    Private Sub ComboBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.Click

    End Sub

    Private Sub ComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.Click

    End Sub

    Private Sub ComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.Click

    End Sub

    Private Sub ComboBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.Click

    End Sub

    Private Sub ComboBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.TextChanged
        ' Same filter dispatch as Button2_Click, run on every change of ComboBox3, but without the
        ' all-empty and make-plus-model patterns; those leave the calendar as it is. Blocks that
        ' need ComboBox3 empty can still run here when it is cleared.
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

    Private Sub btnTimeLine_Click(sender As Object, e As EventArgs) Handles btnTimeLine.Click
        ' Each of these five buttons only sets SelectedView; the appointments in the model are
        ' unchanged.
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
