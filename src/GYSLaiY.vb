' Stores two untyped values, ID and MC; each getter returns its field as is, and each setter keeps
' the assigned value without checking or converting it.
Option Strict Off
Option Explicit On
Public Class GYSLaiY
	Private mvarID As Object 'Local copy
	Private mvarMC As Object 'Local copy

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


	''' <summary>
	''' MC accepts a value of any type, including Nothing, which clears it.
	''' </summary>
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

End Class
