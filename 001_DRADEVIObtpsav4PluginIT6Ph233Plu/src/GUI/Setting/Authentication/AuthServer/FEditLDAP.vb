' Dialog that edits one LDAP authentication server entry in a device's authentication settings.
' The caller assigns the entry through EditAuthenticationServerInfo before showing the form. The
' constructor only prepares and restricts the controls, and the Load event copies the entry into
' them. On OK the control values are written back into that same object and checked against the
' device's whole server list by CAuthServerSetting.Validator; the dialog closes with OK only when
' that check passes. The selected authentication method and a device permission flag decide,
' through mySearchAttributeTitleEnable and SetControlEnable, whether the search-attribute
' authentication inputs can be used.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility

Namespace GUI.Setting.Authentication.AuthServer
    Public Class FEditLDAP

#Region " フィールド "
        ''' <summary>
        ''' Supplies the message box title and help folder path; ctlSearchBase1-3 also receive it in
        ''' InitControl.
        ''' </summary>
        Private myParameterInfo As CParameterInfo
        Private myDeviceInfo As DataObjectV751.CDevice
        ''' <summary>
        ''' Entry being edited, shared by reference with the caller through
        ''' EditAuthenticationServerInfo. ObjectToGUI reads it and btnOK_Click overwrites its LDAP
        ''' fields in place, so the caller sees the edits through its own reference.
        ''' </summary>
        Private myEditAuthenticationServerInfo As CAuthenticationServerInfo
        ''' <summary>
        ''' Filled only through the write-only OriginalAuthenticationServerInfo property; nothing in
        ''' this class reads it.
        ''' </summary>
        Private myOriginalAuthenticationServerInfo As CAuthenticationServerInfo
        Private myMessageBox As CMessageBox

        ''' <summary>
        ''' Search-attribute label text with a "*" required marker, built once from the designer
        ''' text so it can be swapped back and forth without re-appending. Example: a label
        ''' "Attribute" gives "Attribute*:" here and "Attribute:" below.
        ''' </summary>
        Private mySearchAttributeTitleNeccesarry As String
        Private mySearchAttributeTitle As String
        ''' <summary>
        ''' True only while the committed authentication method is "Simple". It starts as the
        ''' Boolean default False, so the first SetControlEnable call in myInit disables the
        ''' search-attribute authentication controls until a method is selected.
        ''' </summary>
        Private mySearchAttributeTitleEnable As Boolean

#End Region

#Region "コンストラクタ"

        ''' <summary>
        ''' FSingleEditコンストラクタ
        ''' </summary>
        ''' <param name="_ParameterInfo"></param>
        ''' <param name="_DeviceInfo"></param>
        ''' <remarks></remarks>
        Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV751.CDevice)
            InitializeComponent()
            ' Must run after InitializeComponent, because myInit reads designer controls such as
            ' lblSearchAttribute_Acs and cmbAuthMethod.
            myInit(_ParameterInfo, _DeviceInfo)
        End Sub

#End Region

#Region " プロパティ "

        ''' <summary>
        ''' Must be set before the form loads, because FSingleEdit_Load calls ObjectToGUI, which
        ''' dereferences this value without a null check.
        ''' </summary>
        Public Property EditAuthenticationServerInfo() As CAuthenticationServerInfo
            Get
                Return myEditAuthenticationServerInfo
            End Get
            Set(ByVal value As CAuthenticationServerInfo)
                myEditAuthenticationServerInfo = value
            End Set
        End Property

        Public WriteOnly Property OriginalAuthenticationServerInfo() As CAuthenticationServerInfo
            Set(ByVal value As CAuthenticationServerInfo)
                myOriginalAuthenticationServerInfo = value
            End Set
        End Property

#End Region

#Region " 初期化 "

        ''' <summary>
        ''' Runs once from the constructor, before the caller has assigned the entry, so it touches
        ''' only controls and device data. Loading the entry's values is left to ObjectToGUI at Load
        ''' time.
        ''' </summary>
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV751.CDevice)
            ' ParameterInfoの設定
            myParameterInfo = _ParameterInfo
            ' GUI用情報を設定
            myDeviceInfo = _DeviceInfo
            ' Created here so that SetFocusErrorControl can report validation errors under the
            ' parameter-supplied title.
            myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

            ' 統一ルールによるControlの設定
            CFormUtility.SetFormStyle(Me, _
                                      CFormUtility.FormSizeType.Size_600_700, _
                                      btnOK, btnCancel, Nothing, _
                                      ttlToolTip, hlpHelp, myParameterInfo.HelpFolderPath, _
                                      True, False, True)

            ' Both label variants are captured before anything changes
            ' lblSearchAttribute_Acs.Text. Building them later would stack the suffixes, for
            ' example "Attribute*:*:".
            mySearchAttributeTitleNeccesarry = lblSearchAttribute_Acs.Text & "*:"
            mySearchAttributeTitle = lblSearchAttribute_Acs.Text & ":"

            ' Control limits are set before SetControlEnable so the enable state applies to fully
            ' configured inputs.
            InitControl()

            SetControlEnable()
        End Sub

        ''' <summary>
        ''' 画面項目の初期化
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitControl()

            ' Each input is bound to its validator definition, an allowed character class, its
            ' caption label and the shared required-marker label and tooltip.
            txtHost.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.ServerAddress, _
                                PsaInputText.ControlType.AlphabetAndNumeric, _
                                lblHost_Acs, lblNecessary, ttlToolTip)

            txtPortNumber.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.PortNo, _
                                      PsaInputText.ControlType.PortNumber, _
                                      lblPortNumber_Acs, lblNecessary, ttlToolTip)

            txtSslPortNumber.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.SslPortNo, _
                                         PsaInputText.ControlType.PortNumber, _
                                         lblSslPortNumber_Acs, lblNecessary, ttlToolTip)

            txtTimeOut.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.TimeOut, _
                                   PsaInputText.ControlType.ValueArea, _
                                   lblTimeOut_Acs, lblNecessary, ttlToolTip)

            ' The three search-base user controls take the parameter info as well and receive
            ' their label and marker in a different argument order from the plain text boxes.
            ctlSearchBase.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.SearchBase, _
                                      PsaInputText.ControlType.AlphabetAndNumeric, _
                                      ttlToolTip, lblNecessary, myParameterInfo)
            ctlSearchBase2.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.SearchBase2, _
                                       PsaInputText.ControlType.AlphabetAndNumeric, _
                                       ttlToolTip, lblNecessary, myParameterInfo)
            ctlSearchBase3.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.SearchBase3, _
                                       PsaInputText.ControlType.AlphabetAndNumeric, _
                                       ttlToolTip, lblNecessary, myParameterInfo)

            CCheckBox.InitControl(chkSslOn_Acs, ttlToolTip)

            ' The combo is configured first and then filled. The item list depends on the device's
            ' FIPS mode, so a FIPS device can offer a reduced method list.
            CComboBox.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.AuthenticationMethod, _
                                  cmbAuthMethod, lblAuthMethod_Acs, ttlToolTip)

            CFormUtility.SetComboBoxItem(cmbAuthMethod, _
                                         CAuthServerSetting.GetLdapAuthenticationItemList(myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable))

            txtSearchAttribute.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.SearchAttribute, _
                                            PsaInputText.ControlType.AlphabetAndNumeric, _
                                            lblSearchAttribute_Acs, lblNecessary, ttlToolTip)

            txtUser.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.SearchAttributeAuth.User, _
                                                                            PsaInputText.ControlType.All, _
                                                                            lblUser, lblNecessary, ttlToolTip)

            txtPassword.InitControl(Validater.DefAuth_AuthSettingServerInfo.LdapServerInfo.SearchAttributeAuth.Password, _
                                                                            PsaInputText.ControlType.All, _
                                                                            lblPassword, lblNecessary, ttlToolTip)

        End Sub


