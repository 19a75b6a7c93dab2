' Describes one LDAP server entry and a list wrapper around it. CServer holds seventeen members:
' thirteen plain CDefineItem slots and four nested objects of types CVerificationStrength,
' CDefaultSearchCondition, CAuthenticationUserList and CAdminSearchAttributeAuth. Its constructor
' creates all of them, Copy assigns the CDefineItem slots as they are and rebuilds the nested
' objects through their own Copy, and Equals compares all seventeen in declaration order,
' delegating to each nested type's Equals. CServerList pairs a count with a single CServer and
' forwards Copy and Equals to it, so copying or comparing a list walks down through CServer into
' the nested types.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.DeviceInfoDetail.Parameter.Ldap

    ''' <summary>
    ''' 仕向地ごとのLDAPサーバー情報
    ''' </summary>
    Public Class CServer

#Region "メンバー変数宣言"

        ''' <summary>
        ''' The ranges and value sets noted beside these fields are not enforced in this class; the
        ''' setters accept any item, and Equals compares whatever is stored.
        ''' </summary>
        Private myIndex As CDefineItem 'LDAPサーバーindex (0-4)
        Private myServerName As CDefineItem
        Private myServerAddress As CDefineItem
        Private mySslOn As CDefineItem 'TRUE (1) / FALSE (0)
        ''' <summary>
        ''' PortNo and SslPortNo are kept side by side, and nothing here picks one based on SslOn,
        ''' so both are copied and compared whatever SslOn holds.
        ''' </summary>
        Private myPortNo As CDefineItem '0～65535
        Private mySslPortNo As CDefineItem '0～65535
        ''' <summary>
        ''' This field, DefaultSearchCondition, AuthenticationUserList and SearchAttributeAuth must
        ''' each expose a Copy and an Equals that takes their own type, because CServer calls both
        ''' on them.
        ''' </summary>
        Private myVerificationStrength As CVerificationStrength 'LDAPサーバー証明書検証
        Private myAuthenticationMethod As CDefineItem 'User-Login / Challenge-Response / Simple / Kerberos / Digest-MD5
        Private myServerAuthenticationMethod As CDefineItem 'none / serveradmin / nonlogin / serverauth
        Private myReferral As CDefineItem
        Private myLdapSearch As CDefineItem 'TRUE/FALSE
        Private myTimeOut As CDefineItem '5～300(sec)
        Private myDefaultSearchCondition As CDefaultSearchCondition
        Private myAuthenticationUserList As CAuthenticationUserList
        Private mySearchBase As CDefineItem '最大259桁
        Private myMaxResult As CDefineItem '0～
        Private mySearchAttributeAuth As CAdminSearchAttributeAuth
#End Region

