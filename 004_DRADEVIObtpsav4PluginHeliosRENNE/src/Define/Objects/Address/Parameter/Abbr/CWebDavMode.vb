' Collects seven items for CWebDavMode, User, Password, Folder, Address, PortNo, Proxy and Ssl,
' each a CDefineItem created with the object. No value is checked or interpreted here: PortNo is
' not range-checked, and Proxy and Ssl are stored like any other item. Copy and Equals both run
' through the seven in the same declaration order. Any new field must be added to the fields, a
' property, Copy and Equals to keep copies complete and comparisons accurate.
Namespace Define.Objects.Address.Parameter.Abbr
    Public Class CWebDavMode
        ''' <summary>
        ''' All seven fields start as new CDefineItem instances, so Copy and Equals can read them
        ''' directly on a freshly built object.
        ''' </summary>
        Private myUser As New Defines.Parameter.CDefineItem
        Private myPassword As New Defines.Parameter.CDefineItem
        Private myFolder As New Defines.Parameter.CDefineItem
        Private myAddress As New Defines.Parameter.CDefineItem
        Private myPortNo As New Defines.Parameter.CDefineItem
        Private myProxy As New Defines.Parameter.CDefineItem
        Private mySsl As New Defines.Parameter.CDefineItem

        Public Property User() As Defines.Parameter.CDefineItem
            Get
                Return myUser
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myUser = value
            End Set
        End Property

        Public Property Password() As Defines.Parameter.CDefineItem
            Get
                Return myPassword
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myPassword = value
            End Set
        End Property

        Public Property Folder() As Defines.Parameter.CDefineItem
            Get
                Return myFolder
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myFolder = value
            End Set
        End Property

        Public Property Address() As Defines.Parameter.CDefineItem
            Get
                Return myAddress
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myAddress = value
            End Set
        End Property

        Public Property PortNo() As Defines.Parameter.CDefineItem
            Get
                Return myPortNo
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myPortNo = value
            End Set
        End Property

        Public Property Proxy() As Defines.Parameter.CDefineItem
            Get
                Return myProxy
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myProxy = value
            End Set
        End Property

        Public Property Ssl() As Defines.Parameter.CDefineItem
            Get
                Return mySsl
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                mySsl = value
            End Set
        End Property

        ''' <summary>
        ''' Assigns each of the seven items to the new object as is. None goes through a copy of its
        ''' own, unlike the nested objects copied in CSendConfiguration and CTimer.
        ''' </summary>
        Public Function Copy() As CWebDavMode
            Dim objAns As New CWebDavMode

            objAns.User = User
            objAns.Password = Password
            objAns.Folder = Folder
            objAns.Address = Address
            objAns.PortNo = PortNo
            objAns.Proxy = Proxy
            objAns.Ssl = Ssl

            Return objAns
        End Function

        ''' <summary>
        ''' Seven checks run in order, each returning False at once on a mismatch. For example, two
        ''' objects that differ only in Ssl pass the first six checks and fail the last. objInfo
        ''' must be an instance, since its properties are read without a check.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CWebDavMode) As Boolean
            If User.Equals(objInfo.User) = False Then Return False
            If Password.Equals(objInfo.Password) = False Then Return False
            If Folder.Equals(objInfo.Folder) = False Then Return False
            If Address.Equals(objInfo.Address) = False Then Return False
            If PortNo.Equals(objInfo.PortNo) = False Then Return False
            If Proxy.Equals(objInfo.Proxy) = False Then Return False
            If Ssl.Equals(objInfo.Ssl) = False Then Return False

            Return True
        End Function
    End Class
End Namespace