#End Region

#Region " データ設定 "

        ''' <summary>
        ''' Load-time counterpart of GUIToObject. Setting cmbAuthMethod.SelectedValue and
        ''' chkSearchAttributeAuth.Checked here can raise their change events, which run
        ''' SetControlEnable with the loaded values.
        ''' </summary>
        Private Sub ObjectToGUI()

            ' For a slot that holds no entry yet, only the fields listed below are reset to the
            ' values of a fresh CLdapServerInfo. The server address, search bases, search ranges
            ' and search attribute keep whatever the object already carried.
            If Not myEditAuthenticationServerInfo.IsEntry() Then
                Dim DefaultInfo As CLdapServerInfo = New CLdapServerInfo
                myEditAuthenticationServerInfo.LdapServerInfo.AuthenticationMethod = DefaultInfo.AuthenticationMethod
                myEditAuthenticationServerInfo.LdapServerInfo.PortNo = DefaultInfo.PortNo
                myEditAuthenticationServerInfo.LdapServerInfo.IsSslOn = DefaultInfo.IsSslOn
                myEditAuthenticationServerInfo.LdapServerInfo.SslPortNo = DefaultInfo.SslPortNo
                myEditAuthenticationServerInfo.LdapServerInfo.TimeOut = DefaultInfo.TimeOut
                myEditAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.IsEnable = DefaultInfo.SearchAttributeAuth.IsEnable
                myEditAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.User = DefaultInfo.SearchAttributeAuth.User
                myEditAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.Password = DefaultInfo.SearchAttributeAuth.Password

            End If


            ' Me.Text is used as a format string whose placeholder receives the entry index padded
            ' to two digits. Example: Index "3" gives "03", and "12" stays "12".
            Me.Text = String.Format(Me.Text, myEditAuthenticationServerInfo.Index.PadLeft(2, "0"c))

            txtHost.Text = myEditAuthenticationServerInfo.LdapServerInfo.ServerAddress
            chkSslOn_Acs.Checked = myEditAuthenticationServerInfo.LdapServerInfo.IsSslOn
            txtPortNumber.Text = myEditAuthenticationServerInfo.LdapServerInfo.PortNo
            txtSslPortNumber.Text = myEditAuthenticationServerInfo.LdapServerInfo.SslPortNo
            ' 暗号化方式
            If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable Then
                ' FIPSモードがONの場合、SIMPLEを選択
                cmbAuthMethod.SelectedValue = "Simple"
            Else
                ' FIPSモードがOFFの場合、設定データから反映
                cmbAuthMethod.SelectedValue = myEditAuthenticationServerInfo.LdapServerInfo.AuthenticationMethod
            End If

            ' intSearchRange is a Boolean despite its name. It is True only for the exact string
            ' "EntireTree", so any other stored value selects the one-level option.
            txtTimeOut.Text = myEditAuthenticationServerInfo.LdapServerInfo.TimeOut
            Dim intSearchRange As Boolean = False
            If myEditAuthenticationServerInfo.LdapServerInfo.SearchRange = "EntireTree" Then
                intSearchRange = True
            End If

            ' The first two arguments are complementary, so exactly one of the two range choices
            ' is set.
            ctlSearchBase.SetData(intSearchRange, Not (intSearchRange), myEditAuthenticationServerInfo.LdapServerInfo.SearchBase, True)

            ' The flag is reset before each reuse; otherwise a True from search base 1 would carry
            ' over into bases 2 and 3.
            intSearchRange = False
            If myEditAuthenticationServerInfo.LdapServerInfo.SearchRange2 = "EntireTree" Then
                intSearchRange = True
            End If

            ctlSearchBase2.SetData(intSearchRange, Not (intSearchRange), myEditAuthenticationServerInfo.LdapServerInfo.SearchBase2, True)

            intSearchRange = False
            If myEditAuthenticationServerInfo.LdapServerInfo.SearchRange3 = "EntireTree" Then
                intSearchRange = True
            End If

            ctlSearchBase3.SetData(intSearchRange, Not (intSearchRange), myEditAuthenticationServerInfo.LdapServerInfo.SearchBase3, True)

            ' 検索属性
            txtSearchAttribute.Text = myEditAuthenticationServerInfo.LdapServerInfo.SearchAttribute

            '検索属性による認証を有効にする。
            chkSearchAttributeAuth.Checked = myEditAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.IsEnable
            'ログイン名
            txtUser.Text = myEditAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.User
            'パスワード
            txtPassword.Text = myEditAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.Password

            'イベントハンドラー再設定
            AddHandler cmbAuthMethod.SelectionChangeCommitted, AddressOf Me.cmbAuthMethod_Changed

        End Sub

        ''' <summary>
        ''' Copies every editable control into the given object without validating anything. The
        ''' three search ranges are mapped back to "EntireTree" or "OneHierarchy", mirroring the
        ''' reading in ObjectToGUI.
        ''' </summary>
        Private Sub GUIToObject(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo)
            'サーバーアドレス
            objAuthenticationServerInfo.LdapServerInfo.ServerAddress = txtHost.Text
            'SSL ON
            objAuthenticationServerInfo.LdapServerInfo.IsSslOn = chkSslOn_Acs.Checked
            'ポート番号
            objAuthenticationServerInfo.LdapServerInfo.PortNo = txtPortNumber.Text
            'SSLポート番号
            objAuthenticationServerInfo.LdapServerInfo.SslPortNo = txtSslPortNumber.Text
            '認証方式
            objAuthenticationServerInfo.LdapServerInfo.AuthenticationMethod = Convert.ToString(cmbAuthMethod.SelectedValue)
            'タイムアウト
            objAuthenticationServerInfo.LdapServerInfo.TimeOut = txtTimeOut.Text
            ' 検索ベース1
            objAuthenticationServerInfo.LdapServerInfo.SearchBase = ctlSearchBase.txtData.Text
            ' Only the subtree option counts here; if neither radio button is checked, the range
            ' is saved as "OneHierarchy".
            If ctlSearchBase.rdoSubTree.Checked = True Then
                objAuthenticationServerInfo.LdapServerInfo.SearchRange = "EntireTree"
            Else
                objAuthenticationServerInfo.LdapServerInfo.SearchRange = "OneHierarchy"
            End If
            ' 検索ベース2
            objAuthenticationServerInfo.LdapServerInfo.SearchBase2 = ctlSearchBase2.txtData.Text
            If ctlSearchBase2.rdoSubTree.Checked = True Then
                objAuthenticationServerInfo.LdapServerInfo.SearchRange2 = "EntireTree"
            Else
                objAuthenticationServerInfo.LdapServerInfo.SearchRange2 = "OneHierarchy"
            End If

            ' 検索ベース3
            objAuthenticationServerInfo.LdapServerInfo.SearchBase3 = ctlSearchBase3.txtData.Text
            If ctlSearchBase3.rdoSubTree.Checked = True Then
                objAuthenticationServerInfo.LdapServerInfo.SearchRange3 = "EntireTree"
            Else
                objAuthenticationServerInfo.LdapServerInfo.SearchRange3 = "OneHierarchy"
            End If

            '検索属性
            objAuthenticationServerInfo.LdapServerInfo.SearchAttribute = txtSearchAttribute.Text

            '検索属性による認証を有効にする。
            objAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.IsEnable = chkSearchAttributeAuth.Checked
            'ログイン名
            objAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.User = txtUser.Text
            'パスワード
            objAuthenticationServerInfo.LdapServerInfo.SearchAttributeAuth.Password = txtPassword.Text

        End Sub


