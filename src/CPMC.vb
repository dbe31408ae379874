''' <summary>
''' Keeps an ID, a CPLXID and an MC value as untyped Object fields behind read-write properties that
''' store and return each value unchanged.
''' </summary>
Public Class CPMC
    Private mvarID
    ''' <summary>
    ''' CPLXID is held as a plain value; nothing here looks it up or checks that it matches an
    ''' existing ID.
    ''' </summary>
    Private mvarCPLXID
    Private mvarMC

    Public Property ID()
        Get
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

    Public Property CPLXID()
        Get
            If IsReference(mvarCPLXID) Then
                CPLXID = mvarCPLXID
            Else
                CPLXID = mvarCPLXID
            End If
        End Get
        Set(ByVal value)
            ' Either branch assigns the incoming value, so every input reaches mvarCPLXID,
            ' whatever its type.
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarCPLXID = value
            Else
                mvarCPLXID = value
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
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarMC = value
            Else
                mvarMC = value
            End If
        End Set
    End Property
End Class
