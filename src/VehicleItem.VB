Public Class VehicleItem
Private mvarID As Object '本地复制 
Private mvarSerialNumber As Object '本地复制 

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

Public Property SerialNumber() As Object
    Get
        If IsReference(mvarSerialNumber) Then
            Return mvarSerialNumber
        Else
            Return mvarSerialNumber
        End If
    End Get
    Set(ByVal vData As Object)
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarSerialNumber = vData
        Else
            mvarSerialNumber = vData
        End If
    End Set
End Property
End Class
