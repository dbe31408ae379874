''' <summary>
''' Holds one customer's record as eight untyped properties, each backed by a private Object field
''' that it reads and writes unchanged. Every property follows one pattern. The setter tests whether
''' the incoming value is a non-string reference, and the getter tests whether the stored value is a
''' reference, but both branches of each test make the same plain assignment. No property validates
''' or converts, so callers choose what types go in and must cast what comes out.
''' </summary>
Public Class Customer
    ''' <summary>
    ''' Nothing until ID is set, so reading ID first returns Nothing.
    ''' </summary>
    Private mvarID As Object
    Public Property ID() As Object
        Get
            If IsReference(mvarID) Then
                ' Assigning to the property name sets the getter's return value, and either branch
                ' returns the stored value.
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
        Set(ByVal Value As Object)
            ' And does not short-circuit, so both tests run. For Nothing, IsReference is True and
            ' TypeOf Nothing Is String is False, so Nothing takes the first branch and is stored
            ' as Nothing.
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarID = Value
            Else
                ' A String such as "C100" fails the TypeOf test and lands here, and so does a
                ' boxed Integer, since IsReference is False for value types; both are kept as
                ' given.
                mvarID = Value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Any type is accepted, so the number 42 and the string "42" are stored as different types.
    ''' </summary>
    Private mvarCustomerNumber As Object
    Public Property CustomerNumber() As Object
        Get
            If IsReference(mvarCustomerNumber) Then
                CustomerNumber = mvarCustomerNumber
            Else
                CustomerNumber = mvarCustomerNumber
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarCustomerNumber = Value
            Else
                mvarCustomerNumber = Value
            End If
        End Set
    End Property

    Private mvarCustomerName As Object
    Public Property CustomerName() As Object
        Get
            If IsReference(mvarCustomerName) Then
                CustomerName = mvarCustomerName
            Else
                CustomerName = mvarCustomerName
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarCustomerName = Value
            Else
                mvarCustomerName = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pass-through behaviour as ID; no format is enforced on the stored value.
    ''' </summary>
    Private mvarDPhone As Object
    Public Property DPhone() As Object
        Get
            If IsReference(mvarDPhone) Then
                DPhone = mvarDPhone
            Else
                DPhone = mvarDPhone
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarDPhone = Value
            Else
                mvarDPhone = Value
            End If
        End Set
    End Property


    Private mvarMyType As Object
    Public Property MyType() As Object
        Get
            If IsReference(mvarMyType) Then
                MyType = mvarMyType
            Else
                MyType = mvarMyType
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarMyType = Value
            Else
                mvarMyType = Value
            End If
        End Set
    End Property

    Private mvarLicence As Object
    Public Property Licence() As Object
        Get
            If IsReference(mvarLicence) Then
                Licence = mvarLicence
            Else
                Licence = mvarLicence
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarLicence = Value
            Else
                mvarLicence = Value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Starts as Nothing like every other field, so callers must handle a missing status.
    ''' </summary>
    Private mvarStatus As Object
    Public Property Status() As Object
        Get
            If IsReference(mvarStatus) Then
                Status = mvarStatus
            Else
                Status = mvarStatus
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarStatus = Value
            Else
                mvarStatus = Value
            End If
        End Set
    End Property

    Private mvarRShop As Object
    Public Property RShop() As Object
        Get
            If IsReference(mvarRShop) Then
                RShop = mvarRShop
            Else
                RShop = mvarRShop
            End If
        End Get
        Set(ByVal Value As Object)
            ' A boxed Integer such as 7 takes the Else branch, yet is stored exactly as the If
            ' branch would store it.
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarRShop = Value
            Else
                mvarRShop = Value
            End If
        End Set
    End Property
End Class
