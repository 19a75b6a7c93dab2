' Checks a PrintEasy authentication server setting against its definition object, item by item, in
' a fixed order: timeout, address, search bases, attribute, SSL flag, certificate verification
' items, ports, authentication method, LDAP user items, referral and synchronized server. Each
' item goes to the inherited chkDefineItem together with its counterpart from the definition, and
' the first item it rejects stops the walk. Before returning False, the method stores a constant
' naming that item in the shared Validater.ErrorItem_AUTH_SETTING, so a caller only ever sees the
' first failing item. True is returned only when every applicable item passes.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check

Namespace Define.Valid.UserAuth
    Public Class PrintEasyAuthentication
        Inherits CommonCheck

        ''' <summary>
        ''' Both objects must carry non-Nothing ServerSetting, VerificationStrength and LdapUser
        ''' members, because their properties are read directly with no null check.
        ''' </summary>
        Public Shared Function Valid(objCheckObject As DataObjectV719.Device.UserAuth.Parameter.CPrintEasyAuthentication, objDefObject As Objects.Auth.Parameter.AuthSetting.CPrintEasyAuthentication) As Boolean

            ' Timeout is checked first, so a rejected timeout hides any problem in later items.
            If Not chkDefineItem(objCheckObject.ServerSetting.TimeOut, objDefObject.ServerSetting.TimeOut) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_TimeOut
                Return False

            End If


            If Not chkDefineItem(objCheckObject.ServerSetting.ServerAddress, objDefObject.ServerSetting.ServerAddress) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_ServerAddress
                Return False

            Else
                ' A non-empty address that chkDefineItem accepted gets an extra format rule, while
                ' Nothing or an empty string skips it.
                If (objCheckObject.ServerSetting.ServerAddress IsNot Nothing AndAlso objCheckObject.ServerSetting.ServerAddress <> "") Then
                    ' Only the first and last characters are tested: "-host" or "host_" fail, but
                    ' "my-host" or "my_host" pass because the hyphen or underscore is inside.
                    If (objCheckObject.ServerSetting.ServerAddress.StartsWith("-") OrElse objCheckObject.ServerSetting.ServerAddress.StartsWith("_") OrElse objCheckObject.ServerSetting.ServerAddress.EndsWith("-") OrElse objCheckObject.ServerSetting.ServerAddress.EndsWith("_")) Then
                        ' This is the only branch here that also writes Validater.ErrorStatus,
                        ' setting FormatPattern alongside the address item; the missing-tag
                        ' branches in this method leave ErrorStatus untouched.
                        Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern
                        Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_ServerAddress
                        Return False
                    End If
                End If
            End If

            If Not chkDefineItem(objCheckObject.ServerSetting.SearchBase, objDefObject.ServerSetting.SearchBase) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_SearchBase
                Return False

            End If


            ' SearchBase, SearchBase2 and SearchBase3 are checked one after another, each with its
            ' own error constant, so the reported item tells which of the three was rejected.
            If Not chkDefineItem(objCheckObject.ServerSetting.SearchBase2, objDefObject.ServerSetting.SearchBase2) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_SearchBase2
                Return False

            End If


            If Not chkDefineItem(objCheckObject.ServerSetting.SearchBase3, objDefObject.ServerSetting.SearchBase3) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_SearchBase3
                Return False

            End If


            If Not chkDefineItem(objCheckObject.ServerSetting.SearchAttribute, objDefObject.ServerSetting.SearchAttribute) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_SearchAttribute
                Return False

            End If


            If Not chkDefineItem(objCheckObject.ServerSetting.SslOn, objDefObject.ServerSetting.SslOn) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_SslOn
                Return False

            End If

            ' The four VerificationStrength items are checked whether or not SSL is on; only
            ' SslPortNo below depends on the SSL flag.
            If Not chkDefineItem(objCheckObject.ServerSetting.VerificationStrength.ExpirationDate, objDefObject.ServerSetting.VerificationStrength.ExpirationDate) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_VerificationStrength_ExpirationDate
                Return False

            End If

            If Not chkDefineItem(objCheckObject.ServerSetting.VerificationStrength.CN, objDefObject.ServerSetting.VerificationStrength.CN) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_VerificationStrength_CN
                Return False

            End If

            If Not chkDefineItem(objCheckObject.ServerSetting.VerificationStrength.Chain, objDefObject.ServerSetting.VerificationStrength.Chain) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_VerificationStrength_Chain
                Return False

            End If

            If Not chkDefineItem(objCheckObject.ServerSetting.VerificationStrength.KeyDirections, objDefObject.ServerSetting.VerificationStrength.KeyDirections) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_VerificationStrength_KeyDirections
                Return False

            End If

            If Not chkDefineItem(objCheckObject.ServerSetting.VerificationStrength.LapseConfirmation, objDefObject.ServerSetting.VerificationStrength.LapseConfirmation) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_VerificationStrength_LapseConfirmation
                Return False

            End If


            If Not chkDefineItem(objCheckObject.ServerSetting.PortNo, objDefObject.ServerSetting.PortNo) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_PortNo
                Return False

            End If


            ' IsSslOn on the checked object decides whether SslPortNo is checked at all; when it
            ' is False the SSL port is not looked at, so any value there passes.
            If objCheckObject.ServerSetting.IsSslOn Then
                If Not chkDefineItem(objCheckObject.ServerSetting.SslPortNo, objDefObject.ServerSetting.SslPortNo) Then

                    'タグがない場合、エラー項目を設定する
                    Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_SslPortNo
                    Return False

                End If

            End If

            If Not chkDefineItem(objCheckObject.ServerSetting.AuthenticationMethod, objDefObject.ServerSetting.AuthenticationMethod) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_AuthenticationMethod
                Return False

            End If

            ' User, Password and DomainName of LdapUser are each checked separately; the password
            ' goes through the same chkDefineItem call as every other item.
            If Not chkDefineItem(objCheckObject.ServerSetting.LdapUser.User, objDefObject.ServerSetting.LdapUser.User) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_LdapUser_User
                Return False

            End If

            If Not chkDefineItem(objCheckObject.ServerSetting.LdapUser.Password, objDefObject.ServerSetting.LdapUser.Password) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_LdapUser_Password
                Return False

            End If

            If Not chkDefineItem(objCheckObject.ServerSetting.LdapUser.DomainName, objDefObject.ServerSetting.LdapUser.DomainName) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_LdapUser_DomainName
                Return False

            End If

            If Not chkDefineItem(objCheckObject.ServerSetting.Referral, objDefObject.ServerSetting.Referral) Then

                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_Referral
                Return False

            End If

            ' SynchronizedServer is the last item, so passing it means every earlier applicable
            ' check passed.
            If Not chkDefineItem(objCheckObject.ServerSetting.SynchronizedServer, objDefObject.ServerSetting.SynchronizedServer) Then
                'タグがない場合、エラー項目を設定する
                Validater.ErrorItem_AUTH_SETTING = Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_SynchronizedServer
                Return False
            End If

            ' Reaching here leaves Validater.ErrorItem_AUTH_SETTING as it was, since only failing
            ' branches write to it.
            Return True

        End Function
    End Class
End Namespace
