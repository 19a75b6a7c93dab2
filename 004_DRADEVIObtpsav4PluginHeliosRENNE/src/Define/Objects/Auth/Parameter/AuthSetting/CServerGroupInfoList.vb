' Wraps a single CServerGroupInfo and forwards both Copy and Equals to it, so the result of each
' is exactly that of the wrapped group; CServerGroupSetting holds one of these.
Namespace Define.Objects.Auth.Parameter.AuthSetting
    ''' <summary>
    ''' サーバーグループ設定
    ''' </summary>
    Public Class CServerGroupInfoList
        ''' <summary>
        ''' サーバーグループ設定
        ''' </summary>
        Public Property ServerGroupInfo As CServerGroupInfo = New CServerGroupInfo()

        ''' <summary>
        ''' コピー
        ''' </summary>
        Public Function Copy() As CServerGroupInfoList

            ' The copy chain continues through CServerGroupInfo.Copy into
            ' CServerReconnectSetting.Copy.
            Dim obj As CServerGroupInfoList = New CServerGroupInfoList() With
                                                {
                                                .ServerGroupInfo = Me.ServerGroupInfo.Copy
                                                }

            Return obj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">CServerGroupInfoList情報</param>
        ''' <returns>True:一致　False:差分有</returns>
        Public Function Equals(ByVal objInfo As CServerGroupInfoList) As Boolean
            ' objInfo must not be Nothing, since its ServerGroupInfo is read directly.
            If Not Me.ServerGroupInfo.Equals(objInfo.ServerGroupInfo) Then
                Return False
            End If

            Return True
        End Function
    End Class
End Namespace
