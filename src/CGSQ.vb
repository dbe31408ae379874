''' <summary>
''' Holds nine untyped values for one record, ID, BH, DateOn, LX, CK, Employee, BM, Descri and
''' Status, each in a private Object field behind a read-write property. Nothing is validated or
''' converted: each getter returns the field as last assigned, and a field never set reads as
''' Nothing. The BM property is typed Object, so nothing here ties it to the BM class; it holds
''' whatever the caller puts in.
''' </summary>
Public Class CGSQ


    'local variable to hold property value
    Private mvarID As Object
    Private mvarBH As Object
    ''' <summary>
    ''' DateOn is Object, not Date, so it can hold a Date, a string or Nothing; any date parsing or
    ''' comparison is left to callers.
    ''' </summary>
    Private mvarDateOn As Object
    Private mvarLX As Object
    Private mvarCK As Object
    ''' <summary>
    ''' Employee holds a value of any type the caller assigns; the class itself does not constrain
    ''' it.
    ''' </summary>
    Private mvarEmployee As Object
    Private mvarBM As Object
    Private mvarDescri As Object
    Private mvarStatus As Object

    Public Property Status() As Object
        Get
            If IsReference(mvarStatus) Then
                Status = mvarStatus
            Else
                Status = mvarStatus
            End If
        End Get
        Set(value As Object)
            ' Both operands of And are evaluated, and both branches store value unchanged, so
            ' assigning a string and assigning an object reference end in the same state.
            If IsReference(value) And TypeOf value Is String = False Then
                mvarStatus = value
            Else
                mvarStatus = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reading ID before it is set yields Nothing, since Object fields start as Nothing.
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
            If IsReference(value) And TypeOf value Is String = False Then
                mvarID = value
            Else
                mvarID = value
            End If
        End Set
    End Property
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
    ''' <summary>
    ''' The getter hands back the stored value itself; when it holds a boxed Date, callers receive
    ''' it boxed and must convert it.
    ''' </summary>
    Public Property DateOn() As Object
        Get
            If IsReference(mvarDateOn) Then
                DateOn = mvarDateOn
            Else
                DateOn = mvarDateOn
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarDateOn = value
            Else
                mvarDateOn = value
            End If
        End Set
    End Property
    Public Property LX() As Object
        Get
            If IsReference(mvarLX) Then
                LX = mvarLX
            Else
                LX = mvarLX
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarLX = value
            Else
                mvarLX = value
            End If
        End Set
    End Property
    Public Property CK() As Object
        Get
            If IsReference(mvarCK) Then
                CK = mvarCK
            Else
                CK = mvarCK
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarCK = value
            Else
                mvarCK = value
            End If
        End Set
    End Property
    Public Property Employee() As Object
        Get
            If IsReference(mvarEmployee) Then
                Employee = mvarEmployee
            Else
                Employee = mvarEmployee
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarEmployee = value
            Else
                mvarEmployee = value
            End If
        End Set
    End Property
    Public Property BM() As Object
        Get
            If IsReference(mvarBM) Then
                BM = mvarBM
            Else
                BM = mvarBM
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarBM = value
            Else
                mvarBM = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Descri accepts values of any length or type; no trimming or truncation happens on set or
    ''' get.
    ''' </summary>
    Public Property Descri() As Object
        Get
            If IsReference(mvarDescri) Then
                Descri = mvarDescri
            Else
                Descri = mvarDescri
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarDescri = value
            Else
                mvarDescri = value
            End If
        End Set
    End Property


End Class
