' Holds the connection and search settings of one server in a server group list. It covers
' address, port and SSL port, timeout, server kind, authentication method, referral, three search
' base and range pairs, search and user name attributes, and flags for the PIN check, user name
' retrieval and SSL. Certificate verification strength and login user are held as sub-objects, and
' every field is created by its initializer. No member constrains another: LDAP-only or SSL-only
' values are stored, copied and compared whatever the server kind or SSL flag says. Copy and
' Equals handle the same twenty-two members, so a new member must be added to both.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
''' <summary>
''' 識別用頻域リスト
''' </summary>
Public Class CIccServerGroupServerInfo

    ''' <summary>
    ''' 識別用頻域リスト番号
    ''' </summary>
    Private myIndex As New CDefineItem
    ''' <summary>
    ''' 識別用頻域リスト番号
    ''' </summary>
    Public Property Index() As CDefineItem
        Get
            Return Me.myIndex
        End Get
        Set(ByVal value As CDefineItem)
            Me.myIndex = value
        End Set
    End Property

    ''' <summary>
    ''' 識別用頻域リストのエントリー番号
    ''' </summary>
    Private myEntry As New CDefineItem
    ''' <summary>
    ''' 識別用頻域リストのエントリー番号
    ''' </summary>
    Public Property Entry() As CDefineItem
        Get
            Return Me.myEntry
        End Get
        Set(ByVal value As CDefineItem)
            Me.myEntry = value
        End Set
    End Property

    ''' <summary>
    ''' タイムアウト値
    ''' </summary>
    Private myTimeOut As New CDefineItem
    ''' <summary>
    ''' タイムアウト値
    ''' </summary>
    Public Property TimeOut() As CDefineItem
        Get
            Return Me.myTimeOut
        End Get
        Set(ByVal value As CDefineItem)
            Me.myTimeOut = value
        End Set
    End Property

    ''' <summary>
    ''' サーバー種別
    ''' </summary>
    Private myServerKind As New CDefineItem
    ''' <summary>
    ''' サーバー種別
    ''' </summary>
    Public Property ServerKind() As CDefineItem
        Get
            Return Me.myServerKind
        End Get
        Set(ByVal value As CDefineItem)
            ' Setting the server kind neither clears nor checks anything else. Values in the
            ' LDAP-only members below stay in place and still count in Equals.
            Me.myServerKind = value
        End Set
    End Property

    ''' <summary>
    ''' サーババーのIPアドレスまたはホスト名
    ''' </summary>
    Private myServerAddress As New CDefineItem
    ''' <summary>
    ''' サーババーのIPアドレスまたはホスト名
    ''' </summary>
    Public Property ServerAddress() As CDefineItem
        Get
            Return Me.myServerAddress
        End Get
        Set(ByVal value As CDefineItem)
            Me.myServerAddress = value
        End Set
    End Property


    ''' <summary>
    ''' PIN照合FLAG
    ''' </summary>
    Private myPINCodeSearch As New CDefineItem
    ''' <summary>
    ''' PIN照合FLAG
    ''' </summary>
    Public Property PINCodeSearch() As CDefineItem
        Get
            Return Me.myPINCodeSearch
        End Get
        Set(ByVal value As CDefineItem)
            Me.myPINCodeSearch = value
        End Set
    End Property

    ''' <summary>
    ''' 行番号を示す停止地
    ''' </summary>
    Private mySearchBase As New CDefineItem
    ''' <summary>
    ''' 行番号を示す停止地
    ''' </summary>
    Public Property SearchBase() As CDefineItem
        Get
            Return Me.mySearchBase
        End Get
        Set(ByVal value As CDefineItem)
            ' The three SearchBase and SearchRange pairs are independent members, and Equals
            ' compares slot 1 with slot 1, slot 2 with slot 2, and so on. The same two bases
            ' stored in slots 1 and 2 of one entry and in slots 2 and 1 of another therefore
            ' compare unequal.
            Me.mySearchBase = value
        End Set
    End Property

    ''' <summary>
    ''' LDAPサーバー指定時のみ有効となる。
    ''' </summary>
    Private mySearchRange As New CDefineItem
    ''' <summary>
    ''' LDAPサーバー指定時のみ有効となる。
    ''' </summary>
    Public Property SearchRange() As CDefineItem
        Get
            Return Me.mySearchRange
        End Get
        Set(ByVal value As CDefineItem)
            Me.mySearchRange = value
        End Set
    End Property

    ''' <summary>
    ''' 行番号を示す停止地2
    ''' </summary>
    Private mySearchBase2 As New CDefineItem
    ''' <summary>
    ''' 行番号を示す停止地2
    ''' </summary>
    Public Property SearchBase2() As CDefineItem
        Get
            Return Me.mySearchBase2
        End Get
        Set(ByVal value As CDefineItem)
            Me.mySearchBase2 = value
        End Set
    End Property

    ''' <summary>
    ''' LDAPサーバー指定時のみ有効となる。停止地2用
    ''' </summary>
    Private mySearchRange2 As New CDefineItem
    ''' <summary>
    ''' LDAPサーバー指定時のみ有効となる。停止地2用
    ''' </summary>
    Public Property SearchRange2() As CDefineItem
        Get
            Return Me.mySearchRange2
        End Get
        Set(ByVal value As CDefineItem)
            Me.mySearchRange2 = value
        End Set
    End Property


    ''' <summary>
    ''' 行番号を示す停止地3
    ''' </summary>
    Private mySearchBase3 As New CDefineItem
    ''' <summary>
    ''' 行番号を示す停止地3
    ''' </summary>
    Public Property SearchBase3() As CDefineItem
        Get
            Return Me.mySearchBase3
        End Get
        Set(ByVal value As CDefineItem)
            Me.mySearchBase3 = value
        End Set
    End Property

    ''' <summary>
    ''' LDAPサーバー指定時のみ有効となる。停止地3用
    ''' </summary>
    Private mySearchRange3 As New CDefineItem
    ''' <summary>
    ''' LDAPサーバー指定時のみ有効となる。停止地3用
    ''' </summary>
    Public Property SearchRange3() As CDefineItem
        Get
            Return Me.mySearchRange3
        End Get
        Set(ByVal value As CDefineItem)
            Me.mySearchRange3 = value
        End Set
    End Property

    ''' <summary>
    ''' LDAPサーバー指定時のみ有効となる。属性。
    ''' </summary>
    Private mySearchAttribute As New CDefineItem
    ''' <summary>
    ''' LDAPサーバー指定時のみ有効となる。属性。
    ''' </summary>
    Public Property SearchAttribute() As CDefineItem
        Get
            Return Me.mySearchAttribute
        End Get
        Set(ByVal value As CDefineItem)
            Me.mySearchAttribute = value
        End Set
    End Property


    ''' <summary>
    ''' ユーザー名取得ON/OFF
    ''' </summary>
    Private myGetUserName As New CDefineItem
    ''' <summary>
    ''' ユーザー名取得ON/OFF
    ''' </summary>
    Public Property GetUserName() As CDefineItem
        Get
            Return Me.myGetUserName
        End Get
        Set(ByVal value As CDefineItem)
            ' UserNameAttribute is kept and compared even when this flag is off. Two entries with
            ' the flag off that differ only in that attribute are still unequal.
            Me.myGetUserName = value
        End Set
    End Property

    ''' <summary>
    ''' LDAPサーバー指定時のみ有効となる。ユーザー名を取得する場合のSearch元となる属性。
    ''' </summary>
    Private myUserNameAttribute As New CDefineItem
    ''' <summary>
    ''' LDAPサーバー指定時のみ有効となる。ユーザー名を取得する場合のSearch元となる属性。
    ''' </summary>
    Public Property UserNameAttribute() As CDefineItem
        Get
            Return Me.myUserNameAttribute
        End Get
        Set(ByVal value As CDefineItem)
            Me.myUserNameAttribute = value
        End Set
    End Property

    ''' <summary>
    ''' SSL通信が有効か
    ''' </summary>
    Private mySslOn As New CDefineItem
    ''' <summary>
    ''' SSL通信が有効か
    ''' </summary>
    Public Property SslOn() As CDefineItem
        Get
            Return Me.mySslOn
        End Get
        Set(ByVal value As CDefineItem)
            ' PortNo and SslPortNo are both kept whichever way this flag is set, and Equals
            ' compares both. For example, two entries with SSL off and the same PortNo, but SSL
            ' ports 10 and 11, return False at the SslPortNo check.
            Me.mySslOn = value
        End Set
    End Property

    ''' <summary>
    ''' サーバー証明書の検証強度
    ''' </summary>
    Private myVerificationStrength As New CVerificationStrength
    ''' <summary>
    ''' サーバー証明書の検証強度
    ''' </summary>
    Public Property VerificationStrength() As CVerificationStrength
        Get
            Return Me.myVerificationStrength
        End Get
        Set(ByVal value As CVerificationStrength)
            Me.myVerificationStrength = value
        End Set
    End Property

    ''' <summary>
    ''' サーバーのポート番号
    ''' </summary>
    Private myPortNo As New CDefineItem
    ''' <summary>
    ''' サーバーのポート番号
    ''' </summary>
    Public Property PortNo() As CDefineItem
        Get
            Return Me.myPortNo
        End Get
        Set(ByVal value As CDefineItem)
            Me.myPortNo = value
        End Set
    End Property

    ''' <summary>
    ''' SSLポート番号
    ''' </summary>
    Private mySslPortNo As New CDefineItem
    ''' <summary>
    ''' SSLポート番号
    ''' </summary>
    Public Property SslPortNo() As CDefineItem
        Get
            Return Me.mySslPortNo
        End Get
        Set(ByVal value As CDefineItem)
            Me.mySslPortNo = value
        End Set
    End Property

    ''' <summary>
    ''' 認証方式
    ''' </summary>
    Private myAuthenticationMethod As New CDefineItem
    ''' <summary>
    ''' 認証方式
    ''' </summary>
    Public Property AuthenticationMethod() As CDefineItem
        Get
            Return Me.myAuthenticationMethod
        End Get
        Set(ByVal value As CDefineItem)
            ' Changing the authentication method does not touch LdapUser. The stored login user is
            ' still kept, copied and compared.
            Me.myAuthenticationMethod = value
        End Set
    End Property

    ''' <summary>
    ''' ログインユーザー情報
    ''' </summary>
    Private myLdapUser As New CLdapUser
    ''' <summary>
    ''' ログインユーザー情報
    ''' </summary>
    Public Property LdapUser() As CLdapUser
        Get
            Return Me.myLdapUser
        End Get
        Set(ByVal value As CLdapUser)
            Me.myLdapUser = value
        End Set
    End Property

    ''' <summary>
    ''' リファーラル設定
    ''' </summary>
    Private myReferral As New CDefineItem
    ''' <summary>
    ''' リファーラル設定
    ''' </summary>
    Public Property Referral() As CDefineItem
        Get
            Return Me.myReferral
        End Get
        Set(ByVal value As CDefineItem)
            Me.myReferral = value
        End Set
    End Property

    ''' <summary>
    ''' The copy is built with an object initializer, so a new instance is created with default
    ''' members and the setters then replace them. Twenty of the members are CDefineItem values
    ''' assigned as they stand, with no Copy call. Only VerificationStrength and LdapUser are
    ''' duplicated through their own Copy, and a Nothing in either of them throws a
    ''' NullReferenceException here.
    ''' </summary>
    Public Function Copy() As CIccServerGroupServerInfo

        ' The order of entries in this initializer does not affect the result, since each setter
        ' only stores its value.
        Return New CIccServerGroupServerInfo With {.Index = Me.Index, _
                                                     .Entry = Me.Entry, _
                                                    .TimeOut = Me.TimeOut, _
                                                     .ServerKind = Me.ServerKind, _
                                                    .ServerAddress = Me.ServerAddress, _
                                                     .PINCodeSearch = Me.PINCodeSearch, _
                                                        .SearchBase = Me.SearchBase, _
                                                    .SearchRange = Me.SearchRange, _
                                                     .SearchBase2 = Me.SearchBase2, _
                                                    .SearchRange2 = Me.SearchRange2, _
                                                        .SearchBase3 = Me.SearchBase3, _
                                                    .SearchRange3 = Me.SearchRange3, _
                                                        .SearchAttribute = Me.SearchAttribute, _
                                                        .GetUserName = Me.GetUserName, _
                                                    .UserNameAttribute = Me.UserNameAttribute, _
                                                    .SslOn = Me.SslOn, _
                                                     .VerificationStrength = Me.VerificationStrength.Copy(), _
                                                     .PortNo = Me.PortNo, _
                                                     .SslPortNo = Me.SslPortNo, _
                                                     .AuthenticationMethod = Me.AuthenticationMethod, _
                                                     .Referral = Me.Referral, _
                                                    .LdapUser = Me.LdapUser.Copy()}
    End Function

    ''' <summary>
    ''' This typed overload is chosen only when the argument is statically a
    ''' CIccServerGroupServerInfo; it sits beside Object.Equals rather than replacing it. Members
    ''' are checked one at a time and the first difference returns False, so a Nothing argument
    ''' throws at the Index check. Index and Entry count too: two servers with identical settings at
    ''' list numbers 1 and 2 return False at the first check.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CIccServerGroupServerInfo) As Boolean
        '識別用頻域リスト番号
        If Not Me.Index.Equals(objInfo.Index) Then
            Return False
        End If

        '識別用頻域リストのエントリー番号
        If Not Me.Entry.Equals(objInfo.Entry) Then
            Return False
        End If

        'タイムアウト値
        If Not Me.TimeOut.Equals(objInfo.TimeOut) Then
            Return False
        End If

        'サーバー種別
        If Not Me.ServerKind.Equals(objInfo.ServerKind) Then
            Return False
        End If

        'サーバーのIPアドレスまたはホスト名
        If Not Me.ServerAddress.Equals(objInfo.ServerAddress) Then
            Return False
        End If

        'PIN照合FLAG
        If Not Me.PINCodeSearch.Equals(objInfo.PINCodeSearch) Then
            Return False
        End If

        '行番号を示す停止地
        If Not Me.SearchBase.Equals(objInfo.SearchBase) Then
            Return False
        End If

        'LDAPサーバー指定時のみ有効となる。
        If Not Me.SearchRange.Equals(objInfo.SearchRange) Then
            Return False
        End If

        '行番号を示す停止地2
        If Not Me.SearchBase2.Equals(objInfo.SearchBase2) Then
            Return False
        End If

        'LDAPサーバー指定時のみ有効となる。停止地2用
        If Not Me.SearchRange2.Equals(objInfo.SearchRange2) Then
            Return False
        End If

        '行番号を示す停止地3
        If Not Me.SearchBase3.Equals(objInfo.SearchBase3) Then
            Return False
        End If

        'LDAPサーバー指定時のみ有効となる。停止地3用
        If Not Me.SearchRange3.Equals(objInfo.SearchRange3) Then
            Return False
        End If

        'LDAPサーバー指定時のみ有効となる。
        If Not Me.SearchAttribute.Equals(objInfo.SearchAttribute) Then
            Return False
        End If

        'ユーザー名取得ON/OFF
        If Not Me.GetUserName.Equals(objInfo.GetUserName) Then
            Return False
        End If

        'LDAPサーバー指定時のみ有効となる。ユーザー名を取得する場合のSearch元となる属性。
        If Not Me.UserNameAttribute.Equals(objInfo.UserNameAttribute) Then
            Return False
        End If

        'SSL通信が有効か
        If Not Me.SslOn.Equals(objInfo.SslOn) Then
            Return False
        End If

        'サーバー証明書の検証強度
        If Not Me.VerificationStrength.Equals(objInfo.VerificationStrength) Then
            ' The verification strength, and the login user at the end, are compared through their
            ' own Equals methods rather than field by field here.
            Return False
        End If

        'サーバーのポート番号
        If Not Me.PortNo.Equals(objInfo.PortNo) Then
            Return False
        End If
        'SSLポート番号
        If Not Me.SslPortNo.Equals(objInfo.SslPortNo) Then
            Return False
        End If

        '認証方式
        If Not Me.AuthenticationMethod.Equals(objInfo.AuthenticationMethod) Then
            Return False
        End If

        'リファーラル設定
        If Not Me.Referral.Equals(objInfo.Referral) Then
            ' Referral is checked before LdapUser, the reverse of their declaration order. This
            ' only decides which check fails first, not the result.
            Return False
        End If

        'ログインユーザー情報
        If Not Me.LdapUser.Equals(objInfo.LdapUser) Then
            Return False
        End If

        ' True only after all twenty-two members have matched.
        Return True
    End Function
End Class
End Namespace
