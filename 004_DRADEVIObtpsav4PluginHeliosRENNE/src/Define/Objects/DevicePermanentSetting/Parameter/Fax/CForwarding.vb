' Holds five fax forwarding parameters, each a CDefineItem, behind read/write properties. The
' constructor fills every field with a new item, Copy builds a second object from the current
' values, and Equals compares two objects field by field. Only a setter can put Nothing into a
' field, and Copy and Equals work with whatever the caller stored.
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
	Public Class CForwarding
		Private myLineType As Defines.Parameter.CDefineItem
		Private myKind As Defines.Parameter.CDefineItem
		Private myToInfo As Defines.Parameter.CDefineItem
		Private myTargetNo As Defines.Parameter.CDefineItem
		Private myCondition As Defines.Parameter.CDefineItem

		Public Property LineType() As Defines.Parameter.CDefineItem
			Get
				Return myLineType
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myLineType = value
			End Set
		End Property

		Public Property Kind() As Defines.Parameter.CDefineItem
			Get
				Return myKind
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myKind = value
			End Set
		End Property

		Public Property ToInfo() As Defines.Parameter.CDefineItem
			Get
				Return myToInfo
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myToInfo = value
			End Set
		End Property

		Public Property TargetNo() As Defines.Parameter.CDefineItem
			Get
				Return myTargetNo
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myTargetNo = value
			End Set
		End Property

		Public Property Condition() As Defines.Parameter.CDefineItem
			Get
				Return myCondition
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myCondition = value
			End Set
		End Property

		''' <summary>
		''' Each field starts as a new default CDefineItem, so Copy and Equals can call members on
		''' every property of an object whose properties were never assigned.
		''' </summary>
		Public Sub New()
			myLineType = New Defines.Parameter.CDefineItem()
			myKind = New Defines.Parameter.CDefineItem()
			myToInfo = New Defines.Parameter.CDefineItem()
			myTargetNo = New Defines.Parameter.CDefineItem()
			myCondition = New Defines.Parameter.CDefineItem()
		End Sub

		''' <summary>
		''' The With initializer runs after the constructor, so the five default items made there
		''' are replaced at once by this object's values. Copy is not called on the items
		''' themselves; the new object holds whatever plain assignment of a CDefineItem yields.
		''' </summary>
		Public Function Copy() As CForwarding
			Return New CForwarding() With { _
				.LineType = Me.LineType, _
				.Kind = Me.Kind, _
				.ToInfo = Me.ToInfo, _
				.TargetNo = Me.TargetNo, _
				.Condition = Me.Condition _
			}
		End Function

		''' <summary>
		''' Returns False at the first item whose Equals disagrees, so True means all five agreed.
		''' objInfo must not be Nothing, since reading its LineType would throw a
		''' NullReferenceException.
		''' </summary>
		Public Function Equals(ByVal objInfo As CForwarding) As [Boolean]
			If Not Me.LineType.Equals(objInfo.LineType) Then
				Return False
			End If
			If Not Me.Kind.Equals(objInfo.Kind) Then
				Return False
			End If
			If Not Me.ToInfo.Equals(objInfo.ToInfo) Then
				Return False
			End If
			If Not Me.TargetNo.Equals(objInfo.TargetNo) Then
				Return False
			End If
			If Not Me.Condition.Equals(objInfo.Condition) Then
				Return False
			End If

			Return True
		End Function
	End Class
End Namespace
