Public Class RepairShop
Private mvarID As Object '本地复制 
Private mvarRepairShopName As Object '本地复制 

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

Public Property RepairShopName() As Object
    Get
        If IsReference(mvarRepairShopName) Then
            Return mvarRepairShopName
        Else
            Return mvarRepairShopName
        End If
    End Get
    Set(ByVal vData As Object)
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarRepairShopName = vData
        Else
            mvarRepairShopName = vData
        End If
    End Set
End Property
End Class
