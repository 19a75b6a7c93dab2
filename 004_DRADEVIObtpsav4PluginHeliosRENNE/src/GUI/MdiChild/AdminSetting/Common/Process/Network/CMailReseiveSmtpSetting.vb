' Connects the SMTP receive settings of the device admin screen to an MfpMailReseiveSmtpSetting
' control through shared methods keyed by CConst.TypeAdminSetting. InitControl sets up each child
' control with its messages, tooltip, parameter info and, for the text and list children, a
' definition item from GetDefineItem. After that, GetDisplayData reads a child's GetValue and
' GetDisplayValue reads its GetText. GetControl returns the child itself, and VisibleTargetPanel
' shows it. GetDefaultData turns the matching value of a device settings object into a string, and
' GUIToObject hands the edited values to the control's own GUIToObject.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
''' <summary>
''' SMTP受信設定.
''' </summary>
''' <remarks></remarks>
Public Class CMailReseiveSmtpSetting
#Region "CONTROLの初期値設定のためのメソッドです"
    ''' <summary>
    ''' コントロール設定値を初期化します.
    ''' </summary>
    ''' <param name="objControl">MfpMailReseiveSmtpSettingコントロール <MfpMailReseiveSmtpSetting></param>
    ''' <param name="objParameterInfo">認証情報</param>
    ''' <remarks></remarks>
    Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)
        ' The control is cast once, and every child below is reached through this typed reference.
        ' A control of any other type throws InvalidCastException before any child is touched.
        Dim ctlControlType As MfpMailReseiveSmtpSetting
        ' The children use three kinds of setup. Enable takes the on/off messages. The LOGIN,
        ' PLAIN, CRAM-MD5, DIGEST-MD5 and DSN switches take the use/do-not-use messages. The text
        ' and list children take a definition item. SSL type and maximum connection count are set
        ' up read-only. Port numbers and timeout can be edited, as PortNumber and ValueArea input
        ' kinds. The authentication setting and the two domain filter lists are the only children
        ' set up with DoDispValueOnSpread.No. The two filters share one list control type and
        ' differ only by DomainModeType Admission or Rejection.
        ctlControlType = GetControlType(objControl)
        'SMTP使用有無を初期化します.
        ctlControlType.ctlMlRcvSmtpEnable.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, _
                                                      ctlControlType.ToolTip1, objParameterInfo, _
                                                      CConst.DoDispValueOnSpread.Yes)
        'SMTP SSL TYPEを初期化します.
        ctlControlType.ctlMlRcvSmtpSslType.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMlRcvSmtpSslType), PsaInputText.ControlType.All, _
                                                        ctlControlType.ToolTip1, objParameterInfo, _
                                                        CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
        'SMTP番号を初期化します.
        ctlControlType.ctlMlRcvSmtpPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo), PsaInputText.ControlType.PortNumber, _
                                                      ctlControlType.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, _
                                                      CConst.DoDispValueOnSpread.Yes)
        'SMTP（SSL/TLS）SSL POPT番号初期化します.
        ctlControlType.ctlMlRcvSmtpSslPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo), PsaInputText.ControlType.PortNumber, _
                                                      ctlControlType.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, _
                                                      CConst.DoDispValueOnSpread.Yes)
        'SMTP認証種別を初期化します.
        ctlControlType.ctlMlRcvSmtpAuthType.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType), CAdmin.GetMailRcvSmtpAuthTypeItemList(), _
                                                        ctlControlType.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        'タイムアウト時間(分)を初期化します.
        ctlControlType.ctlMlRcvSmtpTimeOut.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut), PsaInputText.ControlType.ValueArea, _
                                                      ctlControlType.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, _
                                                      CConst.DoDispValueOnSpread.Yes)
        'LOGINの使用有無を初期化します.
        ctlControlType.ctlMlRcvSmtpLoginUse.InitControl(objParameterInfo.DoUseMessage, objParameterInfo.DoNotUseMessage, _
                                                      ctlControlType.ToolTip1, objParameterInfo, _
                                                      CConst.DoDispValueOnSpread.Yes)
        'PLAINの使用有無を初期化します.
        ctlControlType.ctlMlRcvSmtpPlainUse.InitControl(objParameterInfo.DoUseMessage, objParameterInfo.DoNotUseMessage, _
                                                      ctlControlType.ToolTip1, objParameterInfo, _
                                                      CConst.DoDispValueOnSpread.Yes)
        'CRAM-MD5の使用有無を初期化します.
        ctlControlType.ctlMlRcvSmtpCramMd5Use.InitControl(objParameterInfo.DoUseMessage, objParameterInfo.DoNotUseMessage, _
                                                      ctlControlType.ToolTip1, objParameterInfo, _
                                                      CConst.DoDispValueOnSpread.Yes)
        'DIGEST-MD5の使用有無を初期化します.
        ctlControlType.ctlMlRcvSmtpDigestMd5Use.InitControl(objParameterInfo.DoUseMessage, objParameterInfo.DoNotUseMessage, _
                                                      ctlControlType.ToolTip1, objParameterInfo, _
                                                      CConst.DoDispValueOnSpread.Yes)
        'SMTP認証設定を初期化します.
        ctlControlType.ctlMlRcvSmtpAuthSetting.InitControl(ctlControlType.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.No)
        'ドメインフィルタ(許可)を初期化します.
        ctlControlType.ctlMlRcvSmtpDomainFilterAdmission.InitControl(ctlControlType.ToolTip1, objParameterInfo, _
                                                UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType.Admission, _
                                                CConst.DoDispValueOnSpread.No)
        'ドメインフィルタ(拒否)を初期化します.
        ctlControlType.ctlMlRcvSmtpDomainFilterRejection.InitControl(ctlControlType.ToolTip1, objParameterInfo, _
                                                UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType.Rejection, _
                                                CConst.DoDispValueOnSpread.No)
        'DSN応答の使用有無を初期化します.
        ctlControlType.ctlMlRcvSmtpDsnResult.InitControl(objParameterInfo.DoUseMessage, objParameterInfo.DoNotUseMessage, _
                                                      ctlControlType.ToolTip1, objParameterInfo, _
                                                      CConst.DoDispValueOnSpread.Yes)
        '最大接続数を初期化します.
        ctlControlType.ctlMlRcvSmtpMaxConnectCount.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount), _
                                                               PsaInputText.ControlType.OnlyNumeric, _
                                                               ctlControlType.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, _
                                                               CConst.DoDispValueOnSpread.Yes)
    End Sub

    ''' <summary>設定項目の定義情報を戻します.</summary>
    ''' <param name="enmType">設定項目</param>
    ''' <remarks></remarks>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
        ' Maps a setting type to its entry in DefDeviceInfoDetail_MailReceiveSmtp. The
        ' authentication items sit one or two levels deeper, under Authentication and
        ' Authentication.AuthenticationMethod. For example, ctlMlRcvSmtpTimeOut returns
        ' DefDeviceInfoDetail_MailReceiveSmtp.TimeOut, and ctlMlRcvSmtpCramMd5Use returns
        ' Authentication.AuthenticationMethod.CramMd5.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpEnable
                Return DefDeviceInfoDetail_MailReceiveSmtp.Enable
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslType
                Return DefDeviceInfoDetail_MailReceiveSmtp.SslType
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo
                Return DefDeviceInfoDetail_MailReceiveSmtp.PortNo
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo
                Return DefDeviceInfoDetail_MailReceiveSmtp.SslPortNo
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType
                Return DefDeviceInfoDetail_MailReceiveSmtp.Authentication.Type
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut
                Return DefDeviceInfoDetail_MailReceiveSmtp.TimeOut
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse
                Return DefDeviceInfoDetail_MailReceiveSmtp.Authentication.AuthenticationMethod.Login
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse
                Return DefDeviceInfoDetail_MailReceiveSmtp.Authentication.AuthenticationMethod.Plain
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use
                Return DefDeviceInfoDetail_MailReceiveSmtp.Authentication.AuthenticationMethod.CramMd5
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use
                Return DefDeviceInfoDetail_MailReceiveSmtp.Authentication.AuthenticationMethod.DigestMd5
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult
                Return DefDeviceInfoDetail_MailReceiveSmtp.DsnResult
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount
                Return DefDeviceInfoDetail_MailReceiveSmtp.MaxConnectCount
            ' The authentication setting list and both domain filter lists have no case, so they
            ' come back as Nothing. Any setting type from another screen does the same.
            Case Else
                Return Nothing
        End Select
    End Function
#End Region 'CONTROLの初期値設定のためのメソッドです

    ''' <summary>
    ''' コントロール種別を戻します.
    ''' </summary>
    ''' <param name="objControl">MfpMailReseiveSmtpSettingコントロール <MfpMailReseiveSmtpSetting></param>
    ''' <remarks></remarks>
    Private Shared Function GetControlType(ByVal objControl As Control) As MfpMailReseiveSmtpSetting

        ' A control passed as Nothing comes back as Nothing here. The caller then fails at its
        ' first child access, not at this cast.
        Return CType(objControl, MfpMailReseiveSmtpSetting)

    End Function
