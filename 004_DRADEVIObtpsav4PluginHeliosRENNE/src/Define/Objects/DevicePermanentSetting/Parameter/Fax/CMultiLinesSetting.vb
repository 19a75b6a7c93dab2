' Combines three nested parameter groups and one CDefineItem into the settings for multiple fax
' lines. Copy duplicates each nested group through that group's own Copy and assigns
' MultiLinesFaxID directly. Equals defers to each group's Equals and returns True only if all four
' parts match.
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
	Public Class CMultiLinesSetting

		Private myCircuitParameter As CCircuitParameter
		Private myFunctionInfo As CFunctionInfo
		Private myLineSetting As CLineSetting
		Private myMultiLinesFaxID As Defines.Parameter.CDefineItem

		Public Property CircuitParameter() As CCircuitParameter
			Get
				Return myCircuitParameter
			End Get
			Set(ByVal value As CCircuitParameter)
				myCircuitParameter = value
			End Set
		End Property

		Public Property FunctionInfo() As CFunctionInfo
			Get
				Return myFunctionInfo
			End Get
			Set(ByVal value As CFunctionInfo)
				myFunctionInfo = value
			End Set
		End Property

		Public Property LineSetting() As CLineSetting
			Get
				Return myLineSetting
			End Get
			Set(ByVal value As CLineSetting)
				myLineSetting = value
			End Set
		End Property

		Public Property MultiLinesFaxID() As Defines.Parameter.CDefineItem
			Get
				Return myMultiLinesFaxID
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myMultiLinesFaxID = value
			End Set
		End Property

		''' <summary>
		''' The nested groups are built with their own constructors, so their items also start as
		''' defaults rather than Nothing.
		''' </summary>
		Public Sub New()
			myCircuitParameter = New CCircuitParameter()
			myFunctionInfo = New CFunctionInfo()
			myLineSetting = New CLineSetting()
			myMultiLinesFaxID = New Defines.Parameter.CDefineItem()
		End Sub

		''' <summary>
		''' CircuitParameter, FunctionInfo and LineSetting become new objects through their Copy
		''' methods, so replacing one of their properties on the copy does not affect this object.
		''' MultiLinesFaxID is assigned as is.
		''' </summary>
		Public Function Copy() As CMultiLinesSetting
			Return New CMultiLinesSetting() With { _
				.CircuitParameter = Me.CircuitParameter.Copy(), _
				.FunctionInfo = Me.FunctionInfo.Copy(), _
				.LineSetting = Me.LineSetting.Copy(), _
				.MultiLinesFaxID = Me.MultiLinesFaxID _
			}
		End Function

		''' <summary>
		''' Comparison goes group by group and stops at the first mismatch. objInfo and each of its
		''' nested groups must not be Nothing.
		''' </summary>
		Public Function Equals(ByVal objInfo As CMultiLinesSetting) As [Boolean]
			If Not Me.CircuitParameter.Equals(objInfo.CircuitParameter) Then
				Return False
			End If
			If Not Me.FunctionInfo.Equals(objInfo.FunctionInfo) Then
				Return False
			End If
			If Not Me.LineSetting.Equals(objInfo.LineSetting) Then
				Return False
			End If
			If Not Me.MultiLinesFaxID.Equals(objInfo.MultiLinesFaxID) Then
				Return False
			End If

			Return True
		End Function
	End Class
End Namespace