#Region "プロパティー宣言"

        Property Index As CDefineItem
            Get
                Return myIndex
            End Get
            Set(value As CDefineItem)
                myIndex = value
            End Set
        End Property

        Property ServerName As CDefineItem
            Get
                Return myServerName
            End Get
            Set(value As CDefineItem)
                myServerName = value
            End Set
        End Property

        Property ServerAddress As CDefineItem
            Get
                Return myServerAddress
            End Get
            Set(value As CDefineItem)
                myServerAddress = value
            End Set
        End Property

        Property SslOn As CDefineItem
            Get
                Return mySslOn
            End Get
            Set(value As CDefineItem)
                mySslOn = value
            End Set
        End Property

        Property PortNo As CDefineItem
            Get
                Return myPortNo
            End Get
            Set(value As CDefineItem)
                myPortNo = value
            End Set
        End Property

        Property SslPortNo As CDefineItem
            Get
                Return mySslPortNo
            End Get
            Set(value As CDefineItem)
                mySslPortNo = value
            End Set
        End Property

        Property VerificationStrength As CVerificationStrength
            Get
                Return myVerificationStrength
            End Get
            Set(value As CVerificationStrength)
                myVerificationStrength = value
            End Set
        End Property

        Property AuthenticationMethod As CDefineItem
            Get
                Return myAuthenticationMethod
            End Get
            Set(value As CDefineItem)
                myAuthenticationMethod = value
            End Set
        End Property

        Property ServerAuthenticationMethod As CDefineItem
            Get
                Return myServerAuthenticationMethod
            End Get
            Set(value As CDefineItem)
                myServerAuthenticationMethod = value
            End Set
        End Property

        ''' <summary>
        ''' LdapSearch and Referral appear here in the opposite order from their fields; the
        ''' constructor, Copy and Equals all follow the field order, with Referral first.
        ''' </summary>
        Property LdapSearch As CDefineItem
            Get
                Return myLdapSearch
            End Get
            Set(value As CDefineItem)
                myLdapSearch = value
            End Set
        End Property

        Property Referral As CDefineItem
            Get
                Return myReferral
            End Get
            Set(value As CDefineItem)
                myReferral = value
            End Set
        End Property

        Property TimeOut As CDefineItem
            Get
                Return myTimeOut
            End Get
            Set(value As CDefineItem)
                myTimeOut = value
            End Set
        End Property

        Property DefaultSearchCondition As CDefaultSearchCondition
            Get
                Return myDefaultSearchCondition
            End Get
            Set(value As CDefaultSearchCondition)
                myDefaultSearchCondition = value
            End Set
        End Property

        Property AuthenticationUserList As CAuthenticationUserList
            Get
                Return myAuthenticationUserList
            End Get
            Set(value As CAuthenticationUserList)
                myAuthenticationUserList = value
            End Set
        End Property

        ''' <summary>
        ''' mysearchBase resolves to mySearchBase because Visual Basic identifiers are
        ''' case-insensitive, so this property reads and writes the same field the constructor
        ''' fills.
        ''' </summary>
        Property SearchBase As CDefineItem
            Get
                Return mysearchBase
            End Get
            Set(value As CDefineItem)
                mysearchBase = value
            End Set
        End Property

        Property MaxResult As CDefineItem
            Get
                Return myMaxResult
            End Get
            Set(value As CDefineItem)
                myMaxResult = value
            End Set
        End Property

        Property SearchAttributeAuth As CAdminSearchAttributeAuth
            Get
                Return mySearchAttributeAuth
            End Get
            Set(value As CAdminSearchAttributeAuth)
                mySearchAttributeAuth = value
            End Set
        End Property

#End Region

        ''' <summary>
        ''' Every member, including the four nested objects, is created here, so Copy and Equals can
        ''' call through each one without checking for Nothing. CServerList's constructor relies on
        ''' this when it creates its own CServer.
        ''' </summary>
        Public Sub New()
            myIndex = New CDefineItem
            myServerName = New CDefineItem
            myServerAddress = New CDefineItem
            mySslOn = New CDefineItem
            myPortNo = New CDefineItem
            mySslPortNo = New CDefineItem
            myVerificationStrength = New CVerificationStrength
            myAuthenticationMethod = New CDefineItem
            myServerAuthenticationMethod = New CDefineItem
            myReferral = New CDefineItem
            myLdapSearch = New CDefineItem
            myTimeOut = New CDefineItem
            myDefaultSearchCondition = New CDefaultSearchCondition
            myAuthenticationUserList = New CAuthenticationUserList
            mySearchBase = New CDefineItem
            myMaxResult = New CDefineItem
            mySearchAttributeAuth = New CAdminSearchAttributeAuth
        End Sub

        ''' <summary>
        ''' VerificationStrength, DefaultSearchCondition, AuthenticationUserList and SearchAttributeAuth
        ''' are rebuilt through their own Copy. All other members are assigned
        ''' from this server as they are.
        ''' </summary>
        Public Function Copy() As CServer
            Dim myCopy As New CServer
            myCopy.Index = Me.Index
            myCopy.ServerName = Me.ServerName
            myCopy.ServerAddress = Me.ServerAddress
            myCopy.SslOn = Me.SslOn
            myCopy.PortNo = Me.PortNo
            myCopy.SslPortNo = Me.SslPortNo
            ' If a caller has set a nested member to Nothing, calling Copy on it throws
            ' NullReferenceException before any copy is returned.
            myCopy.VerificationStrength = Me.VerificationStrength.Copy
            myCopy.AuthenticationMethod = Me.AuthenticationMethod
            myCopy.ServerAuthenticationMethod = Me.ServerAuthenticationMethod
            myCopy.Referral = Me.Referral
            myCopy.LdapSearch = Me.LdapSearch
            myCopy.TimeOut = Me.TimeOut
            myCopy.DefaultSearchCondition = Me.DefaultSearchCondition.Copy
            myCopy.AuthenticationUserList = Me.AuthenticationUserList.Copy
            myCopy.SearchBase = Me.SearchBase
            myCopy.MaxResult = Me.MaxResult
            myCopy.SearchAttributeAuth = Me.SearchAttributeAuth.Copy
            Return myCopy
        End Function

        ''' <summary>
        ''' Returns False at the first mismatch. For example, two servers that differ only in
        ''' TimeOut pass the first eleven checks, fail on the twelfth, and never reach the nested
        ''' DefaultSearchCondition. objInfo must not be Nothing. VerificationStrength,
        ''' DefaultSearchCondition, AuthenticationUserList and SearchAttributeAuth are compared by
        ''' their own types' Equals.
        ''' </summary>
        Public Function Equals(objInfo As CServer) As Boolean
            If Not Me.Index.Equals(objInfo.Index) Then Return False
            If Not Me.ServerName.Equals(objInfo.ServerName) Then Return False
            If Not Me.ServerAddress.Equals(objInfo.ServerAddress) Then Return False
            If Not Me.SslOn.Equals(objInfo.SslOn) Then Return False
            If Not Me.PortNo.Equals(objInfo.PortNo) Then Return False
            If Not Me.SslPortNo.Equals(objInfo.SslPortNo) Then Return False
            If Not Me.VerificationStrength.Equals(objInfo.VerificationStrength) Then Return False
            If Not Me.AuthenticationMethod.Equals(objInfo.AuthenticationMethod) Then Return False
            If Not Me.ServerAuthenticationMethod.Equals(objInfo.ServerAuthenticationMethod) Then Return False
            If Not Me.Referral.Equals(objInfo.Referral) Then Return False
            If Not Me.LdapSearch.Equals(objInfo.LdapSearch) Then Return False
            If Not Me.TimeOut.Equals(objInfo.TimeOut) Then Return False
            ' Delegates to CDefaultSearchCondition.Equals, which compares its eight items in turn
            ' and stops at the first that differs.
            If Not Me.DefaultSearchCondition.Equals(objInfo.DefaultSearchCondition) Then Return False
            If Not Me.AuthenticationUserList.Equals(objInfo.AuthenticationUserList) Then Return False
            If Not Me.SearchBase.Equals(objInfo.SearchBase) Then Return False
            If Not Me.MaxResult.Equals(objInfo.MaxResult) Then Return False
            If Not Me.SearchAttributeAuth.Equals(objInfo.SearchAttributeAuth) Then Return False
            Return True
        End Function

    End Class

    ''' <summary>
    ''' サーバー一覧
    ''' </summary>
    Public Class CServerList

#Region "メンバー変数宣言"

        ''' <summary>
        ''' ArraySize and Server are independent: one CServer stands beside the count, and nothing
        ''' here adjusts either when the other changes.
        ''' </summary>
        Private myArraySize As CDefineItem 'LDAPサーバーの数
        Private myServer As CServer 'LDAPサーバー情報

#End Region

#Region "プロパティー宣言"

        Property ArraySize As CDefineItem
            Get
                Return myArraySize
            End Get
            Set(value As CDefineItem)
                myArraySize = value
            End Set
        End Property

        Property Server As CServer
            Get
                Return myServer
            End Get
            Set(value As CServer)
                myServer = value
            End Set
        End Property

#End Region

        ''' <summary>
        ''' Creating the CServer here also creates its nested objects through CServer's constructor,
        ''' so a new list is populated down to its CDefaultSearchCondition items.
        ''' </summary>
        Public Sub New()
            myArraySize = New CDefineItem
            myServer = New CServer
        End Sub

        Public Function Copy() As CServerList
            Dim myCopy As New CServerList
            myCopy.ArraySize = Me.ArraySize
            ' CServer.Copy gives the copied list its own CServer object, whose nested members come
            ' from their types' Copy methods and whose plain items are assigned as they are.
            myCopy.Server = Me.Server.Copy
            Return myCopy
        End Function

        ''' <summary>
        ''' Compares the count first, then runs the full CServer comparison, so lists with equal
        ''' counts can still differ in any of the server's seventeen members or in items below them.
        ''' </summary>
        Public Function Equals(objInfo As CServerList) As Boolean
            If Not Me.ArraySize.Equals(objInfo.ArraySize) Then Return False
            If Not Me.Server.Equals(objInfo.Server) Then Return False
            Return True
        End Function

    End Class

End Namespace