#Region "表示内容をセットするためのメソッドです"

    ''' <summary>表示データをセットする</summary>
    ''' <param name="objControl">セットするコントロール</param>
    ''' <param name="enmType">設定項目</param>
    ''' <returns>表示データ</returns>
    ''' <remarks></remarks>
    Public Shared Function GetDisplayData( _
        ByVal objControl As System.Windows.Forms.Control, _
        ByVal enmType As CConst.TypeAdminSetting) As String

        Dim ctlControlType As MfpMailReseiveSmtpSetting
        Dim strDisplayData As String = ""
        ' The cast happens before the Select, so even a setting type with no case throws if the
        ' control is of the wrong type.
        ctlControlType = GetControlType(objControl)

        '引数による表示情報セット
        Select Case enmType
            ' Each case reads GetValue from the child whose name matches the setting type. For
            ' example, ctlMlRcvSmtpPortNo reads ctlMlRcvSmtpPortNo.GetValue. GetDisplayValue reads
            ' GetText from the same children instead.
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpEnable
                strDisplayData = ctlControlType.ctlMlRcvSmtpEnable.GetValue
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslType
                strDisplayData = ctlControlType.ctlMlRcvSmtpSslType.GetValue
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo
                strDisplayData = ctlControlType.ctlMlRcvSmtpPortNo.GetValue
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo
                strDisplayData = ctlControlType.ctlMlRcvSmtpSslPortNo.GetValue
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType
                strDisplayData = ctlControlType.ctlMlRcvSmtpAuthType.GetValue
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut
                strDisplayData = ctlControlType.ctlMlRcvSmtpTimeOut.GetValue
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse
                strDisplayData = ctlControlType.ctlMlRcvSmtpLoginUse.GetValue
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse
                strDisplayData = ctlControlType.ctlMlRcvSmtpPlainUse.GetValue
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use
                strDisplayData = ctlControlType.ctlMlRcvSmtpCramMd5Use.GetValue
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use
                strDisplayData = ctlControlType.ctlMlRcvSmtpDigestMd5Use.GetValue
            ' The three list children, the authentication setting and the two domain filters, also
            ' answer GetValue. This lets them be shown and compared through the same path as the
            ' single-value children.
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting
                strDisplayData = ctlControlType.ctlMlRcvSmtpAuthSetting.GetValue
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterAdmission
                strDisplayData = ctlControlType.ctlMlRcvSmtpDomainFilterAdmission.GetValue
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection
                strDisplayData = ctlControlType.ctlMlRcvSmtpDomainFilterRejection.GetValue
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult
                strDisplayData = ctlControlType.ctlMlRcvSmtpDsnResult.GetValue
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount
                strDisplayData = ctlControlType.ctlMlRcvSmtpMaxConnectCount.GetValue
        End Select

        ' There are fifteen cases. A setting type outside them leaves strDisplayData at "", not
        ' Nothing, so callers can treat the result as a string without a null check.
        Return strDisplayData

    End Function

    ''' <summary>
    ''' 表示情報(RDLのValue情報)をセットする
    ''' </summary>
    ''' <param name="objControl">MfpMailReseiveSmtpSettingコントロール<MfpMailReseiveSmtpSetting></param>
    ''' <param name="enmType">表示項目</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetDisplayValue( _
        ByVal objControl As System.Windows.Forms.Control, _
        ByVal enmType As CConst.TypeAdminSetting) As String

        Dim ctlControlType As MfpMailReseiveSmtpSetting
        Dim strDisplayValue As String = ""
        ' This method has the same cast and the same fifteen cases as GetDisplayData. Only the
        ' child method called differs.
        ctlControlType = GetControlType(objControl)

        '引数による表示情報セット
        Select Case enmType
            ' Each case returns the child's GetText, which the summary describes as the value
            ' information used for the report definition. GetDisplayData returns GetValue from the
            ' same child.
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpEnable
                strDisplayValue = ctlControlType.ctlMlRcvSmtpEnable.GetText
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslType
                strDisplayValue = ctlControlType.ctlMlRcvSmtpSslType.GetText
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo
                strDisplayValue = ctlControlType.ctlMlRcvSmtpPortNo.GetText
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo
                strDisplayValue = ctlControlType.ctlMlRcvSmtpSslPortNo.GetText
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType
                strDisplayValue = ctlControlType.ctlMlRcvSmtpAuthType.GetText
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut
                strDisplayValue = ctlControlType.ctlMlRcvSmtpTimeOut.GetText
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse
                strDisplayValue = ctlControlType.ctlMlRcvSmtpLoginUse.GetText
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse
                strDisplayValue = ctlControlType.ctlMlRcvSmtpPlainUse.GetText
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use
                strDisplayValue = ctlControlType.ctlMlRcvSmtpCramMd5Use.GetText
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use
                strDisplayValue = ctlControlType.ctlMlRcvSmtpDigestMd5Use.GetText
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting
                strDisplayValue = ctlControlType.ctlMlRcvSmtpAuthSetting.GetText
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterAdmission
                strDisplayValue = ctlControlType.ctlMlRcvSmtpDomainFilterAdmission.GetText
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection
                strDisplayValue = ctlControlType.ctlMlRcvSmtpDomainFilterRejection.GetText
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult
                strDisplayValue = ctlControlType.ctlMlRcvSmtpDsnResult.GetText
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount
                strDisplayValue = ctlControlType.ctlMlRcvSmtpMaxConnectCount.GetText
        End Select

        ' Setting types without a case return "" here too, in the same way as GetDisplayData.
        Return strDisplayValue

    End Function

