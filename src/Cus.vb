''' <summary>
''' Holds one customer's values as untyped Object fields, each exposed through a read-write property
''' of the same name. Every setter stores its value in its own field and every getter returns that
''' field, both branches of each IsReference test doing the same thing, so no input is checked,
''' trimmed or converted.
''' </summary>
Public Class Cus
	''' <summary>
	''' Fields have no declared type, so each is Object and Nothing until set.
	''' </summary>
	Private mvarID 
	''' <summary>
	''' CustomerNumber and ID are separate fields; setting one leaves the other as it was.
	''' </summary>
	Private mvarCustomerNumber
	Private mvarCustomerName
	Private mvarPhone
	Private mvarSSFB
	Private mvarSerialNumber
	
	Public Property SerialNumber( )
	    Get
			If IsReference(mvarSerialNumber) Then
				SerialNumber = mvarSerialNumber
			Else
				SerialNumber = mvarSerialNumber
			End If
	    End Get
	    Set(value)
            ' Whether or not the value is a non-String reference, it is assigned to
            ' mvarSerialNumber unchanged.
            If IsReference(value) And Not (TypeOf value Is String) Then
	            mvarSerialNumber = value
		    Else
		        mvarSerialNumber = value
		    End If
	    End Set
	End Property

	Public Property ID( )
	    Get
			If IsReference(mvarID) Then
				ID = mvarID
			Else
				ID = mvarID
			End If
	    End Get
	    Set(value)
            If IsReference(value) And Not (TypeOf value Is String) Then
	            mvarID = value
		    Else
		        mvarID = value
		    End If
	    End Set
	End Property

	Public Property CustomerNumber( )
	    Get
			If IsReference(mvarCustomerNumber) Then
				CustomerNumber = mvarCustomerNumber
			Else
				CustomerNumber = mvarCustomerNumber
			End If
	    End Get
	    Set(value)
            If IsReference(value) And Not (TypeOf value Is String) Then
	            mvarCustomerNumber = value
		    Else
		        mvarCustomerNumber = value
		    End If
	    End Set
	End Property

	Public Property CustomerName( )
	    Get
			If IsReference(mvarCustomerName) Then
				CustomerName = mvarCustomerName
			Else
				CustomerName = mvarCustomerName
			End If
	    End Get
	    Set(value)
            If IsReference(value) And Not (TypeOf value Is String) Then
	            mvarCustomerName = value
		    Else
		        mvarCustomerName = value
		    End If
	    End Set
	End Property

	Public Property Phone( )
	    Get
			If IsReference(mvarPhone) Then
				Phone = mvarPhone
			Else
				Phone = mvarPhone
			End If
	    End Get
	    Set(value)
            ' Phone is kept as given, with no format or length check.
            If IsReference(value) And Not (TypeOf value Is String) Then
	            mvarPhone = value
		    Else
		        mvarPhone = value
		    End If
	    End Set
	End Property

	Public Property SSFB( )
	    Get
			If IsReference(mvarSSFB) Then
				SSFB = mvarSSFB
			Else
				SSFB = mvarSSFB
			End If
	    End Get
	    Set(value)
            If IsReference(value) And Not (TypeOf value Is String) Then
	            mvarSSFB = value
		    Else
		        mvarSSFB = value
		    End If
	    End Set
	End Property

End Class
