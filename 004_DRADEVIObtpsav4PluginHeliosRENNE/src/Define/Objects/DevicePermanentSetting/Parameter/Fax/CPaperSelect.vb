' Holds the fax paper selection as two CDefineItem values, TypeInfo and SizeCode. It follows the
' same construct, copy and compare pattern as the other groups.
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
	Public Class CPaperSelect
		Private myTypeInfo As Defines.Parameter.CDefineItem
		Private mySizeCode As Defines.Parameter.CDefineItem

		Public Property TypeInfo() As Defines.Parameter.CDefineItem
			Get
				Return myTypeInfo
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myTypeInfo = value
			End Set
		End Property

		Public Property SizeCode() As Defines.Parameter.CDefineItem
			Get
				Return mySizeCode
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				mySizeCode = value
			End Set
		End Property

		''' <summary>
		''' Both items start as defaults, so Equals can run on an unassigned object.
		''' </summary>
		Public Sub New()
			myTypeInfo = New Defines.Parameter.CDefineItem()
			mySizeCode = New Defines.Parameter.CDefineItem()
		End Sub

		''' <summary>
		''' The initializer assigns this object's two values over the defaults made by the
		''' constructor.
		''' </summary>
		Public Function Copy() As CPaperSelect
			Return New CPaperSelect() With { _
				.TypeInfo = Me.TypeInfo, _
				.SizeCode = Me.SizeCode _
			}
		End Function

		''' <summary>
		''' True only when both TypeInfo and SizeCode match. objInfo must not be Nothing.
		''' </summary>
		Public Function Equals(ByVal objInfo As CPaperSelect) As [Boolean]
			If Not Me.TypeInfo.Equals(objInfo.TypeInfo) Then
				Return False
			End If
			If Not Me.SizeCode.Equals(objInfo.SizeCode) Then
				Return False
			End If

			Return True
		End Function
	End Class
End Namespace
