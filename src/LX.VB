Public Class LX
Private mvarID As Object
Private mvarLX As Object

Public Property ID() As Object
    Get
        If IsReference(mvarID) Then
            Return mvarID
        Else
            Return mvarID
        End If
    End Get
    Set(ByVal vData As Object)
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarID = vData
        Else
            mvarID = vData
        End If
    End Set
End Property

Public Property MC() As Object
    Get
        If IsReference(mvarLX) Then
            Return mvarLX
        Else
            Return mvarLX
        End If
    End Get
    Set(ByVal vData As Object)
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarLX = vData
        Else
            mvarLX = vData
        End If
    End Set
End Property
End Class
