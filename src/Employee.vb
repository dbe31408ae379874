''' <summary>
''' Holds one employee record as a set of late-bound values that COM clients can create through the
''' ProgId Employee_NET.Employee once the assembly is registered for COM interop. Each private field
''' backs one public property with the same name after the mvar prefix. Every property is typed
''' Object, so callers may store strings, numbers, Nothing or object references without conversion.
''' No setter or getter validates or transforms its value, and the properties are independent of
''' each other, so they can be set and read in any order. A fresh instance returns Nothing from
''' every property until a caller assigns it.
''' </summary>
<System.Runtime.InteropServices.ProgId("Employee_NET.Employee")> _
Public Class Employee
    ''' <summary>
    ''' The backing fields start as Nothing, the default for Object, and only their matching
    ''' property touches them; nothing in the class fills them itself, so all data comes from
    ''' callers.
    ''' </summary>
    Private mvarID As Object
    Private mvarEmployeeName As Object
    Private mvarSex As Object
    Private mvarAge As Object
    Private mvarCard As Object
    Private mvarLicense As Object
    Private mvarAddress As Object
    Private mvarPhone As Object
    Private mvarPyTime As Object
    Private mvarLogo As Object
    Private mvarPassword As Object
    Private mvarDegreen As Object
    Private mvarDescri As Object
    Private mvarPMiaoShu As Object
    Private mvarEType As Object
    Private mvarStatus As Object
    Private mvarPosi As Object
    Private mvarUserN As Object
    Private mvarPowers As Object

    Public Property Powers() As Object
        Get
            ' The getter assigns to the property name, which is how Visual Basic sets the return
            ' value. Both branches of the IsReference test return the same field, so reference and
            ' value contents alike come back exactly as stored.
            If IsReference(mvarPowers) Then
                Powers = mvarPowers
            Else
                Powers = mvarPowers
            End If
        End Get
        Set(ByVal Value As Object)
            ' And evaluates both operands, so the TypeOf test runs even when IsReference is False.
            ' Either branch stores Value as given, so a String, a boxed number or an object
            ' reference is kept without any conversion.
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarPowers = Value
            Else
                mvarPowers = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' UserN uses the same pass-through pattern as Powers, so the type that is assigned is the type
    ''' that is read back: setting UserN to the Integer 42 later returns the boxed Integer 42, not
    ''' the string "42".
    ''' </summary>
    Public Property UserN() As Object
        Get
            If IsReference(mvarUserN) Then
                UserN = mvarUserN
            Else
                UserN = mvarUserN
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarUserN = Value
            Else
                mvarUserN = Value
            End If
        End Set
    End Property
    Public Property Posi() As Object
        Get
            If IsReference(mvarPosi) Then
                Posi = mvarPosi
            Else
                Posi = mvarPosi
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarPosi = Value
            Else
                mvarPosi = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' No list of allowed values is checked for Status, so any value a caller assigns is accepted
    ''' and returned unchanged, including Nothing.
    ''' </summary>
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
    Public Property EType() As Object
        Get
            If IsReference(mvarEType) Then
                EType = mvarEType
            Else
                EType = mvarEType
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarEType = Value
            Else
                mvarEType = Value
            End If
        End Set
    End Property
    Public Property PMiaoShu() As Object
        Get
            If IsReference(mvarPMiaoShu) Then
                PMiaoShu = mvarPMiaoShu
            Else
                PMiaoShu = mvarPMiaoShu
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarPMiaoShu = Value
            Else
                mvarPMiaoShu = Value
            End If
        End Set
    End Property
    Public Property Descri() As Object
        Get
            If IsReference(mvarDescri) Then
                Descri = mvarDescri
            Else
                Descri = mvarDescri
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarDescri = Value
            Else
                mvarDescri = Value
            End If
        End Set
    End Property
    Public Property Degreen() As Object
        Get
            If IsReference(mvarDegreen) Then
                Degreen = mvarDegreen
            Else
                Degreen = mvarDegreen
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarDegreen = Value
            Else
                mvarDegreen = Value
            End If
        End Set
    End Property
    Public Property Password() As Object
        Get
            If IsReference(mvarPassword) Then
                Password = mvarPassword
            Else
                Password = mvarPassword
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarPassword = Value
            Else
                mvarPassword = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Only the reference is stored when an object is assigned to Logo. If a caller later changes
    ''' that object, the change also shows through Logo, because the class keeps no separate copy of
    ''' its own.
    ''' </summary>
    Public Property Logo() As Object
        Get
            If IsReference(mvarLogo) Then
                Logo = mvarLogo
            Else
                Logo = mvarLogo
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarLogo = Value
            Else
                mvarLogo = Value
            End If
        End Set
    End Property
    Public Property PyTime() As Object
        Get
            If IsReference(mvarPyTime) Then
                PyTime = mvarPyTime
            Else
                PyTime = mvarPyTime
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarPyTime = Value
            Else
                mvarPyTime = Value
            End If
        End Set
    End Property
    Public Property Phone() As Object
        Get
            If IsReference(mvarPhone) Then
                Phone = mvarPhone
            Else
                Phone = mvarPhone
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarPhone = Value
            Else
                mvarPhone = Value
            End If
        End Set
    End Property
    Public Property Address() As Object
        Get
            If IsReference(mvarAddress) Then
                Address = mvarAddress
            Else
                Address = mvarAddress
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarAddress = Value
            Else
                mvarAddress = Value
            End If
        End Set
    End Property
    Public Property License() As Object
        Get
            If IsReference(mvarLicense) Then
                License = mvarLicense
            Else
                License = mvarLicense
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarLicense = Value
            Else
                mvarLicense = Value
            End If
        End Set
    End Property
    Public Property Card() As Object
        Get
            If IsReference(mvarCard) Then
                Card = mvarCard
            Else
                Card = mvarCard
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarCard = Value
            Else
                mvarCard = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Age is not range-checked or converted, so the String "30" and the Integer 30 are both
    ''' accepted. A caller doing arithmetic on the result must convert it, because an Object holding
    ''' "30" is still a String.
    ''' </summary>
    Public Property Age() As Object
        Get
            If IsReference(mvarAge) Then
                Age = mvarAge
            Else
                Age = mvarAge
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarAge = Value
            Else
                mvarAge = Value
            End If
        End Set
    End Property
    Public Property Sex() As Object
        Get
            If IsReference(mvarSex) Then
                Sex = mvarSex
            Else
                Sex = mvarSex
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarSex = Value
            Else
                mvarSex = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Assigning Nothing clears the stored name. The TypeOf test is False for Nothing, but both
    ''' branches store the value anyway, so the next read returns Nothing.
    ''' </summary>
    Public Property EmployeeName() As Object
        Get
            If IsReference(mvarEmployeeName) Then
                EmployeeName = mvarEmployeeName
            Else
                EmployeeName = mvarEmployeeName
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarEmployeeName = Value
            Else
                mvarEmployeeName = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' ID has no uniqueness or Nothing check, so two Employee instances can carry the same ID, and
    ''' an unassigned ID reads as Nothing. Any identity rule has to be enforced by the code that
    ''' fills the record.
    ''' </summary>
    Public Property ID() As Object
        Get
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf Value Is String Then
                mvarID = Value
            Else
                mvarID = Value
            End If
        End Set
    End Property
End Class
