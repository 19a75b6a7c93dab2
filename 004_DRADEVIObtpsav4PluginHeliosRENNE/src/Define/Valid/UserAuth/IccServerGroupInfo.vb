' Validates one IC card server group setting from the device data object against its definition
' object, field by field, using the inherited chkDefineItem comparison for each value. Checks run
' in a fixed order and stop at the first failure, which records that field's identifier in
' Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO and returns False. Some
' fields are checked only when sibling settings switch them on. The per-server user name checks
' look up the selected servers in the group's server list and skip any whose GetUserName is
' "CardId".
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check

Namespace Define.Valid.UserAuth
Public Class IccServerGroupInfo
    Inherits CommonCheck

    ''' <summary>
    ''' objCheckObjList must hold the group's servers in selection order, because ServerSelect1 and
    ''' ServerSelect2 are read as 1-based positions into it. Returns True only when every applicable
    ''' check passes. On False the error item names the earliest failing field in this order, so
    ''' reordering the checks changes which field is reported.
    ''' </summary>
    Public Shared Function Valid(ByVal objCheckObject As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo, ByVal objDefObject As CIccServerGroupInfo, _
                                 ByVal objCheckObjList As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfoList) As Boolean

        '項目チェック
        If Not (chkDefineItem(objCheckObject.Index, objDefObject.Index)) Then
            ' Failure branches in this method record only the item; Validater.ErrorStatus is not
            ' assigned here.
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.Index
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.Entry, objDefObject.Entry)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.Entry
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.ServerGroupName, objDefObject.ServerGroupName)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.ServerGroupName
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.ServerSelect1, objDefObject.ServerSelect1)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.ServerSelect1
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.ServerSelect2, objDefObject.ServerSelect2)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.ServerSelect2
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.CardSearchAttribute, objDefObject.CardSearchAttribute)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.CardSearchAttribute
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.SynchronizedServer, objDefObject.SynchronizedServer)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.SynchronizedServer
            Return False
        End If
        ' IntervalTime is validated only when the reconnect mode is "Interval". Both sides are
        ' upper-cased, so "interval" or "INTERVAL" also match, and any other mode leaves
        ' IntervalTime unchecked.
        If objCheckObject.ServerReconnectSetting.ServerReconnect.ToUpper.Equals("Interval".ToUpper) Then
            If Not (chkDefineItem(objCheckObject.ServerReconnectSetting.IntervalTime, objDefObject.ServerReconnectSetting.IntervalTime)) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.ServerReconnectSetting_IntervalTime
                Return False
            End If
        End If

        ' The four card information write checks below run only when writing is enabled; with it
        ' disabled, none of those settings are validated.
        If objCheckObject.CardInformationWriteSetting.IsEnable = True Then
            Dim iTmp As Integer = 0
            ' ServerSelect1 is a 1-based position in objCheckObjList, so a value of "2" selects
            ' objCheckObjList(1). Non-numeric text or a value of 0 or below skips the
            ' Server1UserName check. A selected server whose GetUserName is "CardId" skips it too,
            ' so only other selected servers need a valid write user name.
            If Integer.TryParse(objCheckObject.ServerSelect1, iTmp) Then
                If iTmp > 0 Then
                    If objCheckObjList(iTmp - 1).GetUserName <> "CardId" Then
                        If Not (chkDefineItem(objCheckObject.CardInformationWriteSetting.Server1UserName, objDefObject.CardInformationWriteSetting.Server1UserName)) Then
                            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.CardInformationWriteSetting_Server1UserName
                            Return False
                        End If
                    End If
                End If
            End If

            iTmp = 0
            ' The same rule applies to the second selected server and Server2UserName; for
            ' example, ServerSelect2 "1" looks at objCheckObjList(0).
            If Integer.TryParse(objCheckObject.ServerSelect2, iTmp) Then
                If iTmp > 0 Then
                    If objCheckObjList(iTmp - 1).GetUserName <> "CardId" Then
                        If Not (chkDefineItem(objCheckObject.CardInformationWriteSetting.Server2UserName, objDefObject.CardInformationWriteSetting.Server2UserName)) Then
                            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.CardInformationWriteSetting_Server2UserName
                            Return False
                        End If
                    End If
                End If
            End If
            ' UserNameSelect and RegistIccInfoServer are validated whenever writing is enabled,
            ' whichever servers are selected.
            If Not (chkDefineItem(objCheckObject.CardInformationWriteSetting.UserNameSelect, objDefObject.CardInformationWriteSetting.UserNameSelect)) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.CardInformationWriteSetting_UserNameSelect
                Return False
            End If
            If Not (chkDefineItem(objCheckObject.CardInformationWriteSetting.RegistIccInfoServer, objDefObject.CardInformationWriteSetting.RegistIccInfoServer)) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.CardInformationWriteSetting_RegistIccInfoServer
                Return False
            End If
        End If

        ' Reached only when no check failed; the error item is not assigned on success.
        Return True
    End Function

End Class
End Namespace
