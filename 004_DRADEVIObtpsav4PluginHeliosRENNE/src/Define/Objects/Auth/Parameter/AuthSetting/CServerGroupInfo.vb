' Holds one server group's settings: six CDefineItem members such as index, entry number, name and
' two server selections, plus a nested CServerReconnectSetting. Copy builds a new instance from
' these members, and Equals compares all seven in declaration order, returning False at the first
' difference. CServerGroupInfoList uses both methods for the single group it holds.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting

    ''' <summary>
    ''' ServerGroupの設定
    ''' </summary>
    Public Class CServerGroupInfo
        ''' <summary>
        ''' インデックス
        ''' </summary>
        Public Property Index As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' エントリ_番号
        ''' </summary>
        Public Property Entry As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' サーバーグループ名
        ''' </summary>
        Public Property ServerGroupName As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' サーバ選択1
        ''' </summary>
        Public Property ServerSelect1 As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' サーバ選択2
        ''' </summary>
        Public Property ServerSelect2 As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' サーバーグループ接続設定
        ''' </summary>
        Public Property ServerGroupConnectSetting As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' サーバ再接続設定
        ''' </summary>
        Public Property ServerReconnectSetting As CServerReconnectSetting = New CServerReconnectSetting()

        ''' <summary>
        ''' コピー
        ''' </summary>
        Public Function Copy() As CServerGroupInfo
            ' The unqualified names refer to this instance's properties, the same as writing Me.
            ' Only ServerReconnectSetting goes through its own Copy; the six CDefineItem members
            ' are assigned as they stand.
            Dim obj As CServerGroupInfo = New CServerGroupInfo() With
                                        {
                                            .Index = Index,
                                            .Entry = Entry,
                                            .ServerGroupName = ServerGroupName,
                                            .ServerSelect1 = ServerSelect1,
                                            .ServerSelect2 = ServerSelect2,
                                            .ServerGroupConnectSetting = ServerGroupConnectSetting,
                                            .ServerReconnectSetting = ServerReconnectSetting.Copy
                                        }

            Return obj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">CServerGroupInfo情報</param>
        ''' <returns>True:一致　False:差分有</returns>
        Public Function Equals(ByVal objInfo As CServerGroupInfo) As Boolean
            ' objInfo must not be Nothing. Example: two groups with the same Index and Entry but a
            ' different ServerGroupName pass the first two checks and return False at the third,
            ' leaving the server selections and reconnect setting unchecked.
            If Not Me.Index.Equals(objInfo.Index) Then
                Return False
            End If
            If Not Me.Entry.Equals(objInfo.Entry) Then
                Return False
            End If

            If Not Me.ServerGroupName.Equals(objInfo.ServerGroupName) Then
                Return False
            End If
            If Not Me.ServerSelect1.Equals(objInfo.ServerSelect1) Then
                Return False
            End If
            If Not Me.ServerSelect2.Equals(objInfo.ServerSelect2) Then
                Return False
            End If
            If Not Me.ServerGroupConnectSetting.Equals(objInfo.ServerGroupConnectSetting) Then
                Return False
            End If
            ' The reconnect setting is compared last, through CServerReconnectSetting.Equals.
            If Not Me.ServerReconnectSetting.Equals(objInfo.ServerReconnectSetting) Then
                Return False
            End If

            ' Reached only when all seven members matched.
            Return True
        End Function

    End Class
End Namespace
