' Groups four fax information parameters as CDefineItem values. The constructor gives each one a
' default item, Copy creates a new CInformation that takes over this object's current items by
' plain assignment, and Equals reports True only when every item matches its counterpart.
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
	Public Class CInformation
		Private myTti As Defines.Parameter.CDefineItem
		Private myFontHeight As Defines.Parameter.CDefineItem
		Private myRti As Defines.Parameter.CDefineItem
		Private myPrintReceiversName As Defines.Parameter.CDefineItem

		Public Property Tti() As Defines.Parameter.CDefineItem
			Get
				Return myTti
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myTti = value
			End Set
		End Property

		Public Property FontHeight() As Defines.Parameter.CDefineItem
			Get
				Return myFontHeight
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myFontHeight = value
			End Set
		End Property

		Public Property Rti() As Defines.Parameter.CDefineItem
			Get
				Return myRti
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myRti = value
			End Set
		End Property

		Public Property PrintReceiversName() As Defines.Parameter.CDefineItem
			Get
				Return myPrintReceiversName
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myPrintReceiversName = value
			End Set
		End Property

		''' <summary>
		''' All four fields get default items here, so Equals can call Tti.Equals and the rest
		''' without a null check on a new object.
		''' </summary>
		Public Sub New()
			myTti = New Defines.Parameter.CDefineItem()
			myFontHeight = New Defines.Parameter.CDefineItem()
			myRti = New Defines.Parameter.CDefineItem()
			myPrintReceiversName = New Defines.Parameter.CDefineItem()
		End Sub

		''' <summary>
		''' The initializer replaces the constructor's defaults with the same values this object
		''' holds. No item-level Copy is made.
		''' </summary>
		Public Function Copy() As CInformation
			Return New CInformation() With { _
				.Tti = Me.Tti, _
				.FontHeight = Me.FontHeight, _
				.Rti = Me.Rti, _
				.PrintReceiversName = Me.PrintReceiversName _
			}
		End Function

		''' <summary>
		''' Each comparison uses CDefineItem.Equals, and the first failure returns False without
		''' checking the rest. objInfo must not be Nothing.
		''' </summary>
		Public Function Equals(ByVal objInfo As CInformation) As [Boolean]
			If Not Me.Tti.Equals(objInfo.Tti) Then
				Return False
			End If
			If Not Me.FontHeight.Equals(objInfo.FontHeight) Then
				Return False
			End If
			If Not Me.Rti.Equals(objInfo.Rti) Then
				Return False
			End If
			If Not Me.PrintReceiversName.Equals(objInfo.PrintReceiversName) Then
				Return False
			End If

			Return True
		End Function
	End Class
End Namespace
