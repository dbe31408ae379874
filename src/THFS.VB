Public Class THFS
Private mvarID As Object
Private mvarMC As Object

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
        If IsReference(mvarMC) Then
            Return mvarMC
        Else
            Return mvarMC
        End If
    End Get
    Set(ByVal vData As Object)
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarMC = vData
        Else
            mvarMC = vData
        End If
    End Set
End Property
End Class
