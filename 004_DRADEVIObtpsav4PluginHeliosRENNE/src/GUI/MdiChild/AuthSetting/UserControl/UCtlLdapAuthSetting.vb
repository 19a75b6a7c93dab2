' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports System.DirectoryServices.Protocols

Namespace GUI.MdiChild.AuthSetting.UserControl
    ''' <summary>
    ''' This holds the values given to SetData as originals. Any part that is disabled, or the whole
    ''' control when disabled, reports those originals instead of the screen contents.
    ''' </summary>
    Public Class UCtlLdapAuthSetting

        Public Sub New()
            MyBase.New()

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            '変更を開始します。

            '変更を完了します。
        End Sub

#Region "定数"
        Private myParameterInfo As CParameterInfo
        Private myAuthenticationTitle As String     '認証方式

        Private myUserNameTitle As String             'ユーザー名
        Private myDomainNameTitle As String           'ドメイン名

        Private myOriginalAuth As String           '認証方式（SSL/TLS使用有無の状態をも含んだ値）
        Private myOriginalUserValue As String       'ユーザー名
        Private myOriginalPassValue As String       'パスワード
        Private myOriginalDomainValue As String     'ドメイン名

        Private myUserText As String
        Private myPassText As String
        Private myDomainText As String

#End Region

#Region "プロパティ"


        Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

        Public Property TitleAuthMode() As String
            Get
                Return Me.lblAuthType_Acs.Text
            End Get
            Set(ByVal value As String)
                Me.lblAuthType_Acs.Text = value
            End Set

        End Property
        Public Property TitleUserName() As String
            Get
                Return Me.lblUserName_Acs.Text
            End Get
            Set(ByVal value As String)
                Me.lblUserName_Acs.Text = value
            End Set

        End Property

        Public Property TitleEnablePassword() As String
            Get
                Return Me.chkEnablePassword_Acs.Text
            End Get
            Set(ByVal value As String)
                Me.chkEnablePassword_Acs.Text = value
            End Set

        End Property
        Public Property TitlePassword() As String
            Get
                Return Me.lblPassword_Acs.Text
            End Get
            Set(ByVal value As String)
                Me.lblPassword_Acs.Text = value
            End Set

        End Property
        Public Property TitleDomainName() As String
            Get
                Return Me.lblDomainName_Acs.Text
            End Get
            Set(ByVal value As String)
                Me.lblDomainName_Acs.Text = value
            End Set

        End Property


        Public Property HelpText() As String
            Get
                Return Me.lblDetail.Text
            End Get
            Set(ByVal value As String)
                Me.lblDetail.Text = value
            End Set

        End Property

#End Region

