' Holds the authentication-mode part of the linkage settings as ten CDefineItem members and one
' nested CServerSetting, each starting as a new default instance so no member begins as Nothing.
' Copy builds a second CAuthMode from these members, and Equals walks them in a fixed order,
' stopping at the first one that differs. The two methods mirror each other: a member added to the
' class must be added to both, or copies will carry a default value for it and comparisons will
' ignore it.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting

    ''' <summary>
    ''' 認証連携設定詳細の認証設定
    ''' </summary>
    Public Class CAuthMode
        ''' <summary>
        ''' 認証方式
        ''' </summary>
        Public Property AuthType As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' リスト一覧表示
        ''' </summary>
        Public Property ListOn As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' 認証ユーザー指定
        ''' </summary>
        Public Property AssignedAuthUser As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' 公開ユーザー指定
        ''' </summary>
        Public Property PublicUser As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' パブリックユーザーデフォルトログイン名
        ''' </summary>
        Public Property PublicUserDefaultLogin As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' ボックス管理者指定
        ''' </summary>
        Public Property BoxAdmin As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' サーバ設定
        ''' </summary>
        Public Property ServerSetting As CServerSetting = New CServerSetting()
        ''' <summary>
        ''' ホームアドレス使用
        ''' </summary>
        Public Property EnableHomeAddress As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' URL宛先使用
        ''' </summary>
        Public Property EnableURLDestination As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' 送信先制限
        ''' </summary>
        Public Property SendAddressLimit As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' 残量なしジョブ実行
        ''' </summary>
        Public Property NoBalanceJobExecution As CDefineItem = New CDefineItem()

        ''' <summary>
        ''' コピー
        ''' </summary>
        Public Function Copy() As CAuthMode
            ' The ten CDefineItem members are assigned as they stand, without calling any Copy of
            ' theirs; only ServerSetting goes through CServerSetting.Copy. The initializer lists
            ' the members in a different order from the properties, which has no effect because
            ' each entry sets a distinct property.
            Dim obj As CAuthMode = New CAuthMode() With
                                    {
                                        .AuthType = Me.AuthType,
                                        .ListOn = Me.ListOn,
                                        .AssignedAuthUser = Me.AssignedAuthUser,
                                        .PublicUser = Me.PublicUser,
                                        .BoxAdmin = Me.BoxAdmin,
                                        .ServerSetting = Me.ServerSetting.Copy,
                                        .PublicUserDefaultLogin = Me.PublicUserDefaultLogin,
                                        .EnableHomeAddress = Me.EnableHomeAddress,
                                        .EnableURLDestination = Me.EnableURLDestination,
                                        .SendAddressLimit = Me.SendAddressLimit,
                                        .NoBalanceJobExecution = Me.NoBalanceJobExecution
                                    }

            Return obj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">CAuthMode情報</param>
        ''' <returns>True:一致　False:差分有</returns>
        Public Function Equals(ByVal objInfo As CAuthMode) As Boolean
            ' objInfo and each member on both sides must be set, since every check calls Equals on
            ' a member of Me and reads the same member of objInfo. For example, if only AuthType
            ' differs, this first check returns False and the other ten are never evaluated.
            If Not Me.AuthType.Equals(objInfo.AuthType) Then
                Return False
            End If
            If Not Me.ListOn.Equals(objInfo.ListOn) Then
                Return False
            End If
            If Not Me.AssignedAuthUser.Equals(objInfo.AssignedAuthUser) Then
                Return False
            End If
            If Not Me.PublicUser.Equals(objInfo.PublicUser) Then
                Return False
            End If
            If Not Me.PublicUserDefaultLogin.Equals(objInfo.PublicUserDefaultLogin) Then
                Return False
            End If
            If Not Me.BoxAdmin.Equals(objInfo.BoxAdmin) Then
                Return False
            End If
            ' The nested setting is compared through CServerSetting.Equals, so its own member-wise
            ' checks decide this step.
            If Not Me.ServerSetting.Equals(objInfo.ServerSetting) Then
                Return False
            End If
            If Not Me.EnableHomeAddress.Equals(objInfo.EnableHomeAddress) Then
                Return False
            End If
            If Not Me.EnableURLDestination.Equals(objInfo.EnableURLDestination) Then
                Return False
            End If
            If Not Me.SendAddressLimit.Equals(objInfo.SendAddressLimit) Then
                Return False
            End If
            If Not Me.NoBalanceJobExecution.Equals(objInfo.NoBalanceJobExecution) Then
                Return False
            End If

            ' Reached only when all eleven checks passed.
            Return True
        End Function
    End Class

End Namespace
