' Validates a device's mail-sending network settings against a definition-file object, item by
' item, and reports whether every item passed. Valids clears the shared Validater.ErrorLists. It
' then compares each field with its definition through chkDefineItem and records each failing item
' with setErrorItem, keyed by a Fixed.MAIL_SEND constant. Some fields are compared only when
' another setting in the checked object selects them, such as the encryption mode, the
' authentication type or an enable flag. No failed check stops the others, so one call collects
' every failing item, and the return value only says whether the list ended up empty.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' Valids is Shared and keeps no state in the class; all results go to Validater.
    ''' </summary>
    Public Class MailSend
        Inherits CommonCheck

        ''' <summary>[MainScreen]端末情報の管理-機器情報取得情報チェック</summary>
        ''' <param name="objCheckObject">チェック元データ</param>
        ''' <param name="objDefObject">定義ファイルオブジェクト</param>
        ''' <returns>TRUE:OK FALSE:NG</returns>
        Public Shared Function Valids(ByVal objCheckObject As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailSend, ByVal objDefObject As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.CMailSend) As Boolean

            ' The error list is shared rather than per call, so it is emptied first; errors left
            ' from an earlier validation are discarded here, and a caller must read them before
            ' calling another Valids.
            Validater.ErrorLists.Clear()

            ' Enable is compared with its definition, but the branch below reads IsEnable, so the
            ' three notification items are gated by the checked object's own flag even when Enable
            ' itself fails this check.
            If chkDefineItem(objCheckObject.Enable, objDefObject.Enable) = False Then
                setErrorItem(Fixed.MAIL_SEND.Enable)
            End If

            ' When sending is off, ScanSending, StatusNotify and TotalCounterNotify are not
            ' validated at all, so bad values there cannot make the call fail.
            If objCheckObject.IsEnable = True Then

                If chkDefineItem(objCheckObject.ScanSending, objDefObject.ScanSending) = False Then
                    setErrorItem(Fixed.MAIL_SEND.ScanSending)
                End If

                If chkDefineItem(objCheckObject.StatusNotify, objDefObject.StatusNotify) = False Then
                    setErrorItem(Fixed.MAIL_SEND.StatusNotify)
                End If

                If chkDefineItem(objCheckObject.TotalCounterNotify, objDefObject.TotalCounterNotify) = False Then
                    setErrorItem(Fixed.MAIL_SEND.TotalCounterNotify)
                End If
            End If

            ' The format check runs only when the definition check passed and the address is
            ' non-empty, so a bad address is recorded at most once.
            If chkDefineItem(objCheckObject.ServerAddress, objDefObject.ServerAddress) = False Then
                setErrorItem(Fixed.MAIL_SEND.ServerAddress)
            Else
                If Not String.IsNullOrEmpty(objCheckObject.ServerAddress) Then
                    ' Rejects a leading or trailing hyphen or underscore: "-abc" and "abc_" fail,
                    ' while "a-b_c" passes because inner characters are not inspected.
                    If objCheckObject.ServerAddress.StartsWith("-") OrElse
                        objCheckObject.ServerAddress.StartsWith("_") OrElse
                        objCheckObject.ServerAddress.EndsWith("-") OrElse
                        objCheckObject.ServerAddress.EndsWith("_") Then
                        ' The status is assigned before setErrorItem, so that call runs with
                        ' FormatPattern already set in Validater.ErrorStatus.
                        Validater.ErrorStatus = Fixed.ERR_STATUS.FormatPattern
                        setErrorItem(Fixed.MAIL_SEND.ServerAddress)
                    End If
                End If
            End If

            If chkDefineItem(objCheckObject.PortNo, objDefObject.PortNo) = False Then
                setErrorItem(Fixed.MAIL_SEND.PortNo)
            End If

            If chkDefineItem(objCheckObject.From, objDefObject.From) = False Then
                setErrorItem(Fixed.MAIL_SEND.From)
            End If

            If chkDefineItem(objCheckObject.ReplyTo, objDefObject.ReplyTo) = False Then
                setErrorItem(Fixed.MAIL_SEND.ReplyTo)
            End If

            If chkDefineItem(objCheckObject.EncryptionSetting, objDefObject.EncryptionSetting) = False Then
                setErrorItem(Fixed.MAIL_SEND.EncryptionSetting)
            End If

            ' The five VerificationStrength items are always checked, whatever EncryptionSetting
            ' holds.
            If chkDefineItem(objCheckObject.VerificationStrength.ExpirationDate, objDefObject.VerificationStrength.ExpirationDate) = False Then
                setErrorItem(Fixed.MAIL_SEND.ExpirationDate)
            End If

            If chkDefineItem(objCheckObject.VerificationStrength.CN, objDefObject.VerificationStrength.CN) = False Then
                setErrorItem(Fixed.MAIL_SEND.CN)
            End If

            If chkDefineItem(objCheckObject.VerificationStrength.KeyDirections, objDefObject.VerificationStrength.KeyDirections) = False Then
                setErrorItem(Fixed.MAIL_SEND.KeyDirections)
            End If

            If chkDefineItem(objCheckObject.VerificationStrength.Chain, objDefObject.VerificationStrength.Chain) = False Then
                setErrorItem(Fixed.MAIL_SEND.Chain)
            End If

            If chkDefineItem(objCheckObject.VerificationStrength.LapseConfirmation, objDefObject.VerificationStrength.LapseConfirmation) = False Then
                setErrorItem(Fixed.MAIL_SEND.LapseConfirmation)
            End If


            ' The SSL/TLS port is checked only for the value "UserSslTsl"; any other encryption
            ' setting leaves SslTslPortNo unchecked.
            If (objCheckObject.EncryptionSetting = "UserSslTsl") Then
                If chkDefineItem(objCheckObject.SslTslPortNo, objDefObject.SslTslPortNo) = False Then
                    setErrorItem(Fixed.MAIL_SEND.SslTslPortNo)
                End If
            End If

            If chkDefineItem(objCheckObject.Authentication.Type, objDefObject.Authentication.Type) = False Then
                setErrorItem(Fixed.MAIL_SEND.Authentication_Type)
            End If

            ' "Both" matches this block and the SMTP block below, so both sets of settings are
            ' checked; "PopBeforeSmtp" checks only PopBeforeSmtpSetting.
            If (objCheckObject.Authentication.Type = "Both") OrElse
               (objCheckObject.Authentication.Type = "PopBeforeSmtp") Then
                If chkDefineItem(objCheckObject.Authentication.PopBeforeSmtpSetting, objDefObject.Authentication.PopBeforeSmtpSetting) = False Then
                    setErrorItem(Fixed.MAIL_SEND.Authentication_PopBeforeSmtpSetting)
                End If
            End If

            If (objCheckObject.Authentication.Type = "Both") OrElse
               (objCheckObject.Authentication.Type = "SmtpAuthentication") Then
                If chkDefineItem(objCheckObject.Authentication.SmtpAuthSetting.User, objDefObject.Authentication.SmtpAuthSetting.User) = False Then
                    setErrorItem(Fixed.MAIL_SEND.Authentication_SmtpAuthSetting_User)
                End If

                ' The password is compared only when IsPasswordEnable is true; User, Realm and the
                ' MAIL FROM items are checked either way.
                If (objCheckObject.Authentication.SmtpAuthSetting.IsPasswordEnable) Then
                    If chkDefineItem(objCheckObject.Authentication.SmtpAuthSetting.Password, objDefObject.Authentication.SmtpAuthSetting.Password) = False Then
                        setErrorItem(Fixed.MAIL_SEND.Authentication_SmtpAuthSetting_Password)
                    End If
                End If

                If chkDefineItem(objCheckObject.Authentication.SmtpAuthSetting.Realm, objDefObject.Authentication.SmtpAuthSetting.Realm) = False Then
                    setErrorItem(Fixed.MAIL_SEND.Authentication_SmtpAuthSetting_Realm)
                End If

                If chkDefineItem(objCheckObject.Authentication.SmtpAuthSetting.MailFromSetting.Type, objDefObject.Authentication.SmtpAuthSetting.MailFromSetting.Type) = False Then
                    setErrorItem(Fixed.MAIL_SEND.Authentication_SmtpAuthSetting_MailFromSetting_Type)
                End If

                If chkDefineItem(objCheckObject.Authentication.SmtpAuthSetting.MailFromSetting.MailFromAddress, objDefObject.Authentication.SmtpAuthSetting.MailFromSetting.MailFromAddress) = False Then
                    setErrorItem(Fixed.MAIL_SEND.Authentication_SmtpAuthSetting_MailFromSetting_MailFromAddress)
                End If
            End If

            ' Applies only when SMTP authentication is in use ("Both" or "SmtpAuthentication"), and
            ' fails when all six methods are off. These flags are not compared with the definition. And evaluates
            ' all six operands.
            If ((objCheckObject.Authentication.Type = "Both") OrElse
                (objCheckObject.Authentication.Type = "SmtpAuthentication")) And
               (objCheckObject.Authentication.SmtpAuthSetting.AuthSystemSetting.IsKerberos = False) And
               (objCheckObject.Authentication.SmtpAuthSetting.AuthSystemSetting.IsNtlm_v1 = False) And
               (objCheckObject.Authentication.SmtpAuthSetting.AuthSystemSetting.IsDigest_Md5 = False) And
               (objCheckObject.Authentication.SmtpAuthSetting.AuthSystemSetting.IsCram_Md5 = False) And
               (objCheckObject.Authentication.SmtpAuthSetting.AuthSystemSetting.IsLogin = False) And
               (objCheckObject.Authentication.SmtpAuthSetting.AuthSystemSetting.IsPlain = False) Then
                setErrorItem(Fixed.MAIL_SEND.Authentication_SmtpAuthSetting_AuthSystemSetting)
            End If

            If chkDefineItem(objCheckObject.TimeOut, objDefObject.TimeOut) = False Then
                setErrorItem(Fixed.MAIL_SEND.TimeOut)
            End If

            ' As with Enable above, the definition check on ServerLimit.Enable and the IsEnable
            ' gate below are independent of each other.
            If chkDefineItem(objCheckObject.ServerLimit.Enable, objDefObject.ServerLimit.Enable) = False Then
                setErrorItem(Fixed.MAIL_SEND.ServerLimit_Enable)
            End If

            ' LimitSize is validated only while the checked object's server limit is on.
            If objCheckObject.ServerLimit.IsEnable Then
                If chkDefineItem(objCheckObject.ServerLimit.LimitSize, objDefObject.ServerLimit.LimitSize) = False Then
                    setErrorItem(Fixed.MAIL_SEND.ServerLimit_LimitSize)
                End If
            End If

            If chkDefineItem(objCheckObject.SMTPServerLoadReductionSetting, objDefObject.SMTPServerLoadReductionSetting) = False Then
                setErrorItem(Fixed.MAIL_SEND.SMTPServerLoadReductionSetting)
            End If

            ' DivisionSize is checked only in the binary-division load-reduction mode; for any
            ' other mode it is skipped.
            If (objCheckObject.SMTPServerLoadReductionSetting = "ServerSendAfterBinaryDivision") Then
                If chkDefineItem(objCheckObject.BinaryDivision.DivisionSize, objDefObject.BinaryDivision.DivisionSize) = False Then
                    setErrorItem(Fixed.MAIL_SEND.BinaryDivision_DivisionSize)
                End If
            End If

            ' The outcome depends only on whether any error was recorded; the details stay in
            ' Validater.ErrorLists for the caller.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If

            Return True
        End Function
    End Class
End Namespace
