''' <summary>
''' Holds two untyped values, ID and GYS, each in a private Object field behind a property of the
''' same name. Every getter and setter does the same thing on either branch of its IsReference test,
''' so a value is stored and returned exactly as given, and a read before any set yields Nothing.
''' </summary>
Public Class GYSXZ
    Private mvarID As Object
    Private mvarGYS As Object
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

    Public Property GYS() As Object
        Get
            If IsReference(mvarGYS) Then
                Return mvarGYS
            Else
                Return mvarGYS
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarGYS = value
            Else
                mvarGYS = value
            End If
        End Set
    End Property

End Class
