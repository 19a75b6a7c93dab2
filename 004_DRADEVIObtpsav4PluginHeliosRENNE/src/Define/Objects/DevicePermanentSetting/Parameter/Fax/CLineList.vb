' Pairs an ArraySize item with a single CLine. Copy duplicates the CLine through CLine.Copy, and
' Equals defers to CLine.Equals for it.
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
	Public Class CLineList
		Private myArraySize As Defines.Parameter.CDefineItem
		Private myLine As CLine

		Public Property ArraySize() As Defines.Parameter.CDefineItem
			Get
				Return myArraySize
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myArraySize = value
			End Set
		End Property

		Public Property Line() As CLine
			Get
				Return myLine
			End Get
			Set(ByVal value As CLine)
				myLine = value
			End Set
		End Property

		Public Sub New()
			myArraySize = New Defines.Parameter.CDefineItem()
			myLine = New CLine()
		End Sub

		''' <summary>
		''' Unlike ArraySize, which is assigned as is, Line gets a new CLine from CLine.Copy.
		''' Changing a property of the copy's Line therefore leaves this object's Line unchanged.
		''' </summary>
		Public Function Copy() As CLineList
			Return New CLineList() With { _
				.ArraySize = Me.ArraySize, _
				.Line = Me.Line.Copy() _
			}
		End Function

		''' <summary>
		''' ArraySize is compared first. The CLine comparison runs only if ArraySize matches.
		''' </summary>
		Public Function Equals(ByVal objInfo As CLineList) As [Boolean]
			If Not Me.ArraySize.Equals(objInfo.ArraySize) Then
				Return False
			End If
			If Not Me.Line.Equals(objInfo.Line) Then
				Return False
			End If

			Return True
		End Function
	End Class
End Namespace