#Region "メソッド"

        ''' <summary>
        ''' 指定されたデータを設定する
        ''' </summary>
        ''' <param name="_LdapServer">指定されたデータ</param>
        ''' <remarks></remarks>
        Public Sub SetData(ByVal _LdapServer As DataObjectV719.Device.UserAuth.Parameter.CLdapUser, ByVal _AuthenticationMethod As String, Optional ByVal _Enabled As Boolean = True)

            ' While disabled, GetData and GetValue return the values passed here instead of
            ' anything shown on screen.
            Me.Enabled = _Enabled

            '認証方式リストの値選択
            Me.cmbAuthenticationType.SelectedValue = _AuthenticationMethod
            ' Assigning SelectedValue can raise SelectedValueChanged once InitControl has attached
            ' the handler. That runs SetEnabled and raises DataChanged before the originals below
            ' are updated.
            myOriginalAuth = _AuthenticationMethod

            '認証方式によるテキスト有効・無効の設定
            Me.SetEnabled(_AuthenticationMethod)

            'ユーザー名
            Me.txtUserName.Text = _LdapServer.User
            myOriginalUserValue = _LdapServer.User

            'パスワード
            Me.txtPassword.Text = _LdapServer.Password
            myOriginalPassValue = _LdapServer.Password


            'ドメイン
            myOriginalDomainValue = _LdapServer.DomainName

            ' The domain is kept in myOriginalDomainValue for every method but is shown only for
            ' GssSpnego.
            If _AuthenticationMethod = "GssSpnego" Then
                Me.txtDomainName.Text = _LdapServer.DomainName
            Else
                Me.txtDomainName.Text = ""
            End If


        End Sub

        ''' <summary>
        ''' 認証方式によるチェックボックス,テキストの有効・無効の設定
        ''' </summary>
        ''' <param name="strAuthenticationType">LDAP認証方式</param>
        ''' <remarks></remarks>
        Private Sub SetEnabled(ByVal strAuthenticationType As String)

            Me.SetTextBoxValue(strAuthenticationType)

            Dim enableUser As Boolean
            Dim enablePassword As Boolean
            Dim enableDomain As Boolean

            ' Only GssSpnego enables the domain. Every method enables the user name, and the
            ' password follows the current checkbox state.
            Select Case strAuthenticationType

                Case "GssSpnego"               'GSS-SPNEGO
                    enableUser = True
                    enablePassword = Me.chkEnablePassword_Acs.Checked
                    enableDomain = True

                Case "Simple"                  'シンプル
                    enableUser = True
                    enablePassword = Me.chkEnablePassword_Acs.Checked
                    enableDomain = False

                Case "DigestMd5"               'DIGEST-MD5
                    enableUser = True
                    enablePassword = Me.chkEnablePassword_Acs.Checked
                    enableDomain = False

                Case Else                                       'なし
                    enableUser = True
                    enablePassword = Me.chkEnablePassword_Acs.Checked
                    enableDomain = False
            End Select

            'ユーザー
            lblUserName_Acs.Enabled = enableUser
            txtUserName.Enabled = enableUser
            ' enableUser is True in every case above, so the password checkbox is always enabled
            ' here.
            chkEnablePassword_Acs.Enabled = enableUser

            'パスワード
            Me.SetPasswordControlEnabled(enablePassword)
            'ドメイン
            lblDomainName_Acs.Enabled = enableDomain
            txtDomainName.Enabled = enableDomain

        End Sub

        ''' <summary>
        ''' Switching the method discards any edits and restores the stored originals. The domain
        ''' box is cleared unless the method is GssSpnego.
        ''' </summary>
        Private Sub SetTextBoxValue(ByVal strLdapAuthMethod As String)

            'ユーザー名
            Me.txtUserName.Text = myOriginalUserValue

            'パスワード
            Me.txtPassword.Text = myOriginalPassValue

            'ドメイン
            Me.txtDomainName.Text = myOriginalDomainValue

            ' The empty Then branch keeps the original domain for GssSpnego. Every other method
            ' shows an empty domain box.
            If strLdapAuthMethod = "GssSpnego" Then
            Else
                Me.txtDomainName.Text = ""
            End If

        End Sub


        ''' <summary>
        ''' パスワードテキストの有効・無効を設定する
        ''' </summary>
        ''' <param name="blnEnabledPassword">パスワード有効・無効</param>
        ''' <remarks></remarks>
        Private Sub SetPasswordControlEnabled(ByVal blnEnabledPassword As Boolean)
            lblPassword_Acs.Enabled = blnEnabledPassword
            txtPassword.Enabled = blnEnabledPassword
        End Sub

        Private Function GetDispAuthenticationType() As String
            ' A child's Enabled reads False while this control is disabled. So when Me.Enabled is
            ' False, each GetDisp function falls back to the stored original.
            If cmbAuthenticationType.Enabled Then
                Return Convert.ToString(cmbAuthenticationType.SelectedValue)
            End If
            Return myOriginalAuth
        End Function

        Private Function GetDispUserName() As String
            If txtUserName.Enabled Then
                Return txtUserName.Text
            End If
            Return myOriginalUserValue
        End Function

        ''' <summary>
        ''' If the checkbox is disabled, the flag is False even when it is checked.
        ''' </summary>
        Private Function GetDispIsPasswordEnable() As Boolean
            Return chkEnablePassword_Acs.Enabled AndAlso chkEnablePassword_Acs.Checked
        End Function

        Private Function GetDispPassword() As String
            If txtPassword.Enabled Then
                Return txtPassword.Text
            End If
            Return myOriginalPassValue
        End Function

        ''' <summary>
        ''' For a non-GssSpnego method the domain box is cleared and disabled, so this returns
        ''' myOriginalDomainValue rather than the blank text. The stored domain survives a round
        ''' trip through Simple or DigestMd5.
        ''' </summary>
        Private Function GetDispDomainName() As String
            If txtDomainName.Enabled Then
                Return txtDomainName.Text
            End If
            Return myOriginalDomainValue
        End Function

        ''' <summary>
        ''' This writes into the CLdapUser passed in rather than creating a new one. The caller must
        ''' pass a non-null instance.
        ''' </summary>
        Public Sub GetData(ByRef _LdapServer As DataObjectV719.Device.UserAuth.Parameter.CLdapUser, ByRef _AuthenticationMethod As String)
            If Me.Enabled Then
                _AuthenticationMethod = GetDispAuthenticationType()

                _LdapServer.User = GetDispUserName()
                Dim DispIsPasswordEnable As Boolean = GetDispIsPasswordEnable()

                _LdapServer.Password = GetDispPassword()

                _LdapServer.DomainName = GetDispDomainName()
            Else
                _AuthenticationMethod = GetDispAuthenticationType()

                _LdapServer.User = myOriginalUserValue
                _LdapServer.Password = myOriginalPassValue
                _LdapServer.DomainName = myOriginalDomainValue
            End If


        End Sub


        ''' <summary>
        ''' リスト表示用Text
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetText() As String
            ' This is the displayed item text of the list, not the SelectedValue that GetData and
            ' GetValue return.
            Return cmbAuthenticationType.Text
        End Function

        ''' <summary>
        ''' This reads myParameterInfo, so InitControl must run first. With all parts enabled the
        ''' result reads "User=abc, &lt;password message&gt;, Domain=xyz" using the resource titles.
        ''' </summary>
        Private Function GetTextAuthentication() As String
            Dim strLdapText As String = ""

            'ユーザー名
            If Me.txtUserName.Enabled Then
                ' If the user box were disabled, the text would start with ", ".
                strLdapText &= myUserNameTitle & "=" & Me.txtUserName.Text
            End If
            'パスワード有効化
            If Me.chkEnablePassword_Acs.Enabled Then
                If (Me.chkEnablePassword_Acs.Checked = True) Then
                    strLdapText &= ", " & Me.myParameterInfo.PasswordEnableMessage
                Else
                    strLdapText &= ", " & Me.myParameterInfo.PasswordDisableMessage
                End If
            End If
            'ドメイン
            If Me.txtDomainName.Enabled Then
                strLdapText &= ", " & myDomainNameTitle & "=" & Me.txtDomainName.Text
            End If

            Return strLdapText
        End Function

        Public Function GetValue() As String
            If Me.Enabled Then
                Return CreateValueList(GetDispAuthenticationType(),
                                       GetDispUserName(),
                                       GetDispIsPasswordEnable(),
                                       GetDispPassword(),
                                       GetDispDomainName)
            End If
            ' Nothing passed as a Boolean becomes False, so the disabled case always writes
            ' "False" for the password flag. It does this whatever the checkbox showed.
            Return CreateValueList(myOriginalAuth, myOriginalUserValue, Nothing, myOriginalPassValue, myOriginalDomainValue)
        End Function

        ''' <summary>
        ''' Fields are joined in a fixed order with no quoting. For example, ("GssSpnego", "u1",
        ''' True, "pw", "CORP") gives "GssSpnego,u1,True,pw,CORP". A Nothing string adds nothing, so
        ''' "Simple,u1,False,," is possible.
        ''' </summary>
        Public Function CreateValueList(ByVal _AuthenticationType As String,
                                        ByVal _ValueUserData As String,
                                        ByVal _EnablePassword As Boolean,
                                        ByVal _ValuePassData As String,
                                        ByVal _ValueDomainData As String) As String

            Dim strValue As String = ""

            strValue &= _AuthenticationType & ","
            strValue &= _ValueUserData & "," & Convert.ToString(_EnablePassword) & "," & _ValuePassData & "," & _ValueDomainData
            Return strValue
        End Function


        ''' <summary>
        ''' This also fires on programmatic changes from SetData and SetTextBoxValue, not only on
        ''' typing.
        ''' </summary>
        Private Sub txtUserData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub
        Private Sub txtPassData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub
        Private Sub txtDomainData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDomainName.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' Each overload differs only in where the authentication method and the LdapUser
        ''' definitions come from. The setup steps and their order are the same.
        ''' </summary>
        Public Sub InitControl(ByVal objDefineLdapCServer As CAuthDataSearchServerSetting,
                               ByVal aryComboList As ArrayList, ByRef objToolTip As ToolTip,
                               ByVal objParameterInfo As CParameterInfo)

            Dim lblUserNameHelpText As Label = Nothing
            Dim lblPasswordHelpText As Label = Nothing
            Dim lblDomainHelpText As Label = Nothing

            ' The list is filled before the handler is attached at the end, so on the first call
            ' filling it does not run SetEnabled.
            CFormUtility.SetComboBoxItem(Me.cmbAuthenticationType, aryComboList)
            myParameterInfo = objParameterInfo

            CComboBox.InitControl(objDefineLdapCServer.AuthenticationMethod, Me.cmbAuthenticationType, Me.lblAuthType_Acs, objToolTip)
            CCheckBox.InitControl(Me.chkEnablePassword_Acs, objToolTip)

            myUserText = CTitle.GetItemName(lblUserName_Acs.Text)
            myPassText = CTitle.GetItemName(lblPassword_Acs.Text)
            myDomainText = CTitle.GetItemName(lblDomainName_Acs.Text)
            Me.txtUserName.InitControl(objDefineLdapCServer.LdapUser.User, PsaInputText.ControlType.Yomigana, Me.lblUserName_Acs, lblUserNameHelpText, objToolTip)
            Me.txtPassword.InitControl(objDefineLdapCServer.LdapUser.Password, PsaInputText.ControlType.Yomigana, Me.lblPassword_Acs, lblPasswordHelpText, objToolTip)
            Me.txtDomainName.InitControl(objDefineLdapCServer.LdapUser.DomainName, PsaInputText.ControlType.AlphabetAndNumeric, Me.lblDomainName_Acs, lblDomainHelpText, objToolTip)

            'リスト画面表示用
            myAuthenticationTitle = CResource.GetResource("ColumnName_LdapAuthMethod", "", "")
            myUserNameTitle = CResource.GetResource("ColumnName_LdapUserName", "", "")
            myDomainNameTitle = CResource.GetResource("ColumnName_LdapDomainName", "", "")
            ' Each InitControl call adds another handler. Calling it twice on one instance runs
            ' SetEnabled twice and raises DataChanged twice per selection change.
            AddHandler cmbAuthenticationType.SelectedValueChanged,
                       New System.EventHandler(AddressOf Me.cmbAuthenticationType_SelectedValueChanged)
        End Sub

        Public Sub InitControl(ByVal objIccServerGroupServerInfo As Define.Objects.Auth.Parameter.AuthSetting.CIccServerGroupServerInfo,
                               ByVal aryComboList As ArrayList, ByRef objToolTip As ToolTip,
                               ByVal objParameterInfo As CParameterInfo)

            Dim lblUserNameHelpText As Label = Nothing
            Dim lblPasswordHelpText As Label = Nothing
            Dim lblDomainHelpText As Label = Nothing

            CFormUtility.SetComboBoxItem(Me.cmbAuthenticationType, aryComboList)
            myParameterInfo = objParameterInfo

            CComboBox.InitControl(objIccServerGroupServerInfo.AuthenticationMethod, Me.cmbAuthenticationType, Me.lblAuthType_Acs, objToolTip)
            CCheckBox.InitControl(Me.chkEnablePassword_Acs, objToolTip)

            myUserText = CTitle.GetItemName(lblUserName_Acs.Text)
            myPassText = CTitle.GetItemName(lblPassword_Acs.Text)
            myDomainText = CTitle.GetItemName(lblDomainName_Acs.Text)

            Me.txtUserName.InitControl(objIccServerGroupServerInfo.LdapUser.User, PsaInputText.ControlType.Yomigana, Me.lblUserName_Acs, lblUserNameHelpText, objToolTip)
            Me.txtPassword.InitControl(objIccServerGroupServerInfo.LdapUser.Password, PsaInputText.ControlType.Yomigana, Me.lblPassword_Acs, lblPasswordHelpText, objToolTip)
            Me.txtDomainName.InitControl(objIccServerGroupServerInfo.LdapUser.DomainName, PsaInputText.ControlType.AlphabetAndNumeric, Me.lblDomainName_Acs, lblDomainHelpText, objToolTip)

            'リスト画面表示用
            myAuthenticationTitle = CResource.GetResource("ColumnName_LdapAuthMethod", "", "")
            myUserNameTitle = CResource.GetResource("ColumnName_LdapUserName", "", "")
            myDomainNameTitle = CResource.GetResource("ColumnName_LdapDomainName", "", "")
            AddHandler cmbAuthenticationType.SelectedValueChanged,
                       New System.EventHandler(AddressOf Me.cmbAuthenticationType_SelectedValueChanged)
        End Sub

        Public Sub InitControl(ByVal objSimpleServerGroupServerInfo As Define.Objects.Auth.Parameter.AuthSetting.CSimpleServerGroupServerInfo,
                                  ByVal aryComboList As ArrayList, ByRef objToolTip As ToolTip,
                                  ByVal objParameterInfo As CParameterInfo)

            Dim lblUserNameHelpText As Label = Nothing
            Dim lblPasswordHelpText As Label = Nothing
            Dim lblDomainHelpText As Label = Nothing

            CFormUtility.SetComboBoxItem(Me.cmbAuthenticationType, aryComboList)
            myParameterInfo = objParameterInfo

            CComboBox.InitControl(objSimpleServerGroupServerInfo.AuthenticationMethod, Me.cmbAuthenticationType, Me.lblAuthType_Acs, objToolTip)
            CCheckBox.InitControl(Me.chkEnablePassword_Acs, objToolTip)

            myUserText = CTitle.GetItemName(lblUserName_Acs.Text)
            myPassText = CTitle.GetItemName(lblPassword_Acs.Text)
            myDomainText = CTitle.GetItemName(lblDomainName_Acs.Text)

            Me.txtUserName.InitControl(objSimpleServerGroupServerInfo.LdapUser.User, PsaInputText.ControlType.Yomigana, Me.lblUserName_Acs, lblUserNameHelpText, objToolTip)
            Me.txtPassword.InitControl(objSimpleServerGroupServerInfo.LdapUser.Password, PsaInputText.ControlType.Yomigana, Me.lblPassword_Acs, lblPasswordHelpText, objToolTip)
            Me.txtDomainName.InitControl(objSimpleServerGroupServerInfo.LdapUser.DomainName, PsaInputText.ControlType.AlphabetAndNumeric, Me.lblDomainName_Acs, lblDomainHelpText, objToolTip)
            'リスト画面表示用
            myAuthenticationTitle = CResource.GetResource("ColumnName_LdapAuthMethod", "", "")
            myUserNameTitle = CResource.GetResource("ColumnName_LdapUserName", "", "")
            myDomainNameTitle = CResource.GetResource("ColumnName_LdapDomainName", "", "")
            AddHandler cmbAuthenticationType.SelectedValueChanged,
                      New System.EventHandler(AddressOf Me.cmbAuthenticationType_SelectedValueChanged)
        End Sub

        ''' <summary>
        ''' 初期化
        ''' </summary>
        ''' <param name="objDefineLdapCServer"></param>
        ''' <param name="aryComboList"></param>
        ''' <param name="objToolTip"></param>
        ''' <remarks></remarks>
        Public Sub InitControl(ByVal objDefineLdapCServer As Define.Objects.Auth.Parameter.AuthSetting.CPrintEasyAuthServerSetting,
                               ByVal aryComboList As ArrayList, ByRef objToolTip As ToolTip,
                               ByVal objParameterInfo As CParameterInfo)

            Dim lblUserNameHelpText As Label = Nothing
            Dim lblPasswordHelpText As Label = Nothing

            CFormUtility.SetComboBoxItem(Me.cmbAuthenticationType, aryComboList)
            myParameterInfo = objParameterInfo
            CComboBox.InitControl(objDefineLdapCServer.AuthenticationMethod, Me.cmbAuthenticationType, Me.lblAuthType_Acs, objToolTip)
            CCheckBox.InitControl(Me.chkEnablePassword_Acs, objToolTip)

            myUserText = CTitle.GetItemName(lblUserName_Acs.Text)
            myPassText = CTitle.GetItemName(lblPassword_Acs.Text)
            myDomainText = CTitle.GetItemName(lblDomainName_Acs.Text)
            Me.txtUserName.InitControl(objDefineLdapCServer.LdapUser.User, PsaInputText.ControlType.Yomigana, Me.lblUserName_Acs, lblUserNameHelpText, objToolTip)
            Me.txtPassword.InitControl(objDefineLdapCServer.LdapUser.Password, PsaInputText.ControlType.Yomigana, Me.lblPassword_Acs, lblPasswordHelpText, objToolTip)
            Me.txtDomainName.InitControl(objDefineLdapCServer.LdapUser.DomainName, PsaInputText.ControlType.AlphabetAndNumeric, Me.lblDomainName_Acs, lblUserNameHelpText, objToolTip)

            'リスト画面表示用
            myAuthenticationTitle = CResource.GetResource("ColumnName_LdapAuthMethod", "", "")
            myUserNameTitle = CResource.GetResource("ColumnName_LdapUserName", "", "")
            myDomainNameTitle = CResource.GetResource("ColumnName_LdapDomainName", "", "")
            AddHandler cmbAuthenticationType.SelectedValueChanged,
                       New System.EventHandler(AddressOf Me.cmbAuthenticationType_SelectedValueChanged)
        End Sub

        ''' <summary>
        ''' コンボボックス選択変更イベント
        ''' ※認証方式によるテキスト有効・無効の設定
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub cmbAuthenticationType_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            ' Convert.ToString turns a Nothing SelectedValue into an empty string, which takes the
            ' Case Else path.
            Me.SetEnabled(Convert.ToString(cmbAuthenticationType.SelectedValue))

            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub chkEnablePassword_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnablePassword_Acs.CheckedChanged
            ' This has the same effect as SetPasswordControlEnabled. A checkbox change raises no
            ' DataChanged.
            txtPassword.Enabled = chkEnablePassword_Acs.Checked
            lblPassword_Acs.Enabled = chkEnablePassword_Acs.Checked
        End Sub


#End Region


    End Class
End Namespace
