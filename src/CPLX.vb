''' <summary>
''' Keeps an ID and an MC value as Object fields exposed by read-write properties, with no checks or
''' conversions on either.
''' </summary>
Public Class CPLX
    Private mvarID
    Private mvarMC

    Public Property ID()
        Get
            ' Either branch returns mvarID unchanged, so the IsReference test does not affect the
            ' result.
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
        Set(ByVal value)
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarID = value
            Else
                mvarID = value
            End If
        End Set
    End Property

    Public Property MC()
        Get
            If IsReference(mvarMC) Then
                MC = mvarMC
            Else
                MC = mvarMC
            End If
        End Get
        Set(ByVal value)
            ' Any value for MC is stored as given.
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarMC = value
            Else
                mvarMC = value
            End If
        End Set
    End Property
End Class
