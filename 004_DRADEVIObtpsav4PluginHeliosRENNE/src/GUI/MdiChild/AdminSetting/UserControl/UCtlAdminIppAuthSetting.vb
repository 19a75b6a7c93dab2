' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common

Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>
''' Call InitControl once, then SetData, then GetData, GetValue or GetText. Controls that are
''' disabled hand back the values given to SetData.
''' </summary>
Public Class UCtlAdminIppAuthSetting
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Also raised while SetData fills the controls, since the change handlers cannot tell loading
    ''' from user edits.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "プロパティ"

    Public Property TitleDoSetting() As String
        Get
            Return Me.chkDoSetting_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.chkDoSetting_Acs.Text = Value
        End Set
    End Property
    ''' <summary>
    ''' This caption, like TitleUserAuthLogin, also becomes the item name in GetText through
    ''' CTitle.GetItemName.
    ''' </summary>
    Public Property TitleUserAuthSync() As String
        Get
            Return Me.chkUserAuthSync_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.chkUserAuthSync_Acs.Text = Value
        End Set
    End Property
    Public Property TitleUserAuthLogin() As String
        Get
            Return Me.lblUserAuthLogin_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblUserAuthLogin_Acs.Text = Value
        End Set
    End Property
    Public Property TitleAuthMode() As String
        Get
            Return Me.lblTitleName_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblTitleName_Acs.Text = Value
        End Set
    End Property
    Public Property TitleUserName() As String
        Get
            Return Me.lblUserName_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblUserName_Acs.Text = Value
        End Set
    End Property
    Public Property TitleEnablePassword() As String
        Get
            Return Me.chkEnablePassword_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.chkEnablePassword_Acs.Text = Value
        End Set
    End Property
    Public Property TitlePassword() As String
        Get
            Return lblPassword_Acs.Text
        End Get
        Set(ByVal Value As String)
            lblPassword_Acs.Text = Value
        End Set
    End Property
    Public Property TitleRealm() As String
        Get
            Return lblRealm_Acs.Text
        End Get
        Set(ByVal Value As String)
            lblRealm_Acs.Text = Value
        End Set
    End Property
    Public Property TitleExpirationDate() As String
        Get
            Return lblExpirationDate_Acs.Text
        End Get
        Set(ByVal Value As String)
            lblExpirationDate_Acs.Text = Value
        End Set
    End Property
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property
#End Region

