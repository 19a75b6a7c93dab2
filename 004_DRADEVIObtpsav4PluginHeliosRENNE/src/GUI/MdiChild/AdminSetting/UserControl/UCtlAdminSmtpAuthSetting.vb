' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.MailSend
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports CardPluginLibrary
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.CDevice

Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>
''' SMTP認証
''' </summary>
Public Class UCtlAdminSmtpAuthSetting

#Region "イベント"

    ''' <summary>
    ''' Raised after any value in this control changes. The combo box handlers are attached only at
    ''' the end of InitControl. The TextChanged and CheckedChanged handlers below are bound with
    ''' Handles clauses, so they are live from construction and also fire while InitControl or
    ''' SetData fills the fields. A listener can therefore receive several DataChanged events during
    ''' one SetData call.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

#End Region

#Region "プロパティー"

    ''' <summary>
    ''' SMTP通信時間(ラベル)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleSmtpTime() As String
        Get
            ' Each Title property reads and writes its label's caption directly. Nothing is cached
            ' in the control, so the caption on screen is the only copy, and a later InitControl
            ' or resource change is not reflected here.
            Return Me.lblSmtpTime_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblSmtpTime_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' 認証方法(ラベル)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleAuthMode() As String
        Get
            ' Changes only the caption of the authentication type label. The combo box items and
            ' the title prefix used by GetText come from InitControl and the resource lookups, not
            ' from this property.
            Return Me.lblAuthType_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblAuthType_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Fromアドレス変更設定(ラベル)
    ''' </summary>
    ''' <value>設定するテキスト</value>
    ''' <returns>テキスト</returns>
    ''' <remarks></remarks>
    Public Property TitleFromAddressChange() As String
        Get
            ' This caption belongs to the address-change combo box. GetText takes its own title
            ' for that item from the ColumnName_MailFromAddressChange resource, not from this
            ' label.
            Return Me.lblFromAddressChange_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblFromAddressChange_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' ユーザ名(ラベル)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleUserName() As String
        Get
            ' The label's Enabled state follows the user-name flag computed in SetEnabled, so this
            ' caption appears greyed out in every mode except SmtpAuthentication and Both.
            Return Me.lblUserName_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblUserName_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' パスワード有効(チェックボックス)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleEnablePassword() As String
        Get
            ' The password-enable check box has no separate label, so this property sets the check
            ' box's own text.
            Return Me.chkEnablePassword_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.chkEnablePassword_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' パスワード(ラベル)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitlePassword() As String
        Get
            ' The Enabled state of the password label is set only through
            ' SetPasswordControlEnabled, together with txtPassword, and never independently of it.
            Return Me.lblPassword_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblPassword_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' 領域(ラベル)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleRealm() As String
        Get
            ' The realm label is enabled with the same flag as the user name, so it shares that
            ' field's on/off pattern.
            Return Me.lblRealm_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblRealm_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' クライアントID
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleClientID() As String
        Get
            ' This OAuth label, and the three after it, are enabled only in Oauth mode and only
            ' when the selected provider value is "Microsoft".
            Return Me.lblClientID_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblClientID_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' 承認URL
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleAuthorizationURLBase() As String
        Get
            Return Me.lblAuthorizationURLBase_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblAuthorizationURLBase_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' アクセストークン取得URL
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleAccessTokenAcquisitionURL() As String
        Get
            Return Me.lblAccessTokenAcquisitionURL_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblAccessTokenAcquisitionURL_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' アクセストークン取得スコープ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleAccessScope() As String
        Get
            Return Me.lblAccessScope_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblAccessScope_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Fromアドレスの設定種別(ラベル)
    ''' </summary>
    ''' <value>設定するテキスト</value>
    ''' <returns>テキスト</returns>
    ''' <remarks></remarks>
    Public Property TitleMailFromSettingType() As String
        Get
            Return Me.lblMailFromType_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblMailFromType_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Fromアドレスの設定アドレス(ラベル)
    ''' </summary>
    ''' <value>設定するテキスト</value>
    ''' <returns>テキスト</returns>
    ''' <remarks></remarks>
    Public Property TitleMailFromSettingAddress() As String
        Get
            Return Me.lblMailFromAddress_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblMailFromAddress_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' ヘルプテキスト
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HelpText() As String
        Get
            ' Help text is shown in lblDetail, which no other member of this class reads or
            ' writes.
            Return Me.lblDetail.Text
        End Get
        Set(ByVal Value As String)
            Me.lblDetail.Text = Value
        End Set
    End Property

#End Region

#Region "初期設定関連"

    ''' <summary>
    ''' 初期値保持用
    ''' </summary>
    ''' <remarks></remarks>
    Private myInitAuthenticationType As String
    ''' <summary>
    ''' These fields are the snapshot that SetData takes of the loaded settings. Every GetDisp
    ''' function, and the disabled branches of GetData and GetValue, return them whenever the
    ''' matching editor or the whole control is disabled. As a result, values the user cannot edit
    ''' in the current mode are written back unchanged.
    ''' </summary>
    Private myInitUseUserAuthentication As String
    Private myInitSmtpTime As String
    Private myInitUserName As String
    Private myInitIsPasswordEnable As Boolean
    Private myInitPassword As String
    Private myInitRealm As String
    Private myInitMailFromSettingType As String
    Private myInitMailFromSettingAddress As String
    Private myFromAddressLock2 As String
    Private myInitFromAddressChange As String
    ''' <summary>
    ''' These title fields are filled from resources in InitControl. GetText uses them as the
    ''' left-hand side of its "title=value" pairs, so they stay Nothing, and print as nothing, until
    ''' InitControl runs.
    ''' </summary>
    Private myMailFromAddressChangeTitle As String
    Private myMailFromSettingTypeTitle As String
    Private myMailFromSettingAddressTitle As String
    Private myOAuthProviderTypeTitle As String
    Private myEnableTokenAutoDeleteTitle As String
    Private myInitOAuthProviderType As String
    Private myInitEnableTokenAutoDelete As String
    Private myInitClientID As String
    Private myClientIDTitle As String
    Private myInitAuthorizationURLBase As String
    Private myAuthorizationURLBaseTitle As String
    Private myInitAccessTokenAcquisitionURL As String
    Private myAccessTokenAcquisitionURLTitle As String
    Private myInitAccessScope As String
    Private myAccessScopeTitle As String

    ''' <summary>
    ''' パラメーター情報と設定値表示の有無
    ''' </summary>
    ''' <remarks></remarks>
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Stored by InitControl. GetText passes it to CConst.GetDoDispValueOnSpread to decide whether
    ''' a disabled control still lists its values or returns the parameter info's no-setting message
    ''' instead.
    ''' </summary>
    Private myDispSpread As CConst.DoDispValueOnSpread

    ''' <summary>
    ''' 認証方法用タイトル名
    ''' </summary>
    ''' <remarks></remarks>
    Dim myAuthenticationTitle As String

    ''' <summary>
    ''' SMTP前ポップタイム用タイトル名
    ''' </summary>
    ''' <remarks></remarks>
    Dim myPopBeforeSmtpTitle As String

    ''' <summary>
    ''' ユーザー名用タイトル名
    ''' </summary>
    ''' <remarks></remarks>
    Dim myUserNameTitle As String

    ''' <summary>
    '''領域用タイトル名
    ''' </summary>
    ''' <remarks></remarks>
    Dim myRealmTitle As String

#End Region

