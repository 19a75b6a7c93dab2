' Gathers the server-group settings into six list objects: the Icc and Simple group lists, their
' member-server lists, the general group list and the per-target server list. Copy rebuilds every
' one of them through its own Copy, and Equals compares them in declaration order, returning False
' at the first list that differs. Each property must appear in both methods for copies and
' comparisons to cover it.
Namespace Define.Objects.Auth.Parameter.AuthSetting
    ''' <summary>
    ''' 認証連携設定詳細のServerGroup設定
    ''' </summary>
    Public Class CServerGroupSetting
        ''' <summary>
        ''' ICサーバーグループ設定
        ''' </summary>
        Public Property IccServerGroupInfoList As CIccServerGroupInfoList = New CIccServerGroupInfoList()
        ''' <summary>
        ''' ICサーバーグループ構成サーバ設定
        ''' </summary>
        Public Property IccServerGroupServerInfoList As CIccServerGroupServerInfoList = New CIccServerGroupServerInfoList()
        ''' <summary>
        ''' Simpleサーバーグループ設定
        ''' </summary>
        Public Property SimpleServerGroupInfoList As CSimpleServerGroupInfoList = New CSimpleServerGroupInfoList()
        ''' <summary>
        ''' Simpleサーバーグループ構成サーバ設定
        ''' </summary>
        Public Property SimpleServerGroupServerInfoList As CSimpleServerGroupServerInfoList = New CSimpleServerGroupServerInfoList()
        ''' <summary>
        ''' サーバーグループ
        ''' </summary>
        Public Property ServerGroupInfoList As CServerGroupInfoList = New CServerGroupInfoList()
        ''' <summary>
        ''' 認証連携先毎のサーバ設定
        ''' </summary>
        Public Property AuthenticationServerInfoList As CAuthenticationServerInfoList = New CAuthenticationServerInfoList()

        ''' <summary>
        ''' コピー
        ''' </summary>
        Public Function Copy() As CServerGroupSetting
            ' No member is assigned as it stands here: all six go through a Copy method, and
            ' ServerGroupInfoList's Copy reaches down through CServerGroupInfo to
            ' CServerReconnectSetting.
            Dim obj As CServerGroupSetting = New CServerGroupSetting() With
                                        {
                                            .IccServerGroupInfoList = Me.IccServerGroupInfoList.Copy,
                                            .IccServerGroupServerInfoList = Me.IccServerGroupServerInfoList.Copy,
                                            .SimpleServerGroupInfoList = Me.SimpleServerGroupInfoList.Copy,
                                            .SimpleServerGroupServerInfoList = Me.SimpleServerGroupServerInfoList.Copy,
                                            .ServerGroupInfoList = Me.ServerGroupInfoList.Copy,
                                            .AuthenticationServerInfoList = Me.AuthenticationServerInfoList.Copy
                                        }

            Return obj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">CServerGroupSetting情報</param>
        ''' <returns>True:一致　False:差分有</returns>
        Public Function Equals(ByVal objInfo As CServerGroupSetting) As Boolean
            ' objInfo and every list on both sides must be set. If the Icc group lists match but
            ' the Icc member-server lists differ, this check passes and the next returns False, so
            ' the Simple, general and per-target lists are never compared.
            If Not Me.IccServerGroupInfoList.Equals(objInfo.IccServerGroupInfoList) Then
                Return False
            End If
            If Not Me.IccServerGroupServerInfoList.Equals(objInfo.IccServerGroupServerInfoList) Then
                Return False
            End If
            If Not Me.SimpleServerGroupInfoList.Equals(objInfo.SimpleServerGroupInfoList) Then
                Return False
            End If
            If Not Me.SimpleServerGroupServerInfoList.Equals(objInfo.SimpleServerGroupServerInfoList) Then
                Return False
            End If
            ' Delegates to CServerGroupInfoList.Equals, which compares the one CServerGroupInfo it
            ' holds.
            If Not Me.ServerGroupInfoList.Equals(objInfo.ServerGroupInfoList) Then
                Return False
            End If
            If Not Me.AuthenticationServerInfoList.Equals(objInfo.AuthenticationServerInfoList) Then
                Return False
            End If

            ' Reached only when all six lists matched.
            Return True
        End Function
    End Class
End Namespace