#Region "SetData - オブジェクトの読込み"
    ' 機能:  情報に表示を行う
    ' 引数:  Response       IN OBJECT   応答
    ' 戻り値: なし
    Private myInitIsEnable As Boolean                       '変更前の値 記録
    Private myInitAuthenticationType As String              '変更前の値 記録
    Private myInitUserAuthSync As Boolean                   '変更前の値 記録
    Private myInitUserAuthLogin As String                   '変更前の値 記録
    ''' <summary>
    ''' Decides whether the link checkbox may be enabled; SetData sets it and the change handlers
    ''' reuse it.
    ''' </summary>
    Private blnAuthOrTrackNotNONE As Boolean                'ユーザー情報と連動のために必要
    Private myInitUserName As String                        '変更前の値 記録
    Private myInitIsPasswordEnable As Boolean               '変更前の値 記録
    Private myInitPassword As String                        '変更前の値 記録
    Private myInitRealm As String                           '変更前の値 記録
    Private myInitExpirationDate As String                  '変更前の値 記録

    Public Sub SetData(ByVal _IppAuthentication As DataObjectV719.Device.AdminSetting.Network.Parameter.CIppAuthentication, ByVal _blnAuthOrTrackNotNONE As Boolean)
        ' Must be set before the controls below change, because their change handlers call
        ' SetSettingEnabled and SetUserEnabled with this field.
        blnAuthOrTrackNotNONE = _blnAuthOrTrackNotNONE
        ' CheckedChanged fires only when the value differs, so the enabled state is applied again
        ' in full at the end of this method.
        Me.chkDoSetting_Acs.Checked = _IppAuthentication.IsEnable
        Me.cmbAuthenticationType.SelectedValue = _IppAuthentication.AuthenticationType
        ' When the value changes, this runs chkUserAuthSync_Acs_CheckedChanged. That reloads the
        ' authentication type list and reselects the type set above by its display text, so
        ' objCDevice from InitControl must already be set.
        Me.chkUserAuthSync_Acs.Checked = _IppAuthentication.IsUserAuthSyncEnable
        Me.cmbUserAuthLogin.SelectedValue = _IppAuthentication.UserAuthLogin
        Me.txtUserName.Text = _IppAuthentication.UserName
        Me.chkEnablePassword_Acs.Checked = _IppAuthentication.IsPasswordEnable
        Me.txtPassword.Text = _IppAuthentication.Password
        Me.txtRealm.Text = _IppAuthentication.Realm

        'データを記録しておく
        myInitIsEnable = _IppAuthentication.IsEnable
        ' These recorded values must be in place before the final SetSettingEnabled call below.
        ' While a control is disabled, the GetDisp functions return these values, and the handlers
        ' fired above ran before they were set.
        myInitAuthenticationType = _IppAuthentication.AuthenticationType
        myInitUserAuthSync = _IppAuthentication.IsUserAuthSyncEnable
        myInitUserAuthLogin = _IppAuthentication.UserAuthLogin
        myInitUserName = _IppAuthentication.UserName
        myInitIsPasswordEnable = _IppAuthentication.IsPasswordEnable
        myInitPassword = _IppAuthentication.Password
        myInitRealm = _IppAuthentication.Realm
        myInitExpirationDate = _IppAuthentication.ExpirationDate

        Me.txtExpirationDate.Text = _IppAuthentication.ExpirationDate

        ' 使用可能/使用不可
        SetSettingEnabled(_IppAuthentication.IsEnable, blnAuthOrTrackNotNONE)
    End Sub

#End Region

#Region "GetData - オブジェクトへ設定"
    ' 機能:  情報に表示を行う
    ' 引数:  _set       IN/OUT CIppAuthentication   設定データ
    ' 戻り値: なし
    '認証種別,
    Private Function GetDispAuthenticationType() As String
        ' Every GetDisp function follows this rule: a disabled control returns the value recorded
        ' by SetData, so fields the user could not edit are written back unchanged. With no
        ' selection, Convert.ToString gives an empty string.
        If Me.cmbAuthenticationType.Enabled = True Then
            Return Convert.ToString(Me.cmbAuthenticationType.SelectedValue)
        Else
            Return Me.myInitAuthenticationType
        End If
    End Function
    ' ユーザ名
    Private Function GetDispUserName() As String
        If Me.txtUserName.Enabled = True Then
            Return Me.txtUserName.Text
        Else
            Return Me.myInitUserName
        End If
    End Function
    ' ユーザ認証連動
    Private Function GetUserAuthSyncEnable() As Boolean
        If Me.chkUserAuthSync_Acs.Enabled = True Then
            Return Me.chkUserAuthSync_Acs.Checked
        Else
            Return Me.myInitUserAuthSync
        End If
    End Function
    ' IPP印刷時ユーザー認証情報
    Private Function GetUserAuthLogin() As String
        If Me.cmbUserAuthLogin.Enabled = True Then
            Return Convert.ToString(Me.cmbUserAuthLogin.SelectedValue)
        Else
            Return Me.myInitUserAuthLogin
        End If
    End Function

    'パスワード有効
    Private Function GetDispIsPasswordEnable() As Boolean
        If Me.chkEnablePassword_Acs.Enabled = True Then
            Return Me.chkEnablePassword_Acs.Checked
        Else
            Return Me.myInitIsPasswordEnable
        End If
    End Function
    'パスワード
    Private Function GetDispPassword() As String
        If Me.txtPassword.Enabled = True Then
            Return Me.txtPassword.Text
        Else
            Return Me.myInitPassword
        End If
    End Function
    '変換テーブル
    Private Function GetDispRealm() As String
        If Me.txtRealm.Enabled = True Then
            Return Me.txtRealm.Text
        Else
            Return Me.myInitRealm
        End If
    End Function
    '有効期限
    Private Function GetDispExpirationDate() As String
        If Me.txtExpirationDate.Enabled = True Then
            Return Me.txtExpirationDate.Text
        Else
            Return Me.myInitExpirationDate
        End If
    End Function
    Public Sub GetData(ByRef _IppAuthentication As DataObjectV719.Device.AdminSetting.Network.Parameter.CIppAuthentication)

        ' When the whole control is disabled, every field is written back exactly as SetData
        ' received it.
        If Me.Enabled = True Then
            _IppAuthentication.IsEnable = Me.chkDoSetting_Acs.Checked
            _IppAuthentication.AuthenticationType = Me.GetDispAuthenticationType()
            _IppAuthentication.IsUserAuthSyncEnable = Me.GetUserAuthSyncEnable()
            _IppAuthentication.UserAuthLogin = Me.GetUserAuthLogin()
            _IppAuthentication.UserName = Me.GetDispUserName()
            _IppAuthentication.IsPasswordEnable = Me.GetDispIsPasswordEnable()
            _IppAuthentication.Password = Me.GetDispPassword()
            _IppAuthentication.Realm = Me.GetDispRealm()
            _IppAuthentication.ExpirationDate = Me.GetDispExpirationDate()
        Else
            _IppAuthentication.IsEnable = Me.myInitIsEnable
            _IppAuthentication.AuthenticationType = Me.myInitAuthenticationType
            _IppAuthentication.IsUserAuthSyncEnable = Me.myInitUserAuthSync
            _IppAuthentication.UserAuthLogin = Me.myInitUserAuthLogin
            _IppAuthentication.UserName = Me.myInitUserName
            _IppAuthentication.IsPasswordEnable = Me.myInitIsPasswordEnable
            _IppAuthentication.Password = Me.myInitPassword
            _IppAuthentication.Realm = Me.myInitRealm
            _IppAuthentication.ExpirationDate = Me.myInitExpirationDate
        End If

    End Sub
