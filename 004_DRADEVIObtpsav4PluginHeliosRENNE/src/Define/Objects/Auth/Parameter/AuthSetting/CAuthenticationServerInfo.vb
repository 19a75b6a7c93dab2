' Holds the settings of one authentication server entry. These are four CDefineItem values (list
' number, registered entry number, name and type) and three sub-objects for Active Directory, NTLM
' and LDAP. Every field is created by its initializer, so a new instance has no Nothing members
' until a setter stores one. Copy and Equals cover the same seven members, so a member added to
' the class must be added to both, or copies will no longer compare as equal. Equals checks the
' members in declaration order and stops at the first difference.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
''' <summary>
''' 認証サーバー
''' </summary>
Public Class CAuthenticationServerInfo

    ''' <summary>
    ''' サーバーリスト番号
    ''' </summary>
    Private myIndex As New CDefineItem
    ''' <summary>
    ''' サーバーリスト番号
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
    ''' サーバーリスト登録済みエントリー番号
    ''' </summary>
    Private myEntry As New CDefineItem
    ''' <summary>
    ''' サーバーリスト登録済みエントリー番号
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
    ''' サーバー名
    ''' </summary>
    Private myServerName As New CDefineItem
    ''' <summary>
    ''' サーバー名
    ''' </summary>
    Public Property ServerName() As CDefineItem
        Get
            Return Me.myServerName
        End Get
        Set(ByVal value As CDefineItem)
            Me.myServerName = value
        End Set
    End Property

    ''' <summary>
    ''' サーババー種別
    ''' </summary>
    Private myServerType As New CDefineItem
    ''' <summary>
    ''' サーババー種別
    ''' </summary>
    Public Property ServerType() As CDefineItem
        Get
            Return Me.myServerType
        End Get
        Set(ByVal value As CDefineItem)
            ' The Active Directory, NTLM and LDAP sub-objects below are kept, copied and compared
            ' whatever value this item holds. Nothing in this class picks one of them by server
            ' type.
            Me.myServerType = value
        End Set
    End Property

    ''' <summary>
    ''' Active Directory
    ''' </summary>
    Private myActiveDirectoryInfo As New CActiveDirectoryInfo
    ''' <summary>
    ''' Active Directory
    ''' </summary>
    Public Property ActiveDirectoryInfo() As CActiveDirectoryInfo
        Get
            Return Me.myActiveDirectoryInfo
        End Get
        Set(ByVal value As CActiveDirectoryInfo)
            ' Setters store whatever they receive, including Nothing. A Nothing member makes Copy
            ' or Equals throw a NullReferenceException when that member is dereferenced.
            Me.myActiveDirectoryInfo = value
        End Set
    End Property

    ''' <summary>
    ''' NTLM
    ''' </summary>
    Private myNtlmInfo As New CNtlmInfo
    ''' <summary>
    ''' NTLM
    ''' </summary>
    Public Property NtlmInfo() As CNtlmInfo
        Get
            Return Me.myNtlmInfo
        End Get
        Set(ByVal value As CNtlmInfo)
            Me.myNtlmInfo = value
        End Set
    End Property

    ''' <summary>
    ''' LDAPサーバー情報
    ''' </summary>
    Private myLdapServerInfo As New CLdapServerInfo
    ''' <summary>
    ''' LDAPサーバー情報
    ''' </summary>
    Public Property LdapServerInfo() As CLdapServerInfo
        Get
            Return Me.myLdapServerInfo
        End Get
        Set(ByVal value As CLdapServerInfo)
            Me.myLdapServerInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The object initializer first builds a new instance with default members, and the setters
    ''' then replace them. The four CDefineItem members are assigned as they stand, with no Copy
    ''' call. The three sub-objects are duplicated through their own Copy methods.
    ''' </summary>
    Public Function Copy() As CAuthenticationServerInfo
        Return New CAuthenticationServerInfo With {.Index = Me.Index, _
                                                    .Entry = Me.Entry, _
                                                    .ServerName = Me.ServerName, _
                                                    .ServerType = Me.ServerType, _
                                                    .ActiveDirectoryInfo = Me.ActiveDirectoryInfo.Copy(), _
                                                    .NtlmInfo = Me.NtlmInfo.Copy(), _
                                                    .LdapServerInfo = Me.LdapServerInfo.Copy()
                                                  }
    End Function

    ''' <summary>
    ''' This overloads Equals rather than overriding it, so it is chosen only when the argument's
    ''' static type is CAuthenticationServerInfo; a call through an Object reference goes to
    ''' Object.Equals instead. A Nothing argument throws at the first member access. Index and Entry
    ''' take part in the comparison, so two entries with identical server settings but list numbers
    ''' 1 and 2 return False at the first check.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CAuthenticationServerInfo) As Boolean

        'サーバーリスト番号が異なる場合
        If Not Me.Index.Equals(objInfo.Index) Then
            Return False
        End If

        'サーバーリスト登録済みエントリー番号が異なる場合
        If Not Me.Entry.Equals(objInfo.Entry) Then
            Return False
        End If

        'サーバー名が異なる場合
        If Not Me.ServerName.Equals(objInfo.ServerName) Then
            Return False
        End If

        'サーバー種別が異なる場合
        If Not Me.ServerType.Equals(objInfo.ServerType) Then
            Return False
        End If

        'Active Directory情報が異なる場合
        If Not Me.ActiveDirectoryInfo.Equals(objInfo.ActiveDirectoryInfo) Then
            Return False
        End If

        'NTLM情報が異なる場合
        If Not Me.NtlmInfo.Equals(objInfo.NtlmInfo) Then
            Return False
        End If

        'LDAPサーバー情報が異なる場合
        If Not Me.LdapServerInfo.Equals(objInfo.LdapServerInfo) Then
            Return False
        End If

        ' This is reached only after all seven checks pass.
        Return True
    End Function
End Class
End Namespace
