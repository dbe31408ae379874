''' <summary>
''' Holds one record's values as untyped Object fields, each exposed through a read-write property
''' of the same name, with no validation, conversion or rule linking one field to another. Every
''' property follows one pattern: the setter stores the value it is given in its own private field,
''' and the getter returns that field unchanged. An IsReference test runs on each access but never
''' changes the outcome. No field gets a default, so each property reads Nothing until assigned, and
''' callers must convert values to the types they expect.
''' </summary>
Public Class CGXJD
    ''' <summary>
    ''' Declared with no type, so each field is Object and can hold a string, a boxed number, a date
    ''' or any object.
    ''' </summary>
    Private mvarID
    Private mvarBH
    ''' <summary>
    ''' DateOn and DateOff are plain Object values; nothing here requires them to be dates or puts
    ''' one before the other.
    ''' </summary>
    Private mvarDateOn
    Private mvarDateOff
    Private mvarGYS
    Private mvarSHR
    Private mvarEmployee
    Private mvarBM
    Private mvarDescri
    ''' <summary>
    ''' Status is stored as given; no list of allowed values is checked.
    ''' </summary>
    Private mvarStatus
    Private mvarGLDD

    'local variable(s) to hold property value(s)

    Public Property GLDD()
        Get
            ' Both branches return the same field, so the result never depends on whether the
            ' stored value is a reference type.
            If IsReference(mvarGLDD) Then
                GLDD = mvarGLDD
            Else
                GLDD = mvarGLDD
            End If
        End Get
        Set(ByVal value)
            ' IsReference is false for value types and a String is ruled out explicitly, yet both
            ' branches make the same assignment, so any value a caller passes is stored.
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarGLDD = value
            Else
                mvarGLDD = value
            End If
        End Set
    End Property

    Public Property Status()
        Get
            If IsReference(mvarStatus) Then
                Status = mvarStatus
            Else
                Status = mvarStatus
            End If
        End Get
        Set(ByVal value)
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarStatus = value
            Else
                mvarStatus = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ID is not checked for type or uniqueness, so two instances may carry the same ID.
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
    ''' A value set here is not parsed or compared with DateOn.
    ''' </summary>
    Public Property DateOff()
        Get
            If IsReference(mvarDateOff) Then
                DateOff = mvarDateOff
            Else
                DateOff = mvarDateOff
            End If
        End Get
        Set(ByVal value)
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarDateOff = value
            Else
                mvarDateOff = value
            End If
        End Set
    End Property

    Public Property DateOn()
        Get
            If IsReference(mvarDateOn) Then
                DateOn = mvarDateOn
            Else
                DateOn = mvarDateOn
            End If
        End Get
        Set(ByVal value)
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarDateOn = value
            Else
                mvarDateOn = value
            End If
        End Set
    End Property

    Public Property GYS()
        Get
            If IsReference(mvarGYS) Then
                GYS = mvarGYS
            Else
                GYS = mvarGYS
            End If
        End Get
        Set(ByVal value)
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarGYS = value
            Else
                mvarGYS = value
            End If
        End Set
    End Property

    Public Property SHR()
        Get
            If IsReference(mvarSHR) Then
                SHR = mvarSHR
            Else
                SHR = mvarSHR
            End If
        End Get
        Set(ByVal value)
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarSHR = value
            Else
                mvarSHR = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Employee takes whatever value or object is assigned and keeps it as is.
    ''' </summary>
    Public Property Employee()
        Get
            If IsReference(mvarEmployee) Then
                Employee = mvarEmployee
            Else
                Employee = mvarEmployee
            End If
        End Get
        Set(ByVal value)
            If IsReference(value) And Not (TypeOf value Is String) Then
                mvarEmployee = value
            Else
                mvarEmployee = value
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
