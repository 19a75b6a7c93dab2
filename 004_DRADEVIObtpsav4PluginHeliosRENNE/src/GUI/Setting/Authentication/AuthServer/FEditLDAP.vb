' A modal edit dialog for one LDAP authentication server entry. The caller passes shared
' parameters and device data to the constructor, and the entry to edit through
' EditAuthenticationServerInfo, then reads that same object back after OK. Construction attaches
' validation rules and captions to the input controls. Load copies the entry into the controls,
' and OK copies the controls back into the entry before validating it against the device's full
' server list. The chosen authentication method, the device's FIPS mode and its search-attribute
' permission decide which of the checkbox, login-name and password controls can be edited; they
' meet in the shared flag mySearchAttributeTitleEnable and in SetControlEnable.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.Setting.Authentication.AuthServer
Public Class FEditLDAP

#Region "Member"

    '*****共用部の定義*****
    Private myParameterInfo As CParameterInfo                                             ' 各フォーム間のパラメータクラス
    Private myDeviceInfo As CDevice                                                       ' 情報クラス
    ''' <summary>
    ''' Edited in place: ObjectToGUI reads it on Load and btnOK_Click writes the control values back
    ''' into it, so it must be set before the form loads.
    ''' </summary>
    Private myEditAuthenticationServerInfo As CAuthenticationServerInfo                   ' 更新された認証サーバ設定
    Private myOriginalAuthenticationServerInfo As CAuthenticationServerInfo               ' 更新されてない認証サーバ設定
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Search attribute caption with the required marker, built once in myInit from the designer
    ''' caption; a caption "Search Attribute" gives "Search Attribute*:", while the next field holds
    ''' the same caption ending in ":" only.
    ''' </summary>
    Private mySearchAttributeTitleNeccesarry As String
    Private mySearchAttributeTitle As String
    ''' <summary>
    ''' True only while the selected authentication method is "Simple". It starts False, so until
    ''' cmbAuthMethod_Changed runs, SetControlEnable keeps the checkbox, login name and password
    ''' disabled.
    ''' </summary>
    Private mySearchAttributeTitleEnable As Boolean

#End Region

#Region "Public Property"
    ''' <summary>
    ''' 更新された認証サーバ設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property EditAuthenticationServerInfo() As CAuthenticationServerInfo
        Get
            Return myEditAuthenticationServerInfo
        End Get
        Set(ByVal Value As CAuthenticationServerInfo)
            myEditAuthenticationServerInfo = Value
        End Set
    End Property

    ''' <summary>
    '''  更新されてない認証サーバ設定
    '''  Write Only
    ''' </summary>
    ''' <remarks></remarks>
    Public WriteOnly Property OriginalAuthenticationServerInfo() As CAuthenticationServerInfo
        Set(ByVal Value As CAuthenticationServerInfo)
            myOriginalAuthenticationServerInfo = Value
        End Set
    End Property

#End Region

#Region "デフォルトコンストラクタ"

    ''' <summary>
    ''' InitializeComponent must run before myInit, because myInit reads label captions and
    ''' configures the designer's controls.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        myInit(_ParameterInfo, _DeviceInfo)
    End Sub

#End Region

#Region "初期処理"
    ''' <summary>
    ''' Runs once from the constructor, before Load. The edited entry is not needed yet, but the
    ''' device data is, because InitControl and SetControlEnable both read from it.
    ''' </summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice)
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        ' MessageBox初期化
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)
        'フォームのスタイルを設定します。
        Library.CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_700, Me.btnOK, Me.btnCancel, Nothing, Me.ttlToolTip, Me.hlpHelp, myParameterInfo.HelpFolderPath, True, False, True)
        ' The captions are captured here, before SetSearchAttributeEnable can rewrite the label,
        ' so both always derive from the designer text and not from an already suffixed caption.
        mySearchAttributeTitleNeccesarry = lblSearchAttribute_Acs.Text + "*:"
        mySearchAttributeTitle = lblSearchAttribute_Acs.Text + ":"
        InitControl()
        SetControlEnable()
    End Sub
#End Region

