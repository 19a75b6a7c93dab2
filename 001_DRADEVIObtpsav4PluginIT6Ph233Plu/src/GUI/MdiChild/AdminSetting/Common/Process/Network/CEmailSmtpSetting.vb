' Connects generic admin-setting screen code to one SMTP e-mail settings panel. Each public shared
' method takes a plain Control, casts it to MfpEmailSmtpSetting through GetControlType, and
' dispatches on a CConst.TypeAdminSetting value to the matching child control on that panel.
' GetDisplayData and GetDisplayValue read the panel's current values and texts. GetDefaultData
' builds the same kind of string from an original CDeviceAdminSetting, using the panel's controls
' only to format multi-field values. InitControl wires each child control to its definition from
' GetDefineItem, the panel's ToolTip1 and the parameter messages, and GUIToObject hands the edited
' panel back into a CDeviceAdminSetting; the class holds no state of its own.
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    '********************************************************************************
    'E-mail SMTP設定
    '********************************************************************************
    Public Class CEmailSmtpSetting


        ''' <summary>
        ''' コントロール取得
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <returns>コントロール</returns>
        ''' <remarks></remarks>
        Private Shared Function GetControlType(ByVal objControl As Control) _
            As MfpEmailSmtpSetting
            ' The return relies on Visual Basic's implicit narrowing conversion from Control to
            ' MfpEmailSmtpSetting, so passing any other control type fails at run time with a cast
            ' error rather than at compile time. A Nothing argument comes back as Nothing, and
            ' callers then fail as soon as they touch a child control.
            Return objControl
        End Function

        ''' <summary>
        ''' コントロールの内部値を取得
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">コントロールタイプ</param>
        ''' <returns>内部値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Control, _
                                              ByVal enmType As CConst.TypeAdminSetting) As String
            ' An empty string is what the caller gets for any type without a case below, for
            ' example ctlMailSendCN or ctlMailSendSslTslPortNo, which only GetDefineItem handles.
            Dim strRet As String = ""

            ' 元データ
            Dim objMfpEmailSmtpSetting As MfpEmailSmtpSetting = GetControlType(objControl)

            ' Each case reads the child's GetValue, its internal value string rather than its
            ' display text. The fifteen types listed here are the same fifteen used by
            ' GetDisplayValue, GetControl, VisibleTargetPanel and GetDefaultData, so a new setting
            ' has to be added to all five lists to behave the same everywhere.
            Select Case enmType
                ' 状態
                Case CConst.TypeAdminSetting.ctlMailSendEnable
                    ' For the four on/off settings, the value comes from a control that
                    ' InitControl sets up with OnMessage/OffMessage.
                    strRet = objMfpEmailSmtpSetting.ctlMailSendEnable.GetValue()
                    ' スキャンをメール送信
                Case CConst.TypeAdminSetting.ctlMailSendScanSending
                    strRet = objMfpEmailSmtpSetting.ctlMailSendScanSending.GetValue()
                    ' ステータス通知
                Case CConst.TypeAdminSetting.ctlMailSendStatusNotify
                    strRet = objMfpEmailSmtpSetting.ctlMailSendStatusNotify.GetValue()
                    ' 総積算枚数の定時通知
                Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify
                    strRet = objMfpEmailSmtpSetting.ctlMailSendTotalCounterNotify.GetValue()
                    ' SMTPサーバーアドレス
                Case CConst.TypeAdminSetting.ctlMailSendServerAddress
                    strRet = objMfpEmailSmtpSetting.ctlMailSendServerAddress.GetValue()
                    ' ポート番号
                Case CConst.TypeAdminSetting.ctlMailSendPortNo
                    strRet = objMfpEmailSmtpSetting.ctlMailSendPortNo.GetValue()
                    ' ユーザー暗号化
                Case CConst.TypeAdminSetting.ctlMailSendUserEncryption
                    ' The encryption control holds three model fields (enable flag, encryption
                    ' setting, SSL/TLS port) in one control, so GetValue returns a single string
                    ' whose layout that control defines. GetDefaultData builds its default with
                    ' the same control's CreateValueList.
                    strRet = objMfpEmailSmtpSetting.ctlMailSendUserEncryption.GetValue()
                    ' サーバー証明書を確認する
                Case CConst.TypeAdminSetting.ctlMailSendCheckCertificate
                    ' Certificate checking is one control that groups five verification flags, so
                    ' one value string stands for all five.
                    strRet = objMfpEmailSmtpSetting.ctlMailSendCheckCertificate.GetValue()
                    ' 管理者使用SMTP認証方式
                Case CConst.TypeAdminSetting.ctlMailSendAdminAuthSystemSetting
                    strRet = objMfpEmailSmtpSetting.ctlMailSendAdminAuthSystemSetting.GetValue()
                    'タイムアウト時間
                Case CConst.TypeAdminSetting.ctlMailSendTimeOut
                    strRet = objMfpEmailSmtpSetting.ctlMailSendTimeOut.GetValue()
                    ' 制限
                Case CConst.TypeAdminSetting.ctlMailSendServerLimit
                    strRet = objMfpEmailSmtpSetting.ctlMailSendServerLimit.GetValue()
                    ' 送信元Eメールアドレス(＠より後ろは固定)
                Case CConst.TypeAdminSetting.ctlMailSendFrom
                    strRet = objMfpEmailSmtpSetting.ctlMailSendFrom.GetValue()
                    ' サーバー認証を行う
                Case CConst.TypeAdminSetting.ctlMailSendAuthSetting
                    ' The authentication control covers authentication type, SMTP AUTH user data,
                    ' POP-before-SMTP, MAIL FROM handling and OAuth fields, all returned as one
                    ' string.
                    strRet = objMfpEmailSmtpSetting.ctlMailSendAuthSetting.GetValue()
                    'SMTPサーバーの負荷軽減設定
                Case CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting
                    strRet = objMfpEmailSmtpSetting.ctlSMTPServerLoadReductionSetting.GetValue()
                ' This last case has no label comment; it reads the binary-division control, whose
                ' default GetDefaultData takes from BinaryDivision.DispDivisionSize.
                Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision
                    strRet = objMfpEmailSmtpSetting.ctlMailSendBinaryDivision.GetValue()
            End Select
            ' An unmatched type leaves strRet empty, so "" can mean either an unknown type or a
            ' control whose value really is empty.
            Return strRet
        End Function

        ''' <summary>
        ''' コントロールの表示値を取得
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">コントロールタイプ</param>
        ''' <returns>表示値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As Control, _
                                               ByVal enmType As CConst.TypeAdminSetting) As String
            ' Works like GetDisplayData but returns each child's GetText, the text as presented,
            ' so one setting can yield different strings from the two methods; unmatched types
            ' also return "".
            Dim strRet As String = ""

            ' 元データ
            Dim objMfpEmailSmtpSetting As MfpEmailSmtpSetting = GetControlType(objControl)

            ' This case list has to stay identical to GetDisplayData's so that the value and the
            ' text can both be fetched for every supported type.
            Select Case enmType
                ' 状態
                Case CConst.TypeAdminSetting.ctlMailSendEnable
                    strRet = objMfpEmailSmtpSetting.ctlMailSendEnable.GetText()
                    ' スキャンをメール送信
                Case CConst.TypeAdminSetting.ctlMailSendScanSending
                    strRet = objMfpEmailSmtpSetting.ctlMailSendScanSending.GetText()
                    ' ステータス通知
                Case CConst.TypeAdminSetting.ctlMailSendStatusNotify
                    strRet = objMfpEmailSmtpSetting.ctlMailSendStatusNotify.GetText()
                    ' 総積算枚数の定時通知
                Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify
                    strRet = objMfpEmailSmtpSetting.ctlMailSendTotalCounterNotify.GetText()
                    ' SMTPサーバーアドレス
                Case CConst.TypeAdminSetting.ctlMailSendServerAddress
                    strRet = objMfpEmailSmtpSetting.ctlMailSendServerAddress.GetText()
                    ' ポート番号
                Case CConst.TypeAdminSetting.ctlMailSendPortNo
                    strRet = objMfpEmailSmtpSetting.ctlMailSendPortNo.GetText()
                    ' ユーザー暗号化
                Case CConst.TypeAdminSetting.ctlMailSendUserEncryption
                    ' For composite controls such as encryption, GetText gives one combined text
                    ' for all the fields the control holds.
                    strRet = objMfpEmailSmtpSetting.ctlMailSendUserEncryption.GetText()
                    ' サーバー証明書を確認する
                Case CConst.TypeAdminSetting.ctlMailSendCheckCertificate
                    strRet = objMfpEmailSmtpSetting.ctlMailSendCheckCertificate.GetText()
                    '管理者使用SMTP認証方式
                Case CConst.TypeAdminSetting.ctlMailSendAdminAuthSystemSetting
                    strRet = objMfpEmailSmtpSetting.ctlMailSendAdminAuthSystemSetting.GetText()
                    'タイムアウト時間
                Case CConst.TypeAdminSetting.ctlMailSendTimeOut
                    strRet = objMfpEmailSmtpSetting.ctlMailSendTimeOut.GetText()
                    ' 制限
                Case CConst.TypeAdminSetting.ctlMailSendServerLimit
                    strRet = objMfpEmailSmtpSetting.ctlMailSendServerLimit.GetText()
                    ' 送信元Eメールアドレス(＠より後ろは固定)
                Case CConst.TypeAdminSetting.ctlMailSendFrom
                    strRet = objMfpEmailSmtpSetting.ctlMailSendFrom.GetText()
                    ' サーバー認証を行う
                Case CConst.TypeAdminSetting.ctlMailSendAuthSetting
                    strRet = objMfpEmailSmtpSetting.ctlMailSendAuthSetting.GetText()
                    'SMTPサーバーの負荷軽減設定
                Case CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting
                    strRet = objMfpEmailSmtpSetting.ctlSMTPServerLoadReductionSetting.GetText()
                ' The binary-division case comes last here as in every other dispatch in this
                ' class.
                Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision
                    strRet = objMfpEmailSmtpSetting.ctlMailSendBinaryDivision.GetText()

            End Select
            ' As in GetDisplayData, a type with no case returns the initial empty string.
            Return strRet
        End Function

        ''' <summary>
        ''' コントロール取得
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">コントロールタイプ</param>
        ''' <returns>コントロール</returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As Control, _
                                          ByVal enmType As CConst.TypeAdminSetting) As Control
            ' 元データ
            Dim objMfpEmailSmtpSetting As MfpEmailSmtpSetting = GetControlType(objControl)

            ' Returns the child control object itself instead of a string. Every branch returns,
            ' so control never reaches the end of the function.
            Select Case enmType
                ' 状態
                Case CConst.TypeAdminSetting.ctlMailSendEnable
                    Return objMfpEmailSmtpSetting.ctlMailSendEnable
                    ' スキャンをメール送信
                Case CConst.TypeAdminSetting.ctlMailSendScanSending
                    Return objMfpEmailSmtpSetting.ctlMailSendScanSending
                    ' ステータス通知
                Case CConst.TypeAdminSetting.ctlMailSendStatusNotify
                    Return objMfpEmailSmtpSetting.ctlMailSendStatusNotify
                    ' 総積算枚数の定時通知
                Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify
                    Return objMfpEmailSmtpSetting.ctlMailSendTotalCounterNotify
                    ' SMTPサーバーアドレス
                Case CConst.TypeAdminSetting.ctlMailSendServerAddress
                    Return objMfpEmailSmtpSetting.ctlMailSendServerAddress
                    ' ポート番号
                Case CConst.TypeAdminSetting.ctlMailSendPortNo
                    Return objMfpEmailSmtpSetting.ctlMailSendPortNo
                    ' ユーザー暗号化
                Case CConst.TypeAdminSetting.ctlMailSendUserEncryption
                    Return objMfpEmailSmtpSetting.ctlMailSendUserEncryption
                    ' サーバー証明書を確認する
                Case CConst.TypeAdminSetting.ctlMailSendCheckCertificate
                    Return objMfpEmailSmtpSetting.ctlMailSendCheckCertificate
                    '管理者使用SMTP認証方式
                Case CConst.TypeAdminSetting.ctlMailSendAdminAuthSystemSetting
                    Return objMfpEmailSmtpSetting.ctlMailSendAdminAuthSystemSetting
                    ' タイムアウト時間
                Case CConst.TypeAdminSetting.ctlMailSendTimeOut
                    ' The timeout control is the one InitControl fills from
                    ' CAdmin.GetMailSendTimeOutItemList.
                    Return objMfpEmailSmtpSetting.ctlMailSendTimeOut
                    ' 制限
                Case CConst.TypeAdminSetting.ctlMailSendServerLimit
                    Return objMfpEmailSmtpSetting.ctlMailSendServerLimit
                    ' 送信元Eメールアドレス(＠より後ろは固定)
                Case CConst.TypeAdminSetting.ctlMailSendFrom
                    ' The sender-address control is set up in InitControl with AlphabetAndNumeric
                    ' input.
                    Return objMfpEmailSmtpSetting.ctlMailSendFrom
                    ' サーバー認証を行う
                Case CConst.TypeAdminSetting.ctlMailSendAuthSetting
                    Return objMfpEmailSmtpSetting.ctlMailSendAuthSetting
                    'SMTPサーバーの負荷軽減設定
                Case CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting
                    Return objMfpEmailSmtpSetting.ctlSMTPServerLoadReductionSetting
                Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision
                    Return objMfpEmailSmtpSetting.ctlMailSendBinaryDivision

                ' Unlike the string getters, an unknown type yields Nothing, so callers must check
                ' before using the result. Sub-item types such as ctlMailSendExpirationDate or
                ' ctlMailSendCN land here, because their fields live inside the
                ' ctlMailSendCheckCertificate control rather than as separate children.
                Case Else
                    Return Nothing
            End Select
        End Function

        ''' <summary>
        ''' デフォルト表示データ取得
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">オリジナル機器管理設定</param>
        ''' <param name="enmType">コントロールタイプ</param>
        ''' <param name="objControl">コントロール</param>
        ''' <returns>デフォルト表示データ</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As Control) _
            As String

            ' Builds the default string from the original device settings, not from what is on
            ' screen; types without a case return "".
            Dim strRet As String = ""

            ' objControl is cast only in the cases that call CreateValueList. The plain cases read
            ' the model directly and never touch objControl, so for them a Nothing control is
            ' never dereferenced.
            Select Case enmType

                ' If IsEnable is a Boolean, ToString gives the culture-independent "True" or
                ' "False"; for example, IsEnable = True produces "True".
                Case CConst.TypeAdminSetting.ctlMailSendEnable
                    ' 状態
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.IsEnable.ToString
                Case CConst.TypeAdminSetting.ctlMailSendScanSending
                    ' スキャンをメール送信
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.IsScanSending.ToString
                Case CConst.TypeAdminSetting.ctlMailSendStatusNotify
                    ' ステータス通知
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.IsStatusNotify.ToString
                Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify
                    ' 総積算枚数の定時通知
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.IsTotalCounterNotify.ToString
                ' Scalar settings such as the server address are copied from the model as they
                ' are, with no formatting by the control.
                Case CConst.TypeAdminSetting.ctlMailSendServerAddress
                    ' SMTPサーバーアドレス
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.ServerAddress
                Case CConst.TypeAdminSetting.ctlMailSendPortNo
                    ' ポート番号
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.PortNo
                ' CreateValueList packs the three encryption fields into one string. The argument
                ' order has to match that method's parameter order, because swapping two arguments
                ' of the same type would still compile.
                Case CConst.TypeAdminSetting.ctlMailSendUserEncryption
                    ' ユーザー暗号化
                    strRet = GetControlType(objControl).ctlMailSendUserEncryption _
                                .CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailSend.EnableEncryption,
                                                 objOriginalDeviceAdminSetting.NetworkSetting.MailSend.EncryptionSetting,
                                                 objOriginalDeviceAdminSetting.NetworkSetting.MailSend.SslTslPortNo)
                ' The five verification flags are passed in the same order as the five definitions
                ' InitControl gives this control: ExpirationDate, CN, KeyDirections, Chain,
                ' LapseConfirmation.
                Case CConst.TypeAdminSetting.ctlMailSendCheckCertificate
                    ' サーバー証明書を確認する
                    strRet = GetControlType(objControl).ctlMailSendCheckCertificate _
                    .CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsExpirationDate,
                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsCN,
                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsKeyDirections,
                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsChain,
                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsLapseConfirmation)
                ' The six SMTP authentication mechanism flags (Kerberos, NTLMv1, DIGEST-MD5,
                ' CRAM-MD5, LOGIN, PLAIN) come from SmtpAuthSetting.AuthSystemSetting, in the
                ' order CreateValueList expects.
                Case CConst.TypeAdminSetting.ctlMailSendAdminAuthSystemSetting
                    ' 管理者使用SMTP認証方式
                    strRet = GetControlType(objControl).ctlMailSendAdminAuthSystemSetting _
                    .CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsKerberos,
                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsNtlm_v1,
                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsDigest_Md5,
                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsCram_Md5,
                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsLogin,
                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsPlain)
                ' The timeout is taken directly from the model with no control formatting.
                Case CConst.TypeAdminSetting.ctlMailSendTimeOut
                    'タイムアウト時間
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.TimeOut

                ' The limit pairs an enable flag with LimitSize; GetDefineItem maps
                ' ctlMailSendServerLimit to LimitSize, the size half of this pair.
                Case CConst.TypeAdminSetting.ctlMailSendServerLimit
                    ' 制限
                    strRet = GetControlType(objControl).ctlMailSendServerLimit.CreateValueList(
                                objOriginalDeviceAdminSetting.NetworkSetting.MailSend.ServerLimit.IsEnable,
                                objOriginalDeviceAdminSetting.NetworkSetting.MailSend.ServerLimit.LimitSize)
                ' The sender address is read as stored, with no control formatting.
                Case CConst.TypeAdminSetting.ctlMailSendFrom
                    ' 送信元Eメールアドレス(＠より後ろは固定)
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.From
                    ' サーバー認証を行う
                Case CConst.TypeAdminSetting.ctlMailSendAuthSetting
                    ' Sixteen model fields are packed in a fixed order: auth type, user-auth use,
                    ' POP-before-SMTP, four MAIL FROM fields (type, address, change mode, plus
                    ' user), password flag and password, realm, then six OAuth fields. Any new
                    ' field must be inserted at the matching position in the control's
                    ' CreateValueList.
                    strRet = GetControlType(objControl).ctlMailSendAuthSetting _
                                    .CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.Type, _
                                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.UseUserAuthentication, _
                                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.PopBeforeSmtpSetting, _
                                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.MailFromSetting.Type, _
                                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.MailFromSetting.MailFromAddress, _
                                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.MailFromSetting.FromAddressChange, _
                                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.User, _
                                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.IsPasswordEnable, _
                                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.Password, _
                                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.Realm, _
                                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.OauthSetting.OauthProviderType,
                                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.OauthSetting.EnableTokenAutoDelete,
                                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.OauthSetting.ClientID,
                                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.OauthSetting.AuthorizationURLBase,
                                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.OauthSetting.AccessTokenAcquisitionURL,
                                                     objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.OauthSetting.AccessScope)
                ' The load-reduction setting is copied directly from the model.
                Case CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting
                    'SMTPサーバーの負荷軽減設定
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.SMTPServerLoadReductionSetting
                ' Only the display division size is passed to the binary-division control's
                ' CreateValueList.
                Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision
                    strRet = GetControlType(objControl).ctlMailSendBinaryDivision _
                                .CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailSend.BinaryDivision.DispDivisionSize)
            End Select
            ' Types without a case, including the sub-item types, return the empty string set at
            ' the start.
            Return strRet
        End Function

        ''' <summary>
        ''' 表示対象パネルの表示
        ''' </summary>
        ''' <param name="objControl">コントロールタイプ</param>
        ''' <param name="enmType">コントロールタイプ</param>
        ''' <remarks></remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, _
                                             ByVal enmType As CConst.TypeAdminSetting)

            ' 元データ
            Dim objMfpEmailSmtpSetting As MfpEmailSmtpSetting = GetControlType(objControl)

            ' This method only ever sets Visible to True and never to False, so showing one child
            ' leaves the visibility of all the others unchanged; a type with no case changes
            ' nothing.
            Select Case enmType
                ' The four on/off switches each have their own child control and are shown one at
                ' a time.
                Case CConst.TypeAdminSetting.ctlMailSendEnable
                    ' メール送信の状態
                    objMfpEmailSmtpSetting.ctlMailSendEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendScanSending
                    ' スキャンをメール送信
                    objMfpEmailSmtpSetting.ctlMailSendScanSending.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendStatusNotify
                    ' ステータス通知
                    objMfpEmailSmtpSetting.ctlMailSendStatusNotify.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify
                    ' 総積算枚数の定時通知
                    objMfpEmailSmtpSetting.ctlMailSendTotalCounterNotify.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendServerAddress
                    ' SMTPサーバーアドレス
                    objMfpEmailSmtpSetting.ctlMailSendServerAddress.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendPortNo
                    ' ポート番号
                    objMfpEmailSmtpSetting.ctlMailSendPortNo.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendUserEncryption
                    ' ユーザー暗号化
                    objMfpEmailSmtpSetting.ctlMailSendUserEncryption.Visible = True
                ' Showing the certificate control shows all five verification sub-items together,
                ' since they share that one control.
                Case CConst.TypeAdminSetting.ctlMailSendCheckCertificate
                    ' サーバー証明書を確認する
                    objMfpEmailSmtpSetting.ctlMailSendCheckCertificate.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendAdminAuthSystemSetting
                    '管理者使用SMTP認証方式
                    objMfpEmailSmtpSetting.ctlMailSendAdminAuthSystemSetting.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendTimeOut
                    ' タイムアウト時間
                    objMfpEmailSmtpSetting.ctlMailSendTimeOut.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendServerLimit
                    ' 制限
                    objMfpEmailSmtpSetting.ctlMailSendServerLimit.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendFrom
                    ' 送信元Eメールアドレス(＠より後ろは固定)
                    objMfpEmailSmtpSetting.ctlMailSendFrom.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendAuthSetting
                    ' サーバー認証を行う
                    objMfpEmailSmtpSetting.ctlMailSendAuthSetting.Visible = True
                Case CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting
                    'SMTPサーバーの負荷軽減設定
                    objMfpEmailSmtpSetting.ctlSMTPServerLoadReductionSetting.Visible = True
                ' As in the other dispatches, binary division is the final case.
                Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision
                    objMfpEmailSmtpSetting.ctlMailSendBinaryDivision.Visible = True
            End Select
        End Sub

        ''' <summary>
        ''' GUI設定情報取得
        ''' </summary>
        ''' <param name="objControl">コントロールタイプ</param>
        ''' <param name="objDeviceAdminSetting">機器管理設定</param>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject(ByVal objControl As Control, _
                                      ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            ' 元データ
            Dim objMfpEmailSmtpSetting As MfpEmailSmtpSetting = GetControlType(objControl)

            ' All the work is delegated to the panel's own GUIToObject. ByRef passes the caller's
            ' variable through, so the panel can fill it or replace it.
            objMfpEmailSmtpSetting.GUIToObject(objDeviceAdminSetting)
        End Sub

        ''' <summary>
        ''' 機器状態設定初期化
        ''' </summary>
        ''' <param name="objControl">コントロールタイプ</param>
        ''' <param name="objParameterInfo">パラメータ情報</param>
        ''' <param name="objDevice">定性情報（機種情報）</param>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As Control, _
                                          ByVal objParameterInfo As CParameterInfo, _
                                          ByVal objDevice As CDevice)

            ' 元データ
            Dim objMfpEmailSmtpSetting As MfpEmailSmtpSetting = GetControlType(objControl)

            ' Every child gets the panel's ToolTip1 and objParameterInfo, and all except the admin
            ' auth-method control also pass DoDispValueOnSpread.Yes. The encryption control
            ' receives the SslTslPortNo definition with PortNumber input. The authentication
            ' control gets DefDeviceInfoDetail_MailSend.Authentication directly, because
            ' GetDefineItem has no case for it. objDevice is dereferenced for the from-address
            ' lock and for the HDD-installed flag that picks the load-reduction item list, so it
            ' must not be Nothing.
            With objMfpEmailSmtpSetting
                ' 状態
                .ctlMailSendEnable.InitControl(objParameterInfo.OnMessage, _
                                               objParameterInfo.OffMessage, _
                                               .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' スキャンをメール送信
                .ctlMailSendScanSending.InitControl(objParameterInfo.OnMessage, _
                                                    objParameterInfo.OffMessage, _
                                                    .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' ステータス通知
                .ctlMailSendStatusNotify.InitControl(objParameterInfo.OnMessage, _
                                                     objParameterInfo.OffMessage, _
                                                     .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' 総積算枚数の定時通知
                .ctlMailSendTotalCounterNotify.InitControl(objParameterInfo.OnMessage, _
                                                           objParameterInfo.OffMessage, _
                                                           .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' SMTPサーバーアドレス
                .ctlMailSendServerAddress.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendServerAddress), _
                                                      PsaInputText.ControlType.AlphabetAndNumeric, _
                                                      .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                ' ポート番号
                .ctlMailSendPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendPortNo), _
                                               PsaInputText.ControlType.PortNumber, _
                                               .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                ' ユーザー暗号化
                .ctlMailSendUserEncryption.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendSslTslPortNo), _
                                                       PsaInputText.ControlType.PortNumber, _
                                                       CAdmin.GetEmailEncryptionItemList(), _
                                                       .ToolTip1, objParameterInfo, _
                                                       objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, _
                                                       CResource.GetResource("ColumnName_MailEncryptString", "", ""),
                                                       CResource.GetResource("ColumnName_MailSendSslTslPortNo", "", ""), _
                                                       CConst.DoControlEnable.Yes, _
                                                       CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

                ' サーバー証明書を確認する
                .ctlMailSendCheckCertificate.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendExpirationDate), _
                                                         GetDefineItem(CConst.TypeAdminSetting.ctlMailSendCN),
                                                         GetDefineItem(CConst.TypeAdminSetting.ctlMailSendKeyDirections),
                                                         GetDefineItem(CConst.TypeAdminSetting.ctlMailSendChain),
                                                         GetDefineItem(CConst.TypeAdminSetting.ctlMailSendLapseConfirmation),
                                                         .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                '管理者使用SMTP認証方式
                .ctlMailSendAdminAuthSystemSetting.InitControl(objParameterInfo, _
                                                         .ToolTip1)
                ' タイムアウト時間
                .ctlMailSendTimeOut.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendTimeOut), _
                                                CAdmin.GetMailSendTimeOutItemList, _
                                                .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' 制限
                .ctlMailSendServerLimit.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendServerLimit), _
                                                    PsaInputText.ControlType.ValueArea, _
                                                    .ToolTip1, objParameterInfo, _
                                                    objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, _
                                                    CResource.GetResource("ColumnName_MailSendLimit", "", ""), _
                                                    CConst.DoControlEnable.Yes, _
                                                    CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                ' 送信元Eメールアドレス(＠より後ろは固定)
                .ctlMailSendFrom.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendFrom), _
                                             PsaInputText.ControlType.AlphabetAndNumeric, _
                                             .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                ' サーバー認証を行う
                .ctlMailSendAuthSetting.InitControl(DefDeviceInfoDetail_MailSend.Authentication, _
                                                    CAdmin.GetMailSendAuthTypeItemList, _
                                                    CAdmin.GetMailSendAuthUseUserAuthenticationItemList(), _
                                                    CAdmin.GetMailFromSettingTypeItemList, _
                                                    CAdmin.GetFromAddressChangeItemList(objDevice), _
                                                    CAdmin.GetOAuthProviderTypeItemList(),
                                                    CAdmin.GetEnableTokenAutoDeleteItemList(),
                                                    objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel.FromAddressLock2,
                                                    objParameterInfo, .ToolTip1, CConst.DoDispValueOnSpread.Yes)

                'SMTPサーバーの負荷軽減設定
                .ctlSMTPServerLoadReductionSetting.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting), _
                                                               CAdmin.GetSMTPServerLoadReductionSettingList(objDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled), _
                                                               .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

                ' The binary-division control gets the DivisionSize definition, the manage on/off
                ' messages and a resource caption with control enabling on. Unlike the text
                ' controls, it takes no input-kind or read-only argument.
                .ctlMailSendBinaryDivision.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendBinaryDivision), _
                                                   .ToolTip1, objParameterInfo, _
                                                   objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, _
                                                   CResource.GetResource("ColumnName_MailSendBinaryDivisionSize", "", ""), _
                                                   CConst.DoControlEnable.Yes, CConst.DoDispValueOnSpread.Yes)
            End With
        End Sub

        ''' <summary>
        ''' 設定情報取得
        ''' </summary>
        ''' <param name="enmType">コントロールタイプ</param>
        ''' <remarks></remarks>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
            ' Maps a type to its field definition in DefDeviceInfoDetail_MailSend. It also covers
            ' sub-item types (certificate checks, SSL/TLS port) that InitControl asks for but the
            ' other dispatches do not handle.
            Select Case enmType
                ' The four on/off settings map to their definitions here as well.
                Case CConst.TypeAdminSetting.ctlMailSendEnable
                    ' 状態
                    Return DefDeviceInfoDetail_MailSend.Enable
                Case CConst.TypeAdminSetting.ctlMailSendScanSending
                    ' スキャンをメール送信
                    Return DefDeviceInfoDetail_MailSend.ScanSending
                Case CConst.TypeAdminSetting.ctlMailSendStatusNotify
                    ' ステータス通知
                    Return DefDeviceInfoDetail_MailSend.StatusNotify
                Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify
                    ' 総積算枚数の定時通知
                    Return DefDeviceInfoDetail_MailSend.TotalCounterNotify
                Case CConst.TypeAdminSetting.ctlMailSendServerAddress
                    ' SMTPサーバーアドレス
                    Return DefDeviceInfoDetail_MailSend.ServerAddress
                Case CConst.TypeAdminSetting.ctlMailSendPortNo
                    ' ポート番号
                    Return DefDeviceInfoDetail_MailSend.PortNo
                ' ctlMailSendUserEncryption maps to EncryptionSetting, while the encryption
                ' control itself is initialised with the SslTslPortNo definition, which is the
                ' case further below.
                Case CConst.TypeAdminSetting.ctlMailSendUserEncryption
                    ' ユーザー暗号化
                    Return DefDeviceInfoDetail_MailSend.EncryptionSetting
                ' The five verification sub-items each have their own definition, and InitControl
                ' passes all five to the one certificate control.
                Case CConst.TypeAdminSetting.ctlMailSendExpirationDate
                    ' 有効期限
                    Return DefDeviceInfoDetail_MailSend.VerificationStrength.ExpirationDate
                Case CConst.TypeAdminSetting.ctlMailSendCN
                    ' 相手が入力したホスト名が証明書に記載されているか(CN)
                    Return DefDeviceInfoDetail_MailSend.VerificationStrength.CN
                Case CConst.TypeAdminSetting.ctlMailSendKeyDirections
                    ' キーの使用方法(KeyUsage Extension)
                    Return DefDeviceInfoDetail_MailSend.VerificationStrength.KeyDirections
                Case CConst.TypeAdminSetting.ctlMailSendChain
                    ' ルート証明書まで辿って検証(Chain)
                    Return DefDeviceInfoDetail_MailSend.VerificationStrength.Chain
                Case CConst.TypeAdminSetting.ctlMailSendLapseConfirmation
                    ' 有効期間を検証
                    Return DefDeviceInfoDetail_MailSend.VerificationStrength.LapseConfirmation
                Case CConst.TypeAdminSetting.ctlMailSendSslTslPortNo
                    ' SSL/TSLポート番号
                    Return DefDeviceInfoDetail_MailSend.SslTslPortNo
                Case CConst.TypeAdminSetting.ctlMailSendTimeOut
                    ' タイムアウト時間
                    Return DefDeviceInfoDetail_MailSend.TimeOut
                ' The limit maps to ServerLimit.LimitSize, the size part that InitControl gives
                ' the ValueArea input, not to the whole ServerLimit group.
                Case CConst.TypeAdminSetting.ctlMailSendServerLimit
                    ' サーバーの制限
                    Return DefDeviceInfoDetail_MailSend.ServerLimit.LimitSize
                Case CConst.TypeAdminSetting.ctlMailSendFrom
                    ' 送信元Eメールアドレス(＠より後ろは固定)
                    Return DefDeviceInfoDetail_MailSend.From
                Case CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting
                    'SMTPサーバーの負荷軽減設定
                    Return DefDeviceInfoDetail_MailSend.SMTPServerLoadReductionSetting

                Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision
                    ' Binary division maps to DivisionSize rather than to the display size that
                    ' GetDefaultData reads.
                    Return DefDeviceInfoDetail_MailSend.BinaryDivision.DivisionSize

                ' Types without a case, such as ctlMailSendAdminAuthSystemSetting or
                ' ctlMailSendAuthSetting, get Nothing. Those controls are initialised without a
                ' definition from this method.
                Case Else
                    Return Nothing
            End Select
        End Function
    End Class
End Namespace
