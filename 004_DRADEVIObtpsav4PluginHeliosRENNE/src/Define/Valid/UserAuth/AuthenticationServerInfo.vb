' Validates authentication-server settings read from a device against a table of defined rules,
' one field at a time, and stops at the first field that fails. Each field goes to the inherited
' chkDefineItem together with its matching rule object, and a False result ends the method. Before
' returning False, the method writes a constant naming the failed field into a shared Validater
' error item. The caller reads that error item afterwards, so check order decides which field is
' reported. The server-type branch picks which sub-object is inspected, and the second overload
' checks the reconnect and ticket settings.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check
Imports obj_HeliosRENNEVOPh21MRPlugin = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin
Imports obj_Auth = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth
Imports obj_V4 = DRADEVIO.bt.psa.v4.DataObjectV719

Namespace Define.Valid.UserAuth

    ''' <summary>
    ''' Holds only shared functions and no state of its own; its results go through the return value
    ''' and the shared Validater fields.
    ''' </summary>
    Public Class AuthenticationServerInfo
        Inherits CommonCheck

        ''' <summary>
        ''' Checks Index, Entry and ServerType on every call, then only the sub-object that matches
        ''' ServerType. For example, with ServerType "Ldap" only LdapServerInfo is read, and
        ''' ActiveDirectoryInfo and NtlmInfo are not checked. Returns True only when every
        ''' applicable check passes.
        ''' </summary>
        Public Shared Function Valid(ByVal objCheckObject As obj_V4.Device.UserAuth.Parameter.CAuthenticationServerInfo, ByVal objDefObject As obj_Auth.Parameter.AuthSetting.CAuthenticationServerInfo) As Boolean

            '認証サーバー情報（Index）
            If Not chkDefineItem(objCheckObject.Index, objDefObject.Index) Then
                ' Sets only the failed-field marker here and leaves Validater.ErrorStatus alone,
                ' unlike the format checks further down. Both Validater fields are shared, so a
                ' later failing call overwrites them.
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.Index
                ' Returns on the first failure, so when Index and Entry are both invalid, only
                ' Index is reported.
                Return False
            End If
            '認証サーバー情報（Entry）
            If Not chkDefineItem(objCheckObject.Entry, objDefObject.Entry) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.Entry
                Return False
            End If
            '認証サーバー情報（ServerType）
            If Not chkDefineItem(objCheckObject.ServerType, objDefObject.ServerType) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ServerType
                Return False
            End If
            ' ServerType has already passed its rule check, so it is safe to branch on here. Any
            ' value other than the four listed cases skips all type-specific checks and reaches
            ' Return True.
            Select Case objCheckObject.ServerType
                Case "ActiveDirectory"
                    '認証サーバー情報（ActiveDirectory）
                    If Not chkDefineItem(objCheckObject.ActiveDirectoryInfo.ActiveDirectoryDomain, objDefObject.ActiveDirectoryInfo.ActiveDirectoryDomain) Then
                        Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ActiveDirectoryInfo_ActiveDirectoryDomain
                        Return False
                    End If
                    If Not chkDefineItem(objCheckObject.ActiveDirectoryInfo.ActiveDirectoryTimeout, objDefObject.ActiveDirectoryInfo.ActiveDirectoryTimeout) Then
                        Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ActiveDirectoryInfo_ActiveDirectoryTimeout
                        Return False
                    End If
                    If Not chkDefineItem(objCheckObject.ActiveDirectoryInfo.ActiveDirectorySiteName, objDefObject.ActiveDirectoryInfo.ActiveDirectorySiteName) Then
                        Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ActiveDirectoryInfo_ActiveDirectorySiteName
                        Return False
                    End If
                    If Not chkDefineItem(objCheckObject.ActiveDirectoryInfo.ActiveDirectoryDCHostName, objDefObject.ActiveDirectoryInfo.ActiveDirectoryDCHostName) Then
                        Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ActiveDirectoryInfo_ActiveDirectoryDCHostName
                        Return False
                    End If
                ' "Ntlm" and "Ntlmv2" share one branch, and the only field checked for them is
                ' NtlmDomain.
                Case "Ntlm", "Ntlmv2"
                    '認証サーバー情報（Ntlm）
                    If Not chkDefineItem(objCheckObject.NtlmInfo.NtlmDomain, objDefObject.NtlmInfo.NtlmDomain) Then
                        Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.NtlmInfo_NtlmDomain
                        Return False
                    Else
                        ' This runs only after the domain passes its rule check. A domain whose
                        ' first character is "*", such as "*corp", is rejected even though the
                        ' general rule accepted it.
                        If "*".Equals(objCheckObject.NtlmInfo.NtlmDomain.Substring(0, 1)) Then
                            ' Marks the failure as a format-pattern error, which sets it apart
                            ' from plain rule failures that leave ErrorStatus unchanged.
                            Validater.ErrorStatus = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.FormatPattern
                            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.NtlmInfo_NtlmDomain
                            Return False
                        End If
                    End If

                ' The LDAP checks run in a fixed order: address, SSL flag, ports, method, timeout,
                ' three search bases, attribute, then the optional bind credentials.
                Case "Ldap"
                    '認証サーバー情報（LDAP）
                    If Not chkDefineItem(objCheckObject.LdapServerInfo.ServerAddress, objDefObject.LdapServerInfo.ServerAddress) Then
                        Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_ServerAddress
                        Return False
                    Else
                        ' Empty or Nothing addresses skip the extra pattern test, so whether an
                        ' empty address is allowed rests only on the chkDefineItem result above.
                        If Not String.IsNullOrEmpty(objCheckObject.LdapServerInfo.ServerAddress) Then
                            ' Rejects an address that begins or ends with "-" or "_". For example,
                            ' "-ldap", "ldap_" and "_x-" fail, while "ld-ap_1.example" passes
                            ' because its edge characters are letters or digits.
                            If ((objCheckObject.LdapServerInfo.ServerAddress.StartsWith("-")) OrElse (objCheckObject.LdapServerInfo.ServerAddress.StartsWith("_")) OrElse (objCheckObject.LdapServerInfo.ServerAddress.EndsWith("-")) OrElse (objCheckObject.LdapServerInfo.ServerAddress.EndsWith("_"))) Then
                                Validater.ErrorStatus = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.FormatPattern
                                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_ServerAddress
                                Return False
                            End If
                        End If
                    End If
                    ' SslOn, PortNo and SslPortNo are each checked on their own, whatever the
                    ' others hold. Both port numbers are validated even when SSL is off.
                    If Not chkDefineItem(objCheckObject.LdapServerInfo.SslOn, objDefObject.LdapServerInfo.SslOn) Then
                        Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SslOn
                        Return False
                    End If
                    If Not chkDefineItem(objCheckObject.LdapServerInfo.PortNo, objDefObject.LdapServerInfo.PortNo) Then
                        Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_PortNo
                        Return False
                    End If
                    If Not chkDefineItem(objCheckObject.LdapServerInfo.SslPortNo, objDefObject.LdapServerInfo.SslPortNo) Then
                        Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SslPortNo
                        Return False
                    End If
                    If Not chkDefineItem(objCheckObject.LdapServerInfo.AuthenticationMethod, objDefObject.LdapServerInfo.AuthenticationMethod) Then
                        Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_AuthenticationMethod
                        Return False
                    End If
                    If Not chkDefineItem(objCheckObject.LdapServerInfo.TimeOut, objDefObject.LdapServerInfo.TimeOut) Then
                        Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_TimeOut
                        Return False
                    End If
                    ' The three search bases are checked one after another against their own
                    ' rules, and SearchBase is reported first if more than one is invalid.
                    If Not chkDefineItem(objCheckObject.LdapServerInfo.SearchBase, objDefObject.LdapServerInfo.SearchBase) Then
                        Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SearchBase
                        Return False
                    End If
                    If Not chkDefineItem(objCheckObject.LdapServerInfo.SearchBase2, objDefObject.LdapServerInfo.SearchBase2) Then
                        Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SearchBase2
                        Return False
                    End If
                    If Not chkDefineItem(objCheckObject.LdapServerInfo.SearchBase3, objDefObject.LdapServerInfo.SearchBase3) Then
                        Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SearchBase3
                        Return False
                    End If
                    If Not chkDefineItem(objCheckObject.LdapServerInfo.SearchAttribute, objDefObject.LdapServerInfo.SearchAttribute) Then
                        Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SearchAttribute
                        Return False
                    End If
                    ' The bind user and password are checked only when IsEnable is set. When it is
                    ' cleared, any values stored in User and Password are ignored.
                    If objCheckObject.LdapServerInfo.SearchAttributeAuth.IsEnable Then
                        If Not chkDefineItem(objCheckObject.LdapServerInfo.SearchAttributeAuth.User, objDefObject.LdapServerInfo.SearchAttributeAuth.User) Then
                            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SearchAttributeAuthUser
                            Return False
                        End If
                        If Not chkDefineItem(objCheckObject.LdapServerInfo.SearchAttributeAuth.Password, objDefObject.LdapServerInfo.SearchAttributeAuth.Password) Then
                            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SearchAttributePassword
                            Return False
                        End If
                    End If
            End Select

            ' Reached when every applicable check has passed, or when ServerType matched none of
            ' the listed cases.
            Return True

        End Function

        ''' <summary>
        ''' サーバー設定チェック（認証サーバー）
        ''' </summary>
        ''' <param name="objCheckObject">チェック対象情報</param>
        ''' <param name="objDefObject">チェック用規定値</param>
        ''' <returns>実行結果(true/false)</returns>
        ''' <remarks></remarks>
        Public Shared Function Valid(ByVal objCheckObject As obj_V4.Device.UserAuth.Parameter.CServerSetting, ByVal objDefObject As obj_Auth.Parameter.AuthSetting.CServerSetting, ByVal IsCheckServerReconnect As Boolean) As Boolean
            'サーバー再接続 - 設定時間
            If IsCheckServerReconnect AndAlso objCheckObject.ServerReconnectSetting.ServerReconnect = "Interval" Then
                ' IntervalTime is checked only when the caller asks for reconnect checks and the
                ' mode is exactly "Interval". With any other mode, an out-of-range interval is not
                ' examined.
                If Not chkDefineItem(objCheckObject.ServerReconnectSetting.IntervalTime, objDefObject.ServerReconnectSetting.IntervalTime) Then
                    Validater.ErrorItem_AUTH_SETTING = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_ServerReconnectSetting_IntervalTime
                    Return False
                End If
            End If
            'Active Directory認証チケット - 再利用時間
            If Not chkDefineItem(objCheckObject.ActiveDirectoryTicket.ReusableTimeV2, objDefObject.ActiveDirectoryTicket.ReusableTimeV2) Then
                ' Failures in this overload are written to ErrorItem_AUTH_SETTING rather than the
                ' server-info error item, so callers must read the field that matches the overload
                ' they called.
                Validater.ErrorItem_AUTH_SETTING = obj_HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_ActiveDirectoryTicket_ReusableTimeV2
                Return False
            End If
            ' ReusableTimeV2 is checked on every call, whatever IsCheckServerReconnect holds, so
            ' reaching this line means the ticket time passed.
            Return True
        End Function

    End Class

End Namespace