#Region "コントロール初期化"

    ''' <summary>
    ''' Each input receives its validation definition from Validater, an input type, its caption
    ''' label, the shared required-marker label and the tooltip.
    ''' </summary>
    Private Sub InitControl()
        txtHost.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.ServerAddress, PsaInputText.ControlType.AlphabetAndNumeric, lblHost_Acs, lblNecessary, ttlToolTip)
        txtPortNumber.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.PortNo, PsaInputText.ControlType.PortNumber, lblPortNumber_Acs, lblNecessary, ttlToolTip)
        txtSslPortNumber.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.SslPortNo, PsaInputText.ControlType.PortNumber, lblSslPortNumber_Acs, lblNecessary, ttlToolTip)
        txtTimeOut.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.TimeOut, PsaInputText.ControlType.ValueArea, lblTimeOut_Acs, lblNecessary, ttlToolTip)
        ' The three search-base controls also receive myParameterInfo, unlike the plain text
        ' inputs.
        ctlSearchBase.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.SearchBase, PsaInputText.ControlType.AlphabetAndNumeric, ttlToolTip, lblNecessary, myParameterInfo)
        ctlSearchBase2.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.SearchBase2, PsaInputText.ControlType.AlphabetAndNumeric, ttlToolTip, lblNecessary, myParameterInfo)
        ctlSearchBase3.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.SearchBase3, PsaInputText.ControlType.AlphabetAndNumeric, ttlToolTip, lblNecessary, myParameterInfo)
        CCheckBox.InitControl(chkSslOn_Acs, ttlToolTip)
        CComboBox.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.AuthenticationMethod _
                          , cmbAuthMethod, lblAuthMethod_Acs, ttlToolTip)
        ' The list of methods offered depends on whether the device runs in FIPS mode.
        CFormUtility.SetComboBoxItem(cmbAuthMethod, CAuthServerSetting.GetLdapAuthenticationItemList(myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable))
        txtSearchAttribute.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.SearchAttribute, PsaInputText.ControlType.AlphabetAndNumeric, lblSearchAttribute_Acs, lblNecessary, ttlToolTip)
        txtUser.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.SearchAttributeAuth.User, PsaInputText.ControlType.All, lblUser, lblNecessary, ttlToolTip)
        txtPassword.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.SearchAttributeAuth.Password, PsaInputText.ControlType.All, lblPassword, lblNecessary, ttlToolTip)

    End Sub
#End Region