#End Region
    Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control
        Dim sctlControlType As MfpMailReseiveSmtpSetting

        ' The same fifteen setting types as the display methods map one-to-one onto child controls
        ' of the cast control.
        sctlControlType = GetControlType(objControl)

        '項目の表示制御
        Select Case enmType

            ' The child is returned as a plain Control, so a caller that needs the child's own
            ' methods has to cast it again.
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpEnable
                Return sctlControlType.ctlMlRcvSmtpEnable
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslType
                Return sctlControlType.ctlMlRcvSmtpSslType
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo
                Return sctlControlType.ctlMlRcvSmtpPortNo
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo
                Return sctlControlType.ctlMlRcvSmtpSslPortNo
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType
                Return sctlControlType.ctlMlRcvSmtpAuthType
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut
                Return sctlControlType.ctlMlRcvSmtpTimeOut
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse
                Return sctlControlType.ctlMlRcvSmtpLoginUse
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse
                Return sctlControlType.ctlMlRcvSmtpPlainUse
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use
                Return sctlControlType.ctlMlRcvSmtpCramMd5Use
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use
                Return sctlControlType.ctlMlRcvSmtpDigestMd5Use
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting
                Return sctlControlType.ctlMlRcvSmtpAuthSetting
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterAdmission
                Return sctlControlType.ctlMlRcvSmtpDomainFilterAdmission
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection
                Return sctlControlType.ctlMlRcvSmtpDomainFilterRejection
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult
                Return sctlControlType.ctlMlRcvSmtpDsnResult
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount
                Return sctlControlType.ctlMlRcvSmtpMaxConnectCount
            ' Any other setting type returns Nothing. A caller that walks setting types from
            ' several screens has to check for Nothing before using the result.
            Case Else
                Return Nothing
        End Select

    End Function
