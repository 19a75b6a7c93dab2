' Groups three fax function parameters as CDefineItem values. It is built, copied and compared the
' same way as the other parameter groups in this namespace: the constructor creates default items,
' Copy reassigns them, and Equals checks each pair.
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
	Public Class CFunctionInfo
		Private myPcFaxSetting As Defines.Parameter.CDefineItem
		Private myNumberDisplay As Defines.Parameter.CDefineItem
		Private myNameDisplay As Defines.Parameter.CDefineItem

		Public Property PcFaxSetting() As Defines.Parameter.CDefineItem
			Get
				Return myPcFaxSetting
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myPcFaxSetting = value
			End Set
		End Property

		Public Property NumberDisplay() As Defines.Parameter.CDefineItem
			Get
				Return myNumberDisplay
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myNumberDisplay = value
			End Set
		End Property

		Public Property NameDisplay() As Defines.Parameter.CDefineItem
			Get
				Return myNameDisplay
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myNameDisplay = value
			End Set
		End Property

		''' <summary>
		''' Fresh default items mean a new object never returns Nothing from these properties.
		''' </summary>
		Public Sub New()
			myPcFaxSetting = New Defines.Parameter.CDefineItem()
			myNumberDisplay = New Defines.Parameter.CDefineItem()
			myNameDisplay = New Defines.Parameter.CDefineItem()
		End Sub

		''' <summary>
		''' The items made by the constructor are overwritten by the initializer with this object's
		''' own values, and the items are not copied further.
		''' </summary>
		Public Function Copy() As CFunctionInfo
			Return New CFunctionInfo() With { _
				.PcFaxSetting = Me.PcFaxSetting, _
				.NumberDisplay = Me.NumberDisplay, _
				.NameDisplay = Me.NameDisplay _
			}
		End Function

		''' <summary>
		''' Stops at the first differing item. A Nothing argument throws when its PcFaxSetting is
		''' read.
		''' </summary>
		Public Function Equals(ByVal objInfo As CFunctionInfo) As [Boolean]
			If Not Me.PcFaxSetting.Equals(objInfo.PcFaxSetting) Then
				Return False
			End If
			If Not Me.NumberDisplay.Equals(objInfo.NumberDisplay) Then
				Return False
			End If
			If Not Me.NameDisplay.Equals(objInfo.NameDisplay) Then
				Return False
			End If

			Return True
		End Function
	End Class
End Namespace
