''' <summary>
''' Holds three untyped values, ID, KH and PactID, each in a private Object field behind a property
''' of the same name. Both branches of every getter and setter do the same thing, so values are
''' stored and read back unchanged, and unset ones read as Nothing.
''' </summary>
Public Class Hire
    Private mvarID As Object
    Private mvarKH As Object
    Private mvarPactID As Object
    Public Property ID() As Object
        Get
            If IsReference(mvarID) Then
                Return mvarID
            Else
                Return mvarID
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarID = value
            Else
                mvarID = value
            End If
        End Set
    End Property

    Public Property KH() As Object
        Get
            If IsReference(mvarKH) Then
                Return mvarKH
            Else
                Return mvarKH
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarKH = value
            Else
                mvarKH = value
            End If
        End Set
    End Property

    Public Property PactID() As Object
        Get
            If IsReference(mvarPactID) Then
                Return mvarPactID
            Else
                Return mvarPactID
            End If
        End Get
        Set(ByVal value As Object)
            ' PactID is not checked against any other record; whatever is assigned, including
            ' Nothing, is kept as given.
            If IsReference(value) And Not TypeOf value Is String Then
                mvarPactID = value
            Else
                mvarPactID = value
            End If
        End Set
    End Property

End Class