#Region "機器設定用の設定オブジェクトの取得、設定メソッドです"

    ''' <summary>
    ''' "SMTP受信設定"の設定内容を戻します.
    ''' </summary>
    ''' <param name="objOriginalDeviceAdminSetting">機器設定オブジェクト</param>
    ''' <param name="enmType">SMTP受信項目</param>
    ''' <param name="objControl">コントロール</param>
    ''' <remarks></remarks>
    Public Shared Function GetDefaultData( _
        ByVal objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting, _
        ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String

        ' Setting types with no case below return this empty string.
        Dim strReturnValue As String = ""

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpEnable
                ' Every value comes from the NetworkSetting.MailReceiveSmtp branch of the device
                ' settings object. Any Nothing along that path throws NullReferenceException for
                ' the case that reads it. The Enable, LOGIN, PLAIN, CRAM-MD5, DIGEST-MD5 and DSN
                ' values go through ToString. The other single values are assigned without it.
                strReturnValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.IsEnable.ToString
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslType
                strReturnValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.SslType
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo
                strReturnValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.PortNo
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo
                strReturnValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.SslPortNo
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType
                ' The authentication type and the four method switches all read from
                ' MailReceiveSmtpAuthentication. Only the four switches read from the further
                ' AuthenticationMethod level.
                strReturnValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationType
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut
                strReturnValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.TimeOut
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse
                strReturnValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationMethod.IsLoginUse.ToString
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse
                strReturnValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationMethod.IsPlainUse.ToString
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use
                strReturnValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationMethod.IsCramMd5Use.ToString
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use
                strReturnValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationMethod.IsDigestMd5Use.ToString
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting
                ' The list items cannot be read straight off the settings object. The child
                ' control's CreateValueList turns the authentication object, or the admission or
                ' rejection domain list, into one string. These three cases are the only place
                ' this method casts objControl, so only they need the control and only they can
                ' fail on a wrong control type.
                strReturnValue = GetControlType(objControl).ctlMlRcvSmtpAuthSetting.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MailReceiveSmtpAuthentication)
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterAdmission
                strReturnValue = GetControlType(objControl).ctlMlRcvSmtpDomainFilterAdmission.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.DomainFilter.AdmissionDomain)
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection
                strReturnValue = GetControlType(objControl).ctlMlRcvSmtpDomainFilterRejection.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.DomainFilter.RejectionDomain)
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult
                strReturnValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.IsDsnResult.ToString
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount
                ' The maximum connection count is read here, although InitControl set its child up
                ' read-only. A default still exists for it.
                strReturnValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MaxConnectCount
        End Select

        ' For a setting type without a case, the empty string from the top is returned unchanged.
        Return strReturnValue

    End Function

    ''' <summary>
    ''' "SMTP受信設定"のコントロールを表示します.
    ''' </summary>
    ''' <param name="objControl">MfpMailReseiveSmtpSettingコントロール <MfpMailReseiveSmtpSetting></param>
    ''' <remarks></remarks>
    Public Shared Sub VisibleTargetPanel( _
        ByVal objControl As Control, _
        ByVal enmType As CConst.TypeAdminSetting)

        Dim ctlControlType As MfpMailReseiveSmtpSetting

        ' Only the child that matches the setting type is set to Visible = True. Nothing here sets
        ' any child to False, so a child shown by an earlier call stays shown.
        ctlControlType = GetControlType(objControl)

        ' A setting type with no case changes no visibility. Because the cast ran first, a wrong
        ' control type still throws.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpEnable
                ctlControlType.ctlMlRcvSmtpEnable.Visible = True
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslType
                ctlControlType.ctlMlRcvSmtpSslType.Visible = True
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo
                ctlControlType.ctlMlRcvSmtpPortNo.Visible = True
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo
                ctlControlType.ctlMlRcvSmtpSslPortNo.Visible = True
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType
                ctlControlType.ctlMlRcvSmtpAuthType.Visible = True
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut
                ctlControlType.ctlMlRcvSmtpTimeOut.Visible = True
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse
                ctlControlType.ctlMlRcvSmtpLoginUse.Visible = True
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse
                ctlControlType.ctlMlRcvSmtpPlainUse.Visible = True
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use
                ctlControlType.ctlMlRcvSmtpCramMd5Use.Visible = True
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use
                ctlControlType.ctlMlRcvSmtpDigestMd5Use.Visible = True
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting
                ctlControlType.ctlMlRcvSmtpAuthSetting.Visible = True
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterAdmission
                ctlControlType.ctlMlRcvSmtpDomainFilterAdmission.Visible = True
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection
                ctlControlType.ctlMlRcvSmtpDomainFilterRejection.Visible = True
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult
                ctlControlType.ctlMlRcvSmtpDsnResult.Visible = True
            Case CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount
                ctlControlType.ctlMlRcvSmtpMaxConnectCount.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' "SMTP受信設定"の設定内容をセットします.
    ''' </summary>
    ''' <param name="objControl">MfpMailReseiveSmtpSettingコントロール <MfpMailReseiveSmtpSetting></param>
    ''' <param name="objDeviceAdminSetting">機器設定情報</param>
    ''' <remarks></remarks>
    Public Shared Sub GUIToObject( _
        ByVal objControl As Control, _
        ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)

        ' This helper copies no field itself.
        Dim ctlControlType As MfpMailReseiveSmtpSetting

        ctlControlType = GetControlType(objControl)

        ' All copying from the child controls into objDeviceAdminSetting is done by the control's
        ' own GUIToObject. This helper only supplies the typed control.
        ctlControlType.GUIToObject(objDeviceAdminSetting)

    End Sub
#End Region '機器設定用の設定オブジェクトの取得、設定メソッドです

End Class
End Namespace
