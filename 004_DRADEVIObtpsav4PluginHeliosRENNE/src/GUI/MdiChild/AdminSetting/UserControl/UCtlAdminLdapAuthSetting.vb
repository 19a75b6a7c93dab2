' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define


Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminLdapAuthSetting

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

    Public Property TitleAuthMode() As String
        Get
            Return lblAuthType_Acs.Text
        End Get
        Set(ByVal strValue As String)
            lblAuthType_Acs.Text = strValue
        End Set
    End Property

    Public Property TitleUserName() As String
        Get
            Return lblUserName_Acs.Text
        End Get
        Set(ByVal strValue As String)
            lblUserName_Acs.Text = strValue
        End Set
    End Property

    Public Property TitleEnablePassword() As String
        Get
            Return chkEnablePassword_Acs.Text
        End Get
        Set(ByVal strValue As String)
            chkEnablePassword_Acs.Text = strValue
        End Set
    End Property

    Public Property TitlePassword() As String
        Get
            Return lblPassword_Acs.Text
        End Get
        Set(ByVal strValue As String)
            lblPassword_Acs.Text = strValue
        End Set
    End Property

    Public Property TitleDomainName() As String
        Get
            Return lblDomainName_Acs.Text
        End Get
        Set(ByVal strValue As String)
            lblDomainName_Acs.Text = strValue
        End Set
    End Property

    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal value As String)
            lblDetail.Text = value
        End Set
    End Property

