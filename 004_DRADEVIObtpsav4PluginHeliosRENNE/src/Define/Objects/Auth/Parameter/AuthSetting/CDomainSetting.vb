' Groups five CDefineItem settings for a host name, an Active Directory domain name, an admin
' account, an admin password and a time-out. The constructor fills every field with a new item, so
' the getters return non-null values on a fresh instance. Copy calls each item's own Copy rather
' than handing over the item itself. Equals compares the five items in the same order that Copy
' assigns them and returns False at the first difference.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting

	Public Class CDomainSetting

#Region "Fields"

		''' <summary>
		''' The fields are declared in one order but created, copied and compared starting from
		''' myTimeOut. The order has no effect on results, because each step touches only its own
		''' item.
		''' </summary>
		Private myHostName As CDefineItem
        Private myActiveDirectoryDomainName As CDefineItem
		Private myActiveDirectoryAdminAccount As CDefineItem
        Private myActiveDirectoryAdminPassword As CDefineItem
		Private myTimeOut As CDefineItem

#End Region

#Region "Constructors"

        ''' <summary>
        ''' Copy and Equals call members on all five items without checks. A property later set to
        ''' Nothing therefore makes both methods throw.
        ''' </summary>
        Public Sub New()

			myTimeOut = New CDefineItem
			myActiveDirectoryDomainName = New CDefineItem
			myActiveDirectoryAdminAccount = New CDefineItem
			myActiveDirectoryAdminPassword = New CDefineItem
			myHostName = New CDefineItem

        End Sub

#End Region

#Region "Properties"

		Public Property TimeOut() As CDefineItem
			Get
				Return myTimeOut
			End Get
			Set(ByVal value As CDefineItem)
				myTimeOut = value
			End Set
		End Property

        Public Property ActiveDirectoryDomainName() As CDefineItem
			Get
                Return myActiveDirectoryDomainName
			End Get
            Set(ByVal value As CDefineItem)
                myActiveDirectoryDomainName = value
			End Set
        End Property

        Public Property ActiveDirectoryAdminAccount() As CDefineItem
			Get
                Return myActiveDirectoryAdminAccount
			End Get
            Set(ByVal value As CDefineItem)
                myActiveDirectoryAdminAccount = value
			End Set
        End Property


        Public Property ActiveDirectoryAdminPassword() As CDefineItem
			Get
                Return myActiveDirectoryAdminPassword
			End Get
            Set(ByVal value As CDefineItem)
                myActiveDirectoryAdminPassword = value
			End Set
        End Property

		Public Property HostName() As CDefineItem
			Get
				Return myHostName
			End Get
			Set(ByVal value As CDefineItem)
				myHostName = value
			End Set
		End Property
#End Region

#Region "Methods"

		Public Function Copy() As CDomainSetting

			Dim NewDomainSetting As CDomainSetting

			NewDomainSetting = New CDomainSetting
			' Each item goes through CDefineItem.Copy, unlike the counter classes in this
			' namespace, which assign their items directly.
			NewDomainSetting.TimeOut = Me.TimeOut.Copy
			NewDomainSetting.ActiveDirectoryDomainName = Me.ActiveDirectoryDomainName.Copy
            NewDomainSetting.ActiveDirectoryAdminAccount = Me.ActiveDirectoryAdminAccount.Copy
            NewDomainSetting.ActiveDirectoryAdminPassword = Me.ActiveDirectoryAdminPassword.Copy
			NewDomainSetting.HostName = Me.HostName.Copy

			Return NewDomainSetting
		End Function

		Public Function Equals(ByVal objInfo As CDomainSetting) As Boolean


			' TimeOut is compared first. A Nothing objInfo throws on this line.
			If Me.TimeOut.Equals(objInfo.TimeOut) = False Then
				Return False
			End If

            If Me.ActiveDirectoryDomainName.Equals(objInfo.ActiveDirectoryDomainName) = False Then
				Return False
			End If

            If Me.ActiveDirectoryAdminAccount.Equals(objInfo.ActiveDirectoryAdminAccount) = False Then
                Return False
            End If

            If Me.ActiveDirectoryAdminPassword.Equals(objInfo.ActiveDirectoryAdminPassword) = False Then
                Return False
            End If

            ' HostName is the last check. Reaching Return True means all five items matched.
            If Me.HostName.Equals(objInfo.HostName) = False Then
                Return False
            End If
            Return True

        End Function


#End Region

	End Class

End Namespace
