' Holds the parameter items of one LDAP authentication user entry: an index, a user, a password
' and a domain name. Copy and Equals give containers such as CAuthenticationUserList a way to
' duplicate and compare an entry. Every field is initialised with New, so a new entry already has
' four items for Equals to call into. Equality requires all four items to match, checked in
' declaration order.
Namespace Define.Objects.DeviceInfoDetail.Parameter.Ldap

    Public Class CAuthenticationUser
        ''' <summary>
        ''' インデックス
        ''' </summary>
        Private myIndex As New Defines.Parameter.CDefineItem
        Public Property Index() As Defines.Parameter.CDefineItem
            Get
                Return myIndex
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myIndex = value
            End Set
        End Property
        ''' <summary>
        ''' ユーザー
        ''' </summary>
        Private myUser As New Defines.Parameter.CDefineItem
        Public Property User() As Defines.Parameter.CDefineItem
            Get
                Return myUser
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myUser = value
            End Set
        End Property
        ''' <summary>
        ''' パスワード
        ''' </summary>
        Private myPassword As New Defines.Parameter.CDefineItem
        Public Property Password() As Defines.Parameter.CDefineItem
            Get
                Return myPassword
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myPassword = value
            End Set
        End Property
        ''' <summary>
        ''' ドメイン名
        ''' </summary>
        Private myDomainName As New Defines.Parameter.CDefineItem
        Public Property DomainName() As Defines.Parameter.CDefineItem
            Get
                Return myDomainName
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myDomainName = value
            End Set
        End Property
        ''' <summary>
        ''' メンバー変数を１つずつコピー
        ''' </summary>
        Public Function Copy() As CAuthenticationUser
            ' The new entry's default items are replaced one by one with this entry's items,
            ' assigned as held rather than through any Copy call on CDefineItem.
            Dim objInfo As New CAuthenticationUser
            objInfo.Index = Me.Index
            objInfo.User = Me.User
            objInfo.Password = Me.Password
            objInfo.DomainName = Me.DomainName
            Return objInfo
        End Function

        ''' <summary>
        ''' メンバー変数を１つずつ比較
        ''' </summary>
        Public Function Equals(ByVal objInfo As CAuthenticationUser) As Boolean
            ' Index is compared first, then User, Password and DomainName. The first item whose
            ' CDefineItem.Equals returns False ends the check, so later items are skipped. objInfo
            ' and all of its items must be non-Nothing.
            If Me.Index.Equals(objInfo.Index) = False Then
                Return False
            End If
            If Me.User.Equals(objInfo.User) = False Then
                Return False
            End If
            ' The password takes part in equality like every other item, so two entries that
            ' differ only in password compare as unequal.
            If Me.Password.Equals(objInfo.Password) = False Then
                Return False
            End If
            If Me.DomainName.Equals(objInfo.DomainName) = False Then
                Return False
            End If
            Return True
        End Function

    End Class

End Namespace
