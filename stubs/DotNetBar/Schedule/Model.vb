' Stand-in for the DevComponents schedule model (DevComponents.Schedule.Model): a CalendarModel
' holding Appointments, each with start and end, owner key, texts and a category colour name.
' A CalendarView shows the model and redraws when an appointment is added, removed or changed.
Imports System.Collections.ObjectModel

Namespace DevComponents.Schedule.Model

    Public Class CalendarModel
        Private ReadOnly _appointments As AppointmentCollection

        ' Raised when an appointment is added, removed or changed.
        Friend Event Changed As EventHandler

        Public Sub New()
            _appointments = New AppointmentCollection(Me)
        End Sub

        Public ReadOnly Property Appointments As AppointmentCollection
            Get
                Return _appointments
            End Get
        End Property

        Friend Sub NotifyChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class AppointmentCollection
        Inherits Collection(Of Appointment)

        Private ReadOnly _model As CalendarModel

        Friend Sub New(ByVal model As CalendarModel)
            _model = model
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Appointment)
            MyBase.InsertItem(index, item)
            item.Model = _model
            _model.NotifyChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).Model = Nothing
            MyBase.RemoveItem(index)
            _model.NotifyChanged()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As Appointment)
            Me(index).Model = Nothing
            MyBase.SetItem(index, item)
            item.Model = _model
            _model.NotifyChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each a As Appointment In Me
                a.Model = Nothing
            Next
            MyBase.ClearItems()
            _model.NotifyChanged()
        End Sub
    End Class

    Public Class Appointment
        ' Category colour names; a CalendarView draws each in its colour.
        Public Const CategoryDefault As String = ""
        Public Const CategoryRed As String = "Red"
        Public Const CategoryGreen As String = "Green"
        Public Const CategoryBlue As String = "Blue"
        Public Const CategoryOrange As String = "Orange"
        Public Const CategoryPurple As String = "Purple"

        Private _start As Date
        Private _end As Date
        Private _ownerKey As String = ""
        Private _subject As String = ""
        Private _categoryColor As String = CategoryDefault

        Friend Property Model As CalendarModel

        Public Property StartTime As Date
            Get
                Return _start
            End Get
            Set(ByVal value As Date)
                _start = value
                Changed()
            End Set
        End Property

        Public Property EndTime As Date
            Get
                Return _end
            End Get
            Set(ByVal value As Date)
                _end = value
                Changed()
            End Set
        End Property

        ' The DisplayedOwners entry whose row shows this appointment.
        Public Property OwnerKey As String
            Get
                Return _ownerKey
            End Get
            Set(ByVal value As String)
                _ownerKey = value
                Changed()
            End Set
        End Property

        Public Property Subject As String
            Get
                Return _subject
            End Get
            Set(ByVal value As String)
                _subject = value
                Changed()
            End Set
        End Property

        Public Property CategoryColor As String
            Get
                Return _categoryColor
            End Get
            Set(ByVal value As String)
                _categoryColor = value
                Changed()
            End Set
        End Property

        ''' <summary>
        ''' Unlike StartTime, EndTime, OwnerKey, Subject and CategoryColor, setting Description,
        ''' Tooltip or TimeMarkedAs here never calls Changed, so the model raises no Changed event
        ''' and a CalendarView is not told to redraw.
        ''' </summary>
        Public Property Description As String = ""

        Public Property Tooltip As String = ""

        Public Property TimeMarkedAs As String = ""

        ' Appointments here never repeat, so none is an instance of a recurring series.
        Public ReadOnly Property IsRecurringInstance As Boolean
            Get
                Return False
            End Get
        End Property

        Private Sub Changed()
            If Model IsNot Nothing Then Model.NotifyChanged()
        End Sub
    End Class

End Namespace
