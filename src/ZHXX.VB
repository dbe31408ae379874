Public Class ZHXX
'本地复制 
Private mvarID As Object
Private mvarBH As Object
Private mvarMC As Object
Private mvarZH As Object
Private mvarYE As Object
Private mvarDescri As Object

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

Public Property BH() As Object
    Get
        If IsReference(mvarBH) Then
            Return mvarBH
        Else
            Return mvarBH
        End If
    End Get
    Set(ByVal vData As Object)
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarBH = vData
        Else
            mvarBH = vData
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

Public Property ZH() As Object
    Get
        If IsReference(mvarZH) Then
            Return mvarZH
        Else
            Return mvarZH
        End If
    End Get
    Set(ByVal vData As Object)
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarZH = vData
        Else
            mvarZH = vData
        End If
    End Set
End Property

Public Property YE() As Object
    Get
        If IsReference(mvarYE) Then
            Return mvarYE
        Else
            Return mvarYE
        End If
    End Get
    Set(ByVal vData As Object)
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarYE = vData
        Else
            mvarYE = vData
        End If
    End Set
End Property

Public Property Descri() As Object
    Get
        If IsReference(mvarDescri) Then
            Return mvarDescri
        Else
            Return mvarDescri
        End If
    End Get
    Set(ByVal vData As Object)
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarDescri = vData
        Else
            mvarDescri = vData
        End If
    End Set
End Property
End Class
