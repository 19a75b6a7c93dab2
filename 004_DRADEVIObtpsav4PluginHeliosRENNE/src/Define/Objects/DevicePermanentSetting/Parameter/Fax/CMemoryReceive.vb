' Wraps one memory-receive parameter, ReceiveOn, as a CDefineItem with default construction,
' copying and comparison.
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
	Public Class CMemoryReceive
		Private myReceiveOn As Defines.Parameter.CDefineItem

		Public Property ReceiveOn() As Defines.Parameter.CDefineItem
			Get
				Return myReceiveOn
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myReceiveOn = value
			End Set
		End Property

		Public Sub New()
			myReceiveOn = New Defines.Parameter.CDefineItem()
		End Sub

		''' <summary>
		''' ReceiveOn passes to the copy by plain assignment, replacing the constructor's default.
		''' </summary>
		Public Function Copy() As CMemoryReceive
			Return New CMemoryReceive() With { _
				.ReceiveOn = Me.ReceiveOn _
			}
		End Function

		''' <summary>
		''' Equality rests entirely on CDefineItem.Equals for ReceiveOn.
		''' </summary>
		Public Function Equals(ByVal objInfo As CMemoryReceive) As [Boolean]
			If Not Me.ReceiveOn.Equals(objInfo.ReceiveOn) Then
				Return False
			End If

			Return True
		End Function
	End Class
End Namespace