#End Region

#Region " 画面アクション "

        ''' <summary>
        ''' 画面ロード時の処理
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub FSingleEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' Runs at Load rather than in the constructor, because the caller sets
            ' EditAuthenticationServerInfo only after constructing the form.
            ObjectToGUI()
        End Sub

        ''' <summary>
        ''' Click: OK
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
            'Validate
            Dim strErrorResource As String = ""

            ' The edit object is overwritten before validation, so it holds the control values
            ' even when validation fails and the dialog stays open.
            GUIToObject(myEditAuthenticationServerInfo)

            ' Index is a one-based string while the validator takes a zero-based position in the
            ' device's server list. Example: Index "3" is passed as 2. The list is passed so that
            ' the entry can be checked against the other servers.
            If CAuthServerSetting.Validator(myEditAuthenticationServerInfo, _
                                Convert.ToInt32(myEditAuthenticationServerInfo.Index) - 1, _
                                    myDeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList, _
                                          strErrorResource) = False Then

                ' On failure strErrorResource carries the message resource that
                ' SetFocusErrorControl displays.
                SetFocusErrorControl(strErrorResource)
                ' Returns without setting DialogResult, so the modal dialog stays open for
                ' correction.
                Return
            End If

            ' ダイアログ結果設定
            Me.DialogResult = DialogResult.OK

        End Sub

        ''' <summary>
        ''' Click: キャンセル
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            ' ダイアログ結果設定
            Me.DialogResult = DialogResult.Cancel
        End Sub

        ''' <summary>
        ''' 画面キーダウン時の処理
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

            ' Alt+F4 is routed through the Cancel button so that closing by keyboard also sets
            ' DialogResult to Cancel.
            Select Case e.KeyCode
                Case Keys.F4
                    If e.Alt = True Then
                        btnCancel.PerformClick()
                    End If
            End Select

        End Sub


        ''' <summary>
        ''' 認証方式変更イベントハンドラー
        '''  </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub cmbAuthMethod_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAuthMethod.SelectedValueChanged
            ' 認証方式Selected changeイベント
            If Not IsNothing(cmbAuthMethod.SelectedValue) Then
                ' Any value other than "Simple" clears the flag. A null SelectedValue leaves the
                ' previous flag unchanged, but the enable state is still refreshed below.
                If cmbAuthMethod.SelectedValue.ToString = "Simple" Then
                    mySearchAttributeTitleEnable = True
                Else
                    mySearchAttributeTitleEnable = False
                End If
            End If
            ' Applies the new flag at once, enabling or disabling the search-attribute
            ' authentication checkbox and its user and password inputs.
            SetControlEnable()
        End Sub

        ''' <summary>
        ''' Method: SetSearchAttributeEnable
        ''' Create Date: 2009/08/24
        ''' </summary>
        ''' <param name="strAuthMethod"></param>
        ''' <remarks></remarks>
        Private Sub SetSearchAttributeEnable(ByVal strAuthMethod As String)
            ' Only the exact value "Sasl" enables the attribute box and shows the required-marker
            ' caption. Every other value disables the box and shows the plain caption.
            If strAuthMethod = "Sasl" Then
                ' SASLの場合入力可
                Me.txtSearchAttribute.Enabled = True
                Me.lblSearchAttribute_Acs.Text = mySearchAttributeTitleNeccesarry
            Else
                ' SIMPLEの場合入力不可
                Me.txtSearchAttribute.Enabled = False
                Me.lblSearchAttribute_Acs.Text = mySearchAttributeTitle
            End If
        End Sub

        ''' <summary>
        ''' Eventhandler: chkSearchAttributeAuth
        ''' Create Date: 2009/08/24
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub chkSearchAttributeAuth_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSearchAttributeAuth.CheckedChanged
            SetControlEnable()
        End Sub

        ''' <summary>
        ''' Method: SetFocusErrorControl
        ''' Create Date: 2008/08/25
        ''' Description: Validater用メソッド
        ''' Validaterの出力するエラー返却ルールに応じてメッセージボックス表示し、フォーカスをセットする
        ''' </summary>
        ''' <param name="strErrorResource">Validater出力エラーリソース</param>
        ''' <remarks></remarks>
        Private Sub SetFocusErrorControl(ByVal strErrorResource As String)

            ' Selects the control to focus from the error item that Validater exposes after
            ' validation, not from strErrorResource. The Constant.Fixed values map one to one onto
            ' the form's inputs.
            Select Case Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO
                ' Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFOマッピング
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
                ' An error item with no matching control still leaves focus on the form, on the OK
                ' button.
                Case Else
                    btnOK.Focus()
            End Select

            ' The message box is shown after focus is set, so the user returns to the offending
            ' field once the box is dismissed.
            myMessageBox.ShowErrorMsgBackDetail(strErrorResource, _
                                                Validater.ErrorFormatPatternValue)
        End Sub

        ''' <summary>
        ''' Click: ヘルプ
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            ' Opens help through the hlpHelp provider configured in SetFormStyle with the
            ' parameter help folder.
            CFormUtility.DoShowHelp(Me, hlpHelp)
        End Sub

        ''' <summary>
        ''' 画面キーダウン時の処理
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub FEditLDAP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
            ' Second handler on the same KeyDown event with the same Alt+F4 test.
            Select Case e.KeyCode
                Case Keys.F4
                    If e.Alt = True Then
                        btnCancel.PerformClick()
                    End If
            End Select
        End Sub

