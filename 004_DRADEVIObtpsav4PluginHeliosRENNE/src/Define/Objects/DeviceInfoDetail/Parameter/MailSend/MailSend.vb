' Defines the mail-send settings: a sender-address block, a server size limit, and an SMTP
' authentication block that nests the sender-address block. Leaf values are
' Defines.Parameter.CDefineItem items. Each Copy builds a new instance, assigns items directly and
' calls Copy on the nested CMailFromSetting. Each typed Equals checks properties in declaration
' order and returns False at the first mismatch.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailSend
    ''' <summary>
    ''' 送信元メールアドレス設定
    ''' </summary>
    Public Class CMailFromSetting
        ''' <summary>種別</summary>
        Private myType As New Defines.Parameter.CDefineItem
        Public Property Type() As Defines.Parameter.CDefineItem
            Get
                Return myType
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myType = value
            End Set
        End Property

        ''' <summary>送信元メールアドレス</summary>
        Private myMailFromAddress As New Defines.Parameter.CDefineItem
        Public Property MailFromAddress() As Defines.Parameter.CDefineItem
            Get
                Return myMailFromAddress
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myMailFromAddress = value
            End Set
        End Property

        ''' <summary>
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CMailFromSetting
            Dim tmpInfo As New CMailFromSetting
            tmpInfo.Type = Me.Type
            tmpInfo.MailFromAddress = Me.MailFromAddress
            Return tmpInfo
        End Function

        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CMailFromSetting) As Boolean
            ' Type is compared before MailFromAddress, and both must match for True. This overload
            ' runs only for arguments statically typed as this CMailFromSetting, and objInfo must
            ' not be Nothing.
            If Me.Type.Equals(objInfo.Type) = False Then
                Return False
            End If
            If Me.MailFromAddress.Equals(objInfo.MailFromAddress) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

    ''' <summary>
    ''' サーバー容量制限
    ''' </summary>
    Public Class CServerLimit
        ''' <summary>有効</summary>
        Private myEnable As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Enable and LimitSize are kept independently. Copy and Equals handle LimitSize the same
        ''' whether Enable is on or off, so two disabled limits with different sizes compare
        ''' unequal.
        ''' </summary>
        Public Property Enable() As Defines.Parameter.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
        End Property

        ''' <summary>制限サイズ</summary>
        Private myLimitSize As New Defines.Parameter.CDefineItem
        Public Property LimitSize() As Defines.Parameter.CDefineItem
            Get
                Return myLimitSize
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myLimitSize = value
            End Set
        End Property

        ''' <summary>
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CServerLimit
            Dim tmpInfo As New CServerLimit
            tmpInfo.Enable = Me.Enable
            tmpInfo.LimitSize = Me.LimitSize
            Return tmpInfo
        End Function

        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CServerLimit) As Boolean
            If Me.Enable.Equals(objInfo.Enable) = False Then
                Return False
            End If
            If Me.LimitSize.Equals(objInfo.LimitSize) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

    ''' <summary>
    ''' SMTP認証設定
    ''' </summary>
    Public Class CSmtpAuthSetting
        ''' <summary>ユーザー</summary>
        Private myUser As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' User, Password and Realm are plain items that Copy and Equals handle identically.
        ''' MailFromSetting is the only nested object in this class.
        ''' </summary>
        Public Property User() As Defines.Parameter.CDefineItem
            Get
                Return myUser
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myUser = value
            End Set
        End Property

        ''' <summary>パスワード</summary>
        Private myPassword As New Defines.Parameter.CDefineItem
        Public Property Password() As Defines.Parameter.CDefineItem
            Get
                Return myPassword
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myPassword = value
            End Set
        End Property

        ''' <summary>レルム</summary>
        Private myRealm As New Defines.Parameter.CDefineItem
        Public Property Realm() As Defines.Parameter.CDefineItem
            Get
                Return myRealm
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myRealm = value
            End Set
        End Property

        ''' <summary>送信元メールアドレス設定</summary>
        Private myMailFromSetting As New CMailFromSetting
        Public Property MailFromSetting() As CMailFromSetting
            Get
                Return myMailFromSetting
            End Get
            Set(ByVal value As CMailFromSetting)
                myMailFromSetting = value
            End Set
        End Property

        ''' <summary>
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CSmtpAuthSetting
            Dim tmpInfo As New CSmtpAuthSetting
            tmpInfo.User = Me.User
            tmpInfo.Password = Me.Password
            tmpInfo.Realm = Me.Realm
            ' MailFromSetting.Copy gives the copy its own CMailFromSetting, while the three items
            ' above are assigned as is. Replacing Password on the copy therefore leaves the
            ' source's Password property in place.
            tmpInfo.MailFromSetting = Me.MailFromSetting.Copy
            Return tmpInfo
        End Function

        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CSmtpAuthSetting) As Boolean
            ' The order is User, Password, Realm, then the sender block. For example, equal
            ' credentials with different MailFromAddress items pass three checks and then fail
            ' inside CMailFromSetting.Equals.
            If Me.User.Equals(objInfo.User) = False Then
                Return False
            End If
            If Me.Password.Equals(objInfo.Password) = False Then
                Return False
            End If
            If Me.Realm.Equals(objInfo.Realm) = False Then
                Return False
            End If
            If Me.MailFromSetting.Equals(objInfo.MailFromSetting) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

End Namespace
