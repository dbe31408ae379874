''' <summary>
''' Holds seventeen untyped values for one record, each in a private Object field exposed through a
''' property of the same name, and nothing links the fields or checks one against another. Each
''' property follows one pattern: the setter tests IsReference(value) And Not TypeOf value Is
''' String, the getter tests IsReference on a field, and both branches then make the same assignment
''' or return. The result is pass-through storage: what a caller assigns, whether a value type or a
''' reference, is what it reads back, with no conversion or validation. No order of calls is needed,
''' and any property not yet set reads as Nothing.
''' </summary>
Public Class HWXX
    ''' <summary>
    ''' All fields are typed Object and start as Nothing, so Nothing is what any property returns
    ''' before its setter has run.
    ''' </summary>
    Private mvarID As Object
    Private mvarBH As Object
    Private mvarCPLX As Object
    Private mvarCPMC As Object
    Private mvarDKC As Object
    Private mvarGKC As Object
    Private mvarGuiG As Object
    Private mvarTXM As Object
    Private mvarPP As Object
    Private mvarJLDW As Object
    Private mvarJHJ As Object
    Private mvarPrice As Object
    Private mvarPrice1 As Object
    Private mvarPrice2 As Object
    Private mvarPrice3 As Object
    Private mvarPrice4 As Object
    Private mvarDescri As Object
    ''' <summary>
    ''' DKC and GKC come first in the class but behave like every other property here; declaration
    ''' order has no effect on storage or access.
    ''' </summary>
    Public Property DKC() As Object
        Get
            If IsReference(mvarDKC) Then
                Return mvarDKC
            Else
                Return mvarDKC
            End If
        End Get
        Set(ByVal value As Object)
            ' A String fails this test because of the Not TypeOf clause, yet it lands in the Else
            ' branch, which makes the same assignment, so a String, a boxed number and an object
            ' are all stored alike.
            If IsReference(value) And Not TypeOf value Is String Then
                mvarDKC = value
            Else
                mvarDKC = value
            End If
        End Set
    End Property
    Public Property GKC() As Object
        Get
            If IsReference(mvarGKC) Then
                Return mvarGKC
            Else
                Return mvarGKC
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarGKC = value
            Else
                mvarGKC = value
            End If
        End Set
    End Property

    Public Property ID() As Object
        Get
            If IsReference(mvarID) Then
                Return mvarID
            Else
                Return mvarID
            End If
        End Get
        Set(ByVal value As Object)
            ' Assigning an Integer such as 5 boxes it into the Object field; reading ID then
            ' returns that boxed 5, still an Integer and not a String.
            If IsReference(value) And Not TypeOf value Is String Then
                mvarID = value
            Else
                mvarID = value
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
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarBH = value
            Else
                mvarBH = value
            End If
        End Set
    End Property

    Public Property CPLX() As Object
        Get
            If IsReference(mvarCPLX) Then
                Return mvarCPLX
            Else
                Return mvarCPLX
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarCPLX = value
            Else
                mvarCPLX = value
            End If
        End Set
    End Property

    Public Property CPMC() As Object
        Get
            If IsReference(mvarCPMC) Then
                Return mvarCPMC
            Else
                Return mvarCPMC
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarCPMC = value
            Else
                mvarCPMC = value
            End If
        End Set
    End Property

    Public Property GuiG() As Object
        Get
            If IsReference(mvarGuiG) Then
                Return mvarGuiG
            Else
                Return mvarGuiG
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarGuiG = value
            Else
                mvarGuiG = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Because the field is Object and nothing converts it, a value set as a String keeps its text
    ''' exactly, including leading zeros, and one set as a number stays a number.
    ''' </summary>
    Public Property TXM() As Object
        Get
            If IsReference(mvarTXM) Then
                Return mvarTXM
            Else
                Return mvarTXM
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarTXM = value
            Else
                mvarTXM = value
            End If
        End Set
    End Property


    Public Property PP() As Object
        Get
            If IsReference(mvarPP) Then
                Return mvarPP
            Else
                Return mvarPP
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarPP = value
            Else
                mvarPP = value
            End If
        End Set
    End Property


    Public Property JLDW() As Object
        Get
            If IsReference(mvarJLDW) Then
                Return mvarJLDW
            Else
                Return mvarJLDW
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarJLDW = value
            Else
                mvarJLDW = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' As with every property here, no range or format is enforced; an empty String, zero and
    ''' Nothing are all accepted and returned as they are.
    ''' </summary>
    Public Property JHJ() As Object
        Get
            If IsReference(mvarJHJ) Then
                Return mvarJHJ
            Else
                Return mvarJHJ
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarJHJ = value
            Else
                mvarJHJ = value
            End If
        End Set
    End Property

    Public Property Price1() As Object
        Get
            ' This test reads mvarPrice4, but both branches return mvarPrice1, so Price1 always
            ' reads back its own stored value and Price4 has no effect on it.
            If IsReference(mvarPrice4) Then
                Return mvarPrice1
            Else
                Return mvarPrice1
            End If

        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarPrice1 = value
            Else
                mvarPrice1 = value
            End If

        End Set
    End Property

    ''' <summary>
    ''' Price and Price1 to Price4 are five independent fields; none is computed from another, so a
    ''' caller that wants them consistent must set each one itself.
    ''' </summary>
    Public Property Price() As Object

        Get
            If IsReference(mvarPrice) Then
                Return mvarPrice
            Else
                Return mvarPrice
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarPrice = value
            Else
                mvarPrice = value
            End If
        End Set
    End Property



    Public Property Price2() As Object
        Get
            If IsReference(mvarPrice2) Then
                Return mvarPrice2
            Else
                Return mvarPrice2
            End If

        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarPrice2 = value
            Else
                mvarPrice2 = value
            End If

        End Set
    End Property



    Public Property Price3() As Object
        Get
            If IsReference(mvarPrice3) Then
                Return mvarPrice3
            Else
                Return mvarPrice3
            End If

        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarPrice3 = value
            Else
                mvarPrice3 = value
            End If

        End Set
    End Property


    Public Property Price4() As Object
        Get
            If IsReference(mvarPrice4) Then
                Return mvarPrice4
            Else
                Return mvarPrice4
            End If

        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarPrice4 = value
            Else
                mvarPrice4 = value
            End If

        End Set
    End Property
    ''' <summary>
    ''' Descri, like the other properties, may hold any object, so a caller reading it should allow
    ''' for Nothing, which is what it returns when unset.
    ''' </summary>
    Public Property Descri() As Object

        Get
            If IsReference(mvarDescri) Then
                Return mvarDescri
            Else
                Return mvarDescri
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarDescri = value
            Else
                mvarDescri = value
            End If
        End Set
    End Property


End Class
