' Holds the parameter items of one receive-side SMTP authentication entry: an index, an entry
' item, a user and a password. CMailReceiveSmtpAuthSettingList wraps one of these and calls Copy
' and Equals on it. All four fields start as new items, so a default instance can be compared
' without setup. Equality needs every item to match, checked in declaration order.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp

    Public Class CMailReceiveSmtpAuthSetting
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
        ''' エントリ
        ''' </summary>
        Private myEntry As New Defines.Parameter.CDefineItem
        Public Property Entry() As Defines.Parameter.CDefineItem
            Get
                Return myEntry
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEntry = value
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
        ''' メンバー変数を１つずつコピー
        ''' </summary>
        Public Function Copy() As CMailReceiveSmtpAuthSetting
            ' Creates a default entry, then overwrites Index, Entry, User and Password with this
            ' entry's items as held. No Copy is called on CDefineItem itself.
            Dim objInfo As New CMailReceiveSmtpAuthSetting
            objInfo.Index = Me.Index
            objInfo.Entry = Me.Entry
            objInfo.User = Me.User
            objInfo.Password = Me.Password
            Return objInfo
        End Function

        ''' <summary>
        ''' メンバー変数を１つずつ比較
        ''' </summary>
        Public Function Equals(ByVal objInfo As CMailReceiveSmtpAuthSetting) As Boolean
            ' Returns False at the first differing item, in the order Index, Entry, User,
            ' Password. For example, a differing Index stops the check before Entry is looked at.
            ' objInfo and every item on both sides must be non-Nothing, since each is
            ' dereferenced.
            If Me.Index.Equals(objInfo.Index) = False Then
                Return False
            End If
            If Me.Entry.Equals(objInfo.Entry) = False Then
                Return False
            End If
            If Me.User.Equals(objInfo.User) = False Then
                Return False
            End If
            ' Password is compared last, so it is only reached once Index, Entry and User all
            ' match.
            If Me.Password.Equals(objInfo.Password) = False Then
                Return False
            End If
            Return True
        End Function

    End Class
End Namespace