#Region "表示設定"

    ''' <summary>
    ''' Called from Load. Fills the controls from myEditAuthenticationServerInfo, then also attaches
    ''' cmbAuthMethod_Changed to SelectionChangeCommitted, so a user's pick in the combo box reruns
    ''' the enable logic.
    ''' </summary>
    Private Sub ObjectToGUI()
        Dim _isCheckedRange As Boolean
        '対象の認証サーバの設定が無い場合
        If myEditAuthenticationServerInfo.IsEntry = False Then
            ' For an entry with no server yet, only the method, ports, SSL, timeout and
            ' search-attribute-auth fields are reset to the CLdapServerInfo defaults. Address,
            ' search bases, ranges and search attribute keep whatever the object already holds.
            Dim objLdapInitServerInfo As New CLdapServerInfo
            Me.myEditAuthenticationServerInfo.LdapServerInfo.AuthenticationMethod = objLdapInitServerInfo.AuthenticationMethod
            Me.myEditAuthenticationServerInfo.LdapServerInfo.PortNo = objLdapInitServerInfo.PortNo
            Me.myEditAuthenticationServerInfo.LdapServerInfo.IsSslOn = objLdapInitServerInfo.IsSslOn
            Me.myEditAuthenticationServerInfo.LdapServerInfo.SslPortNo = objLdapInitServerInfo.SslPortNo
            Me.myEditAuthenticationServerInfo.LdapServerInfo.TimeOut = objLdapInitServerInfo.TimeOut
            Me.myEditAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.IsEnable = objLdapInitServerInfo.SearchAttributeAuth.IsEnable
            Me.myEditAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.User = objLdapInitServerInfo.SearchAttributeAuth.User
            Me.myEditAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.Password = objLdapInitServerInfo.SearchAttributeAuth.Password
        End If

        ' The designer title acts as a format template, and the index is left-padded to two
        ' digits; for example, "3" becomes "03".
        Me.Text = String.Format(Me.Text, Me.myEditAuthenticationServerInfo.Index.PadLeft(2, "0"c))
        txtHost.Text = myEditAuthenticationServerInfo.LdapServerInfo.ServerAddress
        chkSslOn_Acs.Checked = myEditAuthenticationServerInfo.LdapServerInfo.IsSslOn
        txtPortNumber.Text = myEditAuthenticationServerInfo.LdapServerInfo.PortNo
        txtSslPortNumber.Text = myEditAuthenticationServerInfo.LdapServerInfo.SslPortNo
        ' In FIPS mode "Simple" is selected whatever method is stored; otherwise the stored method
        ' is selected.
        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable Then
            cmbAuthMethod.SelectedValue = "Simple"
        Else
            cmbAuthMethod.SelectedValue = myEditAuthenticationServerInfo.LdapServerInfo.AuthenticationMethod
        End If
        txtTimeOut.Text = myEditAuthenticationServerInfo.LdapServerInfo.TimeOut

        ' Only the exact value "EntireTree" sets the first SetData flag. "OneHierarchy", an empty
        ' value or any other value sets the second, and GUIToObject writes back only these two
        ' values. Bases 2 and 3 repeat the same pattern.
        _isCheckedRange = False
        If myEditAuthenticationServerInfo.LdapServerInfo.SearchRange = "EntireTree" Then
            _isCheckedRange = True
        End If
        ' SetData receives the range as a pair of opposite flags, plus the stored base.
        ctlSearchBase.SetData(_isCheckedRange, Not _isCheckedRange, myEditAuthenticationServerInfo.LdapServerInfo.SearchBase, True)

        _isCheckedRange = False
        If myEditAuthenticationServerInfo.LdapServerInfo.SearchRange2 = "EntireTree" Then
            _isCheckedRange = True
        End If
        ctlSearchBase2.SetData(_isCheckedRange, Not _isCheckedRange, myEditAuthenticationServerInfo.LdapServerInfo.SearchBase2, True)

        _isCheckedRange = False
        If myEditAuthenticationServerInfo.LdapServerInfo.SearchRange3 = "EntireTree" Then
            _isCheckedRange = True
        End If
        ctlSearchBase3.SetData(_isCheckedRange, Not _isCheckedRange, myEditAuthenticationServerInfo.LdapServerInfo.SearchBase3, True)

        txtSearchAttribute.Text = myEditAuthenticationServerInfo.LdapServerInfo.SearchAttribute
        chkSearchAttributeAuth.Checked = myEditAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.IsEnable
        txtUser.Text = myEditAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.User
        txtPassword.Text = myEditAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.Password
        '［認証方式］ｺﾝﾎﾞﾎﾞｯｸｽリストの値が、簡易認証(Simple) の場合、
        '［ログイン名］、［パスワード］を編集不可にする。
        AddHandler cmbAuthMethod.SelectionChangeCommitted, AddressOf cmbAuthMethod_Changed
    End Sub

#End Region

#Region "画面→オブジェクト変換"

    ''' <summary>
    ''' GUI→Object変換
    ''' </summary>
    ''' <param name="objAuthenticationServerInfo">Object</param>
    ''' <remarks></remarks>
    Private Sub GUIToObject(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo)
        'ネットワーク設定
        objAuthenticationServerInfo.LdapServerInfo.ServerAddress = Me.txtHost.Text
        ' Copies every control into the given object without checking anything; validation happens
        ' afterwards in btnOK_Click.
        objAuthenticationServerInfo.LdapServerInfo.IsSslOn = Me.chkSslOn_Acs.Checked
        objAuthenticationServerInfo.LdapServerInfo.PortNo = Me.txtPortNumber.Text
        objAuthenticationServerInfo.LdapServerInfo.SslPortNo = Me.txtSslPortNumber.Text
        objAuthenticationServerInfo.LdapServerInfo.AuthenticationMethod = Convert.ToString(Me.cmbAuthMethod.SelectedValue)
        objAuthenticationServerInfo.LdapServerInfo.TimeOut = Me.txtTimeOut.Text
        objAuthenticationServerInfo.LdapServerInfo.SearchBase = Me.ctlSearchBase.txtData.Text
        ' The subtree radio maps to "EntireTree" and anything else to "OneHierarchy", matching how
        ' ObjectToGUI reads the range back.
        If ctlSearchBase.rdoSubTree.Checked Then
            objAuthenticationServerInfo.LdapServerInfo.SearchRange = "EntireTree"
        Else
            objAuthenticationServerInfo.LdapServerInfo.SearchRange = "OneHierarchy"
        End If
        objAuthenticationServerInfo.LdapServerInfo.SearchBase2 = Me.ctlSearchBase2.txtData.Text
        If ctlSearchBase2.rdoSubTree.Checked Then
            objAuthenticationServerInfo.LdapServerInfo.SearchRange2 = "EntireTree"
        Else
            objAuthenticationServerInfo.LdapServerInfo.SearchRange2 = "OneHierarchy"
        End If
        objAuthenticationServerInfo.LdapServerInfo.SearchBase3 = Me.ctlSearchBase3.txtData.Text
        If ctlSearchBase3.rdoSubTree.Checked Then
            objAuthenticationServerInfo.LdapServerInfo.SearchRange3 = "EntireTree"
        Else
            objAuthenticationServerInfo.LdapServerInfo.SearchRange3 = "OneHierarchy"
        End If
        objAuthenticationServerInfo.LdapServerInfo.SearchAttribute = Me.txtSearchAttribute.Text
        objAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.IsEnable = Me.chkSearchAttributeAuth.Checked
        objAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.User = Me.txtUser.Text
        objAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.Password = Me.txtPassword.Text
    End Sub

