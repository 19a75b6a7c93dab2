' Checks a simple server group entry against its definition, one item at a time, in a fixed order:
' Index, Entry, ServerGroupName, ServerSelect1, ServerSelect2, SynchronizedServer, then the
' reconnect interval. At the first item that chkDefineItem rejects, it stores that item's constant
' in ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO and returns False without
' checking the rest. The interval time is checked only when the reconnect mode is Interval. True
' is returned only when every check that applies has passed.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter

Namespace Define.Valid.UserAuth
    ''' <summary>
    ''' CSimpleServerGroupInfoの内容をチェックする
    ''' </summary>
    Public Class SimpleServerGroupInfo
        Inherits CommonCheck

        ''' <summary>
        ''' <para>機能		：   CSimpleServerGroupInfoチェックメソッド</para>
        ''' <para>説明		：   チェック対象の各項目を定義情報と照合する。</para>
        ''' </summary>
        ''' <param name="objCheckObject">チェック対象</param>
        ''' <param name="objDefObject">定義情報</param>
        ''' <returns>チェック結果</returns>
        Public Shared Function Valid(ByVal objCheckObject As CSimpleServerGroupInfo, _
                                     ByVal objDefObject As Objects.Auth.Parameter.AuthSetting.CSimpleServerGroupInfo) As Boolean

            ' The order of these checks decides which item is reported when several are invalid,
            ' because only the first failure is recorded.
            If chkDefineItem(objCheckObject.Index, objDefObject.Index) = False Then
                ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO = Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.Index
                Return False
            End If

            If chkDefineItem(objCheckObject.Entry, objDefObject.Entry) = False Then
                ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO = Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.Entry
                Return False
            End If

            If chkDefineItem(objCheckObject.ServerGroupName, objDefObject.ServerGroupName) = False Then
                ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO = Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.ServerGroupName
                Return False
            End If

            If chkDefineItem(objCheckObject.ServerSelect1, objDefObject.ServerSelect1) = False Then
                ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO = Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.ServerSelect1
                Return False
            End If

            If chkDefineItem(objCheckObject.ServerSelect2, objDefObject.ServerSelect2) = False Then
                ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO = Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.ServerSelect2
                Return False
            End If

            If chkDefineItem(objCheckObject.SynchronizedServer, objDefObject.SynchronizedServer) = False Then
                ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO = Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.SynchronizedServer
                Return False
            End If

            ' ServerReconnect is compared after ToUpper on both sides, so "interval", "Interval"
            ' and "INTERVAL" all count as Interval. AndAlso short-circuits, so with any other mode
            ' IntervalTime is not checked at all. A bad interval is reported under
            ' SelectServerReconnecting_IntervalTime, not under an IntervalTime item.
            If objCheckObject.ServerReconnectSetting.ServerReconnect.ToUpper.Equals("Interval".ToUpper) AndAlso chkDefineItem(objCheckObject.ServerReconnectSetting.IntervalTime, objDefObject.ServerReconnectSetting.IntervalTime) = False Then
                ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO = Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.SelectServerReconnecting_IntervalTime
                Return False
            End If

            ' Reached only when no check returned False; the error item is not written on this
            ' path.
            Return True
        End Function

    End Class
End Namespace
