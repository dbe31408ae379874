Public Class Vehicle
Private mvarID As Object '本地复制 
Private mvarVehicleTypeID As Object '本地复制 
Private mvarVehicleName As Object '本地复制 
Private mvarVehicleTypeName As Object '本地复制 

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

Public Property VehicleTypeID() As Object
    Get
        If IsReference(mvarVehicleTypeID) Then
            Return mvarVehicleTypeID
        Else
            Return mvarVehicleTypeID
        End If
    End Get
    Set(ByVal vData As Object)
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarVehicleTypeID = vData
        Else
            mvarVehicleTypeID = vData
        End If
    End Set
End Property

Public Property VehicleName() As Object
    Get
        If IsReference(mvarVehicleName) Then
            Return mvarVehicleName
        Else
            Return mvarVehicleName
        End If
    End Get
    Set(ByVal vData As Object)
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarVehicleName = vData
        Else
            mvarVehicleName = vData
        End If
    End Set
End Property

Public Property VehicleTypeName() As Object
    Get
        If IsReference(mvarVehicleTypeName) Then
            Return mvarVehicleTypeName
        Else
            Return mvarVehicleTypeName
        End If
    End Get
    Set(ByVal vData As Object)
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarVehicleTypeName = vData
        Else
            mvarVehicleTypeName = vData
        End If
    End Set
End Property
End Class
