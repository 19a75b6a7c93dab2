' Holds two PBX parameters, Enable and OutlineAccessCode, as CDefineItem values. It offers the
' same default construction, assignment-based Copy and field-by-field Equals as the other groups.
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
	Public Class CPbx
		Private myEnable As Defines.Parameter.CDefineItem
		Private myOutlineAccessCode As Defines.Parameter.CDefineItem

		Public Property Enable() As Defines.Parameter.CDefineItem
			Get
				Return myEnable
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myEnable = value
			End Set
		End Property

		Public Property OutlineAccessCode() As Defines.Parameter.CDefineItem
			Get
				Return myOutlineAccessCode
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myOutlineAccessCode = value
			End Set
		End Property

		''' <summary>
		''' Both fields get new default items, so neither property is Nothing until a caller sets
		''' it.
		''' </summary>
		Public Sub New()
			myEnable = New Defines.Parameter.CDefineItem()
			myOutlineAccessCode = New Defines.Parameter.CDefineItem()
		End Sub

		''' <summary>
		''' Enable and OutlineAccessCode go to the new object by plain assignment.
		''' </summary>
		Public Function Copy() As CPbx
			Return New CPbx() With { _
				.Enable = Me.Enable, _
				.OutlineAccessCode = Me.OutlineAccessCode _
			}
		End Function

		''' <summary>
		''' Enable is compared first, and a mismatch there skips the OutlineAccessCode check.
		''' </summary>
		Public Function Equals(ByVal objInfo As CPbx) As [Boolean]
			If Not Me.Enable.Equals(objInfo.Enable) Then
				Return False
			End If
			If Not Me.OutlineAccessCode.Equals(objInfo.OutlineAccessCode) Then
				Return False
			End If

			Return True
		End Function
	End Class
End Namespace
