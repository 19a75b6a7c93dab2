' Holds the common-mode part of the linkage settings as four CDefineItem members and a nested
' CIPAddressRangeSettings, and offers Copy and a member-wise Equals over those five. Copy calls
' each member's own Copy, and the IP range member continues the chain through
' CIPAddressRangeSettings.Copy and CIPAddressRangeList.Copy. Equals follows the same order and
' returns False at the first member that differs.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting

    ''' <summary>
    ''' 認証連携設定詳細の共通設定
    ''' </summary>
    Public Class CCommonMode
        ''' <summary>
        ''' 連携先サーバー制限機能失敗時
        ''' </summary>
        Public Property LimitAction As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' 未認証ジョブ印刷を許可
        ''' </summary>
        Public Property NoAuthPrintOn As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' 未認証プルスキャンを許可
        ''' </summary>
        Public Property NoAuthPullScanOn As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' ログアウト表示設定
        ''' </summary>
        Public Property LogoutDisplaySetting As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' IPアドレス範囲設定
        ''' </summary>
        Public Property IPAddressRangeSettings As CIPAddressRangeSettings = New CIPAddressRangeSettings()

        ''' <summary>
        ''' コピー
        ''' </summary>
        Public Function Copy() As CCommonMode
            ' Every member is passed through a Copy of its own, so the copy shares no item or
            ' range setting with this object.
            Dim obj As CCommonMode = New CCommonMode() With
                                    {
                                        .LimitAction = Me.LimitAction.Copy,
                                        .NoAuthPrintOn = Me.NoAuthPrintOn.Copy,
                                        .NoAuthPullScanOn = Me.NoAuthPullScanOn.Copy,
                                        .LogoutDisplaySetting = Me.LogoutDisplaySetting.Copy,
                                        .IPAddressRangeSettings = Me.IPAddressRangeSettings.Copy
                                    }

            ' A property added to the class but not to the initializer above would be left at its
            ' default instance in the returned copy.
            Return obj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">CCommonMode情報</param>
        ''' <returns>True:一致　False:差分有</returns>
        Public Function Equals(ByVal objInfo As CCommonMode) As Boolean
            ' objInfo must not be Nothing, since its members are read directly. If LimitAction
            ' differs, the method returns False here and the four later checks are skipped.
            If Not Me.LimitAction.Equals(objInfo.LimitAction) Then
                Return False
            End If
            If Not Me.NoAuthPrintOn.Equals(objInfo.NoAuthPrintOn) Then
                Return False
            End If
            If Not Me.NoAuthPullScanOn.Equals(objInfo.NoAuthPullScanOn) Then
                Return False
            End If
            If Not Me.LogoutDisplaySetting.Equals(objInfo.LogoutDisplaySetting) Then
                Return False
            End If
            ' Delegates to CIPAddressRangeSettings.Equals, which compares IPFilterAllow first and
            ' then the range list.
            If Not Me.IPAddressRangeSettings.Equals(objInfo.IPAddressRangeSettings) Then
                Return False
            End If

            Return True
        End Function
    End Class

End Namespace
