' Checks one authentication server group entry against its definition: index, entry, group name,
' both server selections and the connect setting, then the reconnect interval when reconnection is
' by interval. Each item goes to the inherited chkDefineItem with its definition counterpart, and
' the first rejection stops the check and returns False after recording that item's constant in
' Validater. The group fields report through
' ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO, but the interval failure writes a
' different Validater field.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check

Namespace Define.Valid.UserAuth
    Public Class ServerGroupInfo
        Inherits CommonCheck

        Public Shared Function Valid(objCheckObject As DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo, objDefObject As Objects.Auth.Parameter.AuthSetting.CServerGroupInfo) As Boolean
            If Not chkDefineItem(objCheckObject.Index, objDefObject.Index) Then
                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO = Constant.Fixed.AUTH_SETTING_SERVER_GROUP_INFO.Index
                Return False
            End If

            If Not chkDefineItem(objCheckObject.Entry, objDefObject.Entry) Then
                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO = Constant.Fixed.AUTH_SETTING_SERVER_GROUP_INFO.Entry
                Return False
            End If

            If Not chkDefineItem(objCheckObject.ServerGroupName, objDefObject.ServerGroupName) Then
                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO = Constant.Fixed.AUTH_SETTING_SERVER_GROUP_INFO.ServerGroupName
                Return False
            End If

            If Not chkDefineItem(objCheckObject.ServerSelect1, objDefObject.ServerSelect1) Then
                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO = Constant.Fixed.AUTH_SETTING_SERVER_GROUP_INFO.ServerSelect1
                Return False
            End If

            If Not chkDefineItem(objCheckObject.ServerSelect2, objDefObject.ServerSelect2) Then
                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO = Constant.Fixed.AUTH_SETTING_SERVER_GROUP_INFO.ServerSelect2
                Return False
            End If

            If Not chkDefineItem(objCheckObject.ServerGroupConnectSetting, objDefObject.ServerGroupConnectSetting) Then
                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO = Constant.Fixed.AUTH_SETTING_SERVER_GROUP_INFO.ServerGroupConnectSetting
                Return False
            End If

            '再接続オンを選択時に、再接続時間がない場合、エラー項目を設定する
            If objCheckObject.ServerReconnectSetting.ServerReconnect.ToUpper.Equals("Interval".ToUpper) Then
                If Not chkDefineItem(objCheckObject.ServerReconnectSetting.IntervalTime, objDefObject.ServerReconnectSetting.IntervalTime) Then
                    ' This failure is recorded under the simple server group item rather than the
                    ' group info item used above, and the earlier field keeps whatever value it
                    ' had.
                    Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO = Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.SelectServerReconnecting_IntervalTime
                    Return False
                End If
            End If

            Return True

        End Function
    End Class
End Namespace