#Region "クラス処理"

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <param name="objDefineEmailAuthentication">ユーザー設定情報</param>
    ''' <param name="AuthenticationTypeComboList">認証方法のコンボボックス用データ</param>
    ''' <param name="UseUserAuthenticationComboList">ユーザ名と照合を行うのコンボボックス用データ</param>
    ''' <param name="MailFromSettingTypeComboList">Fromアドレスの設定種別のコンボボックス用データ</param>
    ''' <param name="MailFromAddressChangeComboList">Fromアドレス変更設定のコンボボックス用データ</param>
    ''' <param name="OAuthProviderTypeComboList">OAuth2.0プロバイダーのコンボボックス用データ</param>
    ''' <param name="EnableTokenAutoDeleteComboList">リフレッシュトークン（ユーザー）自動削除のコンボボックス用データ</param>
    ''' <param name="FromAddressLock2">Fromアドレス制限</param>
    ''' <param name="objParameterInfo">パラメーター情報</param>
    ''' <param name="objToolTip">ツールチップオブジェクト</param>
    ''' <param name="enmDispSpread">設定情報取得時、出力出来ないデフォルト値の場合は文字列を返します。</param>
    ''' <remarks></remarks>
    ''' <summary>
    ''' As plugin 004's CEmailSmtpSetting sets it up: the authentication type, user-authentication
    ''' and mail-from type lists; the address-change and OAuth lists stay empty.
    ''' </summary>
    Public Sub InitControl(ByVal objDefineEmailAuthentication As CAuthentication _
                           , ByVal AuthenticationTypeComboList As ArrayList _
                           , ByVal UseUserAuthenticationComboList As ArrayList _
                           , ByVal MailFromSettingTypeComboList As ArrayList _
                           , ByVal objParameterInfo As CParameterInfo _
                           , ByRef objToolTip As ToolTip _
                           , Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes _
                           )
        ' Passes empty ArrayLists for the address-change, OAuth provider and token-delete combo
        ' boxes, and "" for FromAddressLock2. Those combo boxes therefore get no items and their
        ' SelectedValue stays Nothing. GetDisp for them then yields "" through Convert.ToString
        ' whenever they are enabled.
        InitControl(objDefineEmailAuthentication, AuthenticationTypeComboList, UseUserAuthenticationComboList, MailFromSettingTypeComboList, _
                    New ArrayList, New ArrayList, New ArrayList, "", objParameterInfo, objToolTip, enmDispSpread)
    End Sub

    ''' <summary>
    ''' Full setup: it fills the combo boxes, binds each editor to its definition item and tooltip,
    ''' loads the title resources and finally attaches the combo box handlers. It must run once,
    ''' before SetData, GetText or GetValue, because those read the stored parameter info, titles
    ''' and display mode.
    ''' </summary>
    Public Sub InitControl(ByVal objDefineEmailAuthentication As CAuthentication _
                           , ByVal AuthenticationTypeComboList As ArrayList _
                           , ByVal UseUserAuthenticationComboList As ArrayList _
                           , ByVal MailFromSettingTypeComboList As ArrayList _
                           , ByVal MailFromAddressChangeComboList As ArrayList _
                           , ByVal OAuthProviderTypeComboList As ArrayList _
                           , ByVal EnableTokenAutoDeleteComboList As ArrayList _
                           , ByVal FromAddressLock2 As String _
                           , ByVal objParameterInfo As CParameterInfo _
                           , ByRef objToolTip As ToolTip _
                           , Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes _
                           )

        ' These labels are passed as the fourth argument of each input's InitControl. In this
        ' method they are only ever Nothing and are not read again afterwards.
        Dim objLblSmtpTime As Label = Nothing
        Dim objLblUserName As Label = Nothing
        Dim objLblPassword As Label = Nothing
        Dim objLblRealm As Label = Nothing
        Dim objLblMailFromAddress As Label = Nothing
        Dim objLblClientID As Label = Nothing
        Dim objLblAuthorizationURLBase As Label = Nothing
        Dim objLblAccessTokenAcquisitionURL As Label = Nothing
        Dim objLblAccessScope As Label = Nothing

        'コンボボックスアイテム設定
        CFormUtility.SetComboBoxItem(cmbAuthenticationType, AuthenticationTypeComboList)
        ' The items are loaded before any SelectedValueChanged handler is attached, so filling the
        ' lists cannot trigger SetEnabled or DataChanged.
        CFormUtility.SetComboBoxItem(cmbUseUserAuthentication, UseUserAuthenticationComboList)
        CFormUtility.SetComboBoxItem(cmbMailFromType, MailFromSettingTypeComboList)
        CFormUtility.SetComboBoxItem(cmbFromAddressChange, MailFromAddressChangeComboList)
        CFormUtility.SetComboBoxItem(cmbOAuthProviderType, OAuthProviderTypeComboList)
        CFormUtility.SetComboBoxItem(cmbEnableTokenAutoDelete, EnableTokenAutoDeleteComboList)

        ' The model defines no limits for the mail-from address change and OAuth items, so
        ' those editors are set up without a definition item.
        ' GetText and GetTextSmtpAuthentication read their messages from this object, so
        ' InitControl must run before either is called.
        myParameterInfo = objParameterInfo

        'コントロール初期化
        CComboBox.InitControl(objDefineEmailAuthentication.Type, Me.cmbAuthenticationType, Me.lblAuthType_Acs, objToolTip)
        Me.myFromAddressLock2 = FromAddressLock2
        CComboBox.InitControl(Nothing, Me.cmbFromAddressChange, Me.lblFromAddressChange_Acs, objToolTip)
        CComboBox.InitControl(objDefineEmailAuthentication.Type, Me.cmbUseUserAuthentication, Me.lblUseUserAuthentication_Acs, objToolTip)
        ' The mail-from type combo box gets its definition from MailFromSetting.Type. SetEnabled
        ' hides it, and its value is changed from code by the address-change handler.
        CComboBox.InitControl(objDefineEmailAuthentication.SmtpAuthSetting.MailFromSetting.Type, Me.cmbMailFromType, Me.lblMailFromType_Acs, objToolTip)
        CComboBox.InitControl(Nothing, Me.cmbOAuthProviderType, Me.lblOAuthProviderType_Acs, objToolTip)
        CComboBox.InitControl(Nothing, Me.cmbEnableTokenAutoDelete, Me.lblEnableTokenAutoDelete_Acs, objToolTip)
        ' The check box gets only the tooltip and no definition item. Its Checked state is later
        ' set by SetData and read by SetEnabled to decide whether the password box is enabled.
        CCheckBox.InitControl(chkEnablePassword_Acs, objToolTip)
        ' Only the pop-before-SMTP time input uses ControlType.ValueArea. Every other text input
        ' here is set up as ControlType.Yomigana.
        Me.txtSmtpTime.InitControl(objDefineEmailAuthentication.PopBeforeSmtpSetting, PsaInputText.ControlType.ValueArea, Me.lblSmtpTime_Acs, objLblSmtpTime, objToolTip)
        Me.txtUserName.InitControl(objDefineEmailAuthentication.SmtpAuthSetting.User, PsaInputText.ControlType.Yomigana, Me.lblUserName_Acs, objLblUserName, objToolTip)
        Me.txtPassword.InitControl(objDefineEmailAuthentication.SmtpAuthSetting.Password, PsaInputText.ControlType.Yomigana, Me.lblPassword_Acs, objLblPassword, objToolTip)
        Me.txtRealm.InitControl(objDefineEmailAuthentication.SmtpAuthSetting.Realm, PsaInputText.ControlType.Yomigana, Me.lblRealm_Acs, objLblRealm, objToolTip)
        Me.txtMailFromAddress.InitControl(objDefineEmailAuthentication.SmtpAuthSetting.MailFromSetting.MailFromAddress, PsaInputText.ControlType.Yomigana, Me.lblMailFromAddress_Acs, objLblMailFromAddress, objToolTip)
        ' The four OAuth text inputs receive Nothing as their definition, matching the combo boxes
        ' above that have no model limits.
        Me.txtClientID.InitControl(Nothing, PsaInputText.ControlType.Yomigana, Me.lblClientID_Acs, objLblClientID, objToolTip)
        Me.txtAuthorizationURLBase.InitControl(Nothing, PsaInputText.ControlType.Yomigana, Me.lblAuthorizationURLBase_Acs, objLblAuthorizationURLBase, objToolTip)
        Me.txtAccessTokenAcquisitionURL.InitControl(Nothing, PsaInputText.ControlType.Yomigana, Me.lblAccessTokenAcquisitionURL_Acs, objLblAccessTokenAcquisitionURL, objToolTip)
        Me.txtAccessScope.InitControl(Nothing, PsaInputText.ControlType.Yomigana, Me.lblAccessScope_Acs, objLblAccessScope, objToolTip)

        ' These resource strings become the titles in GetText's output, for example "<auth
        ' title>=<selected text>, <pop title>=<time>".
        myAuthenticationTitle = CResource.GetResource("ColumnName_MailSendAuthType", "", "")
        myPopBeforeSmtpTitle = CResource.GetResource("ColumnName_MailSendPopBeforeSmtpSetting", "", "")
        myMailFromSettingTypeTitle = CResource.GetResource("ColumnName_MailFromSettingType", "", "")
        myMailFromSettingAddressTitle = CResource.GetResource("ColumnName_MailFromSettingAddress", "", "")
        myUserNameTitle = CResource.GetResource("ColumnName_MailSendUserId", "", "")
        myRealmTitle = CResource.GetResource("ColumnName_MailSendRealm", "", "")
        myClientIDTitle = CResource.GetResource("ColumnName_MailSendClientID", "", "")
        myAuthorizationURLBaseTitle = CResource.GetResource("ColumnName_MailSendAuthorizationURLBase", "", "")
        myAccessTokenAcquisitionURLTitle = CResource.GetResource("ColumnName_MailSendAccessTokenAcquisitionURL", "", "")
        myAccessScopeTitle = CResource.GetResource("ColumnName_MailSendAccessScope", "", "")

        ' Saved for GetText. With the default Yes, GetText lists the values even when the control
        ' itself is disabled, subject to CConst.GetDoDispValueOnSpread.
        myDispSpread = enmDispSpread

        'イベントが発生しない様にする為、設定の後に定義
        AddHandler cmbAuthenticationType.SelectedValueChanged, AddressOf cmbAuthenticationType_SelectedValueChanged
        ' From here on, any change of SelectedValue, including one made in SetData, calls
        ' SetEnabled and raises DataChanged.
        AddHandler cmbUseUserAuthentication.SelectedValueChanged, AddressOf cmbUseUserAuthentication_SelectedValueChanged
        AddHandler cmbMailFromType.SelectedValueChanged, AddressOf cmbMailFromType_SelectedValueChanged

        ' The address-change title is loaded here, next to its handler, and is used by
        ' GetTextMailFromSetting in every authentication mode.
        myMailFromAddressChangeTitle = CResource.GetResource("ColumnName_MailFromAddressChange", "", "")
        AddHandler cmbFromAddressChange.SelectedValueChanged, AddressOf cmbFromAddressChange_SelectedValueChanged

        myOAuthProviderTypeTitle = CResource.GetResource("ColumnName_OAuthProviderType", "", "")
        ' Provider changes must re-run SetEnabled, because the four provider-specific OAuth inputs
        ' are enabled only for the value "Microsoft".
        AddHandler cmbOAuthProviderType.SelectedValueChanged, AddressOf cmbOAuthProviderType_SelectedValueChanged

        myEnableTokenAutoDeleteTitle = CResource.GetResource("ColumnName_EnableTokenAutoDelete", "", "")
        ' The token auto-delete value does not affect any decision in SetEnabled. Its handler
        ' re-applies the current state and then raises DataChanged.
        AddHandler cmbEnableTokenAutoDelete.SelectedValueChanged, AddressOf cmbEnableTokenAutoDelete_SelectedValueChanged
    End Sub

#End Region

#Region "外部メソッド"

    ''' <summary>
    ''' 子コントロールの設定処理
    ''' </summary>
    ''' <param name="_MailSendAuthentication">ユーザー設定情報</param>
    Public Sub SetData(ByVal _MailSendAuthentication As CMailSendAuthentication, Optional ByVal objDevice As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice = Nothing)
        'コントロールに値を設定する。
        Me.cmbAuthenticationType.SelectedValue = _MailSendAuthentication.Type

        ' Once InitControl has attached the handlers, each SelectedValue assignment in this method
        ' can run SetEnabled while other fields still hold their previous values. The SetEnabled
        ' call at the end of this method recomputes the enabled state from the complete data.
        Me.cmbUseUserAuthentication.SelectedValue = _MailSendAuthentication.SmtpAuthSetting.UseUserAuthentication
        ' Assigning Text fires the Handles-bound TextChanged handler, which raises DataChanged
        ' even though the user changed nothing.
        Me.txtSmtpTime.Text = _MailSendAuthentication.PopBeforeSmtpSetting
        Me.txtUserName.Text = _MailSendAuthentication.SmtpAuthSetting.User
        ' Setting Checked fires chkEnable_Acs_CheckedChanged, which can enable the password box in
        ' any mode. The final SetEnabled call then brings it back in line with the authentication
        ' type.
        Me.chkEnablePassword_Acs.Checked = _MailSendAuthentication.SmtpAuthSetting.IsPasswordEnable
        Me.txtPassword.Text = _MailSendAuthentication.SmtpAuthSetting.Password
        Me.txtRealm.Text = _MailSendAuthentication.SmtpAuthSetting.Realm

        'データ退避
        Me.myInitAuthenticationType = _MailSendAuthentication.Type
        Me.myInitUseUserAuthentication = _MailSendAuthentication.SmtpAuthSetting.UseUserAuthentication
        Me.myInitSmtpTime = _MailSendAuthentication.PopBeforeSmtpSetting
        Me.myInitUserName = _MailSendAuthentication.SmtpAuthSetting.User
        Me.myInitIsPasswordEnable = _MailSendAuthentication.SmtpAuthSetting.IsPasswordEnable
        Me.myInitPassword = _MailSendAuthentication.SmtpAuthSetting.Password
        Me.myInitRealm = _MailSendAuthentication.SmtpAuthSetting.Realm
        Me.myInitMailFromSettingType = _MailSendAuthentication.SmtpAuthSetting.MailFromSetting.Type
        ' The hidden mail-from type combo box receives the stored type. GetTextMailFromSetting
        ' reads it to decide whether the address is printed.
        Me.cmbMailFromType.SelectedValue = _MailSendAuthentication.SmtpAuthSetting.MailFromSetting.Type
        Me.myInitMailFromSettingAddress = _MailSendAuthentication.SmtpAuthSetting.MailFromSetting.MailFromAddress
        ' In this control's overload with empty OAuth lists, this assignment cannot select
        ' anything, so SelectedValue stays Nothing, while the snapshot still keeps the loaded
        ' provider string.
        Me.cmbOAuthProviderType.SelectedValue = _MailSendAuthentication.OauthSetting.OauthProviderType
        Me.myInitOAuthProviderType = _MailSendAuthentication.OauthSetting.OauthProviderType
        Me.cmbEnableTokenAutoDelete.SelectedValue = _MailSendAuthentication.OauthSetting.EnableTokenAutoDelete
        Me.myInitEnableTokenAutoDelete = _MailSendAuthentication.OauthSetting.EnableTokenAutoDelete
        Me.txtClientID.Text = _MailSendAuthentication.OauthSetting.ClientID
        Me.myInitClientID = _MailSendAuthentication.OauthSetting.ClientID
        Me.txtAuthorizationURLBase.Text = _MailSendAuthentication.OauthSetting.AuthorizationURLBase
        Me.myInitAuthorizationURLBase = _MailSendAuthentication.OauthSetting.AuthorizationURLBase
        Me.txtAccessTokenAcquisitionURL.Text = _MailSendAuthentication.OauthSetting.AccessTokenAcquisitionURL
        Me.myInitAccessTokenAcquisitionURL = _MailSendAuthentication.OauthSetting.AccessTokenAcquisitionURL
        Me.txtAccessScope.Text = _MailSendAuthentication.OauthSetting.AccessScope
        Me.myInitAccessScope = _MailSendAuthentication.OauthSetting.AccessScope

        ' The address is filled last among the editors. Whether the user can edit it depends on
        ' the address-change value chosen below and on SetEnabled.
        Me.txtMailFromAddress.Text = _MailSendAuthentication.SmtpAuthSetting.MailFromSetting.MailFromAddress

        '機器の認証方式がなしで、機器のFromアドレス変更設定がユーザーアドレス優先の場合は、変更可に置き換える (when the device is given)
        If objDevice IsNot Nothing AndAlso objDevice.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "None" AndAlso objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.MailFromSetting.FromAddressChange = "UserAddressPriority" Then
            ' The caller's device object is changed in place as well. Code that reads the device
            ' after SetData therefore also sees "AllowUserToChange".
            objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.MailFromSetting.FromAddressChange = "AllowUserToChange"
            ' This assignment comes from code, so the address-change handler's focused branch does
            ' not run. It only disables the address field and raises DataChanged.
            Me.cmbFromAddressChange.SelectedValue = "AllowUserToChange"
            Me.myInitFromAddressChange = "AllowUserToChange"
        Else
            ' A stored "Specify" leaves the address field disabled at this point, because the
            ' handler disables it when the combo box has no focus. SetEnabled below enables it
            ' again, since it tests for "Specify".
            Me.cmbFromAddressChange.SelectedValue = _MailSendAuthentication.SmtpAuthSetting.MailFromSetting.FromAddressChange
            myInitFromAddressChange = _MailSendAuthentication.SmtpAuthSetting.MailFromSetting.FromAddressChange
        End If

        '再描画
        SetEnabled(_MailSendAuthentication.Type, _MailSendAuthentication.SmtpAuthSetting.UseUserAuthentication, _MailSendAuthentication.SmtpAuthSetting.MailFromSetting.Type)

    End Sub

    ''' <summary>
    ''' 認証方法表示名取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDispAuthenticationType() As String

        ' Every GetDisp function follows the same pattern: an enabled editor gives its current
        ' value, and a disabled one gives SetData's snapshot. For example, typing a user name and
        ' then switching to "Off" disables txtUserName, so GetDispUserName returns myInitUserName
        ' and the typed text is dropped.
        If Me.cmbAuthenticationType.Enabled Then
            Return (Convert.ToString(Me.cmbAuthenticationType.SelectedValue))
        Else
            Return Me.myInitAuthenticationType
        End If

    End Function


    ''' <summary>
    ''' ユーザー名と照合を行う 表示名取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDispUseUserAuthentication() As String

        If Me.cmbUseUserAuthentication.Enabled Then
            ' Convert.ToString turns a Nothing SelectedValue into "". An enabled combo box without
            ' a selection therefore yields an empty string, not Nothing.
            Return (Convert.ToString(Me.cmbUseUserAuthentication.SelectedValue))
        Else
            Return Me.myInitUseUserAuthentication
        End If

    End Function

    ''' <summary>
    ''' SMTP時間 表示名取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDispPopBeforeSmtpSetting() As String

        If Me.txtSmtpTime.Enabled Then
            ' The smart text box's Text is returned unvalidated. Any range checks on the time are
            ' left to PsaInputText and its definition item.
            Return (Me.txtSmtpTime.Text)
        Else
            Return Me.myInitSmtpTime
        End If

    End Function

    ''' <summary>
    ''' ユーザー名 表示名取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDispUserName() As String

        If Me.txtUserName.Enabled Then
            Return (Me.txtUserName.Text)
        Else
            Return Me.myInitUserName
        End If

    End Function

    ''' <summary>
    ''' チェックボックス パスワード有効 表示名取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDispIsPasswordEnable() As Boolean

        ' The Boolean counterpart of the pattern. The check box is enabled only in
        ' SmtpAuthentication and Both, so in any other mode the loaded IsPasswordEnable is
        ' returned.
        If Me.chkEnablePassword_Acs.Enabled Then
            Return (Me.chkEnablePassword_Acs.Checked)
        Else
            Return Me.myInitIsPasswordEnable
        End If

    End Function

    ''' <summary>
    ''' パスワード 表示名取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDispPassword() As String

        ' The password box is enabled only when the check box is both enabled and checked.
        ' Clearing the check therefore returns the loaded password, not an empty one.
        If Me.txtPassword.Enabled Then
            Return (Me.txtPassword.Text)
        Else
            Return Me.myInitPassword
        End If

    End Function

    ''' <summary>
    ''' Realm 表示名取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDispRealm() As String

        If Me.txtRealm.Enabled Then
            Return (Me.txtRealm.Text)
        Else
            Return Me.myInitRealm
        End If

    End Function


    ''' <summary>
    ''' Fromのアドレス設定種別 表示名取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDispMailFromSettingType() As String

        If Me.cmbMailFromType.Enabled Then
            ' cmbMailFromType is always hidden but stays enabled. The value set by the
            ' address-change handler ("Sender" or "MailFromAddress") is what this function
            ' returns.
            Return (Convert.ToString(Me.cmbMailFromType.SelectedValue))
        Else
            Return Me.myInitMailFromSettingType
        End If

    End Function

    ''' <summary>
    ''' Fromのアドレス設定アドレス 表示名取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDispMailFromSettingAddress() As String

        ' Unlike most fields, the address field's Enabled state depends on the address-change
        ' value ("Specify"), not on the authentication type.
        If Me.txtMailFromAddress.Enabled Then
            Return (Me.txtMailFromAddress.Text)
        Else
            Return Me.myInitMailFromSettingAddress
        End If

    End Function

    ''' <summary>
    ''' Fromアドレス変更・設定種別取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDispFromAddressChange() As String

        If Me.cmbFromAddressChange.Enabled Then
            ' The address-change combo box is enabled in all five named authentication modes, so
            ' this usually returns the current selection.
            Return (Convert.ToString(Me.cmbFromAddressChange.SelectedValue))
        Else
            Return Me.myInitFromAddressChange
        End If

    End Function

    ''' <summary>
    ''' OAuth2.0・プロバイダー 表示名取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDispOAuthProviderType() As String

        If Me.cmbOAuthProviderType.Enabled Then
            ' The provider combo box is enabled only in Oauth mode, so in every other mode the
            ' loaded provider is kept.
            Return (Convert.ToString(Me.cmbOAuthProviderType.SelectedValue))
        Else
            Return Me.myInitOAuthProviderType
        End If

    End Function

    ''' <summary>
    ''' リフレッシュトークン（ユーザー）自動削除 表示名取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDispEnableTokenAutoDelete() As String

        If Me.cmbEnableTokenAutoDelete.Enabled Then
            Return (Convert.ToString(Me.cmbEnableTokenAutoDelete.SelectedValue))
        Else
            Return Me.myInitEnableTokenAutoDelete
        End If

    End Function

    ''' <summary>
    ''' クライアントID 表示名取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDispClientID() As String

        ' The client ID and the next three fields are enabled only in Oauth mode with provider
        ' "Microsoft". In any other case their loaded values are returned.
        If Me.txtClientID.Enabled Then
            Return (Me.txtClientID.Text)
        Else
            Return Me.myInitClientID
        End If

    End Function

    ''' <summary>
    ''' 承認URL 表示名取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDispAuthorizationURLBase() As String

        If Me.txtAuthorizationURLBase.Enabled Then
            Return (Me.txtAuthorizationURLBase.Text)
        Else
            Return Me.myInitAuthorizationURLBase
        End If

    End Function

    ''' <summary>
    ''' アクセストークン取得URL 表示名取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDispAccessTokenAcquisitionURL() As String

        If Me.txtAccessTokenAcquisitionURL.Enabled Then
            Return (Me.txtAccessTokenAcquisitionURL.Text)
        Else
            Return Me.myInitAccessTokenAcquisitionURL
        End If

    End Function

    ''' <summary>
    ''' アクセストークン取得スコープ 表示名取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDispAccessScope() As String

        If Me.txtAccessScope.Enabled Then
            Return (Me.txtAccessScope.Text)
        Else
            Return Me.myInitAccessScope
        End If

    End Function


    ''' <summary>
    ''' 子コントロールの出力処理
    ''' </summary>
    ''' <param name="_MailSendAuthentication">ユーザー設定情報</param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef _MailSendAuthentication As CMailSendAuthentication)

        ' Me.Enabled is the whole control's state, not a per-field check. When the control is
        ' enabled, every field goes through its GetDisp function. When it is disabled, the
        ' snapshot is copied straight in, whatever the editors currently show.
        If Me.Enabled Then
            ' The fields are assigned on the caller's object, whose nested SmtpAuthSetting,
            ' MailFromSetting and OauthSetting must already exist.
            _MailSendAuthentication.Type = GetDispAuthenticationType()
            _MailSendAuthentication.SmtpAuthSetting.UseUserAuthentication = GetDispUseUserAuthentication()
            _MailSendAuthentication.PopBeforeSmtpSetting = GetDispPopBeforeSmtpSetting()
            _MailSendAuthentication.SmtpAuthSetting.User = GetDispUserName()
            _MailSendAuthentication.SmtpAuthSetting.IsPasswordEnable = GetDispIsPasswordEnable()
            _MailSendAuthentication.SmtpAuthSetting.Password = GetDispPassword()
            _MailSendAuthentication.SmtpAuthSetting.Realm = GetDispRealm()
            _MailSendAuthentication.SmtpAuthSetting.MailFromSetting.Type = GetDispMailFromSettingType()
            _MailSendAuthentication.SmtpAuthSetting.MailFromSetting.MailFromAddress = GetDispMailFromSettingAddress()
            _MailSendAuthentication.SmtpAuthSetting.MailFromSetting.FromAddressChange = GetDispFromAddressChange()
            _MailSendAuthentication.OauthSetting.OauthProviderType = GetDispOAuthProviderType()
            _MailSendAuthentication.OauthSetting.EnableTokenAutoDelete = GetDispEnableTokenAutoDelete()
            _MailSendAuthentication.OauthSetting.ClientID = GetDispClientID()
            _MailSendAuthentication.OauthSetting.AuthorizationURLBase = GetDispAuthorizationURLBase()
            _MailSendAuthentication.OauthSetting.AccessTokenAcquisitionURL = GetDispAccessTokenAcquisitionURL()
            _MailSendAuthentication.OauthSetting.AccessScope = GetDispAccessScope()
        Else
            _MailSendAuthentication.Type = Me.myInitAuthenticationType
            _MailSendAuthentication.PopBeforeSmtpSetting = Me.myInitSmtpTime
            _MailSendAuthentication.SmtpAuthSetting.User = Me.myInitUserName
            _MailSendAuthentication.SmtpAuthSetting.IsPasswordEnable = Me.myInitIsPasswordEnable
            _MailSendAuthentication.SmtpAuthSetting.Password = Me.myInitPassword
            _MailSendAuthentication.SmtpAuthSetting.Realm = Me.myInitRealm
            _MailSendAuthentication.SmtpAuthSetting.MailFromSetting.Type = Me.myInitMailFromSettingType
            _MailSendAuthentication.SmtpAuthSetting.MailFromSetting.MailFromAddress = Me.myInitMailFromSettingAddress
            _MailSendAuthentication.SmtpAuthSetting.MailFromSetting.FromAddressChange = Me.myInitFromAddressChange
            _MailSendAuthentication.OauthSetting.OauthProviderType = Me.myInitOAuthProviderType
            _MailSendAuthentication.OauthSetting.EnableTokenAutoDelete = Me.myInitEnableTokenAutoDelete
            _MailSendAuthentication.OauthSetting.ClientID = Me.myInitClientID
            _MailSendAuthentication.OauthSetting.AuthorizationURLBase = Me.myInitAuthorizationURLBase
            _MailSendAuthentication.OauthSetting.AccessTokenAcquisitionURL = Me.myInitAccessTokenAcquisitionURL
            _MailSendAuthentication.OauthSetting.AccessScope = Me.myInitAccessScope
        End If
    End Sub

    ''' <summary>
    ''' テキストデータの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetText() As String
        '有効な場合（見た目の入力可否ではなく設定自体が有効かどうか）
        If Me.Enabled OrElse CConst.GetDoDispValueOnSpread(myDispSpread) Then
            Dim strText As String = String.Empty
            ' The output line shows the combo box's display Text, but the Select below branches on
            ' SelectedValue. An authentication value outside the five cases produces only this
            ' first pair.
            strText = strText & myAuthenticationTitle & "=" & Me.cmbAuthenticationType.Text
            '認証方法によって
            Select Case Convert.ToString(Me.cmbAuthenticationType.SelectedValue)
                Case "Off" '行わない
                    strText = strText & GetTextMailFromSetting() 'fromアドレス変更設定(Mailfrom設定)
                Case "PopBeforeSmtp"
                    strText = strText & ", " & GetTextPopBeforeSmtp() 'smtp時間
                    strText = strText & GetTextMailFromSetting() 'fromアドレス変更設定(Mailfrom設定)
                Case "SmtpAuthentication"
                    strText = strText & ", " & GetTextSmtpAuthentication() 'smtp認証
                    strText = strText & GetTextMailFromSetting() 'fromアドレス変更設定(Mailfrom設定)
                Case "Both"
                    strText = strText & ", " & GetTextPopBeforeSmtp() 'smtp時間
                    strText = strText & ", " & GetTextSmtpAuthentication() 'smtp認証
                    strText = strText & GetTextMailFromSetting() 'fromアドレス変更設定(Mailfrom設定)
                Case "Oauth"
                    ' GetTextOAuth begins with the provider pair, which has no leading comma. In
                    ' Oauth mode SetEnabled always enables the provider combo box, so that pair is
                    ' present.
                    strText = strText & ", " & GetTextOAuth() 'OAuth2.0認証
                    strText = strText & GetTextMailFromSetting() 'fromアドレス変更設定(Mailfrom設定)
            End Select
            Return strText
        Else
            ' Reached only when the control is disabled and the display mode says not to show
            ' values.
            Return myParameterInfo.GetNoSettingMessage()
        End If
    End Function
    ''' <summary>
    ''' smtp認証のテキストデータの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetTextSmtpAuthentication() As String
        ' The user name, the password-enable message and the realm share one enabled flag in
        ' SetEnabled, so they appear together or not at all. The password text itself is never
        ' written, only the enable or disable message from the parameter info.
        Dim strResult As String = ""
        If Me.txtUserName.Enabled Then
            ' The user-name pair has no leading separator, because GetText already adds ", "
            ' before calling this function.
            strResult = strResult & myUserNameTitle & "=" & Me.txtUserName.Text
        End If
        If Me.chkEnablePassword_Acs.Enabled Then
            If Me.chkEnablePassword_Acs.Checked Then
                strResult = strResult & ", " & myParameterInfo.PasswordEnableMessage
            Else
                strResult = strResult & ", " & myParameterInfo.PasswordDisableMessage
            End If
        End If
        If Me.txtRealm.Enabled Then
            strResult = strResult & ", " & myRealmTitle & "=" & Me.txtRealm.Text
        End If
        Return strResult
    End Function
    ''' <summary>
    ''' OAuth2.0認証動作
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetTextOAuth() As String
        ' Provider and token-delete are shown through their combo box display Text. The four
        ' remaining pairs appear only when SetEnabled has enabled them, which means provider
        ' "Microsoft".
        Dim strResult As String = ""
        If Me.cmbOAuthProviderType.Enabled Then
            strResult = strResult & myOAuthProviderTypeTitle & "=" & Me.cmbOAuthProviderType.Text
        End If
        If Me.cmbEnableTokenAutoDelete.Enabled Then
            strResult = strResult & ", " & myEnableTokenAutoDeleteTitle & "=" & Me.cmbEnableTokenAutoDelete.Text
        End If
        If Me.txtClientID.Enabled Then
            strResult = strResult & ", " & myClientIDTitle & "=" & Me.txtClientID.Text
        End If
        If Me.txtAuthorizationURLBase.Enabled Then
            strResult = strResult & ", " & myAuthorizationURLBaseTitle & "=" & Me.txtAuthorizationURLBase.Text
        End If
        If Me.txtAccessTokenAcquisitionURL.Enabled Then
            strResult = strResult & ", " & myAccessTokenAcquisitionURLTitle & "=" & Me.txtAccessTokenAcquisitionURL.Text
        End If
        If Me.txtAccessScope.Enabled Then
            strResult = strResult & ", " & myAccessScopeTitle & "=" & Me.txtAccessScope.Text
        End If
        Return strResult
    End Function
    ''' <summary>
    ''' fromアドレス変更設定(Mailfrom設定)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetTextMailFromSetting() As String
        ' The address pair is added only when the hidden mail-from type equals "MailFromAddress".
        ' "Sender", "" or any other value leaves it out. The address-change pair is always
        ' appended, even when its combo box is disabled or empty.
        Dim strTxt As String = String.Empty
        Dim strMailFromSetting As String = Convert.ToString(Me.cmbMailFromType.SelectedValue)
        '送信端末（MAC）アドレス/ログインユーザーメールアドレスでなければメールアドレス入力が有効
        If strMailFromSetting <> "Sender" Then
            If strMailFromSetting = "MailFromAddress" Then
                strTxt = strTxt & ", " & myMailFromSettingAddressTitle & "=" & Me.txtMailFromAddress.Text
            End If
        End If
        ' With the empty address-change list of the short InitControl overload, Text is "", so
        ' this part reads ", <change title>=".
        strTxt = strTxt & ", " & myMailFromAddressChangeTitle & "=" & Me.cmbFromAddressChange.Text
        Return strTxt
    End Function
    ''' <summary>
    ''' smtp時間のテキストを取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetTextPopBeforeSmtp() As String
        ' The time is enabled only for PopBeforeSmtp and Both, the two cases in which GetText
        ' calls this function.
        If Me.txtSmtpTime.Enabled Then
            Return myPopBeforeSmtpTitle & "=" & Me.txtSmtpTime.Text
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' 各コントロール値設定値作成
    ''' </summary>
    ''' <param name="_AuthenticationType">認証方法設定値</param>
    ''' <param name="_Use">ユーザ名と照合を行うの設定値</param>
    ''' <param name="_SmtpTime">SMTP時間設定値</param>
    ''' <param name="_MailFromSettingType">Fromアドレスの設定種別設定値</param>
    ''' <param name="_MailFromSettingAddress">Fromアドレスの設定アドレス設定値</param>
    ''' <param name="_MailFromAddressChange">Fromアドレス変更設定設定値</param>
    ''' <param name="_UserName">ユーザー名設定値</param>
    ''' <param name="_EnablePassword">パスワード有効設定値</param>
    ''' <param name="_Password">パスワード設定値</param>
    ''' <param name="_Realm">領域設定値</param>
    ''' <param name="_OAuthProviderType">OAuth2.0・プロバイダー設定値</param>
    ''' <param name="_EnableTokenAutoDelete">リフレッシュトークン（ユーザー）自動削除設定値</param>
    ''' <param name="_ClientID">クライアントID設定値</param>
    ''' <param name="_AuthorizationURLBase">承認URL設定値</param>
    ''' <param name="_AccessTokenAcquisitionURL">アクセストークン取得URL設定値</param>
    ''' <param name="_AccessScope">アクセストークン取得スコープ設定値</param>
    ''' <returns>各設定値組み合わせ文字列</returns>
    ''' <remarks></remarks>
    ''' <summary>The value of stored settings without the address-change and OAuth items (left empty).</summary>
    Public Function CreateValueList(ByVal _AuthenticationType As String, ByVal _Use As String, ByVal _SmtpTime As String, _
                                    ByVal _MailFromSettingType As String, ByVal _MailFromSettingAddress As String, ByVal _UserName As String, _
                                    ByVal _EnablePassword As Boolean, ByVal _Password As String, ByVal _Realm As String) As String
        ' The short overload still produces all sixteen positions, so its output has the same
        ' layout as the full overload. The address-change slot (sixth) and the six OAuth slots
        ' stay empty, for example "...,<address>,,<time>,...".
        Return CreateValueList(_AuthenticationType, _Use, _SmtpTime, _MailFromSettingType, _MailFromSettingAddress, "", _UserName, _
                               _EnablePassword, _Password, _Realm, "", "", "", "", "", "")
    End Function

    Public Function CreateValueList(ByVal _AuthenticationType As String _
                                    , ByVal _Use As String _
                                    , ByVal _SmtpTime As String _
                                    , ByVal _MailFromSettingType As String _
                                    , ByVal _MailFromSettingAddress As String _
                                    , ByVal _MailFromAddressChange As String _
                                    , ByVal _UserName As String _
                                    , ByVal _EnablePassword As Boolean _
                                    , ByVal _Password As String _
                                    , ByVal _Realm As String _
                                    , ByVal _OAuthProviderType As String _
                                    , ByVal _EnableTokenAutoDelete As String _
                                    , ByVal _ClientID As String _
                                    , ByVal _AuthorizationURLBase As String _
                                    , ByVal _AccessTokenAcquisitionURL As String _
                                    , ByVal _AccessScope As String _
                                    ) As String

        ' The field order differs from the parameter order: the SMTP time comes after the
        ' address-change value. For example,
        ' ("Off","On","5","Sender","","AllowUserToChange","u",True,"p","r", six "") gives
        ' "Off,On,Sender,,AllowUserToChange,5,u,True,p,r,,,,,,".
        Dim strResult As String = ""


        strResult = strResult & _AuthenticationType & ","
        strResult = strResult & _Use & ","
        strResult = strResult & _MailFromSettingType & ","
        strResult = strResult & _MailFromSettingAddress & ","
        strResult = strResult & _MailFromAddressChange & ","
        strResult = strResult & _SmtpTime & ","
        ' The Boolean is written as "True" or "False". Values are joined as they are, with nothing
        ' escaping a comma inside one, and the password text is included verbatim.
        strResult = strResult & _UserName & "," & Convert.ToString(_EnablePassword) & "," & _Password & "," & _Realm & ","
        strResult = strResult & _OAuthProviderType & ","
        strResult = strResult & _EnableTokenAutoDelete & ","
        strResult = strResult & _ClientID & ","
        strResult = strResult & _AuthorizationURLBase & ","
        strResult = strResult & _AccessTokenAcquisitionURL & ","
        strResult = strResult & _AccessScope

        Return strResult

    End Function

    ''' <summary>
    ''' 値の取得を行う
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetValue() As String

        ' The same split as GetData. When the control is enabled, each GetDisp still falls back to
        ' the snapshot for its own disabled editor, so one value string can mix edited and loaded
        ' fields.
        If Me.Enabled Then
            Return CreateValueList(GetDispAuthenticationType() _
                                   , GetDispUseUserAuthentication() _
                                   , GetDispPopBeforeSmtpSetting() _
                                   , GetDispMailFromSettingType() _
                                   , GetDispMailFromSettingAddress() _
                                   , GetDispFromAddressChange() _
                                   , GetDispUserName() _
                                   , GetDispIsPasswordEnable() _
                                   , GetDispPassword() _
                                   , GetDispRealm() _
                                   , GetDispOAuthProviderType() _
                                   , GetDispEnableTokenAutoDelete() _
                                   , GetDispClientID() _
                                   , GetDispAuthorizationURLBase() _
                                   , GetDispAccessTokenAcquisitionURL() _
                                   , GetDispAccessScope() _
                                   )
        Else
            ' A disabled control always returns the values captured by the last SetData call,
            ' whatever the editors show.
            Return CreateValueList(Me.myInitAuthenticationType _
                                   , Me.myInitUseUserAuthentication _
                                   , Me.myInitSmtpTime _
                                   , Me.myInitMailFromSettingType _
                                   , Me.myInitMailFromSettingAddress _
                                   , Me.myInitFromAddressChange _
                                   , Me.myInitUserName _
                                   , Me.myInitIsPasswordEnable _
                                   , Me.myInitPassword _
                                   , Me.myInitRealm _
                                   , Me.myInitOAuthProviderType _
                                   , Me.myInitEnableTokenAutoDelete _
                                   , Me.myInitClientID _
                                   , Me.myInitAuthorizationURLBase _
                                   , Me.myInitAccessTokenAcquisitionURL _
                                   , Me.myInitAccessScope _
                                   )
        End If

    End Function

#End Region

#Region "プライベートメソッド"

    ''' <summary>
    ''' 認証方法に応じて、入力可能項目を設定する
    ''' </summary>
    ''' <param name="strAuthenticationType">認証方法</param>
    ''' <param name="strUseUserAuthentication">ユーザー名と照合を行う</param>
    ''' <remarks></remarks>
    Private Sub SetEnabled(ByVal strAuthenticationType As String _
                           , ByVal strUseUserAuthentication As String _
                           , ByVal strMailFromSettingType As String)

        ' Every flag starts out False and only a matching authentication case sets one to True. A
        ' value outside the five cases, such as "" or Nothing, therefore disables all
        ' mode-dependent editors, including the address-change combo box.
        Dim blnEnabledSmtpTime As Boolean = False 'smtp時間 無効
        Dim blnEnabledUserName As Boolean = False 'ユーザー名 無効
        Dim blnEnabledPassword As Boolean = False 'パスワード 無効
        Dim blnEnabledAdditional As Boolean = False 'ユーザー名と照合を行う 無効
        Dim blnEnabledFromAddressChange As Boolean = False 'Fromアドレス変更設定 無効
        Dim blnEnabledOAuthProvider As Boolean = False
        Dim blnEnabledEnableTokenAutoDelete As Boolean = False
        Dim blnEnabledClientID As Boolean = False
        Dim blnEnabledAuthorizationURLBase As Boolean = False
        Dim blnEnabledAccessTokenAcquisitionURL As Boolean = False
        Dim blnEnabledAccessScope As Boolean = False

        'Fromアドレス変更設定への入力指示によって
        If Equals(cmbFromAddressChange.SelectedValue, "FixedAdminAddress") _
            OrElse Equals(cmbFromAddressChange.SelectedValue, "UserAddressPriority") _
            OrElse Equals(cmbFromAddressChange.SelectedValue, "AllowUserToChange") Then
            ' SelectedValue is Nothing while the list is empty (this model's screen passes no
            ' address-change items). Then, as for a value other than the four named here, the
            ' address field keeps whatever Enabled state it already had.
            Me.lblMailFromAddress_Acs.Enabled = False
            ' Only the address field and its label are switched here. All other editors are
            ' decided by the authentication type below.
            Me.txtMailFromAddress.Enabled = False
        ElseIf Equals(cmbFromAddressChange.SelectedValue, "Specify") Then
            ' "Specify" enables the address field whatever the authentication mode is, because the
            ' Select below never touches txtMailFromAddress.
            Me.lblMailFromAddress_Acs.Enabled = True
            Me.txtMailFromAddress.Enabled = True
        End If
        'Fromアドレスの設定種別は非表示
        Me.lblMailFromType_Acs.Visible = False
        Me.cmbMailFromType.Visible = False

        '認証方法によって
        Select Case strAuthenticationType
            Case "PopBeforeSmtp" '前ポップ
                ' Pop-before-SMTP enables only the time and the address-change choice. The
                ' user-name group and all OAuth fields stay disabled.
                blnEnabledSmtpTime = True
                blnEnabledFromAddressChange = True
            Case "SmtpAuthentication" 'smtp認証
                blnEnabledUserName = True
                ' The password box follows the check box as it is at the time of the call. SetData
                ' therefore sets Checked before it calls this method.
                blnEnabledPassword = Me.chkEnablePassword_Acs.Checked
                blnEnabledAdditional = True
                blnEnabledFromAddressChange = True
            Case "Both" '両方
                blnEnabledSmtpTime = True
                blnEnabledUserName = True
                blnEnabledPassword = Me.chkEnablePassword_Acs.Checked
                blnEnabledAdditional = True
                blnEnabledFromAddressChange = True
            Case "Oauth" 'OAuth2.0認証
                ' OAuth enables the provider and the token auto-delete combo boxes, but not the
                ' user name, password or realm.
                blnEnabledFromAddressChange = True
                blnEnabledOAuthProvider = True
                blnEnabledEnableTokenAutoDelete = True
                ' In Oauth mode cmbOAuthProviderType must have a selected value, as Equals is
                ' called on it. Only "Microsoft" enables the client ID, both URLs and the scope. With
                ' any other provider those fields stay disabled, so GetText leaves them out and
                ' GetData and GetValue return their initial values.
                If Me.cmbOAuthProviderType.SelectedValue.Equals("Microsoft") Then
                    blnEnabledClientID = True
                    blnEnabledAuthorizationURLBase = True
                    blnEnabledAccessTokenAcquisitionURL = True
                    blnEnabledAccessScope = True
                End If
            Case "Off" 'なし
                ' "Off" enables only the address-change choice, so GetData keeps every SMTP and
                ' OAuth value from the snapshot.
                blnEnabledFromAddressChange = True
        End Select

        Me.lblSmtpTime_Acs.Enabled = blnEnabledSmtpTime
        ' The time label and box are switched together. This shared state is what
        ' GetDispPopBeforeSmtpSetting and GetTextPopBeforeSmtp test.
        Me.txtSmtpTime.Enabled = blnEnabledSmtpTime

        Me.lblUserName_Acs.Enabled = blnEnabledUserName
        Me.txtUserName.Enabled = blnEnabledUserName
        ' The check box follows the user-name flag, not its own flag. In PopBeforeSmtp, Off and
        ' Oauth it is disabled, so its loaded value is kept.
        Me.chkEnablePassword_Acs.Enabled = blnEnabledUserName
        'パスワード付属コントロール再設定
        SetPasswordControlEnabled(blnEnabledPassword)
        Me.lblRealm_Acs.Enabled = blnEnabledUserName
        ' The realm uses the user-name flag, so it is editable exactly in SmtpAuthentication and
        ' Both.
        Me.txtRealm.Enabled = blnEnabledUserName

        Me.lblUseUserAuthentication_Acs.Enabled = blnEnabledAdditional
        ' The user-authentication combo box is enabled only in SmtpAuthentication and Both.
        Me.cmbUseUserAuthentication.Enabled = blnEnabledAdditional

        Me.lblOAuthProviderType_Acs.Enabled = blnEnabledOAuthProvider
        ' The provider combo box is enabled only in Oauth mode, and its value then decides the
        ' four fields below.
        Me.cmbOAuthProviderType.Enabled = blnEnabledOAuthProvider

        Me.lblEnableTokenAutoDelete_Acs.Enabled = blnEnabledEnableTokenAutoDelete
        Me.cmbEnableTokenAutoDelete.Enabled = blnEnabledEnableTokenAutoDelete

        Me.lblClientID_Acs.Enabled = blnEnabledClientID
        Me.txtClientID.Enabled = blnEnabledClientID

        Me.lblAuthorizationURLBase_Acs.Enabled = blnEnabledAuthorizationURLBase
        Me.txtAuthorizationURLBase.Enabled = blnEnabledAuthorizationURLBase

        Me.lblAccessTokenAcquisitionURL_Acs.Enabled = blnEnabledAccessTokenAcquisitionURL
        Me.txtAccessTokenAcquisitionURL.Enabled = blnEnabledAccessTokenAcquisitionURL

        Me.lblAccessScope_Acs.Enabled = blnEnabledAccessScope
        ' With any provider other than "Microsoft", or outside Oauth mode, these four fields end
        ' up disabled, and GetText leaves them out.
        Me.txtAccessScope.Enabled = blnEnabledAccessScope

        'ユーザー名と照合を行うの設定によって
        Select Case strUseUserAuthentication
            Case "Off" 'しない
                blnEnabledUserName = True
                blnEnabledPassword = Me.chkEnablePassword_Acs.Checked

            Case "On" '行う

                blnEnabledUserName = False
                blnEnabledPassword = False

        End Select

        Me.lblMailFromType_Acs.Enabled = blnEnabledFromAddressChange
        ' A single flag enables the address-change combo box and its label, as well as the label
        ' of the hidden mail-from type. It is True in all five named modes.
        Me.cmbFromAddressChange.Enabled = blnEnabledFromAddressChange
        Me.lblFromAddressChange_Acs.Enabled = blnEnabledFromAddressChange

    End Sub

    ''' <summary>
    ''' パスワード付属コントロールの有効無効設定
    ''' </summary>
    ''' <param name="blnEnabledPassword">パスワード(Pass) 無効:False 有効：True</param>
    ''' <remarks></remarks>
    Private Sub SetPasswordControlEnabled(ByVal blnEnabledPassword As Boolean)
        ' The password label and box are always switched together. GetDispPassword and
        ' GetTextSmtpAuthentication test only txtPassword.Enabled.
        Me.lblPassword_Acs.Enabled = blnEnabledPassword
        Me.txtPassword.Enabled = blnEnabledPassword
    End Sub