#End Region

#Region "GetText - 表示データ取得"
    ' 機能:  情報から"文字列"を取得する
    ' 引数:  なし
    ' 戻り値:
    '        成功：情報を文字列で返す
    '        失敗：nothing
    Private myAuthenticationTitle As String                 '認証機能の表記記録
    Private myUserNameTitle As String                       '認証機能の表記記録
    Private myRealmTitle As String                          '認証機能の表記記録
    Private myParameterInfo As CParameterInfo               'パラメータ情報
    Private myDispSpread As CConst.DoDispValueOnSpread      'スプレッドシート上に表示するかどうかのフラグ
    Private myExpirationDateTitle As String
    Dim objCDevice As DataObjectV719.CDevice

    ''' <summary>
    ''' Example: with the setting on, the link box disabled, a type other than RequestUserName and
    ''' the password off, the result reads ManageOnMessage, auth title=type text, user name
    ''' title=name, PasswordDisableMessage, realm title=realm, expiry title=date.
    ''' </summary>
    Public Function GetText() As String
        ' The summary is built from the controls as shown, including disabled ones. When the
        ' control is disabled and the spread flag is off, only the no-setting message is returned.
        If Me.Enabled = True OrElse CConst.GetDoDispValueOnSpread(Me.myDispSpread) = True Then
            Dim strResult As String = ""
            Dim strUserAuthSyncTitle As String = ""
            Dim strUserAuthLoginTitle As String = ""

            If chkDoSetting_Acs.Checked = True Then         ' オプションを利用する
                strResult = strResult + myParameterInfo.ManageOnMessage
            Else
                strResult = strResult + myParameterInfo.ManageOffMessage
            End If

            ' Shows the display text of the selected type, while the check below uses
            ' SelectedValue.
            strResult = strResult & ", " & myAuthenticationTitle & "=" & cmbAuthenticationType.Text

            ' The link part appears only while the link box is enabled, which SetUserEnabled
            ' allows only with the setting on, a type other than RequestUserName and the flag from
            ' SetData set.
            If chkUserAuthSync_Acs.Enabled = True Then
                strUserAuthSyncTitle = UserComponent.CTitle.GetItemName(chkUserAuthSync_Acs.Text)
                strUserAuthLoginTitle = UserComponent.CTitle.GetItemName(lblUserAuthLogin_Acs.Text)
                If chkUserAuthSync_Acs.Checked = True Then 'ユーザー認証連動を利用する
                    strResult = strResult & ", " & strUserAuthSyncTitle & "=" & myParameterInfo.ConnectEnabledMessage
                    strResult = strResult & ", " & strUserAuthLoginTitle & "=" & cmbUserAuthLogin.Text
                Else
                    strResult = strResult & ", " & strUserAuthSyncTitle & "=" & myParameterInfo.ConnectDisabledMessage
                End If
            End If

            ' For RequestUserName the user name and password part is left out, matching the empty
            ' fields in CreateValueList.
            If Not (Convert.ToString(cmbAuthenticationType.SelectedValue) = "RequestUserName") Then
                strResult = strResult & ", " & myUserNameTitle & "=" & txtUserName.Text
                If chkEnablePassword_Acs.Checked = True Then
                    strResult = strResult & ", " & myParameterInfo.PasswordEnableMessage
                Else
                    strResult = strResult & ", " & myParameterInfo.PasswordDisableMessage
                End If
            End If

            If chkDoSetting_Acs.Checked = True Then
                strResult = strResult & ", " & myRealmTitle & "=" & txtRealm.Text
                strResult = strResult & ", " & myExpirationDateTitle & "=" & txtExpirationDate.Text
            End If

            Return strResult
        Else
            Return myParameterInfo.GetNoSettingMessage()                ' 設定を行わない
        End If
    End Function
#End Region

#Region "GetValue - オブジェクトへ設定"
    ' 機能:  情報に表示を行う
    ' 引数:  _set       IN/OUT CIppAuthentication   設定データ
    ' 戻り値: なし
    Public Function CreateValueList(ByVal _DoSetting As Boolean, ByVal _AuthenticationType As String, ByVal _UserAuthSync As Boolean, ByVal _UserAuthLogin As String, ByVal _UserName As String, ByVal _EnablePassword As Boolean, ByVal _Password As String, ByVal _Realm As String, ByVal _ExpirationDate As String) As String
        ' When the setting is off, the whole list is the text False and all other arguments are
        ' ignored.
        If _DoSetting = False Then
            Return Convert.ToString(_DoSetting)
        End If
        Dim strResult As String
        ' Example: type A, link off, user u, password on with p, realm r, date d gives
        ' A,u,True,p,r,d. With the link on and login L it gives A,True,L,u,True,p,r,d.
        ' RequestUserName with realm r and date d gives RequestUserName,,,,r,d.
        strResult = _AuthenticationType
        ' The two link fields are added only when the link is on, so the list has six fields
        ' without it and eight with it.
        If _UserAuthSync Then
            strResult = strResult & "," & Convert.ToString(_UserAuthSync) & "," & _UserAuthLogin
        End If
        If _AuthenticationType = "RequestUserName" Then
            '認証種別が"ユーザー情報を入力させる"の時は、
            'ユーザ名、事前にユーザー名 /パスワードを設定しておく、パスワード、の３つのパラメータが可変に取得されない情報で、DB上もNULLであることが分かっているため空で渡す。
            strResult = strResult & ",,,"
        Else
            strResult = strResult & "," & _UserName & "," & Convert.ToString(_EnablePassword) & "," & _Password
        End If
        strResult = strResult & "," & _Realm
        strResult = strResult & "," & _ExpirationDate
        Return strResult
    End Function
    Public Function GetValue() As String
        ' Same enabled and disabled split as GetData, so GetValue and GetData describe the same
        ' values.
        If Me.Enabled = True Then
            Return CreateValueList(Me.chkDoSetting_Acs.Checked, Me.GetDispAuthenticationType(), _
                                  Me.GetUserAuthSyncEnable(), Me.GetUserAuthLogin(), Me.GetDispUserName(), Me.GetDispIsPasswordEnable(), Me.GetDispPassword(), Me.GetDispRealm(), Me.GetDispExpirationDate())
        Else
            Return CreateValueList(Me.myInitIsEnable, Me.myInitAuthenticationType, Me.myInitUserAuthSync, Me.myInitUserAuthLogin, Me.myInitUserName, Me.myInitIsPasswordEnable, Me.myInitPassword, Me.myInitRealm, Me.myInitExpirationDate)
        End If

    End Function
#End Region

#Region "SetSettingEnabled/SetUserEnabled - コントロールの入力可Enabled状態を設定する"
    ' 機能:  設定可能部分の入力可Enabledを設定
    ' 引数:  blnDoSetting   IN Boolean   操作ボタンのチェック状態
    ' 戻り値: なし
    Private Sub SetSettingEnabled(ByVal blnDoSetting As Boolean, ByVal _blnAuthOrTrackNotNONE As Boolean)
        '認証機能
        lblTitleName_Acs.Enabled = blnDoSetting
        ' The combo must be enabled before the next call, because GetDispAuthenticationType
        ' returns the recorded value instead of the selection while the combo is disabled.
        cmbAuthenticationType.Enabled = blnDoSetting
        If blnDoSetting Then
            SetUserEnabled(GetDispAuthenticationType(), _blnAuthOrTrackNotNONE)
        Else
            ' With the setting off, treating the type as RequestUserName disables every user
            ' field, the link box and the login combo, whatever the real type is.
            SetUserEnabled("RequestUserName", False)
        End If

        '変換テーブル
        lblRealm_Acs.Enabled = blnDoSetting
        txtRealm.Enabled = blnDoSetting

        '有効期限
        lblExpirationDate_Acs.Enabled = blnDoSetting
        txtExpirationDate.Enabled = blnDoSetting

    End Sub

    ' 機能:  利用者情報のコントロールの入力可Enabledを設定
    ' 引数:  strAuthenticationType   IN String   認証機能の選択値
    ' 戻り値: なし
    Private Sub SetUserEnabled(ByVal strAuthenticationType As String, ByVal _blnAuthOrTrackNotNONE As Boolean)
        If strAuthenticationType = "RequestUserName" Then 'RequestUserNameの場合
            lblUserName_Acs.Enabled = False
            txtUserName.Enabled = False
            chkEnablePassword_Acs.Enabled = False
            SetPasswordControlEnabled(False)

            chkUserAuthSync_Acs.Enabled = False
            SetUserAuthLogin(False)
        Else
            ' The link box is usable only when the flag passed to SetData is set.
            If _blnAuthOrTrackNotNONE Then
                chkUserAuthSync_Acs.Enabled = True
                SetUserAuthLogin(chkUserAuthSync_Acs.Checked)
            Else
                chkUserAuthSync_Acs.Enabled = False
                lblUserAuthLogin_Acs.Enabled = False
                cmbUserAuthLogin.Enabled = False
            End If

            ' Checked is read even when the link box was just disabled, so a link loaded as on
            ' keeps the user name and password fields locked.
            If chkUserAuthSync_Acs.Checked = False Then
                lblUserName_Acs.Enabled = True
                txtUserName.Enabled = True
                chkEnablePassword_Acs.Enabled = True
                SetPasswordControlEnabled(chkEnablePassword_Acs.Checked)
            Else
                lblUserName_Acs.Enabled = False
                txtUserName.Enabled = False
                chkEnablePassword_Acs.Enabled = False
                SetPasswordControlEnabled(False)
            End If
        End If
    End Sub
    Private Sub SetUserAuthLogin(ByVal blnEnableUserAuthSync As Boolean)
        Me.lblUserAuthLogin_Acs.Enabled = blnEnableUserAuthSync
        Me.cmbUserAuthLogin.Enabled = blnEnableUserAuthSync
    End Sub

    Private Sub SetPasswordControlEnabled(ByVal blnEnabledPassword As Boolean)
        Me.lblPassword_Acs.Enabled = blnEnabledPassword
        Me.txtPassword.Enabled = blnEnabledPassword
    End Sub
#End Region

#Region "チェック/選択とテキスト変更 DataChangedイベント"
    Private Sub chkDoSetting_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDoSetting_Acs.CheckedChanged
        Me.SetSettingEnabled(chkDoSetting_Acs.Checked, blnAuthOrTrackNotNONE)
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub cmbAuthenticationType_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.SetUserEnabled(Convert.ToString(Me.cmbAuthenticationType.SelectedValue), blnAuthOrTrackNotNONE)
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtPassword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub


    Private Sub txtUserName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
    Private Sub chkEnable_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnablePassword_Acs.CheckedChanged
        ' This follows the checkbox alone. When it fires during SetData, the final
        ' SetSettingEnabled there applies the full rules.
        SetPasswordControlEnabled(chkEnablePassword_Acs.Checked)
        RaiseEvent DataChanged(Me, e)
    End Sub
    Private Sub txtRealm_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRealm.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtExpirationDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtExpirationDate.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkUserAuthSync_Acs_CheckedChanged(sender As Object, e As EventArgs) Handles chkUserAuthSync_Acs.CheckedChanged
        ' These rules match the branch of SetUserEnabled for types other than RequestUserName;
        ' keep both in step.
        SetUserAuthLogin(chkUserAuthSync_Acs.Checked)
        If chkUserAuthSync_Acs.Checked = False Then
            lblUserName_Acs.Enabled = True
            txtUserName.Enabled = True
            chkEnablePassword_Acs.Enabled = True
            SetPasswordControlEnabled(chkEnablePassword_Acs.Checked)
        Else
            lblUserName_Acs.Enabled = False
            txtUserName.Enabled = False
            chkEnablePassword_Acs.Enabled = False
            SetPasswordControlEnabled(False)
        End If
        'change Combobox Ipp認証種別 DataSource
        GetIppAuthTypeItemList(chkUserAuthSync_Acs.Checked)
        ' Replacing the list above can change the selection and run
        ' cmbAuthenticationType_SelectedValueChanged first, so DataChanged may be raised more than
        ' once per click.
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' The selection is carried over by display text, not by value. If the text is not in the new
    ''' list, the first item is selected, so each list must hold at least one item or setting index
    ''' 0 throws.
    ''' </summary>
    Private Sub GetIppAuthTypeItemList(ByVal isUserAuthSyncEnable As Boolean)
        Dim strIppAuthType As String = ""
        Dim intSelectedIndex As Integer = -1
        strIppAuthType = cmbAuthenticationType.Text
        If isUserAuthSyncEnable Then
            cmbAuthenticationType.DataSource = HeliosRENNEVOPh21MRPlugin.Utility.CAdmin.GetIppAuthTypeItemListUserAuthSyncEnable(objCDevice)
        Else
            cmbAuthenticationType.DataSource = HeliosRENNEVOPh21MRPlugin.Utility.CAdmin.GetIppAuthTypeItemListUserAuthSyncDisable(objCDevice)
        End If
        intSelectedIndex = cmbAuthenticationType.FindStringExact(strIppAuthType)
        If intSelectedIndex > -1 Then
            cmbAuthenticationType.SelectedIndex = intSelectedIndex
        Else
            cmbAuthenticationType.SelectedIndex = 0
        End If
    End Sub
    Private Sub cmbUserAuthLogin_SelectedValueChanged(sender As Object, e As EventArgs)
        RaiseEvent DataChanged(Me, e)
    End Sub

