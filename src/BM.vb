''' <summary>
''' Holds five loosely typed values, ID, BH, MC, Phone and FZR, each in a private Object field
''' behind a read-write property, with no validation, conversion or events. Every property returns
''' exactly what was last assigned, and a property never set reads as Nothing. Because all are
''' Object, callers may store any type, and comparisons or arithmetic on them are late-bound in the
''' caller.
''' </summary>
Public Class BM


    'local variable to hold property value
    Private mvarID As Object
    ''' <summary>
    ''' The getter returns its value by assigning to the property name, and both branches of the
    ''' IsReference test return the same field.
    ''' </summary>
    Public Property ID() As Object
        Get
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
        Set(value As Object)
            ' And does not short-circuit, so both IsReference and the TypeOf check run; either
            ' branch stores value as given, so strings, numbers, dates and object references are
            ' all kept unchanged.
            If IsReference(value) And TypeOf value Is String = False Then
                mvarID = value
            Else
                mvarID = value
            End If
        End Set
    End Property

    Private mvarBH As Object
    Public Property BH() As Object
        Get
            If IsReference(mvarBH) Then
                BH = mvarBH
            Else
                BH = mvarBH
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarBH = value
            Else
                mvarBH = value
            End If
        End Set
    End Property

    Private mvarMC As Object
    Public Property MC() As Object
        Get
            If IsReference(mvarMC) Then
                MC = mvarMC
            Else
                MC = mvarMC
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarMC = value
            Else
                mvarMC = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Phone is stored as Object rather than String, so a numeric value keeps its numeric type and
    ''' is not turned into text here.
    ''' </summary>
    Private mvarPhone As Object
    Public Property Phone() As Object
        Get
            If IsReference(mvarPhone) Then
                Phone = mvarPhone
            Else
                Phone = mvarPhone
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarPhone = value
            Else
                mvarPhone = value
            End If
        End Set
    End Property

    Private mvarFZR As Object
    Public Property FZR() As Object
        Get
            If IsReference(mvarFZR) Then
                FZR = mvarFZR
            Else
                FZR = mvarFZR
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarFZR = value
            Else
                mvarFZR = value
            End If
        End Set
    End Property





End Class
