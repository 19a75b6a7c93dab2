' Holds three remote-on parameters, Enable, No and NoEx, as CDefineItem values. The constructor
' creates a default item for each, Copy carries all three into a new object, and Equals requires
' every one to match.
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
	Public Class CRemoteOn
        Private myEnable As Defines.Parameter.CDefineItem
        Private myNo As Defines.Parameter.CDefineItem
        Private myNoEx As Defines.Parameter.CDefineItem

		Public Property Enable() As Defines.Parameter.CDefineItem
			Get
				Return myEnable
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myEnable = value
			End Set
		End Property

		Public Property No() As Defines.Parameter.CDefineItem
			Get
				Return myNo
			End Get
			Set(ByVal value As Defines.Parameter.CDefineItem)
				myNo = value
			End Set
        End Property
        Public Property NoEx() As Defines.Parameter.CDefineItem
            Get
                Return myNoEx
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myNoEx = value
            End Set
        End Property

		''' <summary>
		''' NoEx is initialized along with the other two fields, so Copy and Equals can use it on a
		''' new object.
		''' </summary>
		Public Sub New()
			myEnable = New Defines.Parameter.CDefineItem()
            myNo = New Defines.Parameter.CDefineItem()
            myNoEx = New Defines.Parameter.CDefineItem()
		End Sub

		''' <summary>
		''' All three values, including NoEx, replace the constructor's defaults by plain
		''' assignment.
		''' </summary>
		Public Function Copy() As CRemoteOn
			Return New CRemoteOn() With { _
				.Enable = Me.Enable, _
                .No = Me.No, _
                .NoEx = Me.NoEx _
			}
		End Function

		''' <summary>
		''' Returns False at the first differing item, checking Enable, then No, then NoEx. A
		''' Nothing argument throws when its Enable is read.
		''' </summary>
		Public Function Equals(ByVal objInfo As CRemoteOn) As [Boolean]
			If Not Me.Enable.Equals(objInfo.Enable) Then
				Return False
			End If
			If Not Me.No.Equals(objInfo.No) Then
				Return False
			End If
            If Not Me.NoEx.Equals(objInfo.NoEx) Then
                Return False
            End If

			Return True
		End Function
	End Class
End Namespace
