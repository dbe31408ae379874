''' <summary>
''' Holds five untyped values, ID, HName, Price, ZQ and ZKL, each in a private Object field behind a
''' property of the same name. Every accessor does the same thing on both branches of its
''' IsReference test, so values pass through unchanged, and the class does no arithmetic among
''' Price, ZQ and ZKL.
''' </summary>
Public Class HY
    Private mvarID As Object
    Private mvarHName As Object
    ''' <summary>
    ''' This field is separate from the Price field in HWXX; the two classes share no state.
    ''' </summary>
    Private mvarPrice As Object
    Private mvarZQ As Object
    Private mvarZKL As Object

    Public Property ID() As Object
        Get
            If IsReference(mvarID) Then
                Return mvarID
            Else
                Return mvarID
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarID = value
            Else
                mvarID = value
            End If
        End Set
    End Property

    Public Property HName() As Object
        Get
            If IsReference(mvarHName) Then
                Return mvarHName
            Else
                Return mvarHName
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarHName = value
            Else
                mvarHName = value
            End If
        End Set
    End Property

    Public Property Price() As Object
        Get
            If IsReference(mvarPrice) Then
                Return mvarPrice
            Else
                Return mvarPrice
            End If
        End Get
        Set(ByVal value As Object)
            ' A String fails this test but reaches the same assignment in the Else branch, so
            ' Price keeps whatever type the caller supplies: "12.5" stays a String and 12.5 stays
            ' a boxed Double.
            If IsReference(value) And Not TypeOf value Is String Then
                mvarPrice = value
            Else
                mvarPrice = value
            End If
        End Set
    End Property

    Public Property ZQ() As Object
        Get
            If IsReference(mvarZQ) Then
                Return mvarZQ
            Else
                Return mvarZQ
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarZQ = value
            Else
                mvarZQ = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing ties ZKL to Price or ZQ; a caller that derives one from the others must do so itself
    ''' and set each property separately.
    ''' </summary>
    Public Property ZKL() As Object
        Get
            If IsReference(mvarZKL) Then
                Return mvarZKL
            Else
                Return mvarZKL
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarZKL = value
            Else
                mvarZKL = value
            End If
        End Set
    End Property

End Class
