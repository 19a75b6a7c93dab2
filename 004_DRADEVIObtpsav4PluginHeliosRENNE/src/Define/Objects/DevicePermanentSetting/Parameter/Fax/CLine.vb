' Holds six fax line parameters, each a CDefineItem, covering protocol, speed, coding and ECM
' settings. The constructor creates default items, Copy builds a new CLine from the current
' values, and Equals compares all six. CLineList and other callers rely on Copy and Equals to
' duplicate and compare a whole line at once.
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
	Public Class CLine
		Private myV8V34ProtocolTx As Defines.Parameter.CDefineItem
		Private myV8V34Protocol As Defines.Parameter.CDefineItem
		Private myV17TxMaxSpeed As Defines.Parameter.CDefineItem
		Private myV17RxMaxSpeed As Defines.Parameter.CDefineItem
		Private myCordingAbility As Defines.Parameter.CDefineItem
		Private myECM As Defines.Parameter.CDefineItem

		''' <summary>
		''' The properties are declared with V8V34Protocol before V8V34ProtocolTx, while the fields,
		''' constructor, Copy and Equals take V8V34ProtocolTx first. The order makes no difference
		''' to results.
		''' </summary>
		Public Property V8V34Protocol() As Defines.Parameter.CDefineItem
			Get
				Return myV8V34Protocol
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myV8V34Protocol = value
			End Set
		End Property
		Public Property V8V34ProtocolTx() As Defines.Parameter.CDefineItem
			Get
				Return myV8V34ProtocolTx
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myV8V34ProtocolTx = value
			End Set
		End Property
		Public Property V17TxMaxSpeed() As Defines.Parameter.CDefineItem
			Get
				Return myV17TxMaxSpeed
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myV17TxMaxSpeed = value
			End Set
		End Property

		Public Property V17RxMaxSpeed() As Defines.Parameter.CDefineItem
			Get
				Return myV17RxMaxSpeed
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myV17RxMaxSpeed = value
			End Set
		End Property

		Public Property CordingAbility() As Defines.Parameter.CDefineItem
			Get
				Return myCordingAbility
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myCordingAbility = value
			End Set
		End Property

		Public Property ECM() As Defines.Parameter.CDefineItem
			Get
				Return myECM
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myECM = value
			End Set
		End Property

		''' <summary>
		''' Every field gets its own default item, so no property of a new CLine is Nothing.
		''' </summary>
		Public Sub New()
			myV8V34ProtocolTx = New Defines.Parameter.CDefineItem()
			myV8V34Protocol = New Defines.Parameter.CDefineItem()
			myV17TxMaxSpeed = New Defines.Parameter.CDefineItem()
			myV17RxMaxSpeed = New Defines.Parameter.CDefineItem()
			myCordingAbility = New Defines.Parameter.CDefineItem()
			myECM = New Defines.Parameter.CDefineItem()
		End Sub

		''' <summary>
		''' The object initializer assigns all six values over the constructor's defaults. Items are
		''' passed on by plain assignment, not copied through any CDefineItem method.
		''' </summary>
		Public Function Copy() As CLine
			Return New CLine() With { _
				.V8V34ProtocolTx = Me.V8V34ProtocolTx, _
                 .V8V34Protocol = Me.V8V34Protocol, _
				.V17TxMaxSpeed = Me.V17TxMaxSpeed, _
				.V17RxMaxSpeed = Me.V17RxMaxSpeed, _
				.CordingAbility = Me.CordingAbility, _
				.ECM = Me.ECM _
			}
		End Function

		''' <summary>
		''' Checks the six items in field order and returns False at the first mismatch. A Nothing
		''' argument throws a NullReferenceException on its V8V34ProtocolTx.
		''' </summary>
		Public Function Equals(ByVal objInfo As CLine) As [Boolean]
			If Not Me.V8V34ProtocolTx.Equals(objInfo.V8V34ProtocolTx) Then
				Return False
			End If
			If Not Me.V8V34Protocol.Equals(objInfo.V8V34Protocol) Then
				Return False
			End If
			If Not Me.V17TxMaxSpeed.Equals(objInfo.V17TxMaxSpeed) Then
				Return False
			End If
			If Not Me.V17RxMaxSpeed.Equals(objInfo.V17RxMaxSpeed) Then
				Return False
			End If
			If Not Me.CordingAbility.Equals(objInfo.CordingAbility) Then
				Return False
			End If
			If Not Me.ECM.Equals(objInfo.ECM) Then
				Return False
			End If

			Return True
		End Function
	End Class
End Namespace