#End Region

#Region "InitControl コントロールの設定"
    ' 機能:  コントロールの設定
    ' 引数:  objIppAuthentication           IN Define.Objects.DeviceInfoDetail.Parameter.Ipp.CIppAuthentication   定義
    '        aryComboList                   IN ArrayList                              コンボリスト
    '        objParameterInfo               IN CParameterInfo                         パラメータ情報
    '        enmDispSpread                  IN Common.CConst.DoDispValueOnSpread      SPREAD表示制御
    ' 戻り値: なし
    Public Sub InitControl(ByVal objDefineIppAuthentication As HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.Ipp.CIppAuthentication, ByVal aryComboList As ArrayList, ByVal aryComboUserAuthLogin As ArrayList, ByVal objParameterInfo As CParameterInfo, ByRef objToolTip As ToolTip, ByRef cDevice As DataObjectV719.CDevice, Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
        Dim lblLeftAuthType As Label = Nothing
        Dim lblLeftUserName As Label = Nothing
        Dim lblLeftRealm As Label = Nothing
        Dim lblLeftExpirationDate As Label = Nothing
        ' Kept for GetIppAuthTypeItemList, which rebuilds the authentication type list whenever
        ' the link box changes.
        objCDevice = cDevice

        Library.CFormUtility.SetComboBoxItem(Me.cmbAuthenticationType, aryComboList)

        ' パラメータ情報
        Me.myParameterInfo = objParameterInfo

        ' 操作ボタン
        UserComponent.CCheckBox.InitControl(chkDoSetting_Acs, objToolTip)

        ' IPP認証種別
        UserComponent.CComboBox.InitControl(objDefineIppAuthentication.AuthenticationType, Me.cmbAuthenticationType, Me.lblTitleName_Acs, objToolTip)

        'ユーザー認証連動
        UserComponent.CCheckBox.InitControl(chkUserAuthSync_Acs, objToolTip)

        'IPP印刷時ユーザー認証情報
        Library.CFormUtility.SetComboBoxItem(cmbUserAuthLogin, aryComboUserAuthLogin)
        UserComponent.CComboBox.InitControl(objDefineIppAuthentication.UserAuthLogin, Me.cmbUserAuthLogin, Me.lblUserAuthLogin_Acs, objToolTip)

        ' パスワード有効
        UserComponent.CCheckBox.InitControl(chkEnablePassword_Acs, objToolTip)

        ' 選択利用者名
        Me.txtUserName.InitControl(objDefineIppAuthentication.UserName, UserComponent.PsaInputText.ControlType.Yomigana, Me.lblUserName_Acs, lblLeftAuthType, objToolTip)

        ' パスワード
        Me.txtPassword.InitControl(objDefineIppAuthentication.Password, UserComponent.PsaInputText.ControlType.Yomigana, Me.lblPassword_Acs, lblLeftUserName, objToolTip)

        ' 変換テーブル
        Me.txtRealm.InitControl(objDefineIppAuthentication.Realm, UserComponent.PsaInputText.ControlType.Yomigana, Me.lblRealm_Acs, lblLeftRealm, objToolTip)

        ' 有効期限
        Me.txtExpirationDate.InitControl(objDefineIppAuthentication.ExpirationDate, UserComponent.PsaInputText.ControlType.ValueArea, Me.lblExpirationDate_Acs, lblLeftExpirationDate, objToolTip)

        ' Stringテーブル情報（使用中のテキスト要素）
        Me.myAuthenticationTitle = Library.CResource.GetResource("ColumnName_IppAuthType", "", "")
        Me.myUserNameTitle = Library.CResource.GetResource("ColumnName_IppUserName", "", "")
        Me.myExpirationDateTitle = Library.CResource.GetResource("ColumnName_IppExpirationDate", "", "")
        Me.myRealmTitle = Library.CResource.GetResource("ColumnName_IppRealm", "", "")
        Me.myDispSpread = enmDispSpread

        ' Attached here rather than with Handles, so the list filling and setup above do not run
        ' SetUserEnabled or raise DataChanged. Each call of InitControl adds another handler,
        ' after which every change runs twice.
        AddHandler cmbAuthenticationType.SelectedValueChanged, AddressOf cmbAuthenticationType_SelectedValueChanged

        AddHandler cmbUserAuthLogin.SelectedValueChanged, AddressOf cmbUserAuthLogin_SelectedValueChanged

    End Sub
#End Region

End Class
End Namespace
