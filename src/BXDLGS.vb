''' <summary>
''' Holds an ID and an MC value as untyped Object fields behind plain read-write properties that
''' return whatever was last assigned, or Nothing before any assignment.
''' </summary>
Public Class BXDLGS


    'local variable to hold property value
    Private mvarID As Object
    Public Property ID() As Object
        Get
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
        Set(value As Object)
            ' The reference-versus-string test picks between two identical assignments, so the
            ' stored value never depends on its type.
            If IsReference(value) And TypeOf value Is String = False Then
                mvarID = value
            Else
                mvarID = value
            End If
        End Set
    End Property

    Private mvarMC As Object
    Public Property MC() As Object
        Get
            If IsReference(mvarMC) Then
                MC = mvarMC
            Else
                MC = mvarMC
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarMC = value
            Else
                mvarMC = value
            End If
        End Set
    End Property


End Class
