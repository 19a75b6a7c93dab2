' Wraps one fax line parameter, Line2Setting, with the same construct, copy and compare pattern as
' its sibling classes.
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
	Public Class CLineSetting
		Private myLine2Setting As Defines.Parameter.CDefineItem

		Public Property Line2Setting() As Defines.Parameter.CDefineItem
			Get
				Return myLine2Setting
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myLine2Setting = value
			End Set
		End Property

		Public Sub New()
            myLine2Setting = New Defines.Parameter.CDefineItem()
		End Sub

		''' <summary>
		''' The copy takes this object's Line2Setting value by plain assignment.
		''' </summary>
		Public Function Copy() As CLineSetting
			Return New CLineSetting() With { _
                .Line2Setting = Me.Line2Setting _
			}
		End Function

		''' <summary>
		''' A Nothing argument throws when its Line2Setting is read.
		''' </summary>
		Public Function Equals(ByVal objInfo As CLineSetting) As [Boolean]
            If Not Me.Line2Setting.Equals(objInfo.Line2Setting) Then
                Return False
            End If

			Return True
		End Function
	End Class
End Namespace
