' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>
''' Panel for the SNMP user settings: security level, user name, and the authentication and privacy
''' passwords, each with old and confirmation fields. Call InitControl once before SetData, then
''' read results through GetData, GetValue or GetText.
''' </summary>
Public Class UCtlAdminNamePasswordV3ReInput
    Inherits System.Windows.Forms.UserControl

#Region "定数"
#End Region

#Region "列挙定数"

    ''' <summary>
    ''' 出力モード
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum AccessType
        ''' <summary>
        ''' AccessWrite takes the implicit value 1.
        ''' </summary>
        AccessRead = 0  '読込モード
        AccessWrite          '書込モード
    End Enum
#End Region

#Region "イベント"

    ''' <summary>
    ''' データ変更イベント
    ''' </summary>
    ''' <remarks></remarks>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

#Region "変数"
    ''' <summary>
    ''' Set only in InitControl. GetText reads it when the panel is disabled, so InitControl must
    ''' run before GetText.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    Private myUserNameTitle As String
    Private mySecurityTitle As String
    Private myAccessType As AccessType
    ''' <summary>
    ''' Defaults to Yes through the optional parameter of InitControl. With Yes, GetText shows
    ''' values even while the panel is disabled.
    ''' </summary>
    Private myDispSpread As CConst.DoDispValueOnSpread

    '初期値
    Private myInitSecurityLevel As String
    ''' <summary>
    ''' Snapshot taken by the last SetData. Whatever the current level or check boxes exclude is
    ''' reported from these fields instead of from the controls, so text typed into a disabled field
    ''' never leaks out.
    ''' </summary>
    Private myInitUserName As String
    Private myInitIsAuthPasswordEnable As Boolean
    Private myInitIsPrivPasswordEnable As Boolean
    Private myInitAuthPassword As String
    Private myInitPrivPassword As String

    ''' <summary>
    ''' Filled by InitControl from resources and appended to GetText to state each check box's
    ''' setting. Before InitControl they are Nothing, and VB concatenation treats Nothing as an
    ''' empty string.
    ''' </summary>
    Private myAuthPasswordEnableMessage As String
    Private myAuthPasswordDisableMessage As String
    Private myPrivPasswordEnableMessage As String
    Private myPrivPasswordDisableMessage As String

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' UserNameを表示するLabelコントロールのTextプロパティの設定/取得を行います。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleTextUserName() As String
        Get
            Return Me.lblUserName_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblUserName_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' SecurityLevelを表示するLabelコントロールのTextプロパティの設定/取得を行います。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleTextSecurityLevel() As String
        Get
            Return Me.lblSecurityLevel_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblSecurityLevel_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' AuthPassword有効にするかを表示するCheckBoxコントロールのTextプロパティの設定/取得を行います。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleEnableAuthPassword() As String
        Get
            Return Me.chkEnableAuthPassword_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.chkEnableAuthPassword_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' PrivPassword有効にするかを表示するCheckBoxコントロールのTextプロパティの設定/取得を行います。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleEnablePrivatePassword() As String
        Get
            Return Me.chkEnablePrivatePassword_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.chkEnablePrivatePassword_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' AuthPasswordを表示するLabelコントロールのTextプロパティの設定/取得を行います。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleTextPasswordAuth() As String
        Get
            Return Me.lblAuthPassword_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblAuthPassword_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' OldAuthPasswordを表示するLabelコントロールのTextプロパティの設定/取得を行います。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleTextOldPasswordAuth() As String
        Get
            Return Me.lblAuthPasswordOld_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblAuthPasswordOld_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' ReInputAuthPasswordを表示するLabelコントロールのTextプロパティの設定/取得を行います。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleTextReInputPasswordAuth() As String
        Get
            Return Me.lblAuthPasswordRe_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblAuthPasswordRe_Acs.Text = Value
        End Set
    End Property


    ''' <summary>
    ''' PrivPasswordを表示するLabelコントロールのTextプロパティの設定/取得を行います。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleTextPasswordPriv() As String
        Get
            Return Me.lblPrivPassword_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblPrivPassword_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' OldPrivPasswordを表示するLabelコントロールのTextプロパティの設定/取得を行います。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleTextOldPasswordPriv() As String
        Get
            Return Me.lblPrivPasswordOld_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblPrivPasswordOld_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' ReInputPrivPasswordを表示するLabelコントロールのTextプロパティの設定/取得を行います。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleTextReInputPasswordPriv() As String
        Get
            Return Me.lblPrivPasswordRe_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblPrivPasswordRe_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Textプロパティの設定/取得を行います。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HelpText() As String
        Get
            Return Me.lblDetail.Text
        End Get
        Set(ByVal Value As String)
            Me.lblDetail.Text = Value
        End Set
    End Property