#End Region

#Region "FSingleEdit_Load イベントハンドラ"

    ''' <summary>
    ''' Filling the controls waits for Load, so the caller can set EditAuthenticationServerInfo
    ''' between construction and showing the dialog.
    ''' </summary>
    Private Sub FSingleEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Objectから画面に表示する
        ObjectToGUI()
    End Sub

#End Region

#Region "btnOK_Click イベントハンドラ"

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim strErrorResource As String = ""
        ' The controls are written into the live edit object first, so it holds the user's changes
        ' even when validation fails and the dialog stays open.
        GUIToObject(myEditAuthenticationServerInfo)
        ' The one-based Index string becomes a zero-based position; for example, "03" gives 2. The
        ' validator receives it together with the device's full server list. strErrorResource
        ' starts empty and is what SetFocusErrorControl later displays.
        If Not CAuthServerSetting.Validator(myEditAuthenticationServerInfo _
                                     , Convert.ToInt32(myEditAuthenticationServerInfo.Index) - 1 _
                                     , myDeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList _
                                     , strErrorResource) Then
            ' Returning without setting DialogResult keeps the modal dialog open for correction.
            SetFocusErrorControl(strErrorResource)
            Return
        End If
        ' Setting DialogResult closes a dialog shown with ShowDialog, and the caller receives OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

#End Region

#Region "btnCancel_Click イベントハンドラ"

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' No control values are copied on Cancel, but an earlier failed OK may already have
        ' written them into the edit object.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub


#End Region

#Region "FSingleEdit_KeyDown"

    ''' <summary>
    ''' Alt+F4 is routed through the Cancel button, so closing from the keyboard gives
    ''' DialogResult.Cancel just like the button.
    ''' </summary>
    Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Alt AndAlso e.KeyCode = System.Windows.Forms.Keys.F4 Then
            btnCancel.PerformClick()
        End If
    End Sub

#End Region

