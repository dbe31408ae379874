''' <summary>
''' Holds one record's values, including Price, ShuiL and ZongE, as untyped Object fields behind
''' read-write properties of the same names. Each setter stores the incoming value in its own field
''' and each getter returns that field, with both branches of the IsReference test doing the same
''' thing. No property computes, checks or rounds anything. ZongE is never derived here from Price
''' or ShuiL, so callers must keep such values consistent themselves. Fields start as Nothing until
''' assigned.
''' </summary>
Public Class CGXJNR
    ''' <summary>
    ''' Untyped declarations make every field Object, so Price may hold a number, a string or
    ''' Nothing, depending only on what the caller assigned.
    ''' </summary>
    Private mvarID
    Private mvarBH
    Private mvarGuiG
    Private mvarPrice
    Private mvarShuiL
    Private mvarZongE
    Private mvarMC
    Private mvarBM
    Private mvarDescri
    Private mvarGLDD

    Public Property MC()
        Get
            ' The getter returns mvarMC from either branch, whatever the test finds.
            If IsReference(mvarGLDD) Then
                MC = mvarMC
            Else
                MC = mvarMC
            End If
        End Get
        Set(ByVal value)
            ' Any value, String or not, ends in mvarMC because both branches assign it.
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarMC = value
            Else
                mvarMC = value
            End If
        End Set
    End Property

    Public Property GLDD()
        Get
            If IsReference(mvarGLDD) Then
                GLDD = mvarGLDD
            Else
                GLDD = mvarGLDD
            End If
        End Get
        Set(ByVal value)
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarGLDD = value
            Else
                mvarGLDD = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ID has no uniqueness check in this class.
    ''' </summary>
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

    Public Property BH()
        Get
            If IsReference(mvarBH) Then
                BH = mvarBH
            Else
                BH = mvarBH
            End If
        End Get
        Set(ByVal value)
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarBH = value
            Else
                mvarBH = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Price is kept exactly as assigned; no range, sign or currency check is made.
    ''' </summary>
    Public Property Price()
        Get
            If IsReference(mvarPrice) Then
                Price = mvarPrice
            Else
                Price = mvarPrice
            End If
        End Get
        Set(ByVal value)
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarPrice = value
            Else
                mvarPrice = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' GuiG is stored with no format check.
    ''' </summary>
    Public Property GuiG()
        Get
            If IsReference(mvarGuiG) Then
                GuiG = mvarGuiG
            Else
                GuiG = mvarGuiG
            End If
        End Get
        Set(ByVal value)
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarGuiG = value
            Else
                mvarGuiG = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ShuiL has no link to the other fields; setting it does not update ZongE.
    ''' </summary>
    Public Property ShuiL()
        Get
            If IsReference(mvarShuiL) Then
                ShuiL = mvarShuiL
            Else
                ShuiL = mvarShuiL
            End If
        End Get
        Set(ByVal value)
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarShuiL = value
            Else
                mvarShuiL = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ZongE is only stored, never computed, so it may disagree with Price and ShuiL.
    ''' </summary>
    Public Property ZongE()
        Get
            If IsReference(mvarZongE) Then
                ZongE = mvarZongE
            Else
                ZongE = mvarZongE
            End If
        End Get
        Set(ByVal value)
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarZongE = value
            Else
                mvarZongE = value
            End If
        End Set
    End Property

    Public Property BM()
        Get
            If IsReference(mvarBM) Then
                BM = mvarBM
            Else
                BM = mvarBM
            End If
        End Get
        Set(ByVal value)
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarBM = value
            Else
                mvarBM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Descri, like the other fields, accepts Nothing and keeps it.
    ''' </summary>
    Public Property Descri()
        Get
            If IsReference(mvarDescri) Then
                Descri = mvarDescri
            Else
                Descri = mvarDescri
            End If
        End Get
        Set(ByVal value)
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarDescri = value
            Else
                mvarDescri = value
            End If
        End Set
    End Property

End Class