#End Region

#Region "publicメソッド"

    ''' <summary>
    ''' コントロールに値を設定します。
    ''' </summary>
    ''' <param name="_ValueSecurityLevel">SecurityLevel</param>
    ''' <param name="_ValueUserName">UserName</param>
    ''' <param name="_ValueAuthEnablePassword">AuthEnablePassword</param>
    ''' <param name="_ValueAuthPassword">AuthPassword</param>
    ''' <param name="_ValuePrivEnablePassword">PrivEnablePassword</param>
    ''' <param name="_ValuePrivPassword">PrivPassword</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal _ValueSecurityLevel As String, ByVal _ValueUserName As String, ByVal _ValueAuthEnablePassword As Boolean, ByVal _ValueAuthPassword As String, ByVal _ValuePrivEnablePassword As Boolean, ByVal _ValuePrivPassword As String)
        'コントロールに値を設定する
        cmbSecurityLevel.SelectedValue = _ValueSecurityLevel
        ' If InitControl has already run, the SelectedValue change above has raised
        ' SelectedValueChanged with the old check box states. These assignments raise
        ' CheckedChanged and TextChanged, so DataChanged fires several times during SetData. The
        ' final SetControlEnabled call fixes the enabled state.
        Me.txtUserName.Text = _ValueUserName
        chkEnableAuthPassword_Acs.Checked = _ValueAuthEnablePassword
        chkEnablePrivatePassword_Acs.Checked = _ValuePrivEnablePassword
        Me.txtAuthPassword.Text = _ValueAuthPassword
        Me.txtPrivPassword.Text = _ValuePrivPassword

        '初期値を設定する
        Me.myInitSecurityLevel = _ValueSecurityLevel
        Me.myInitUserName = _ValueUserName
        Me.myInitIsAuthPasswordEnable = _ValueAuthEnablePassword
        Me.myInitIsPrivPasswordEnable = _ValuePrivEnablePassword
        Me.myInitAuthPassword = _ValueAuthPassword
        Me.myInitPrivPassword = _ValuePrivPassword

        '初期設定を行う
        Me.SetControlEnabled(_ValueSecurityLevel, myInitIsAuthPasswordEnable, myInitIsPrivPasswordEnable)

    End Sub

    ''' <summary>
    ''' コントロールから値を取得します。
    ''' </summary>
    ''' <param name="_ValueSecurityLevel">SecurityLevel</param>
    ''' <param name="_ValueUserName">UserName</param>
    ''' <param name="_ValueAuthEnablePassword">AuthEnablePassword</param>
    ''' <param name="_ValueAuthPassword">AuthPassword</param>
    ''' <param name="_ValuePrivEnablePassword">PrivEnablePassword</param>
    ''' <param name="_ValuePrivPassword">PrivPassword</param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef _ValueSecurityLevel As String, ByRef _ValueUserName As String, ByRef _ValueAuthEnablePassword As Boolean, ByRef _ValueAuthPassword As String, ByRef _ValueAuthPasswordOld As String, ByRef _ValueAuthPasswordRe As String, ByRef _ValuePrivEnablePassword As Boolean, ByRef _ValuePrivPassword As String, ByRef _ValuePrivPasswordOld As String, ByRef _ValuePrivPasswordRe As String)
        ' Enabled is also False when a parent control is disabled. In that case everything comes
        ' from the snapshot.
        If Me.Enabled = True Then
            ' Convert.ToString turns a missing selection (Nothing) into an empty string. That
            ' value matches neither named case and falls into Case Else.
            _ValueSecurityLevel = Convert.ToString(cmbSecurityLevel.SelectedValue)
            Select Case _ValueSecurityLevel
                ' At level None, every value comes from the snapshot, even if the user edited the
                ' fields before switching the level. The old and confirmation outputs are always
                ' Nothing here.
                Case "None"
                    _ValueUserName = myInitUserName
                    _ValueAuthEnablePassword = myInitIsAuthPasswordEnable
                    _ValuePrivEnablePassword = myInitIsPrivPasswordEnable
                    _ValueAuthPassword = myInitAuthPassword
                    _ValuePrivPassword = myInitPrivPassword
                    _ValueAuthPasswordOld = Nothing
                    _ValuePrivPasswordOld = Nothing
                    _ValueAuthPasswordRe = Nothing
                    _ValuePrivPasswordRe = Nothing
                ' Only the authentication part is read from the controls. The privacy part is
                ' reported unchanged from the snapshot.
                Case "AuthPassword"
                    _ValueUserName = txtUserName.Text
                    _ValueAuthEnablePassword = chkEnableAuthPassword_Acs.Checked
                    If _ValueAuthEnablePassword = True Then
                        _ValueAuthPassword = txtAuthPassword.Text
                        _ValueAuthPasswordOld = txtAuthPasswordOld.Text
                        _ValueAuthPasswordRe = txtAuthPasswordRe.Text
                    Else
                        ' With the check box cleared, the stored password is kept and the old and
                        ' confirmation values are Nothing. A caller can use Nothing to tell that
                        ' no password change was requested.
                        _ValueAuthPassword = myInitAuthPassword
                        _ValueAuthPasswordOld = Nothing
                        _ValueAuthPasswordRe = Nothing

                    End If
                    _ValuePrivEnablePassword = myInitIsPrivPasswordEnable
                    _ValuePrivPassword = myInitPrivPassword
                    _ValuePrivPasswordOld = Nothing
                    _ValuePrivPasswordRe = Nothing
                ' Covers AuthPrivPassword and any other value, including an empty selection.
                Case Else
                    _ValueUserName = txtUserName.Text
                    _ValueAuthEnablePassword = chkEnableAuthPassword_Acs.Checked
                    If _ValueAuthEnablePassword = True Then
                        _ValueAuthPassword = txtAuthPassword.Text
                        _ValueAuthPasswordOld = txtAuthPasswordOld.Text
                        _ValueAuthPasswordRe = txtAuthPasswordRe.Text
                    Else
                        _ValueAuthPassword = myInitAuthPassword
                        _ValueAuthPasswordOld = Nothing
                        _ValueAuthPasswordRe = Nothing

                    End If
                    _ValuePrivEnablePassword = chkEnablePrivatePassword_Acs.Checked
                    If _ValuePrivEnablePassword = True Then
                        _ValuePrivPassword = txtPrivPassword.Text
                        _ValuePrivPasswordOld = txtPrivPasswordOld.Text
                        _ValuePrivPasswordRe = txtPrivPasswordRe.Text
                    Else
                        _ValuePrivPassword = myInitPrivPassword
                        _ValuePrivPasswordOld = Nothing
                        _ValuePrivPasswordRe = Nothing

                    End If
            End Select
        Else
            _ValueSecurityLevel = myInitSecurityLevel
            _ValueUserName = myInitUserName
            _ValueAuthEnablePassword = myInitIsAuthPasswordEnable
            _ValuePrivEnablePassword = myInitIsPrivPasswordEnable
            _ValueAuthPassword = myInitAuthPassword
            _ValuePrivPassword = myInitPrivPassword
            _ValueAuthPasswordOld = Nothing
            _ValuePrivPasswordOld = Nothing
            _ValueAuthPasswordRe = Nothing
            _ValuePrivPasswordRe = Nothing
        End If
    End Sub

    ''' <summary>
    ''' コントロールから取得した値を変換して取得します。
    ''' </summary>
    ''' <returns>コントロールの勤体</returns>
    ''' <remarks></remarks>
    Public Function GetText() As String
        Dim strText As String

        ' GetText is display text only. It never includes a password, only the enable or disable
        ' message for each one.
        If Me.Enabled = True OrElse CConst.GetDoDispValueOnSpread(myDispSpread) Then
            strText = ""

            '設定有効/無効項目
            strText = strText & "" & Me.mySecurityTitle & "=" & Me.cmbSecurityLevel.Text
            ' Each part is added only while its control is enabled, so the text follows what
            ' SetControlEnabled allowed. Example at AuthPassword with the box checked: "<level
            ' title>=<level text>, <user title>=admin, <auth enable message>". The privacy part is
            ' omitted because its check box is disabled at that level.
            If Me.txtUserName.Enabled = True Then
                strText = strText & ", " & Me.myUserNameTitle & "=" & Me.txtUserName.Text

                If Me.chkEnableAuthPassword_Acs.Enabled = True Then
                    If Me.chkEnableAuthPassword_Acs.Checked = True Then
                        strText = strText & ", " & Me.myAuthPasswordEnableMessage
                    Else
                        strText = strText & ", " & Me.myAuthPasswordDisableMessage
                    End If
                End If

                If Me.chkEnablePrivatePassword_Acs.Enabled = True Then
                    If Me.chkEnablePrivatePassword_Acs.Checked = True Then
                        strText = strText & ", " & Me.myPrivPasswordEnableMessage
                    Else
                        strText = strText & ", " & Me.myPrivPasswordDisableMessage
                    End If
                End If
            End If

            Return strText
        Else
            ' Disabled, with the spread display turned off.
            Return myParameterInfo.GetNoSettingMessage
        End If
    End Function

    ''' <summary>
    ''' 値リストを作成します
    ''' </summary>
    ''' <returns>変換した値リスト</returns>
    ''' <remarks></remarks>
    Public Function CreateValueList(ByVal _ValueSecurityLevel As String, ByVal _ValueUserName As String, ByVal _ValueEnableAuthPassword As Boolean, ByVal _ValueAuthPassword As String, ByVal _ValueEnablePrivPassword As Boolean, ByVal _ValuePrivPassword As String) As String
        Dim strValue As String

        ' Fields are joined with commas in a fixed order, and each password is present only when
        ' its flag is True. A reader must use the flags to find the password positions. Booleans
        ' are written as "True" or "False".
        Select Case _ValueSecurityLevel
            Case "None"
                ' Example: "None". The user name and passwords are dropped.
                strValue = _ValueSecurityLevel
            Case "AuthPassword"
                strValue = ""
                ' Example: ("AuthPassword", "admin", True, "pw1", …) gives
                ' "AuthPassword,admin,True,pw1". With False, the result is
                ' "AuthPassword,admin,False".
                strValue = strValue & _ValueSecurityLevel & "," & _ValueUserName & "," & Convert.ToString(_ValueEnableAuthPassword)
                If _ValueEnableAuthPassword = True Then
                    strValue = strValue & "," & _ValueAuthPassword
                End If
            Case Else
                strValue = ""
                ' Both flags come before any password. Example: ("AuthPrivPassword", "admin",
                ' True, "pw1", False, …) gives "AuthPrivPassword,admin,True,False,pw1".
                strValue = strValue & _ValueSecurityLevel & "," & _ValueUserName & "," & Convert.ToString(_ValueEnableAuthPassword) & "," & Convert.ToString(_ValueEnablePrivPassword)
                If _ValueEnableAuthPassword = True Then
                    strValue = strValue & "," & _ValueAuthPassword
                End If
                If _ValueEnablePrivPassword = True Then
                    strValue = strValue & "," & _ValuePrivPassword
                End If
        End Select

        Return strValue
    End Function

    ''' <summary>
    ''' コントロールから取得した値を取得します。
    ''' </summary>
    ''' <returns>コントロールの値</returns>
    ''' <remarks></remarks>
    Public Function GetValue() As String
        ' The old and confirmation fields are never part of the value list.
        If Me.Enabled = True Then
            ' A cleared check box substitutes the snapshot password for that slot. CreateValueList
            ' then omits that slot anyway, because the flag passed is False.
            If Me.chkEnableAuthPassword_Acs.Checked = True Then
                If Me.chkEnablePrivatePassword_Acs.Checked = True Then
                    Return CreateValueList(Convert.ToString(cmbSecurityLevel.SelectedValue), Me.txtUserName.Text, Me.chkEnableAuthPassword_Acs.Checked, Me.txtAuthPassword.Text, Me.chkEnablePrivatePassword_Acs.Checked, Me.txtPrivPassword.Text)
                Else
                    Return CreateValueList(Convert.ToString(cmbSecurityLevel.SelectedValue), Me.txtUserName.Text, Me.chkEnableAuthPassword_Acs.Checked, Me.txtAuthPassword.Text, Me.chkEnablePrivatePassword_Acs.Checked, myInitPrivPassword)
                End If
            Else
                Return CreateValueList(Convert.ToString(cmbSecurityLevel.SelectedValue), Me.txtUserName.Text, Me.chkEnableAuthPassword_Acs.Checked, myInitAuthPassword, Me.chkEnablePrivatePassword_Acs.Checked, myInitPrivPassword)
            End If
        Else
            ' Disabled: the list is built entirely from the snapshot taken by SetData.
            Return CreateValueList(myInitSecurityLevel, myInitUserName, myInitIsAuthPasswordEnable, myInitAuthPassword, myInitIsPrivPasswordEnable, myInitPrivPassword)
        End If
    End Function
#End Region

#Region "privateメソッド"

    ''' <summary>
    ''' 各コントロールに対する初期設定を行います。
    ''' </summary>
    ''' <param name="strSecurityLevel">Security Level項目</param>
    ''' <param name="blnCheckAuthPassword">AuthPassword項目</param>
    ''' <param name="blnCheckPrivPassword">PrivPassword項目</param>
    ''' <remarks></remarks>
    Private Sub SetControlEnabled(ByVal strSecurityLevel As String, ByVal blnCheckAuthPassword As Boolean, ByVal blnCheckPrivPassword As Boolean)
        Dim blnResultUserName As Boolean
        Dim blnResultEnableAuthPassword As Boolean
        Dim blnResultEnablePrivatePassword As Boolean
        Dim blnResultAuthPassword As Boolean
        Dim blnResultPrivPassword As Boolean

        ' There is no Case Else. Any other level, including an empty selection, leaves every flag
        ' at its default of False and disables every field.
        Select Case strSecurityLevel
            Case "None"
                blnResultUserName = False
                blnResultEnableAuthPassword = False
                blnResultEnablePrivatePassword = False

                blnResultAuthPassword = False
                blnResultPrivPassword = False
            Case "AuthPassword"
                blnResultUserName = True
                blnResultEnableAuthPassword = True
                ' At AuthPassword the privacy check box is disabled but keeps its checked state.
                ' GetData and GetValue still read it as shown.
                blnResultEnablePrivatePassword = False

                ' A password field and its old and confirmation fields are enabled only when the
                ' level allows them and the matching check box is checked.
                blnResultAuthPassword = blnCheckAuthPassword
                blnResultPrivPassword = False
            Case "AuthPrivPassword"
                blnResultUserName = True
                blnResultEnableAuthPassword = True
                blnResultEnablePrivatePassword = True

                blnResultAuthPassword = blnCheckAuthPassword
                blnResultPrivPassword = blnCheckPrivPassword
        End Select

        Me.lblUserName_Acs.Enabled = blnResultUserName
        Me.txtUserName.Enabled = blnResultUserName

        Me.chkEnableAuthPassword_Acs.Enabled = blnResultEnableAuthPassword
        Me.chkEnablePrivatePassword_Acs.Enabled = blnResultEnablePrivatePassword

        Me.lblAuthPassword_Acs.Enabled = blnResultAuthPassword
        Me.txtAuthPassword.Enabled = blnResultAuthPassword
        Me.lblPrivPassword_Acs.Enabled = blnResultPrivPassword
        Me.txtPrivPassword.Enabled = blnResultPrivPassword

        Me.lblAuthPasswordOld_Acs.Enabled = blnResultAuthPassword
        Me.txtAuthPasswordOld.Enabled = blnResultAuthPassword
        Me.lblPrivPasswordOld_Acs.Enabled = blnResultPrivPassword
        Me.txtPrivPasswordOld.Enabled = blnResultPrivPassword

        Me.lblAuthPasswordRe_Acs.Enabled = blnResultAuthPassword
        Me.txtAuthPasswordRe.Enabled = blnResultAuthPassword
        Me.lblPrivPasswordRe_Acs.Enabled = blnResultPrivPassword
        Me.txtPrivPasswordRe.Enabled = blnResultPrivPassword
    End Sub

    ''' <summary>
    ''' Every keystroke in any text field raises DataChanged, with this panel as the sender instead
    ''' of the inner text box.
    ''' </summary>
    Private Sub txtAuthPassword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAuthPassword.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtAuthPasswordOld_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAuthPasswordOld.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtAuthPasswordRe_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAuthPasswordRe.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtPrivPassword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrivPassword.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtPrivPasswordOld_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrivPasswordOld.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtPrivPasswordRe_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrivPasswordRe.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtUserName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
    ''' <summary>
    ''' This handler has no Handles clause. InitControl attaches it, so level changes have no effect
    ''' before InitControl. Each further InitControl call attaches it again and doubles the
    ''' notifications.
    ''' </summary>
    Private Sub cmbSecurityLevel_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetControlEnabled(Convert.ToString(Me.cmbSecurityLevel.SelectedValue), Me.chkEnableAuthPassword_Acs.Checked, Me.chkEnablePrivatePassword_Acs.Checked)
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' Re-evaluated with the current level, so checking a box at level None still enables nothing.
    ''' </summary>
    Private Sub chkEnableAuthPassword_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEnableAuthPassword_Acs.CheckedChanged
        SetControlEnabled(Convert.ToString(Me.cmbSecurityLevel.SelectedValue), Me.chkEnableAuthPassword_Acs.Checked, Me.chkEnablePrivatePassword_Acs.Checked)
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkEnablePrivatePassword_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEnablePrivatePassword_Acs.CheckedChanged
        SetControlEnabled(Convert.ToString(Me.cmbSecurityLevel.SelectedValue), Me.chkEnableAuthPassword_Acs.Checked, Me.chkEnablePrivatePassword_Acs.Checked)
        RaiseEvent DataChanged(Me, e)
    End Sub