#End Region

#Region " 画面項目の設定 "
        ''' <summary>
        ''' Method: SetControlEnable
        ''' Create Date: 2009/08/12
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub SetControlEnable()
            ' The device-level permission is checked first. When it is off, the user and password
            ' controls stay disabled whatever method is selected or the checkbox state.
            If myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.IsSearchAttributeAuthPermission Then
                Me.chkSearchAttributeAuth.Enabled = mySearchAttributeTitleEnable
                ' User and password follow the method flag only while the checkbox is ticked.
                ' Example: permission on, "Simple" selected and checkbox ticked enables them; the
                ' same state with "Sasl" disables them.
                If chkSearchAttributeAuth.Checked = True Then
                    Me.lblUser.Enabled = mySearchAttributeTitleEnable
                    Me.txtUser.Enabled = mySearchAttributeTitleEnable
                    Me.lblPassword.Enabled = mySearchAttributeTitleEnable
                    Me.txtPassword.Enabled = mySearchAttributeTitleEnable
                Else
                    ' An unticked checkbox disables user and password even when "Simple" is
                    ' selected.
                    Me.lblUser.Enabled = False
                    Me.txtUser.Enabled = False
                    Me.lblPassword.Enabled = False
                    Me.txtPassword.Enabled = False
                End If
            Else

                ' Without the device permission the checkbox itself is disabled as well, so its
                ' value can only come from the loaded data.
                chkSearchAttributeAuth.Enabled = False
                lblUser.Enabled = False
                txtUser.Enabled = False
                lblPassword.Enabled = False
                txtPassword.Enabled = False

            End If
        End Sub
#End Region

    End Class
End Namespace
