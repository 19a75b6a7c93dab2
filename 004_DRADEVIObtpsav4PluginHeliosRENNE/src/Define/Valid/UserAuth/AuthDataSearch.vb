' Validates one authentication data-search setting against a definition object that pairs each
' input field with its own definition entry. Fields are checked in a fixed order, and the first
' failure stops the run. On failure, the failing item is written to the shared Validater state and
' False is returned, so reordering the checks changes which field gets reported. Beyond the
' per-field definition checks, hand-written rules apply to the server address and to the user name
' attribute. Some checks run only when other fields allow them: SSL verification depends on SslOn
' passing, and SslPortNo depends on IsSslOn.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check
Imports System.Text.RegularExpressions
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed

Namespace Define.Valid.UserAuth
    ''' <summary>
    ''' Inherits chkDefineItem from CommonCheck. Every field-level comparison below goes through it,
    ''' with the definition object's matching member as the second argument.
    ''' </summary>
    Public Class AuthDataSearch
        Inherits CommonCheck

        ''' <summary>
        ''' Returns True only when the setting is disabled or every check passes. On False,
        ''' Validater.ErrorItem_AUTH_SETTING names the failing field, and callers read that shared
        ''' state to learn which field failed.
        ''' </summary>
        Public Shared Function Valid(ByVal objCheckObject As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthDataSearch, _
                                     ByVal objDefObject As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting.CAuthDataSearch) As Boolean

            ' A disabled setting passes without any field being inspected, so Validater is left
            ' untouched.
            If objCheckObject.IsEnable = False Then
                Return True
            End If

            With objCheckObject
                If Not (chkDefineItem(.ServerSetting.TimeOut, objDefObject.ServerSetting.TimeOut)) Then
                    Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_TimeOut
                    Return False
                End If
                If Not (chkDefineItem(.ServerSetting.ServerAddress, objDefObject.ServerSetting.ServerAddress)) Then
                    Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_ServerAddress
                    Return False
                End If
                ' A null or empty address skips the hyphen and underscore rule entirely, so only
                ' the definition check above applies to it. For example, "-ldap" and "ldap_" are
                ' rejected here, while "ldap-1" passes because it neither starts nor ends with
                ' either character.
                If Not (String.IsNullOrEmpty(.ServerSetting.ServerAddress)) Then
                    If (.ServerSetting.ServerAddress.StartsWith("-")) OrElse
                       (.ServerSetting.ServerAddress.StartsWith("_")) OrElse
                       (.ServerSetting.ServerAddress.EndsWith("-")) OrElse
                       (.ServerSetting.ServerAddress.EndsWith("_")) Then
                        ' Only the format-rule failures in this method set ErrorStatus themselves.
                        ' Every other failure sets just the item.
                        Validater.ErrorStatus = ERR_STATUS.FormatPattern
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_ServerAddress
                        Return False
                    End If
                End If
                If Not (chkDefineItem(.ServerSetting.SearchBase, objDefObject.ServerSetting.SearchBase)) Then
                    Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_SearchBase
                    Return False
                End If
                ' Uses objCheckObject explicitly instead of the leading-dot form. Inside the With
                ' block both refer to the same object.
                If Not (chkDefineItem(objCheckObject.ServerSetting.SearchBase2, objDefObject.ServerSetting.SearchBase2)) Then
                    Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_SearchBase2
                    Return False
                End If
                If Not (chkDefineItem(objCheckObject.ServerSetting.SearchBase3, objDefObject.ServerSetting.SearchBase3)) Then
                    Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_SearchBase3
                    Return False
                End If
                If Not (chkDefineItem(.ServerSetting.SearchAttribute, objDefObject.ServerSetting.SearchAttribute)) Then
                    Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_SearchAttribute
                    Return False
                End If
                If Not (chkDefineItem(.ServerSetting.GetUserName, objDefObject.ServerSetting.GetUserName)) Then
                    Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_GetUserName
                    Return False
                End If
                ' The attribute-name rules apply only when GetUserName holds exactly "UserName".
                ' For any other accepted value, UserNameAttribute is not checked at all.
                If (.ServerSetting.GetUserName = "UserName") Then
                    If Not (chkDefineItem(.ServerSetting.UserNameAttribute, objDefObject.ServerSetting.UserNameAttribute)) Then
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_UserNameAttribute
                        Return False
                    Else
                        ' This guard must stay ahead of the character indexing below. A null or
                        ' empty attribute would otherwise fail at index 0 or at Length - 1.
                        If String.IsNullOrEmpty(.ServerSetting.UserNameAttribute) Then
                            Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_UserNameAttribute
                            Return False
                        End If
                        ''最初の１文字が[ A - Z, a - z]のいずれかであること
                        Dim strHead As String = .ServerSetting.UserNameAttribute(0).ToString()

                        Try
                            ' The pattern is matched against a one-character string, so it tests
                            ' only the first character. For example, "cn" passes on "c", while
                            ' "1cn" fails and stores "1" as ErrorFormatPatternValue.
                            If Not (Regex.IsMatch(strHead, "^[A-Za-z]$")) Then
                                Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_UserNameAttribute
                                Validater.ErrorStatus = ERR_STATUS.FormatPattern
                                Validater.ErrorFormatPatternValue = strHead
                                Return False
                            End If
                        Catch ex As Exception
                            ' Any exception from the match is reported against the same item. It
                            ' does not set ErrorStatus or the offending value.
                            Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_UserNameAttribute
                            Return False
                        End Try

                        '' 最後１文字[0-9, A - Z, a - z] であること
                        Dim strTail As String = .ServerSetting.UserNameAttribute(.ServerSetting.UserNameAttribute.Length - 1).ToString()

                        Try
                            ' Only the last character is tested, against letters and digits. For
                            ' example, "uid2" passes on "2", while "uid-" fails and stores "-" as
                            ' the pattern value.
                            If Not (Regex.IsMatch(strTail, "^[0-9A-Za-z]$")) Then
                                Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_UserNameAttribute
                                Validater.ErrorStatus = ERR_STATUS.FormatPattern
                                Validater.ErrorFormatPatternValue = strTail
                                Return False
                            End If
                        Catch ex As Exception
                            ' As with the head check, an exception here records only the item.
                            Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_UserNameAttribute
                            Return False
                        End Try

                    End If
                End If
                ' The VerificationStrength fields are checked whenever SslOn itself passes its
                ' definition check, whatever value SslOn holds. They are never reached if SslOn
                ' fails.
                If Not (chkDefineItem(.ServerSetting.SslOn, objDefObject.ServerSetting.SslOn)) Then
                    Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_SslOn
                    Return False
                Else
                    ''実行事前チェック
                    If Not (chkDefineItem(.ServerSetting.VerificationStrength.ExpirationDate, objDefObject.ServerSetting.VerificationStrength.ExpirationDate)) Then
                        ' The five verification checks run in order: ExpirationDate, CN, Chain,
                        ' KeyDirections, LapseConfirmation. The first failure is the one reported.
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_VerificationStrength_ExpirationDate
                        Return False
                    End If
                    If Not (chkDefineItem(.ServerSetting.VerificationStrength.CN, objDefObject.ServerSetting.VerificationStrength.CN)) Then
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_VerificationStrength_CN
                        Return False
                    End If
                    If Not (chkDefineItem(.ServerSetting.VerificationStrength.Chain, objDefObject.ServerSetting.VerificationStrength.Chain)) Then
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_VerificationStrength_Chain
                        Return False
                    End If
                    If Not (chkDefineItem(.ServerSetting.VerificationStrength.KeyDirections, objDefObject.ServerSetting.VerificationStrength.KeyDirections)) Then
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_VerificationStrength_KeyDirections
                        Return False
                    End If

                    If Not (chkDefineItem(.ServerSetting.VerificationStrength.LapseConfirmation, objDefObject.ServerSetting.VerificationStrength.LapseConfirmation)) Then
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_VerificationStrength_LapseConfirmation
                        Return False
                    End If
                End If

                ' PortNo
                If Not (chkDefineItem(.ServerSetting.PortNo, objDefObject.ServerSetting.PortNo)) Then
                    ' PortNo is checked whether or not SSL is on.
                    Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_PortNo
                    Return False
                End If

                ' SslPortNo is validated only when IsSslOn is True. When SSL is off, an SslPortNo
                ' value outside its definition does not cause a failure.
                If .ServerSetting.IsSslOn = True Then
                    If Not (chkDefineItem(.ServerSetting.SslPortNo, objDefObject.ServerSetting.SslPortNo)) Then
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_SslPortNo
                        Return False
                    End If
                End If


                ' AuthenticationMethod
                If Not (chkDefineItem(.ServerSetting.AuthenticationMethod, objDefObject.ServerSetting.AuthenticationMethod)) Then
                    Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_AuthenticationMethod
                    Return False
                End If

                ' LdapUser
                If Not (chkDefineItem(.ServerSetting.LdapUser.User, objDefObject.ServerSetting.LdapUser.User)) Then
                    ' User, Password and DomainName are each checked unconditionally, whatever
                    ' AuthenticationMethod was accepted. Each one reports its own item.
                    Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_LdapUser_User
                    Return False
                End If
                If Not (chkDefineItem(.ServerSetting.LdapUser.Password, objDefObject.ServerSetting.LdapUser.Password)) Then
                    Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_LdapUser_Password
                    Return False
                End If
                If Not (chkDefineItem(.ServerSetting.LdapUser.DomainName, objDefObject.ServerSetting.LdapUser.DomainName)) Then
                    Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_LdapUser_DomainName
                    Return False
                End If

                ' Referral
                If Not (chkDefineItem(.ServerSetting.Referral, objDefObject.ServerSetting.Referral)) Then
                    ' The Referral check runs after all server, SSL, port and credential checks,
                    ' so it is reported only if those all pass.
                    Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_Referral
                    Return False
                End If


                ' SynchronizedServer
                If Not (chkDefineItem(.ServerSetting.SynchronizedServer, objDefObject.ServerSetting.SynchronizedServer)) Then
                    ' SynchronizedServer is the last check. Passing it means every applicable
                    ' field has passed.
                    Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_SynchronizedServer
                    Return False
                End If


            End With

            ' Reached only when no check returned early. Validater is not reset here, so any
            ' values left from earlier runs remain.
            Return True

        End Function




    End Class
End Namespace