#End Region

#Region "パブリック"

    ''' <summary>
    ''' コントロールの初期設定を行います。
    ''' </summary>
    ''' <param name="objDefineUserName">UserNameの定義オブジェクト</param>
    ''' <param name="objDefineAuthPassword">AuthPasswordの定義オブジェクト</param>
    ''' <param name="objDefinePrivPassword">PrivPasswordの定義オブジェクト</param>
    ''' <param name="objDefineSecurityLevel">SecurityLevelの定義オブジェクト</param>
    ''' <param name="aryComboList">Security Levelコンボボックス用データ</param>
    ''' <param name="objToolTip">ToolTip</param>
    ''' <remarks></remarks>
    Public Sub InitControl(ByVal objDefineUserName As Defines.Parameter.CDefineItem, _
                           ByVal objDefineAuthPassword As Defines.Parameter.CDefineItem, _
                           ByVal objDefinePrivPassword As Defines.Parameter.CDefineItem, _
                           ByVal objDefineSecurityLevel As Defines.Parameter.CDefineItem, _
                           ByVal aryComboList As ArrayList, _
                           ByRef objToolTip As ToolTip, _
                           ByVal objParameterInfo As CParameterInfo, _
                           ByVal enmAccessType As AccessType, _
                           Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
        Dim lblUserName As Label = Nothing
        Dim lblAuthPassword As Label = Nothing
        Dim lblPrivPassword As Label = Nothing
        Dim lblAuthPasswordOld As Label = Nothing
        Dim lblPrivPasswordOld As Label = Nothing
        Dim lblAuthPasswordRe As Label = Nothing
        Dim lblPrivPasswordRe As Label = Nothing
        ' Security Levelコンボボックス
        Call CFormUtility.SetComboBoxItem(Me.cmbSecurityLevel, aryComboList)

        ' Must be stored before GetText runs with the panel disabled.
        Me.myParameterInfo = objParameterInfo
        Me.myAccessType = enmAccessType

        'コンボボックス
        Call CComboBox.InitControl(objDefineSecurityLevel, Me.cmbSecurityLevel, Me.lblSecurityLevel_Acs, objToolTip)

        'チェックボックス
        Call CCheckBox.InitControl(Me.chkEnableAuthPassword_Acs, objToolTip)
        ' Both check boxes share the tooltip passed by the caller.
        Call CCheckBox.InitControl(Me.chkEnablePrivatePassword_Acs, objToolTip)

        ' Textコントロール
        Me.txtUserName.InitControl(objDefineUserName, PsaInputText.ControlType.AlphabetAndNumeric, Me.lblUserName_Acs, lblUserName, objToolTip)
        Me.txtAuthPassword.InitControl(objDefineAuthPassword, PsaInputText.ControlType.AdminSnmpPassword, Me.lblAuthPassword_Acs, lblAuthPassword, objToolTip)
        Me.txtPrivPassword.InitControl(objDefinePrivPassword, PsaInputText.ControlType.AdminSnmpPassword, Me.lblPrivPassword_Acs, lblPrivPassword, objToolTip)

        ' The old and confirmation fields reuse the definition of their main password, so all
        ' three follow the same input rules.
        Me.txtAuthPasswordOld.InitControl(objDefineAuthPassword, PsaInputText.ControlType.AdminSnmpPassword, Me.lblAuthPasswordOld_Acs, lblAuthPasswordOld, objToolTip)
        Me.txtPrivPasswordOld.InitControl(objDefinePrivPassword, PsaInputText.ControlType.AdminSnmpPassword, Me.lblPrivPasswordOld_Acs, lblPrivPasswordOld, objToolTip)

        Me.txtAuthPasswordRe.InitControl(objDefineAuthPassword, PsaInputText.ControlType.AdminSnmpPassword, Me.lblAuthPasswordRe_Acs, lblAuthPasswordRe, objToolTip)
        Me.txtPrivPasswordRe.InitControl(objDefinePrivPassword, PsaInputText.ControlType.AdminSnmpPassword, Me.lblPrivPasswordRe_Acs, lblPrivPasswordRe, objToolTip)

        '各コントロールのTitle
        Me.myUserNameTitle = CResource.GetResource("ColumnName_SnmpUserName", "", "")
        ' GetText uses these resource titles, not the label texts set through the Title
        ' properties.
        Me.mySecurityTitle = CResource.GetResource("ColumnName_SnmpSecurityLevel", "", "")

        'スプレッド表示用
        Me.myDispSpread = enmDispSpread

        '各種メッセージの取得
        Me.myAuthPasswordEnableMessage = CResource.GetResource("AuthPasswordEnableMessage", "", "")
        Me.myAuthPasswordDisableMessage = CResource.GetResource("AuthPasswordDisableMessage", "", "")
        Me.myPrivPasswordEnableMessage = CResource.GetResource("PrivPasswordEnableMessage", "", "")
        Me.myPrivPasswordDisableMessage = CResource.GetResource("PrivPasswordDisableMessage", "", "")

        'イベントハンドラの登録
        AddHandler Me.cmbSecurityLevel.SelectedValueChanged, New System.EventHandler(AddressOf Me.cmbSecurityLevel_SelectedValueChanged)
    End Sub
#End Region

End Class
End Namespace