#Region "コントロールへのデータ設定"
    ''' <summary>
    ''' Expects AuthenticationUserList to hold at least one entry; only entry 0 is read here and
    ''' written by GetData. The text boxes and check box are filled before SetEnabled, so their
    ''' TextChanged handlers copy non-empty values into the myRe* fields that SetTextBoxValue writes
    ''' back, and the password field's enabled state follows the loaded check state. Each assignment
    ''' also raises DataChanged.
    ''' </summary>
    Public Sub SetData(ByVal _LdapServer As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CLdapServer)
        cmbAuthenticationType.SelectedValue = _LdapServer.AuthenticationMethod
        txtUserName.Text = _LdapServer.AuthenticationUserList(0).User
        chkEnablePassword_Acs.Checked = _LdapServer.AuthenticationUserList(0).IsPasswordEnable
        txtPassword.Text = _LdapServer.AuthenticationUserList(0).Password
        txtDomainName.Text = _LdapServer.AuthenticationUserList(0).DomainName
        ' The myInit* values are what GetData and GetValue report for any field that is disabled,
        ' and for every field when this control is disabled.
        myInitAuthenticationType = _LdapServer.AuthenticationMethod
        myInitUserName = _LdapServer.AuthenticationUserList(0).User
        myInitIsPasswordEnable = _LdapServer.AuthenticationUserList(0).IsPasswordEnable
        myInitPassword = _LdapServer.AuthenticationUserList(0).Password
        myInitDomainName = _LdapServer.AuthenticationUserList(0).DomainName
        myAuth = _LdapServer.AuthenticationMethod
        SetEnabled(_LdapServer.AuthenticationMethod)
    End Sub

#End Region

#Region "チェックボックス状態に応じて、コントロールにROデータ設定"

    ''' <summary>
    ''' A disabled control reports the loaded value, not its on-screen text. Choosing Anonymous
    ''' blanks the boxes, yet the stored user name, password and domain are still returned.
    ''' </summary>
    Private Function GetDispAuthenticationType() As String
        If cmbAuthenticationType.Enabled Then
            Return Convert.ToString(cmbAuthenticationType.SelectedValue)
        Else
            Return myInitAuthenticationType
        End If
    End Function

    Private Function GetDispUserName() As String
        If txtUserName.Enabled Then
            Return txtUserName.Text
        Else
            Return myInitUserName
        End If
    End Function


    Private Function GetDispIsPasswordEnable() As Boolean
        If chkEnablePassword_Acs.Enabled Then
            Return chkEnablePassword_Acs.Checked
        Else
            Return myInitIsPasswordEnable
        End If
    End Function

    Private Function GetDispPassword() As String
        If txtPassword.Enabled Then
            Return txtPassword.Text
        Else
            Return myInitPassword
        End If
    End Function

    Private Function GetDispDomainName() As String
        If txtDomainName.Enabled Then
            Return txtDomainName.Text
        Else
            Return myInitDomainName
        End If
    End Function

#End Region

#Region "Spreadへのデータ設定"
    ''' <summary>
    ''' The object is changed in place, so the caller's instance is updated.
    ''' </summary>
    Public Sub GetData(ByRef _LdapServer As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CLdapServer)
        If Me.Enabled = True Then
            _LdapServer.AuthenticationMethod = GetDispAuthenticationType()
            _LdapServer.AuthenticationUserList(0).User = GetDispUserName()
            _LdapServer.AuthenticationUserList(0).IsPasswordEnable = GetDispIsPasswordEnable()
            _LdapServer.AuthenticationUserList(0).Password = GetDispPassword()
            _LdapServer.AuthenticationUserList(0).DomainName = GetDispDomainName()
        Else
            _LdapServer.AuthenticationMethod = myInitAuthenticationType
            _LdapServer.AuthenticationUserList(0).User = myInitUserName
            _LdapServer.AuthenticationUserList(0).IsPasswordEnable = myInitIsPasswordEnable
            _LdapServer.AuthenticationUserList(0).Password = myInitPassword
            _LdapServer.AuthenticationUserList(0).DomainName = myInitDomainName
        End If
    End Sub

    ''' <summary>
    ''' The method part uses the combo box's display text, not its SelectedValue. Child controls
    ''' report Enabled as False while this control is disabled, so on that path only the method
    ''' appears.
    ''' </summary>
    Public Function GetText() As String
        If Me.Enabled = True OrElse CConst.GetDoDispValueOnSpread(Me.myDispSpread) = True Then
            Dim strValue As String = ""
            Dim strAuthentication As String = GetTextAuthentication()

            strValue = strValue & Me.myAuthenticationTitle & "=" & cmbAuthenticationType.Text
            If strAuthentication <> "" Then
                strValue = strValue & ", " & strAuthentication
            End If

            Return strValue
        Else
            Return Me.myParameterInfo.GetNoSettingMessage()
        End If
    End Function

    ''' <summary>
    ''' The user part comes first without a leading separator. The check box is enabled exactly when
    ''' the user name is, and the domain is disabled only together with it, so the result never
    ''' starts with ", ".
    ''' </summary>
    Private Function GetTextAuthentication() As String
        Dim strValue As String = ""

        If txtUserName.Enabled = True Then
            strValue = strValue & Me.myUserNameTitle & "=" & txtUserName.Text
        End If

        If chkEnablePassword_Acs.Enabled = True Then
            If chkEnablePassword_Acs.Checked = True Then
                strValue = strValue & ", " & Me.myParameterInfo.PasswordEnableMessage
            Else
                strValue = strValue & ", " & Me.myParameterInfo.PasswordDisableMessage
            End If
        End If

        If txtDomainName.Enabled = True Then
            strValue = strValue & ", " & myDomainNameTitle & "=" & txtDomainName.Text
        End If

        Return strValue
    End Function

    ''' <summary>
    ''' The fields are joined with commas without quoting. ("Simple", "admin", True, "pw", "") gives
    ''' "Simple,admin,True,pw,", and a value that contains a comma changes the field count.
    ''' </summary>
    Public Function CreateValueList(ByVal _AuthenticationType As String, _
                                    ByVal _UserName As String, _
                                    ByVal _EnablePassword As Boolean, _
                                    ByVal _Password As String, _
                                    ByVal _DomainName As String) As String
        Dim strValue As String = ""

        strValue = strValue & _AuthenticationType & ","
        strValue = strValue & _UserName & "," & System.Convert.ToString(_EnablePassword) & "," & _Password & "," & _DomainName

        Return strValue
    End Function

    Public Function GetValue() As String

        If Me.Enabled = True Then
            Return CreateValueList(GetDispAuthenticationType(), GetDispUserName(), GetDispIsPasswordEnable(), GetDispPassword(), GetDispDomainName())
        Else
            Return CreateValueList(myInitAuthenticationType, myInitUserName, myInitIsPasswordEnable, myInitPassword, myInitDomainName)
        End If

    End Function

    ''' <summary>
    ''' Remembered texts are restored and then cleared per method before the enabled states are
    ''' applied.
    ''' </summary>
    Private Sub SetEnabled(ByVal strAuthenticationType As String)
        Dim blnUserNameEnabled As Boolean
        Dim blnPasswordEnabled As Boolean
        Dim blnDomainNameEnabled As Boolean

        SetTextBoxValue(strAuthenticationType)

        '認証方式選択時のコントロールの表示可否設定が必要なため、個々にSwitchで判定処理をする。
        Select Case strAuthenticationType
            Case "Anonymous"     '匿名
                blnUserNameEnabled = False
                blnPasswordEnabled = False
                blnDomainNameEnabled = False
            Case "ActiveDirectory"
                blnUserNameEnabled = True
                ' The password field is enabled only when the method takes a user name and the
                ' check box is ticked.
                blnPasswordEnabled = chkEnablePassword_Acs.Checked
                blnDomainNameEnabled = True
            Case "Simple"
                blnUserNameEnabled = True
                blnPasswordEnabled = chkEnablePassword_Acs.Checked
                blnDomainNameEnabled = False
            Case "Sasl"
                blnUserNameEnabled = True
                blnPasswordEnabled = chkEnablePassword_Acs.Checked
                blnDomainNameEnabled = False
            ' Any other method enables every field, as for ActiveDirectory.
            Case Else
                blnUserNameEnabled = True
                blnPasswordEnabled = chkEnablePassword_Acs.Checked
                blnDomainNameEnabled = True
        End Select


        lblUserName_Acs.Enabled = blnUserNameEnabled
        txtUserName.Enabled = blnUserNameEnabled
        ' The check box follows the user name, so under Anonymous the password cannot be switched
        ' on.
        chkEnablePassword_Acs.Enabled = blnUserNameEnabled
        SetPasswordControlEnabled(blnPasswordEnabled)
        lblDomainName_Acs.Enabled = blnDomainNameEnabled
        txtDomainName.Enabled = blnDomainNameEnabled

    End Sub

    Private Sub SetPasswordControlEnabled(ByVal blnEnabledPassword As Boolean)
        lblPassword_Acs.Enabled = blnEnabledPassword
        txtPassword.Enabled = blnEnabledPassword
    End Sub
