' Holds two external-telephone parameters, Sound and CallTime. Both are created as defaults,
' passed on by Copy and compared by Equals.
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
	Public Class COuterTelephone
		Private mySound As Defines.Parameter.CDefineItem
		Private myCallTime As Defines.Parameter.CDefineItem

		Public Property Sound() As Defines.Parameter.CDefineItem
			Get
				Return mySound
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				mySound = value
			End Set
		End Property
		Public Property CallTime() As Defines.Parameter.CDefineItem
			Get
				Return myCallTime
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myCallTime = value
			End Set
		End Property

		''' <summary>
		''' Default items keep both properties from being Nothing on a new object.
		''' </summary>
		Public Sub New()
			mySound = New Defines.Parameter.CDefineItem()
			myCallTime = New Defines.Parameter.CDefineItem()
		End Sub

		''' <summary>
		''' Sound and CallTime replace the constructor's defaults by plain assignment.
		''' </summary>
		Public Function Copy() As COuterTelephone
			Return New COuterTelephone() With { _
				.Sound = Me.Sound, _
				.CallTime = Me.CallTime _
			}
		End Function

		''' <summary>
		''' Sound is checked before CallTime, and the first mismatch returns False. A Nothing
		''' argument throws.
		''' </summary>
		Public Function Equals(ByVal objInfo As COuterTelephone) As [Boolean]
			If Not Me.Sound.Equals(objInfo.Sound) Then
				Return False
			End If
			If Not Me.CallTime.Equals(objInfo.CallTime) Then
				Return False
			End If

			Return True
		End Function
	End Class
End Namespace
