' Validates the settings of one server inside an IC card server group, comparing each value of the
' device data object with its definition object through the inherited chkDefineItem. Checks run in
' a fixed order, and the first failure stores that field's identifier in
' Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO and returns False.
' The server address and the search and user name attributes also get a format check from the two
' regular-expression helpers at the end. Those format failures also set Validater.ErrorStatus to
' FormatPattern. The user name attribute and the SSL port are checked only when their controlling
' settings call for them.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check

Namespace Define.Valid.UserAuth
Public Class IccServerGroupServerInfo
    Inherits CommonCheck

    ''' <summary>
    ''' Returns True only when every applicable item passes. Each check returns at once, so the
    ''' reported field is the earliest failing one in this order. A value that fails both its
    ''' definition check and its format check is reported by the definition check, without
    ''' ErrorStatus being set here.
    ''' </summary>
    Public Shared Function Valid(ByVal objCheckObject As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo, ByVal objDefObject As CIccServerGroupServerInfo) As Boolean

        '項目チェック
        If Not (chkDefineItem(objCheckObject.Index, objDefObject.Index)) Then
            ' Definition-check failure branches record only the item; ErrorStatus is not assigned
            ' in them.
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.Index
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.Entry, objDefObject.Entry)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.Entry
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.TimeOut, objDefObject.TimeOut)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.TimeOut
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.ServerKind, objDefObject.ServerKind)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.ServerKind
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.ServerAddress, objDefObject.ServerAddress)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.ServerAddress
            Return False
        End If


        ' This runs after the definition check, so a value already rejected there is reported as
        ' that failure. Here ServerAddress must start and end with a character other than a hyphen
        ' or underscore; for example, "ldap-01.local" passes while "-ldap" or "ldap_" fails.
        If Not ValidateRegexHyphenAndUnderscore(objCheckObject.ServerAddress) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.ServerAddress
            ' Marks the failure as a format error, which tells it apart from a definition failure
            ' reported for the same ServerAddress item above.
            Validater.ErrorStatus = Fixed.ERR_STATUS.FormatPattern
            Return False
        End If

        ' PortNo is checked whatever IsSslOn is, so both ports are validated when SSL is on.
        If Not (chkDefineItem(objCheckObject.PortNo, objDefObject.PortNo)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.PortNo
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.SearchBase, objDefObject.SearchBase)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.SearchBase
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.SearchRange, objDefObject.SearchRange)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.SearchRange
            Return False
        End If
        ' The second and third search base and range pairs are checked unconditionally, the same
        ' way as the first pair.
        If Not (chkDefineItem(objCheckObject.SearchBase2, objDefObject.SearchBase2)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.SearchBase2
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.SearchRange2, objDefObject.SearchRange2)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.SearchRange2
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.SearchBase3, objDefObject.SearchBase3)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.SearchBase3
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.SearchRange3, objDefObject.SearchRange3)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.SearchRange3
            Return False
        End If

        If Not (chkDefineItem(objCheckObject.SearchAttribute, objDefObject.SearchAttribute)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.SearchAttribute
            Return False
        End If

        ' SearchAttribute may not start or end with a hyphen. Unlike ServerAddress, an underscore
        ' at either end is accepted, so "_uid" passes and "uid-" fails.
        If Not ValidateRegexHyphen(objCheckObject.SearchAttribute) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.SearchAttribute
            Validater.ErrorStatus = Fixed.ERR_STATUS.FormatPattern
            Return False
        End If

        ' GetUserName is validated before its value decides whether UserNameAttribute applies.
        If Not (chkDefineItem(objCheckObject.GetUserName, objDefObject.GetUserName)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.GetUserName
            Return False
        End If
        ' The comparison with "UserName" is exact and case-sensitive. Any other value, including
        ' different casing, skips both the definition and format checks on UserNameAttribute.
        If objCheckObject.GetUserName = "UserName" Then
            If Not (chkDefineItem(objCheckObject.UserNameAttribute, objDefObject.UserNameAttribute)) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.UserNameAttribute
                Return False
            End If

            ' Same hyphen-only format rule as SearchAttribute.
            If Not ValidateRegexHyphen(objCheckObject.UserNameAttribute) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.UserNameAttribute
                Validater.ErrorStatus = Fixed.ERR_STATUS.FormatPattern
                Return False
            End If
        End If
        ' SSLチェックがTrueの場合、SSLポート番号もチェックする
        If objCheckObject.IsSslOn Then
            If Not (chkDefineItem(objCheckObject.SslPortNo, objDefObject.SslPortNo)) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.SslPortNo
                Return False
            End If
        End If
        ' The verification strength items, authentication method, referral, PIN code search and
        ' LDAP user credentials are all validated regardless of the SSL or user name settings.
        If Not (chkDefineItem(objCheckObject.VerificationStrength.ExpirationDate, objDefObject.VerificationStrength.ExpirationDate)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.VerificationStrength_ExpirationDate
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.VerificationStrength.CN, objDefObject.VerificationStrength.CN)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.VerificationStrength_CN
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.VerificationStrength.KeyDirections, objDefObject.VerificationStrength.KeyDirections)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.VerificationStrength_KeyDirections
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.VerificationStrength.Chain, objDefObject.VerificationStrength.Chain)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.VerificationStrength_Chain
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.VerificationStrength.LapseConfirmation, objDefObject.VerificationStrength.LapseConfirmation)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.VerificationStrength_LapseConfirmation
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.AuthenticationMethod, objDefObject.AuthenticationMethod)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.AuthenticationMethod
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.Referral, objDefObject.Referral)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.Referral
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.PINCodeSearch, objDefObject.PINCodeSearch)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.PINCodeSearch
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.LdapUser.User, objDefObject.LdapUser.User)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.LdapUser_User
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.LdapUser.Password, objDefObject.LdapUser.Password)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.LdapUser_Password
            Return False
        End If
        If Not (chkDefineItem(objCheckObject.LdapUser.DomainName, objDefObject.LdapUser.DomainName)) Then
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO.LdapUser_DomainName
            Return False
        End If

        ' Reached only after every applicable check passed; neither error field is assigned on
        ' success.
        Return True
    End Function

    ''' <summary>
    ''' ハイフン＆アンダーチェック処理
    ''' </summary>
    ''' <param name="sValue"></param>
    ''' <returns></returns>
    Protected Shared Function ValidateRegexHyphenAndUnderscore(ByVal sValue As String) As Boolean
        ' Both patterns need at least one character to match, so an empty string fails. The first
        ' matches when the opening character is neither underscore nor hyphen, and the second when
        ' the closing character is neither. The hyphen at the end of the bracket is a literal, not
        ' a range.
        Dim strHyphenAndUnderscoreTopErrEx As String = "^[^_-]"
        Dim strHyphenAndUnderscoreEndErrEx As String = "[^_-]$"

        ' Returns True only when both ends pass. "a" passes because its single character is both
        ' first and last, while "_" fails. sValue must not be Nothing, since Regex.IsMatch throws
        ' ArgumentNullException for it.
        Return System.Text.RegularExpressions.Regex.IsMatch(sValue, strHyphenAndUnderscoreTopErrEx) And System.Text.RegularExpressions.Regex.IsMatch(sValue, strHyphenAndUnderscoreEndErrEx)
    End Function

    ''' <summary>
    ''' ハイフンチェック処理
    ''' </summary>
    ''' <param name="sValue"></param>
    ''' <returns></returns>
    Protected Shared Function ValidateRegexHyphen(ByVal sValue As String) As Boolean
        ' Same scheme as ValidateRegexHyphenAndUnderscore, but only a hyphen is barred at either
        ' end. An empty string fails, and "-" fails while "_" passes.
        Dim strHyphenTopErrEx As String = "^[^-]"
        Dim strHyphenEndErrEx As String = "[^-]$"

        Return System.Text.RegularExpressions.Regex.IsMatch(sValue, strHyphenTopErrEx) And System.Text.RegularExpressions.Regex.IsMatch(sValue, strHyphenEndErrEx)
    End Function
End Class
End Namespace