#End Region

    Private Sub cmbAuthenticationType_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetEnabled(Convert.ToString(cmbAuthenticationType.SelectedValue))
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Empty text is not recorded, so blanking a field for Anonymous keeps the last value, and
        ' choosing another method restores it.
        If txtPassword.Text IsNot Nothing And txtPassword.Text.Length > 0 Then
            myRePassword = txtPassword.Text
        End If

        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtUserName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If txtUserName.Text IsNot Nothing And txtUserName.Text.Length > 0 Then
            myReUserName = txtUserName.Text
        End If

        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkEnable_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This only toggles the password controls; the user name and domain keep their
        ' method-based state.
        SetPasswordControlEnabled(chkEnablePassword_Acs.Checked)
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtDomainName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If txtDomainName.Text IsNot Nothing And txtDomainName.Text.Length > 0 Then
            myReDomainName = txtDomainName.Text
        End If

        RaiseEvent DataChanged(Me, e)
    End Sub

    Public Sub InitControl(ByVal objDefineLdapCServer As Define.Objects.DeviceInfoDetail.Parameter.Ldap.CServer, _
                           ByVal aryComboList As ArrayList, _
                           ByVal objParameterInfo As CParameterInfo, _
                           ByRef objToolTip As ToolTip, _
                           Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)

        'コントロールのラベルデータを呼ぶときに使用するダミーLabelを定義
        Dim lblUserName As Label = Nothing
        Dim lblPassword As Label = Nothing
        Dim lblDomainName As Label = Nothing

        'コントロールの初期値設定
        CFormUtility.SetComboBoxItem(cmbAuthenticationType, aryComboList)
        myParameterInfo = objParameterInfo
        '初期化処理共通化
        UserComponent.CComboBox.InitControl(objDefineLdapCServer.AuthenticationMethod, cmbAuthenticationType, lblAuthType_Acs, objToolTip)
        UserComponent.CCheckBox.InitControl(chkEnablePassword_Acs, objToolTip)

        'Text
        txtUserName.InitControl(objDefineLdapCServer.AuthenticationUserList.AuthenticationUser.User, UserComponent.PsaInputText.ControlType.Yomigana, _
                                lblUserName_Acs, lblUserName, objToolTip)
        txtPassword.InitControl(objDefineLdapCServer.AuthenticationUserList.AuthenticationUser.Password, UserComponent.PsaInputText.ControlType.Yomigana, _
                                lblPassword_Acs, lblPassword, objToolTip)

        txtDomainName.InitControl(objDefineLdapCServer.AuthenticationUserList.AuthenticationUser.DomainName, UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, _
                                  lblDomainName_Acs, lblDomainName, objToolTip)

        'プロパティで使用する文字列をResourceから取得
        myAuthenticationTitle = CResource.GetResource("ColumnName_LdapAuthMethod", "", "")
        myUserNameTitle = CResource.GetResource("ColumnName_LdapUserName", "", "")
        myDomainNameTitle = CResource.GetResource("ColumnName_LdapDomainName", "", "")

        myDispSpread = enmDispSpread

        ' The handler is attached here rather than in the designer, so a selection change before
        ' this call does not run SetEnabled. Each call adds another handler, and every selection
        ' change then runs SetEnabled and raises DataChanged once per call.
        AddHandler cmbAuthenticationType.SelectedValueChanged, _
            AddressOf cmbAuthenticationType_SelectedValueChanged

    End Sub


    ''' <summary>
    ''' The boxes are refilled from the remembered values before clearing, so switching from
    ''' Anonymous back to another method brings the earlier entries back.
    ''' </summary>
    Private Sub SetTextBoxValue(ByVal strLdapAuthMethod As String)
        txtUserName.Text = myReUserName
        txtPassword.Text = myRePassword
        txtDomainName.Text = myReDomainName

        '認証無しの場合は、ログイン名、パスワード、ドメインは空に設定する。
        If strLdapAuthMethod = "Anonymous" Then
            txtUserName.Text = ""
            txtPassword.Text = ""
            txtDomainName.Text = ""
            '認証方式がシンプル認証の場合はドメインは空にする
        ElseIf strLdapAuthMethod = "Simple" Then
            txtDomainName.Text = ""
            '認証方式がSasl認証の場合はドメインは空にする（上書きなのでここで処理する）
        ElseIf strLdapAuthMethod = "Sasl" Then
            txtDomainName.Text = ""
        End If

    End Sub

#Region "private変数"
    '認証タイトル
    Private myAuthenticationTitle As String
    'ログイン名タイトル
    Private myUserNameTitle As String


    Private myDomainNameTitle As String
    'ParameterInfo設定値
    Private myParameterInfo As CParameterInfo

    'Spread非表示時の扱い
    Private myDispSpread As CConst.DoDispValueOnSpread

    Private myInitAuthenticationType As String
    Private myInitUserName As String
    Private myInitIsPasswordEnable As Boolean
    Private myInitPassword As String
    Private myInitDomainName As String

    '再設定用（TextBox用）
    Private myReDomainName As String
    Private myReUserName As String
    Private myRePassword As String

    '再設定用（ComboBox用）
    Private myAuth As String
#End Region

End Class
End Namespace