#End Region

#Region "イベント処理"

    ''' <summary>
    ''' 認証方法
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbAuthenticationType_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' The enabled state is always recomputed from all three current combo box values, not from
        ' the event arguments. For example, switching from Both to Oauth disables the user name,
        ' password and realm and enables the provider and token combo boxes.
        SetEnabled(Convert.ToString(Me.cmbAuthenticationType.SelectedValue) _
                   , Convert.ToString(Me.cmbUseUserAuthentication.SelectedValue) _
                   , Convert.ToString(Me.cmbMailFromType.SelectedValue) _
                   )

        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' ユーザー名と照合
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbUseUserAuthentication_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' The user-authentication value is passed to SetEnabled, but the editors it enables depend
        ' on the authentication type and the check box.
        SetEnabled(Convert.ToString(Me.cmbAuthenticationType.SelectedValue) _
                   , Convert.ToString(Me.cmbUseUserAuthentication.SelectedValue) _
                   , Convert.ToString(Me.cmbMailFromType.SelectedValue) _
                   )

        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' Fromアドレス変更設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbFromAddressChange_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Every change, whether made in code or by the user, first disables the address field. A
        ' change made in code, as in SetData, leaves it disabled until the next SetEnabled call
        ' re-enables it for "Specify".
        Me.lblMailFromAddress_Acs.Enabled = False
        Me.txtMailFromAddress.Enabled = False
        ' The mapping runs only while the combo box has focus, which restricts it to changes the
        ' user makes. Values set by SetData therefore do not overwrite the loaded mail-from type.
        If Me.cmbFromAddressChange.Focused Then
            If Equals(cmbFromAddressChange.SelectedValue, "FixedAdminAddress") _
                OrElse Equals(cmbFromAddressChange.SelectedValue, "UserAddressPriority") _
                OrElse Equals(cmbFromAddressChange.SelectedValue, "AllowUserToChange") Then
                ' The three address-change values that do not allow an entered address set the
                ' hidden type to "Sender". GetTextMailFromSetting then omits the address.
                Me.cmbMailFromType.SelectedValue = "Sender"
                Me.lblMailFromAddress_Acs.Enabled = False
                Me.txtMailFromAddress.Enabled = False
            ElseIf Equals(cmbFromAddressChange.SelectedValue, "Specify") Then
                ' "Specify" sets the hidden type to "MailFromAddress" and opens the address field,
                ' so the typed address is returned by GetDisp and printed by GetText.
                Me.cmbMailFromType.SelectedValue = "MailFromAddress"
                Me.lblMailFromAddress_Acs.Enabled = True
                Me.txtMailFromAddress.Enabled = True
            End If
        End If
        ' DataChanged is raised even when the change did not come from the user, for example from
        ' SetData.
        RaiseEvent DataChanged(Me, e)
    End Sub


    ''' <summary>
    ''' Fromアドレスの設定種別
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbMailFromType_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        '警告の為空処理
    End Sub

    ''' <summary>
    ''' OAuth2.0プロバイダー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbOAuthProviderType_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Changing the provider to or from "Microsoft" enables or disables the client ID, both
        ' URLs and the scope through this SetEnabled call.
        SetEnabled(Convert.ToString(Me.cmbAuthenticationType.SelectedValue) _
                   , Convert.ToString(Me.cmbUseUserAuthentication.SelectedValue) _
                   , Convert.ToString(Me.cmbMailFromType.SelectedValue) _
                   )

        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' リフレッシュトークン（ユーザー）自動削除
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbEnableTokenAutoDelete_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' The token auto-delete value does not feed any decision in SetEnabled, so this call
        ' re-applies the same state before raising DataChanged.
        SetEnabled(Convert.ToString(Me.cmbAuthenticationType.SelectedValue) _
                   , Convert.ToString(Me.cmbUseUserAuthentication.SelectedValue) _
                   , Convert.ToString(Me.cmbMailFromType.SelectedValue) _
                   )

        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' クライアントID
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtClientID_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClientID.TextChanged

        ' The TextChanged handlers only forward the change. The four OAuth boxes fire even while
        ' disabled, for example when SetData fills them.
        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' 承認URL
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtAuthorizationURLBase_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAuthorizationURLBase.TextChanged

        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' アクセストークン取得URL
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtAccessTokenAcquisitionURL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccessTokenAcquisitionURL.TextChanged

        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' アクセストークン取得スコープ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtAccessScope_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccessScope.TextChanged

        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' Fromアドレス
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtMailFromAddress_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMailFromAddress.TextChanged

        ' Fires when SetData or the user changes the address. It does not recompute any enabled
        ' state.
        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' SMTP時間 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSmtpTime_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSmtpTime.TextChanged

        ' The time box only raises DataChanged. Its enabled state is decided entirely by
        ' SetEnabled.
        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' パスワード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtPassword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged

        ' Editing the password only raises DataChanged. The check box, not this box, controls
        ' whether it is editable.
        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' ユーザー名
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtUserName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged

        ' The user name only raises DataChanged. Its enabled state comes from the authentication
        ' type.
        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' パスワード有効チェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkEnable_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEnablePassword_Acs.CheckedChanged

        ' Toggles the password box directly without running SetEnabled. Because the check box is
        ' enabled only in SmtpAuthentication and Both, only SetData can trigger this outside those
        ' modes, and SetData's final SetEnabled then corrects the result.
        SetPasswordControlEnabled(Me.chkEnablePassword_Acs.Checked)
        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' Realm
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtRealm_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRealm.TextChanged

        ' The realm only raises DataChanged. It is editable in the same modes as the user name.
        RaiseEvent DataChanged(Me, e)

    End Sub

#End Region

End Class
End Namespace
