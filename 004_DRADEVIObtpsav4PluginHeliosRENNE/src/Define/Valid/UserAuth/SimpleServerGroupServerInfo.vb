' Validates the settings of one server in a simple server group of the authentication settings.
' Each field of the incoming object is checked against the matching field of a plugin definition
' object using the inherited chkDefineItem. Checks run in a fixed order and stop at the first
' failure. On failure the method records the failing field in the shared
' Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO, and for pattern
' failures it also sets Validater.ErrorStatus. Callers should read those Validater fields only
' after a False result.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Namespace Define.Valid.UserAuth
    ''' <summary>
    ''' Inherits CommonCheck, which supplies the chkDefineItem overloads used for every field
    ''' comparison below.
    ''' </summary>
    Public Class SimpleServerGroupServerInfo
        Inherits Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check.CommonCheck

        ''' <summary>
        ''' objCheckObject is the device data object, and objDefObject is the plugin's definition
        ''' object of the same short name. The result is True only when every check passes. Because
        ''' the first failing check returns immediately, the order of the blocks decides which item
        ''' is reported when several fields are bad. Both arguments and their nested
        ''' VerificationStrength and LdapUser members are dereferenced without a Nothing test, so a
        ''' missing one raises NullReferenceException.
        ''' </summary>
        Public Shared Function Valid(ByVal objCheckObject As CSimpleServerGroupServerInfo, ByVal objDefObject As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting.CSimpleServerGroupServerInfo) As Boolean
            If Not chkDefineItem(objCheckObject.Index, objDefObject.Index) Then
                ' Only the error item is set in this branch. Unlike the two pattern checks, it
                ' leaves Validater.ErrorStatus untouched.
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.Index
                Return False
            End If

            If Not chkDefineItem(objCheckObject.Entry, objDefObject.Entry) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.Entry
                Return False
            End If

            If Not chkDefineItem(objCheckObject.TimeOut, objDefObject.TimeOut) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.TimeOut
                Return False
            End If

            If Not chkDefineItem(objCheckObject.ServerKind, objDefObject.ServerKind) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.ServerKind
                Return False
            End If

            If Not chkDefineItem(objCheckObject.ServerAddress, objDefObject.ServerAddress) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.ServerAddress
                Return False
            End If
            ' This pattern check runs only after the definition check on ServerAddress has passed.
            ' Both checks report the same error item, so ErrorStatus is what tells them apart. For
            ' example, "host_1" passes, while "-host" and "host_" fail.
            If Not ValidateRegexHyphenAndUnderscore(objCheckObject.ServerAddress) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.ServerAddress
                ' FormatPattern marks the failure as a bad leading or trailing character rather
                ' than a definition mismatch.
                Validater.ErrorStatus = Fixed.ERR_STATUS.FormatPattern
                Return False
            End If

            If Not chkDefineItem(objCheckObject.PortNo, objDefObject.PortNo) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.PortNo
                Return False
            End If

            If Not chkDefineItem(objCheckObject.SearchBase, objDefObject.SearchBase) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.SearchBase
                Return False
            End If

            If Not chkDefineItem(objCheckObject.SearchRange, objDefObject.SearchRange) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.SearchRange
                Return False
            End If
            ' The second and third search base and range pairs are checked unconditionally, in the
            ' same way as the first pair.
            If Not chkDefineItem(objCheckObject.SearchBase2, objDefObject.SearchBase2) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.SearchBase2
                Return False
            End If

            If Not chkDefineItem(objCheckObject.SearchRange2, objDefObject.SearchRange2) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.SearchRange2
                Return False
            End If
            If Not chkDefineItem(objCheckObject.SearchBase3, objDefObject.SearchBase3) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.SearchBase3
                Return False
            End If

            If Not chkDefineItem(objCheckObject.SearchRange3, objDefObject.SearchRange3) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.SearchRange3
                Return False
            End If

            If Not chkDefineItem(objCheckObject.SearchAttribute, objDefObject.SearchAttribute) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.SearchAttribute
                Return False
            End If

            ' SearchAttribute uses the looser rule, where only hyphens are barred at the ends. So
            ' "_attr" passes and "attr-" fails, with the same FormatPattern status as the address
            ' check.
            If Not ValidateRegexHyphen(objCheckObject.SearchAttribute) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.SearchAttribute
                Validater.ErrorStatus = Fixed.ERR_STATUS.FormatPattern
                Return False
            End If

            ' SslOn is compared only when IsSslOn is true. The certificate verification fields and
            ' SslPortNo that follow are checked whether or not SSL is on.
            If objCheckObject.IsSslOn Then
                If Not chkDefineItem(objCheckObject.SslOn, objDefObject.SslOn) Then
                    Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.SslOn
                    Return False
                End If
            End If
            ' The VerificationStrength sub-fields each report a distinct VerificationStrength_
            ' prefixed item, so a caller can tell which certificate check failed.
            If Not chkDefineItem(objCheckObject.VerificationStrength.ExpirationDate, objDefObject.VerificationStrength.ExpirationDate) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.VerificationStrength_ExpirationDate
                Return False
            End If

            If Not chkDefineItem(objCheckObject.VerificationStrength.CN, objDefObject.VerificationStrength.CN) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.VerificationStrength_CN
                Return False
            End If

            If Not chkDefineItem(objCheckObject.VerificationStrength.KeyDirections, objDefObject.VerificationStrength.KeyDirections) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.VerificationStrength_KeyDirections
                Return False
            End If

            If Not chkDefineItem(objCheckObject.VerificationStrength.Chain, objDefObject.VerificationStrength.Chain) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.VerificationStrength_Chain
                Return False
            End If

            If Not chkDefineItem(objCheckObject.VerificationStrength.LapseConfirmation, objDefObject.VerificationStrength.LapseConfirmation) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.VerificationStrength_LapseConfirmation
                Return False
            End If

            If Not chkDefineItem(objCheckObject.SslPortNo, objDefObject.SslPortNo) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.SslPortNo
                Return False
            End If

            If Not chkDefineItem(objCheckObject.AuthenticationMethod, objDefObject.AuthenticationMethod) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.AuthenticationMethod
                Return False
            End If

            If Not chkDefineItem(objCheckObject.Referral, objDefObject.Referral) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.Referral
                Return False
            End If

            ' The LDAP bind account fields are checked last. Each one maps to an LdapUser_
            ' prefixed error item.
            If Not chkDefineItem(objCheckObject.LdapUser.User, objDefObject.LdapUser.User) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.LdapUser_User
                Return False
            End If

            If Not chkDefineItem(objCheckObject.LdapUser.Password, objDefObject.LdapUser.Password) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.LdapUser_Password
                Return False
            End If

            If Not chkDefineItem(objCheckObject.LdapUser.DomainName, objDefObject.LdapUser.DomainName) Then
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO = Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO.LdapUser_DomainName
                Return False
            End If

            ' This is reached only when every check has passed. On success the Validater error
            ' item and status are not written here.
            Return True

        End Function

        ''' <summary>
        ''' The value passes when its first character is not an underscore or hyphen, and its last
        ''' character is not one either; the hyphen placed last in the class is literal. Each
        ''' pattern needs at least one character, so an empty string returns False. A single "a"
        ''' matches both patterns and returns True, while a single "_" fails both. The
        ''' non-short-circuit And always runs both regexes, which gives the same result as AndAlso.
        ''' </summary>
        Protected Shared Function ValidateRegexHyphenAndUnderscore(ByVal sValue As String) As Boolean
            Dim sStartPattern As String = "^[^_-]"
            Dim sEndPattern As String = "[^_-]$"
            Return System.Text.RegularExpressions.Regex.IsMatch(sValue, sStartPattern) And System.Text.RegularExpressions.Regex.IsMatch(sValue, sEndPattern)
        End Function

        ''' <summary>
        ''' This is the same two-anchor test as above, but only the hyphen is excluded, so
        ''' underscores are allowed at either end. For example, "_cn_" returns True, "cn-" returns
        ''' False, and an empty string returns False.
        ''' </summary>
        Protected Shared Function ValidateRegexHyphen(ByVal sValue As String) As Boolean
            Dim sStartPattern As String = "^[^-]"
            Dim sEndPattern As String = "[^-]$"
            Return System.Text.RegularExpressions.Regex.IsMatch(sValue, sStartPattern) And System.Text.RegularExpressions.Regex.IsMatch(sValue, sEndPattern)
        End Function

    End Class
End Namespace
