' Holds a record of 27 untyped values, each kept in one private Object field and exposed through
' one read/write property named like the field without the mvar prefix. Every getter returns its
' field and every setter stores the value as given, so strings, boxed numbers, dates, Nothing and
' object references all pass through unchanged. No setter touches another property's field, and
' each getter returns only its own field, so properties can be set and read in any order and no
' field is required. With Option Strict Off, callers may assign the Object results to typed
' variables, and any conversion happens, and can fail, at the caller.
Option Strict Off
Option Explicit On
Public Class GYS
	''' <summary>
	''' Each field starts as Nothing, so a property read before it is set returns Nothing;
	''' converting that to String gives Nothing, and converting it to a numeric type gives zero.
	''' </summary>
	Private mvarID As Object 'Local copy
	Private mvarLX As Object 'Local copy
	Private mvarMC As Object 'Local copy
	Private mvarPhone As Object 'Local copy
	Private mvarFax As Object 'Local copy
	Private mvarWebSite As Object 'Local copy
	Private mvarEmail As Object 'Local copy
	Private mvarAddress As Object 'Local copy
	Private mvarPostID As Object 'Local copy
	Private mvarDJ As Object 'Local copy
	Private mvarLY As Object 'Local copy
	Private mvarGSXZ As Object 'Local copy
	Private mvarHY As Object 'Local copy
	Private mvarZYYW As Object 'Local copy
	Private mvarGSGM As Object 'Local copy
	Private mvarKYSJ As Object 'Local copy
	Private mvarZCZJ As Object 'Local copy
	Private mvarFR As Object 'Local copy
	Private mvarXYDJ As Object 'Local copy
	Private mvarKHYH As Object 'Local copy
	Private mvarYHZH As Object 'Local copy
	Private mvarSH As Object 'Local copy
	Private mvarXCLXSJ As Object 'Local copy
	Private mvarJLSJ As Object 'Local copy
	Private mvarXZBM As Object 'Local copy
	Private mvarEmployee As Object 'Local copy
	Private mvarDescri As Object 'Local copy

	Public Property GSXZ() As Object
		Get
			' IsReference is True for strings and class instances and False for boxed numbers,
			' dates and Booleans, but both branches return mvarGSXZ unchanged, so the result is
			' the same either way; assigning to the property name sets the value returned.
			If IsReference(mvarGSXZ) Then
				GSXZ = mvarGSXZ
			Else
				GSXZ = mvarGSXZ
			End If
		End Get
		Set(ByVal Value As Object)
			' VB And evaluates both operands here; when Value is a String the first branch is
			' skipped, yet each branch stores Value as passed, so GSXZ = "A1" keeps the String
			' "A1" and GSXZ = 3 keeps a boxed Integer 3.
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				' For a class instance only the reference is stored, so later changes the caller
				' makes to that object are seen through this property.
				mvarGSXZ = Value
			Else
				mvarGSXZ = Value
			End If
		End Set
	End Property


	Public Property LY() As Object
		Get
			If IsReference(mvarLY) Then
				LY = mvarLY
			Else
				LY = mvarLY
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarLY = Value
			Else
				mvarLY = Value
			End If
		End Set
	End Property


	''' <summary>
	''' No format or length check applies; reading a value stored as the Integer 42 into a String
	''' variable converts it to "42" at the caller.
	''' </summary>
	Public Property Phone() As Object
		Get
			If IsReference(mvarPhone) Then
				Phone = mvarPhone
			Else
				Phone = mvarPhone
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarPhone = Value
			Else
				mvarPhone = Value
			End If
		End Set
	End Property


	Public Property Fax() As Object
		Get
			If IsReference(mvarFax) Then
				Fax = mvarFax
			Else
				Fax = mvarFax
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarFax = Value
			Else
				mvarFax = Value
			End If
		End Set
	End Property


	Public Property WebSite() As Object
		Get
			If IsReference(mvarWebSite) Then
				WebSite = mvarWebSite
			Else
				WebSite = mvarWebSite
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarWebSite = Value
			Else
				mvarWebSite = Value
			End If
		End Set
	End Property


	Public Property Email() As Object
		Get
			If IsReference(mvarEmail) Then
				Email = mvarEmail
			Else
				Email = mvarEmail
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarEmail = Value
			Else
				mvarEmail = Value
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
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarAddress = Value
			Else
				mvarAddress = Value
			End If
		End Set
	End Property


	''' <summary>
	''' No conversion happens here, so a value set as the Integer 100 reads back as a boxed Integer,
	''' while one set as "0100" keeps its leading zero.
	''' </summary>
	Public Property PostID() As Object
		Get
			If IsReference(mvarPostID) Then
				PostID = mvarPostID
			Else
				PostID = mvarPostID
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarPostID = Value
			Else
				mvarPostID = Value
			End If
		End Set
	End Property


	''' <summary>
	''' Nothing ties DJ to a GYSDJ object; a caller may store a GYSDJ reference, its ID, or any
	''' other value here.
	''' </summary>
	Public Property DJ() As Object
		Get
			If IsReference(mvarDJ) Then
				DJ = mvarDJ
			Else
				DJ = mvarDJ
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarDJ = Value
			Else
				mvarDJ = Value
			End If
		End Set
	End Property


	Public Property HY() As Object
		Get
			If IsReference(mvarGSGM) Then
				HY = mvarHY
			Else
				HY = mvarHY
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarHY = Value
			Else
				mvarHY = Value
			End If
		End Set
	End Property


	Public Property ZYYW() As Object
		Get
			If IsReference(mvarGSGM) Then
				ZYYW = mvarZYYW
			Else
				ZYYW = mvarZYYW
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarZYYW = Value
			Else
				mvarZYYW = Value
			End If
		End Set
	End Property


	Public Property GSGM() As Object
		Get
			If IsReference(mvarGSGM) Then
				GSGM = mvarGSGM
			Else
				GSGM = mvarGSGM
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarGSGM = Value
			Else
				mvarGSGM = Value
			End If
		End Set
	End Property


	''' <summary>
	''' Any value type assigned here, such as a Date or Decimal, is boxed into the Object field; if
	''' a String such as "abc" is stored instead, converting it to Date raises InvalidCastException
	''' at the caller, not in this setter.
	''' </summary>
	Public Property KYSJ() As Object
		Get
			If IsReference(mvarKYSJ) Then
				KYSJ = mvarKYSJ
			Else
				KYSJ = mvarKYSJ
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarKYSJ = Value
			Else
				mvarKYSJ = Value
			End If
		End Set
	End Property


	Public Property ZCZJ() As Object
		Get
			If IsReference(mvarZCZJ) Then
				ZCZJ = mvarZCZJ
			Else
				ZCZJ = mvarZCZJ
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarZCZJ = Value
			Else
				mvarZCZJ = Value
			End If
		End Set
	End Property


	Public Property FR() As Object
		Get
			If IsReference(mvarXYDJ) Then
				FR = mvarFR
			Else
				FR = mvarFR
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarFR = Value
			Else
				mvarFR = Value
			End If
		End Set
	End Property


	Public Property XYDJ() As Object
		Get
			If IsReference(mvarXYDJ) Then
				XYDJ = mvarXYDJ
			Else
				XYDJ = mvarXYDJ
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarXYDJ = Value
			Else
				mvarXYDJ = Value
			End If
		End Set
	End Property


	Public Property KHYH() As Object
		Get
			If IsReference(mvarYHZH) Then
				KHYH = mvarKHYH
			Else
				KHYH = mvarKHYH
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarKHYH = Value
			Else
				mvarKHYH = Value
			End If
		End Set
	End Property


	Public Property YHZH() As Object
		Get
			If IsReference(mvarYHZH) Then
				YHZH = mvarYHZH
			Else
				YHZH = mvarYHZH
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarYHZH = Value
			Else
				mvarYHZH = Value
			End If
		End Set
	End Property


	Public Property SH() As Object
		Get
			If IsReference(mvarSH) Then
				SH = mvarSH
			Else
				SH = mvarSH
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarSH = Value
			Else
				mvarSH = Value
			End If
		End Set
	End Property


	Public Property XCLXSJ() As Object
		Get
			If IsReference(mvarXCLXSJ) Then
				XCLXSJ = mvarXCLXSJ
			Else
				XCLXSJ = mvarXCLXSJ
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarXCLXSJ = Value
			Else
				mvarXCLXSJ = Value
			End If
		End Set
	End Property


	Public Property JLSJ() As Object
		Get
			If IsReference(mvarJLSJ) Then
				JLSJ = mvarJLSJ
			Else
				JLSJ = mvarJLSJ
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarJLSJ = Value
			Else
				mvarJLSJ = Value
			End If
		End Set
	End Property


	Public Property XZBM() As Object
		Get
			If IsReference(mvarXZBM) Then
				XZBM = mvarXZBM
			Else
				XZBM = mvarXZBM
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarXZBM = Value
			Else
				mvarXZBM = Value
			End If
		End Set
	End Property


	''' <summary>
	''' Setting Employee to Nothing clears the stored value, after which the getter returns Nothing
	''' just as before the first assignment.
	''' </summary>
	Public Property Employee() As Object
		Get
			If IsReference(mvarEmployee) Then
				Employee = mvarEmployee
			Else
				Employee = mvarEmployee
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarEmployee = Value
			Else
				mvarEmployee = Value
			End If
		End Set
	End Property


	''' <summary>
	''' No trimming or length limit applies; an empty String stays an empty String and is not
	''' replaced by Nothing.
	''' </summary>
	Public Property Descri() As Object
		Get
			If IsReference(mvarDescri) Then
				Descri = mvarDescri
			Else
				Descri = mvarDescri
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarDescri = Value
			Else
				mvarDescri = Value
			End If
		End Set
	End Property


	''' <summary>
	''' Since ID is untyped, two GYS objects whose IDs were set as 1 and "1" hold different types;
	''' Equals then reports them unequal because it compares type as well as value.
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
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarID = Value
			Else
				mvarID = Value
			End If
		End Set
	End Property


	Public Property MC() As Object
		Get
			If IsReference(mvarMC) Then
				MC = mvarMC
			Else
				MC = mvarMC
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarMC = Value
			Else
				mvarMC = Value
			End If
		End Set
	End Property


	''' <summary>
	''' Like DJ, LX may hold a GYSLX reference, its ID, or any other value, since the setter checks
	''' nothing.
	''' </summary>
	Public Property LX() As Object
		Get
			If IsReference(mvarLX) Then
				LX = mvarLX
			Else
				LX = mvarLX
			End If
		End Get
		Set(ByVal Value As Object)
			If IsReference(Value) And Not (TypeOf Value Is String) Then
				mvarLX = Value
			Else
				mvarLX = Value
			End If
		End Set
	End Property

End Class
