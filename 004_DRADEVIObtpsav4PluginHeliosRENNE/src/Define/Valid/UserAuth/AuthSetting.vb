' Validates a device authentication-setting object against a definition object, item by item,
' using chkDefineItem from the inherited Check.CommonCheck. Valid checks common-mode, auth-mode,
' track-mode and domain (strengthened auth) items in a fixed order and stops at the first item
' that fails. On failure it writes a code naming that item into the shared
' Validater.ErrorItem_AUTH_SETTING and returns False. It does not write that field on success, so
' callers should read it only after a False result. Some checks are conditional: IP ranges depend
' on the caller's flag and the setting, and server function limits depend on the auth type.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth

Namespace Define.Valid.UserAuth

    ''' <summary>
    ''' Inherits Check.CommonCheck so the shared chkDefineItem comparison can be called unqualified
    ''' from these Shared functions.
    ''' </summary>
    Public Class AuthSetting
        Inherits Check.CommonCheck
        ''' <summary>
        ''' objCheckObject is the device-side value set and objDefObject holds the definition that
        ''' each value is checked against. CanUseFilter lets the caller disable IP range checking
        ''' even when the setting allows filtering. Returns True only when every applicable item
        ''' passes.
        ''' </summary>
        Shared Function Valid(ByVal objCheckObject As DataObjectV719.Device.UserAuth.CAuthSetting, ByVal objDefObject As CAuthSetting, ByVal CanUseFilter As Boolean) As Boolean
            ' 動作制限
            If chkDefineItem(objCheckObject.CommonMode.LimitAction, objDefObject.CommonMode.LimitAction) = False Then
                ' Each failing branch sets the error code and returns at once, so only the first
                ' failure in this order is reported and later items are never examined.
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.CommonMode_LimitAction
                Return False
            End If

            ' 認証なしプリント禁止
            If chkDefineItem(objCheckObject.CommonMode.NoAuthPrintOn, objDefObject.CommonMode.NoAuthPrintOn) = False Then
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.CommonMode_NoAuthPrintOn
                Return False
            End If

            ' 認証なしフォルダー取出禁止
            If chkDefineItem(objCheckObject.CommonMode.NoAuthPullScanOn, objDefObject.CommonMode.NoAuthPullScanOn) = False Then
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.CommonMode_NoAuthPullScanOn
                Return False
            End If

            ' ログアウト画面
            If chkDefineItem(objCheckObject.CommonMode.LogoutDisplaySetting, objDefObject.CommonMode.LogoutDisplaySetting) = False Then
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.CommonMode_LogoutDisplaySetting
                Return False
            End If
            'IPAddressRangeSettings
            If (CanUseFilter = True) AndAlso (objCheckObject.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = True) Then
                ' Runs only when the caller passes CanUseFilter and the device setting itself
                ' allows IP filtering. Every entry in the device list is compared against the
                ' single AddressRange template in the definition, not a matching entry by index.
                ' An empty list performs no checks. Example: with three ranges where the second
                ' has a bad end address, the loop passes cnt 0, passes the start check at cnt 1,
                ' then fails on the end check at cnt 1.
                For cnt As Integer = 0 To objCheckObject.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count - 1
                    If chkDefineItem(objCheckObject.CommonMode.IPAddressRangeSettings.IPAddressRangeList(cnt).StartAddress, objDefObject.CommonMode.IPAddressRangeSettings.IPAddressRangeList.AddressRange.StartAddress) = False Then
                        Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.CommonMode_IPAddressRangeSettings
                        Return False
                    End If

                    ' Start and end failures report the same CommonMode_IPAddressRangeSettings
                    ' code, so the caller cannot tell which bound or which index failed.
                    If chkDefineItem(objCheckObject.CommonMode.IPAddressRangeSettings.IPAddressRangeList(cnt).EndAddress, objDefObject.CommonMode.IPAddressRangeSettings.IPAddressRangeList.AddressRange.EndAddress) = False Then
                        Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.CommonMode_IPAddressRangeSettings
                        Return False
                    End If
                Next cnt

            End If

            ' 認証モード

            ' 接続する中継サーバの"プロトコル"設定 on(ssl)の場合、認証方式を選択をスキップする 
            If Not (objCheckObject.AuthMode.AuthType = "MiddleServer" AndAlso objCheckObject.AuthMode.MiddleServerUse = "On") Then
                ' AuthType is skipped only when it is "MiddleServer" and MiddleServerUse is "On"
                ' together. For example, "MiddleServer" with "Off" is still checked.
                If chkDefineItem(objCheckObject.AuthMode.AuthType, objDefObject.AuthMode.AuthType) = False Then
                    Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.AuthMode_AuthType
                    Return False
                End If
            End If

            ' ログイン前ユーザーを一覧に表示
            If chkDefineItem(objCheckObject.AuthMode.ListOn, objDefObject.AuthMode.ListOn) = False Then
                ' Every remaining auth-mode item is checked whatever AuthType holds, including
                ' when the AuthType check above was skipped.
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.AuthMode_ListOn
                Return False
            End If

            ' パブリック ユーザーを使用
            If chkDefineItem(objCheckObject.AuthMode.PublicUser, objDefObject.AuthMode.PublicUser) = False Then
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.AuthMode_PublicUser
                Return False
            End If

            ' パブリック ユーザーにログイン
            If chkDefineItem(objCheckObject.AuthMode.PublicUserDefaultLogin, objDefObject.AuthMode.PublicUserDefaultLogin) = False Then
                ' A PublicUserDefaultLogin failure reports the AuthMode_PublicUser code, the same
                ' code as the PublicUser check above.
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.AuthMode_PublicUser
                Return False
            End If

            ' Boxの管理者ユーザー
            If chkDefineItem(objCheckObject.AuthMode.BoxAdmin, objDefObject.AuthMode.BoxAdmin) = False Then
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.AuthMode_BoxAdmin
                Return False
            End If

            ' 残量むしジョブ実行 
            If chkDefineItem(objCheckObject.AuthMode.NoBalanceJobExecution, objDefObject.AuthMode.NoBalanceJobExecution) = False Then
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.AuthMode_NoBalanceJobExecution
                Return False
            End If

            ' ホームアドレス系統操作禁止
            If chkDefineItem(objCheckObject.AuthMode.EnableHomeAddress, objDefObject.AuthMode.EnableHomeAddress) = False Then
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.AuthMode_EnableHomeAddress
                Return False
            End If

            ' URL直接入力系統禁止
            If chkDefineItem(objCheckObject.AuthMode.EnableURLDestination, objDefObject.AuthMode.EnableURLDestination) = False Then
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.AuthMode_EnableURLDestination
                Return False
            End If

            ' アドレス帳の宛先編集・登録制限
            If chkDefineItem(objCheckObject.AuthMode.SendAddressLimit, objDefObject.AuthMode.SendAddressLimit) = False Then
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.AuthMode_SendAddressLimit
                Return False
            End If

            ' 認証方式がPS/サーバー認証/デバイスアンドサーバー認証の場合、サーバにUSBを保存
            If objCheckObject.AuthMode.AuthType = "Server" OrElse objCheckObject.AuthMode.AuthType = "DeviceAndServer" Then
                ' サーバにUSBを保存
                If chkDefineItem(objCheckObject.AuthMode.ServerSetting.FunctionLimit.EnableScanToUsb, objDefObject.AuthMode.ServerSetting.FunctionLimit.ScanToUsb) = False Then
                    ' Reached only for AuthType "Server" or "DeviceAndServer", so other types
                    ' never have their function limits checked. The device field EnableScanToUsb
                    ' is compared with the definition field ScanToUsb.
                    Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.AuthMode_ServerSetting_FunctionLimit_EnableScanToUsb
                    Return False
                End If

                ' ネットワークエラー時の再接続先。
                If objCheckObject.AuthMode.ServerSetting.ServerReconnectSetting.ServerReconnect = "Interval" Then
                    ' The interval is checked only when ServerReconnect is "Interval". Any other
                    ' reconnect value leaves IntervalTime unchecked.
                    If chkDefineItem(objCheckObject.AuthMode.ServerSetting.ServerReconnectSetting.IntervalTime, objDefObject.AuthMode.ServerSetting.ServerReconnectSetting.IntervalTime) = False Then
                        Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.AuthMode_ServerSetting_ServerReconnectSetting_IntervalTime
                        Return False
                    End If
                End If

            End If

            ' IDカードから読み取れるIDの種類
            If chkDefineItem(objCheckObject.TrackMode.TrackType, objDefObject.TrackMode.TrackType) = False Then
                ' The track type is checked for every auth type.
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.TrackMode_TrackType
                Return False
            End If

            ' ドメイン認証のパスワードの設定
            'サーバー名
            If chkDefineItem(objCheckObject.StrengthenAuthSetting.DomainSetting.HostName, objDefObject.StrengthenAuthSetting.DomainSetting.HostName) = False Then
                ' The domain settings below are checked whatever auth type was selected above.
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.StrengthenAuth_HostName
                Return False
            End If

            'ドメイン名
            If chkDefineItem(objCheckObject.StrengthenAuthSetting.DomainSetting.ActiveDirectoryDomainName, objDefObject.StrengthenAuthSetting.DomainSetting.ActiveDirectoryDomainName) = False Then
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.StrengthenAuth_ActiveDirectoryDomainName
                Return False
            End If

            ' 管理ユーザー
            If chkDefineItem(objCheckObject.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminAccount, objDefObject.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminAccount) = False Then
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.StrengthenAuth_ActiveDirectoryAdminUser
                Return False
            End If
            'パスワード
            If chkDefineItem(objCheckObject.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminPassword, objDefObject.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminPassword) = False Then
                ' A password failure reports the StrengthenAuth_ActiveDirectoryAdminUser code, the
                ' same code as the admin account check.
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.StrengthenAuth_ActiveDirectoryAdminUser
                Return False
            End If
            'タイムアウト
            If chkDefineItem(objCheckObject.StrengthenAuthSetting.DomainSetting.TimeOut, objDefObject.StrengthenAuthSetting.DomainSetting.TimeOut) = False Then
                Validater.ErrorItem_AUTH_SETTING = Fixed.AUTH_SETTING.StrengthenAuth_TimeOut
                Return False
            End If

            ' This point is reached only when no check failed. ErrorItem_AUTH_SETTING keeps
            ' whatever value it had before the call.
            Return True
        End Function

        ''' <summary>
        '''  ドメインチェック処理
        ''' </summary>
        Shared Function ValidDomainName(ByVal strActiveDirectoryDomain As String, ByVal objDefObject As CAuthSetting) As Boolean
            ' Returns True whatever domain name and definition it is given.
            Return True
        End Function

    End Class

End Namespace