#Region "イベントハンドラ"

    ''' <summary>
    ''' Handles SelectedValueChanged, and after ObjectToGUI also SelectionChangeCommitted, so
    ''' selections made in code can update the flag too. A Nothing selection leaves the flag as it
    ''' was, but enablement is still recomputed.
    ''' </summary>
    Private Sub cmbAuthMethod_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAuthMethod.SelectedValueChanged
        If cmbAuthMethod.SelectedValue IsNot Nothing Then
            If cmbAuthMethod.SelectedValue.ToString() = "Simple" Then
                mySearchAttributeTitleEnable = True
            Else
                mySearchAttributeTitleEnable = False
            End If
        End If

        SetControlEnable()
    End Sub

    ''' <summary>
    ''' Only "Sasl" makes the search attribute editable and marks its caption as required; every
    ''' other method disables it and shows the plain caption.
    ''' </summary>
    Private Sub SetSearchAttributeEnable(ByVal strAuthMethod As String)
        If strAuthMethod = "Sasl" Then
            txtSearchAttribute.Enabled = True
            lblSearchAttribute_Acs.Text = mySearchAttributeTitleNeccesarry
        Else
            txtSearchAttribute.Enabled = False
            lblSearchAttribute_Acs.Text = mySearchAttributeTitle
        End If
    End Sub

    ''' <summary>
    ''' Ticking or clearing the box changes whether the login name and password can be edited.
    ''' </summary>
    Private Sub chkSearchAttributeAuth_CheckedChanged(sender As Object, e As EventArgs) Handles chkSearchAttributeAuth.CheckedChanged
        SetControlEnable()
    End Sub

#End Region

#Region "共通関数"


    ''' <summary>
    ''' The control to focus comes from Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO,
    ''' not from strErrorResource, which only feeds the message.
    ''' </summary>
    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)
        Select Case Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO
            Case Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_ServerAddress
                txtHost.Focus()
            Case Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SslOn
                chkSslOn_Acs.Focus()
            Case Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_PortNo
                txtPortNumber.Focus()
            Case Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SslPortNo
                txtSslPortNumber.Focus()
            Case Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_AuthenticationMethod
                cmbAuthMethod.Focus()
            Case Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_TimeOut
                txtTimeOut.Focus()
            Case Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SearchBase
                ctlSearchBase.txtData.Focus()
            Case Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SearchBase2
                ctlSearchBase2.txtData.Focus()
            Case Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SearchBase3
                ctlSearchBase3.txtData.Focus()
            Case Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SearchAttribute
                txtSearchAttribute.Focus()
            Case Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SearchAttributeAuthUser
                txtUser.Focus()
            Case Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SearchAttributePassword
                txtPassword.Focus()
            ' For any item not listed above, focus falls back to the OK button.
            Case Else
                btnOK.Focus()
        End Select
        ' Focus moves before the error box appears. The text comes from strErrorResource and
        ' Validater.ErrorFormatPatternValue.
        myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Validater.ErrorFormatPatternValue)
    End Sub

#End Region

    ''' <summary>
    ''' Opens help through hlpHelp, which myInit set up with the help folder path.
    ''' </summary>
    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        Library.CFormUtility.DoShowHelp(Me, hlpHelp)
    End Sub

    ''' <summary>
    ''' Applies the same Alt+F4 routing as FSingleEdit_KeyDown; both are attached to Me.KeyDown.
    ''' </summary>
    Private Sub FEditLDAP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Alt AndAlso e.KeyCode = System.Windows.Forms.Keys.F4 Then
            btnCancel.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Combines three conditions: the device permission, the "Simple" flag and the checkbox. For
    ''' example, with permission granted, method "Simple" and the box cleared, the checkbox is
    ''' enabled but login name and password are disabled; ticking the box makes all four editable.
    ''' </summary>
    Private Sub SetControlEnable()
        ' Without the device permission, the checkbox, login name and password are all disabled,
        ' whatever the method or checkbox state.
        If myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.IsSearchAttributeAuthPermission Then
            chkSearchAttributeAuth.Enabled = mySearchAttributeTitleEnable
            ' When ticked, the fields follow the Simple flag, so a non-Simple method keeps them
            ' disabled even if the box stays ticked from stored data.
            If chkSearchAttributeAuth.Checked Then
                lblUser.Enabled = mySearchAttributeTitleEnable
                txtUser.Enabled = mySearchAttributeTitleEnable
                lblPassword.Enabled = mySearchAttributeTitleEnable
                txtPassword.Enabled = mySearchAttributeTitleEnable
            Else
                lblUser.Enabled = False
                txtUser.Enabled = False
                lblPassword.Enabled = False
                txtPassword.Enabled = False
            End If
        Else
            chkSearchAttributeAuth.Enabled = False
            lblUser.Enabled = False
            txtUser.Enabled = False
            lblPassword.Enabled = False
            txtPassword.Enabled = False
        End If
    End Sub
End Class
End Namespace
