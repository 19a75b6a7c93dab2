' Counterpart of plugin 001's control of the same name, on V719 data.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common

Namespace GUI.MdiChild.AdminSetting.UserControl
    ''' <summary>
    ''' ユーザー認証情報コントロールの制御を行うクラス
    ''' </summary>
    Public Class UCtlAdminNamePasswordV3
        Inherits System.Windows.Forms.UserControl

#Region " コントロールイベントの宣言 "

        ''' <summary>
        ''' データ変更時にメインに対し通知します。
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

#Region " コントロールプロパティとメソッドの宣言 "

        ''' <summary>
        ''' 「ユーザー名」コントロールのタイトル文字列を取得または設定する
        ''' </summary>
        ''' <value>「ユーザー名」コントロールのタイトル文字列</value>
        Public Property TitleTextUserName() As String
            Get
                Return Me.lblUserName_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblUserName_Acs.Text = Value
            End Set
        End Property

        ''' <summary>
        ''' 「セキュリティレベル」コントロールのタイトル文字列を取得または設定する
        ''' </summary>
        ''' <value>「セキュリティレベル」コントロールのタイトル文字列</value>
        Public Property TitleTextSecurityLevel() As String
            Get
                Return Me.lblSecurityLevel_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblSecurityLevel_Acs.Text = Value
            End Set
        End Property

        ''' <summary>
        ''' 「認証」コントロールのタイトル文字列を取得または設定する
        ''' </summary>
        ''' <value>「認証」コントロールのタイトル文字列</value>
        Public Property TitleEnableAuthPassword() As String
            Get
                Return Me.chkEnableAuthPassword_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.chkEnableAuthPassword_Acs.Text = Value
            End Set
        End Property

        ''' <summary>
        ''' 「暗号化」コントロールのタイトル文字列を取得または設定する
        ''' </summary>
        ''' <value>「暗号化」コントロールのタイトル文字列</value>
        Public Property TitleEnablePrivatePassword() As String
            Get
                Return Me.chkEnablePrivatePassword_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.chkEnablePrivatePassword_Acs.Text = Value
            End Set
        End Property

        ''' <summary>
        ''' 「パスワード(認証)」コントロールのタイトル文字列を取得または設定する
        ''' </summary>
        ''' <value>「パスワード(認証)」コントロールのタイトル文字列</value>
        Public Property TitleTextPasswordAuth() As String
            Get
                Return Me.lblAuthPassword_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblAuthPassword_Acs.Text = Value
            End Set
        End Property

        ''' <summary>
        ''' 「パスワード(暗号化)」コントロールのタイトル文字列を取得または設定する
        ''' </summary>
        ''' <value>「パスワード(暗号化)」コントロールのタイトル文字列</value>
        Public Property TitleTextPasswordPriv() As String
            Get
                Return Me.lblPrivPassword_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblPrivPassword_Acs.Text = Value
            End Set
        End Property

        ''' <summary>
        ''' ヘルプテキストを取得または設定する
        ''' </summary>
        ''' <value>ヘルプテキスト</value>
        Public Property HelpText() As String
            Get
                ' lblDetail is a read-only multiline TextBox with a vertical scroll bar, so help
                ' text taller than its 36-pixel height can be scrolled.
                Return Me.lblDetail.Text
            End Get
            Set(ByVal Value As String)
                Me.lblDetail.Text = Value
            End Set
        End Property

        ''' <summary>
        ''' 値を設定する
        ''' </summary>
        ''' <param name="_ValueSecurityLevel">Setting value for the Security level</param>
        ''' <param name="_ValueUserName">Setting value for Username</param>
        ''' <param name="_ValueAuthEnablePassword">Setting value for the Authentication password enabled or not enabled </param>
        ''' <param name="_ValueAuthPassword">Setting value for the Authentication Password</param>
        ''' <param name="_ValuePrivEnablePassword">Setting value for the Privacy password enabled or not enabled</param>
        ''' <param name="_ValuePrivPassword">Setting value for the Privacy Password</param>
        Public Sub SetData(ByVal _ValueSecurityLevel As String, _
                                        ByVal _ValueUserName As String, _
                                        ByVal _ValueAuthEnablePassword As Boolean, _
                                        ByVal _ValueAuthPassword As String, _
                                        ByVal _ValuePrivEnablePassword As Boolean, _
                                        ByVal _ValuePrivPassword As String)

            ' The checkbox and text handlers are wired from construction, but the combo handler
            ' only in InitControl. Any of these assignments can therefore raise DataChanged, and
            ' that can happen several times in one SetData call. The stored initial values below
            ' are written only after this, so a listener that calls GetData meanwhile still sees
            ' the previous ones.
            Me.cmbSecurityLevel.SelectedValue = _ValueSecurityLevel
            Me.txtUserName.Text = _ValueUserName
            Me.chkEnableAuthPassword_Acs.Checked = _ValueAuthEnablePassword
            Me.chkEnablePrivatePassword_Acs.Checked = _ValuePrivEnablePassword
            Me.txtAuthPassword.Text = _ValueAuthPassword
            Me.txtPrivPassword.Text = _ValuePrivPassword

            'コントロールの初期選択値を保持する
            Me.myInitSecurityLevel = _ValueSecurityLevel
            Me.myInitUserName = _ValueUserName
            Me.myInitIsAuthPasswordEnable = _ValueAuthEnablePassword
            Me.myInitIsPrivPasswordEnable = _ValuePrivEnablePassword
            Me.myInitAuthPassword = _ValueAuthPassword
            Me.myInitPrivPassword = _ValuePrivPassword

            ' This runs even when no assignment above changed a value and so no handler fired.
            ' That keeps field enablement in step with the new level. The stored flags equal the
            ' checkbox states just set.
            SetControlEnabled(_ValueSecurityLevel, Me.myInitIsAuthPasswordEnable, Me.myInitIsPrivPasswordEnable)

        End Sub

        ''' <summary>
        ''' 値を取得する
        ''' </summary>
        ''' <param name="_ValueSecurityLevel">Setteing value for the Security level</param>
        ''' <param name="_ValueUserName">Setteing value for Username</param>
        ''' <param name="_ValueAuthEnablePassword">Setteing value for the Authentication password enabled or not enabled </param>
        ''' <param name="_ValueAuthPassword">Setting value for the Authentication Password</param>
        ''' <param name="_ValuePrivEnablePassword">Setteing value for the Privacy password enabled or not enabled</param>
        ''' <param name="_ValuePrivPassword">Setting value for the Privacy Password</param>
        Public Sub GetData(ByRef _ValueSecurityLevel As String, _
                                       ByRef _ValueUserName As String, _
                                       ByRef _ValueAuthEnablePassword As Boolean, _
                                       ByRef _ValueAuthPassword As String, _
                                       ByRef _ValuePrivEnablePassword As Boolean, _
                                       ByRef _ValuePrivPassword As String)

            ' Me.Enabled also reads False while a parent container is disabled. In that case every
            ' output is the value last given to SetData, whatever the fields now show. Before any
            ' SetData call the strings are Nothing and the flags False.
            If Not Me.Enabled Then
                '選択項目ではない場合、値の設定を行わない
                _ValueSecurityLevel = Me.myInitSecurityLevel
                _ValueUserName = Me.myInitUserName
                _ValueAuthEnablePassword = Me.myInitIsAuthPasswordEnable
                _ValuePrivEnablePassword = Me.myInitIsPrivPasswordEnable
                _ValueAuthPassword = Me.myInitAuthPassword
                _ValuePrivPassword = Me.myInitPrivPassword
                Return
            End If

            ' Convert.ToString turns a missing selection (Nothing) into "". That matches neither
            ' named case below, so it takes the Case Else branch.
            _ValueSecurityLevel = Convert.ToString(Me.cmbSecurityLevel.SelectedValue)

            Select Case _ValueSecurityLevel

                Case "None"
                    ' At level "None" the credentials passed to SetData are returned rather than
                    ' what the fields hold, so choosing "None" does not discard them.
                    _ValueUserName = Me.myInitUserName
                    _ValueAuthEnablePassword = Me.myInitIsAuthPasswordEnable
                    _ValuePrivEnablePassword = Me.myInitIsPrivPasswordEnable
                    _ValueAuthPassword = Me.myInitAuthPassword
                    _ValuePrivPassword = Me.myInitPrivPassword

                Case "AuthPassword"
                    _ValueUserName = Me.txtUserName.Text
                    _ValueAuthEnablePassword = Me.chkEnableAuthPassword_Acs.Checked
                    If _ValueAuthEnablePassword Then
                        _ValueAuthPassword = Me.txtAuthPassword.Text
                    Else
                        ' A cleared checkbox returns the stored password instead of the typed one,
                        ' so text left in a disabled box is not passed out.
                        _ValueAuthPassword = Me.myInitAuthPassword
                    End If
                    ' Privacy fields are disabled at this level, so the stored privacy settings
                    ' pass through unchanged.
                    _ValuePrivEnablePassword = Me.myInitIsPrivPasswordEnable
                    _ValuePrivPassword = Me.myInitPrivPassword

                ' This branch covers "AuthPrivPassword" and any other value, including "" from no
                ' selection. SetControlEnabled, by contrast, disables every field for an
                ' unrecognised level.
                Case Else
                    _ValueUserName = Me.txtUserName.Text
                    _ValueAuthEnablePassword = Me.chkEnableAuthPassword_Acs.Checked
                    If _ValueAuthEnablePassword Then
                        _ValueAuthPassword = Me.txtAuthPassword.Text
                    Else
                        _ValueAuthPassword = Me.myInitAuthPassword
                    End If
                    _ValuePrivEnablePassword = Me.chkEnablePrivatePassword_Acs.Checked
                    If _ValuePrivEnablePassword Then
                        _ValuePrivPassword = Me.txtPrivPassword.Text
                    Else
                        _ValuePrivPassword = Me.myInitPrivPassword
                    End If

            End Select

        End Sub

        ''' <summary>
        ''' テキストを取得
        ''' </summary>
        Public Function GetText() As String

            ' The no-setting message replaces the summary only when the control is disabled and
            ' the display setting given to InitControl says not to show values; that setting
            ' defaults to Yes. This needs InitControl to have run, since myParameterInfo, the
            ' titles and the messages are set only there.
            If (Not Me.Enabled) AndAlso (Not Common.CConst.GetDoDispValueOnSpread(Me.myDispSpread)) Then
                Return Me.myParameterInfo.GetNoSettingMessage
            End If

            Dim strRtn As String = ""
            ' Text is what the list shows, which may differ from the SelectedValue key that
            ' GetData and GetValue use.
            strRtn = strRtn & Me.mySecurityTitle & "=" & Me.cmbSecurityLevel.Text
            ' A child's Enabled also reads False while this control is disabled, so in that state
            ' only the level part is printed. The same holds at level "None". Passwords are never
            ' included, only the on/off messages. Example: "<level title>=<level text>, <user
            ' title>=admin, <auth on message>".
            If Me.txtUserName.Enabled Then
                strRtn = strRtn & ", " & Me.myUserNameTitle & "=" & Me.txtUserName.Text
                If Me.chkEnableAuthPassword_Acs.Enabled Then
                    'パスワード（認証）を使用するかどうかの文字列取得
                    If Me.chkEnableAuthPassword_Acs.Checked Then
                        strRtn = strRtn & ", " & Me.myAuthPasswordEnableMessage
                    Else
                        strRtn = strRtn & ", " & Me.myAuthPasswordDisableMessage
                    End If
                End If
                ' The privacy checkbox is enabled only at "AuthPrivPassword", so the privacy
                ' message appears only at that level.
                If Me.chkEnablePrivatePassword_Acs.Enabled Then
                    'パスワード（暗号化）を使用するかどうか文字列を取得
                    If Me.chkEnablePrivatePassword_Acs.Checked Then
                        strRtn = strRtn & ", " & Me.myPrivPasswordEnableMessage
                    Else
                        strRtn = strRtn & ", " & Me.myPrivPasswordDisableMessage
                    End If
                End If
            End If

            Return strRtn

        End Function

        ''' <summary>
        ''' 値のリストを作成する
        ''' </summary>
        ''' <param name="_ValueSecurityLevel">Setteing value for the Security level</param>
        ''' <param name="_ValueUserName">Setteing value for Username</param>
        ''' <param name="_ValueEnableAuthPassword">Setteing value for the Authentication password enabled or not enabled </param>
        ''' <param name="_ValueAuthPassword">Setting value for the Authentication Password</param>
        ''' <param name="_ValueEnablePrivPassword">Setteing value for the Privacy password enabled or not enabled</param>
        ''' <param name="_ValuePrivPassword">Setting value for the Privacy Password</param>
        Public Function CreateValueList(ByVal _ValueSecurityLevel As String, _
                                                ByVal _ValueUserName As String, _
                                                ByVal _ValueEnableAuthPassword As Boolean, _
                                                ByVal _ValueAuthPassword As String, _
                                                ByVal _ValueEnablePrivPassword As Boolean, _
                                                ByVal _ValuePrivPassword As String) As String

            Dim strValueList As String
            ' The field count depends on the level and the flags, so a reader must use the flags
            ' to know which password follows. Examples: level "None" gives "None".
            ' ("AuthPassword", "admin", True, "pw1") gives "AuthPassword,admin,True,pw1", and with
            ' the flag False it gives "AuthPassword,admin,False". Booleans convert to "True" or
            ' "False", and a Nothing string becomes an empty field.
            Select Case _ValueSecurityLevel
                Case "None"
                    ' User name and passwords are dropped at this level even when given.
                    strValueList = _ValueSecurityLevel
                Case "AuthPassword"
                    strValueList = ""
                    strValueList = strValueList & _ValueSecurityLevel & "," & _
                                                                        _ValueUserName & "," & _
                                                                        Convert.ToString(_ValueEnableAuthPassword)
                    If _ValueEnableAuthPassword Then
                        strValueList = strValueList & "," & _
                                                _ValueAuthPassword
                    End If
                Case Else
                    strValueList = ""
                    ' With auth off and privacy on, the result is
                    ' "AuthPrivPassword,admin,False,True,pw2". The privacy password then takes the
                    ' fifth position, so the flags in positions three and four decide what each
                    ' trailing field is.
                    strValueList = strValueList & _ValueSecurityLevel & "," & _
                                                            _ValueUserName & "," & _
                                                            Convert.ToString(_ValueEnableAuthPassword) & "," & _
                                                            Convert.ToString(_ValueEnablePrivPassword)
                    If _ValueEnableAuthPassword Then
                        strValueList = strValueList & "," & _
                                                    _ValueAuthPassword
                    End If
                    If _ValueEnablePrivPassword Then
                        strValueList = strValueList & "," & _
                                                _ValuePrivPassword
                    End If
            End Select

            Return strValueList

        End Function

        ''' <summary>
        ''' 値の取得
        ''' </summary>
        ''' <returns>値</returns>
        Public Function GetValue() As String
            Dim strValue As String = ""

            ' When a checkbox is clear, CreateValueList leaves that password out, so the stored
            ' password passed in those branches never reaches the result. The level rules, such as
            ' "None" keeping only the level, are applied inside CreateValueList.
            If Me.Enabled Then
                ' 値の設定を行う

                'パスワード（認証）を使用する場合、パスワード（認証）を設定
                If Me.chkEnableAuthPassword_Acs.Checked Then
                    'パスワード（暗号化）を使用する場合、パスワード（暗号）を設定
                    If Me.chkEnablePrivatePassword_Acs.Checked Then
                        strValue = CreateValueList(Convert.ToString(Me.cmbSecurityLevel.SelectedValue), _
                                                                                            Me.txtUserName.Text, _
                                                                                            Me.chkEnableAuthPassword_Acs.Checked, _
                                                                                            Me.txtAuthPassword.Text, _
                                                                                            Me.chkEnablePrivatePassword_Acs.Checked, _
                                                                                            Me.txtPrivPassword.Text)
                    Else
                        strValue = CreateValueList(Convert.ToString(Me.cmbSecurityLevel.SelectedValue), _
                                                                                            Me.txtUserName.Text, _
                                                                                            Me.chkEnableAuthPassword_Acs.Checked, _
                                                                                            Me.txtAuthPassword.Text, _
                                                                                            Me.chkEnablePrivatePassword_Acs.Checked, _
                                                                                            Me.myInitPrivPassword)
                    End If
                Else
                    strValue = CreateValueList(Convert.ToString(Me.cmbSecurityLevel.SelectedValue), _
                                                                                            Me.txtUserName.Text, _
                                                                                            Me.chkEnableAuthPassword_Acs.Checked, _
                                                                                            Me.myInitAuthPassword, _
                                                                                            Me.chkEnablePrivatePassword_Acs.Checked, _
                                                                                            Me.myInitPrivPassword)
                End If

            Else
                ' 値の設定を行わない
                strValue = CreateValueList(Me.myInitSecurityLevel, _
                                                                    Me.myInitUserName, _
                                                                Me.myInitIsAuthPasswordEnable, _
                                                                    Me.myInitAuthPassword, _
                                                                Me.myInitIsPrivPasswordEnable, _
                                                                Me.myInitPrivPassword)
            End If

            Return strValue

        End Function

#End Region

#Region " 定数定義 "
#End Region

#Region " メンバ変数定義 "

        ' スプレッド表示文字列(ユーザー名)
        Private myUserNameTitle As String
        ' スプレッド表示文字列(セキュリティーレベル)
        Private mySecurityTitle As String
        ' アクセスタイプ
        Private myAccessType As AccessType
        ''' <summary>
        ''' パラメータ情報
        ''' </summary>
        Private myParameterInfo As CParameterInfo
        '保留状態（線で消すかどうか）
        Private myDispSpread As Common.CConst.DoDispValueOnSpread
        ' 初期保持値[SecurityLevel]
        Private myInitSecurityLevel As String
        ' 初期保持値[UserName]
        Private myInitUserName As String
        ' 初期保持値[AuthEnablePassword]
        Private myInitIsAuthPasswordEnable As Boolean
        ' 初期保持値[PrivEnablePassword]
        Private myInitIsPrivPasswordEnable As Boolean
        ' 初期保持値[AuthPassword]
        Private myInitAuthPassword As String
        ' 初期保持値[PrivPassword]
        Private myInitPrivPassword As String
        'パスワード（認証）を使用する場合用メッセージ
        Private myAuthPasswordEnableMessage As String
        'パスワード（認証）を使用しない場合用メッセージ
        Private myAuthPasswordDisableMessage As String
        'パスワード（暗号）を使用する場合用メッセージ
        Private myPrivPasswordEnableMessage As String
        'パスワード（暗号）を使用しない場合用メッセージ
        Private myPrivPasswordDisableMessage As String


#End Region
        ''' <summary>
        ''' アクセスタイプ
        ''' </summary>
        Public Enum AccessType
            AccessRead
            AccessWrite
        End Enum

#Region " 制御コンポーネント定義 "
#End Region

#Region " コントロール内的･外的変数定義 "
#End Region

#Region " 独自イベントの定義 "
#End Region

#Region " コントロールイベント "

        ''' <summary>
        ''' Controlの有効･無効制御の設定を行う
        ''' </summary>
        ''' <param name="strSecurityLevel">カレントのセキュリティーレベル</param>
        ''' <param name="blnCheckAuthPassword">パスワード（認証）を使用するかどうか</param>
        ''' <param name="blnCheckPrivPassword">パスワード（暗号）を使用するかどうか</param>
        Private Sub SetControlEnabled(ByVal strSecurityLevel As String, _
                                                    ByVal blnCheckAuthPassword As Boolean, _
                                                    ByVal blnCheckPrivPassword As Boolean)

            'ユーザー名
            Dim blnUserNameEnabled As Boolean = False
            'パスワード（認証）を使用するかどうか
            Dim blnEnableAuthPasswordEnabled As Boolean = False
            'パスワード（暗号化）を使用するかどうか
            Dim blnEnablePrivPasswordEnabled As Boolean = False
            'パスワード（認証）
            Dim blnAuthPasswordEnabled As Boolean = False
            'パスワード（暗号）
            Dim blnPrivPasswordEnabled As Boolean = False

            ' Only these three exact strings are recognised. Any other level, including "", leaves
            ' every flag False and every field below disabled.
            Select Case strSecurityLevel
                Case "None"
                    blnUserNameEnabled = False
                    blnEnableAuthPasswordEnabled = False
                    blnEnablePrivPasswordEnabled = False
                    blnAuthPasswordEnabled = False
                    blnPrivPasswordEnabled = False
                Case "AuthPassword"
                    blnUserNameEnabled = True
                    blnEnableAuthPasswordEnabled = True
                    blnEnablePrivPasswordEnabled = False
                    ' The password box follows its checkbox only while the level enables that
                    ' checkbox.
                    blnAuthPasswordEnabled = blnCheckAuthPassword
                    blnPrivPasswordEnabled = False

                Case "AuthPrivPassword"
                    blnUserNameEnabled = True
                    blnEnableAuthPasswordEnabled = True
                    blnEnablePrivPasswordEnabled = True
                    blnAuthPasswordEnabled = blnCheckAuthPassword
                    blnPrivPasswordEnabled = blnCheckPrivPassword

            End Select

            'コントロールのEnabled値設定
            Me.lblUserName_Acs.Enabled = blnUserNameEnabled
            Me.txtUserName.Enabled = blnUserNameEnabled
            Me.chkEnableAuthPassword_Acs.Enabled = blnEnableAuthPasswordEnabled
            Me.chkEnablePrivatePassword_Acs.Enabled = blnEnablePrivPasswordEnabled

            ' Labels are switched together with their fields, so a disabled input also shows a
            ' disabled title.
            Me.lblAuthPassword_Acs.Enabled = blnAuthPasswordEnabled
            Me.txtAuthPassword.Enabled = blnAuthPasswordEnabled


            Me.lblPrivPassword_Acs.Enabled = blnPrivPasswordEnabled
            Me.txtPrivPassword.Enabled = blnPrivPasswordEnabled

        End Sub

        ''' <summary>
        ''' [パスワード認証（入力）]文字列が変更されたとき、メインに対して通知する
        ''' </summary>
        Private Sub txtAuthPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAuthPassword.TextChanged
            ' This is raised for every text change, including programmatic ones from SetData.
            ' Listeners receive this control as sender, not the text box.
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' [パスワード暗号化（入力）]文字列が変更されたとき、メインに対して通知する
        ''' </summary>
        Private Sub txtPrivPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrivPassword.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' ユーザー名（入力）が変更されたとき、メインに対して通知する
        ''' </summary>
        Private Sub txtUserName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' セキュリティレベル（セレクト）が変更されたとき、メインに対して通知する
        ''' </summary>
        Private Sub cmbSecurityLevel_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' The current checkbox states are passed so that leaving "None" re-enables each
            ' password box only if its checkbox is still checked. This handler is attached in
            ' InitControl, not with Handles.
            SetControlEnabled(Convert.ToString(Me.cmbSecurityLevel.SelectedValue), Me.chkEnableAuthPassword_Acs.Checked, Me.chkEnablePrivatePassword_Acs.Checked)
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' パスワード（認証）を使用する（チェックボックス）が変更されたとき、メインに対して通知する
        ''' </summary>
        Private Sub chkEnableAuthPassword_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnableAuthPassword_Acs.CheckedChanged
            ' All fields are recomputed from the current level, so the password box follows the
            ' checkbox only where the level allows it.
            SetControlEnabled(Convert.ToString(Me.cmbSecurityLevel.SelectedValue), Me.chkEnableAuthPassword_Acs.Checked, Me.chkEnablePrivatePassword_Acs.Checked)
            RaiseEvent DataChanged(Me, e)
        End Sub


        ''' <summary>
        ''' パスワード（暗号）を使用する（チェックボックス）が変更されたとき、メインに対し通知する
        ''' </summary>
        Private Sub chkEnablePrivatePassword_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnablePrivatePassword_Acs.CheckedChanged
            SetControlEnabled(Convert.ToString(Me.cmbSecurityLevel.SelectedValue), Me.chkEnableAuthPassword_Acs.Checked, Me.chkEnablePrivatePassword_Acs.Checked)
            RaiseEvent DataChanged(Me, e)
        End Sub

#End Region

#Region " 公開メソッド定義 "

        ''' <summary>
        ''' コントロール初期設定
        ''' </summary>
        ''' <param name="objDefineUserName">Define for the User Name</param>
        ''' <param name="objDefineAuthPassword">Define for the Auth Password</param>
        ''' <param name="objDefinePrivPassword">Define for the Priv Password</param>
        ''' <param name="objDefineSecurityLevel">Define for the Security Level</param>
        ''' <param name="aryComboList">Array list for Security level values</param>
        ''' <param name="objToolTip">Tooltip Object Set</param>
        ''' <param name="objParameterInfo">pamameter infor</param>
        ''' <param name="enmAccessType">Access Type</param>
        ''' <param name="enmDispSpread">Display Type</param>
        Public Sub InitControl(ByVal objDefineUserName As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal objDefineAuthPassword As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal objDefinePrivPassword As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal objDefineSecurityLevel As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal aryComboList As ArrayList, _
                               ByRef objToolTip As ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               ByVal enmAccessType As AccessType, _
                               Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)

            ' The SelectedValueChanged handler is not attached yet, so selection changes while the
            ' combo is filled and initialised raise neither SetControlEnabled nor DataChanged.
            Library.CFormUtility.SetComboBoxItem(Me.cmbSecurityLevel, aryComboList)

            Me.myParameterInfo = objParameterInfo

            Me.myAccessType = enmAccessType


            ' セキュリティーレベル
            GUI.UserComponent.CComboBox.InitControl( _
                                                                    objDefineSecurityLevel, _
                                                                    Me.cmbSecurityLevel, _
                                                                    Me.lblSecurityLevel_Acs, objToolTip)

            ' チェックボックス（パスワード認証を行う）
            GUI.UserComponent.CCheckBox.InitControl(Me.chkEnableAuthPassword_Acs, objToolTip)

            ' チェックボックス（パスワード暗号化を行う）
            GUI.UserComponent.CCheckBox.InitControl(Me.chkEnablePrivatePassword_Acs, objToolTip)

            Me.txtUserName.InitControl(objDefineUserName, _
                                                                 GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, _
                                                                 Me.lblUserName_Acs, Nothing, objToolTip)

            Me.txtAuthPassword.InitControl(objDefineAuthPassword, _
                                                                GUI.UserComponent.PsaInputText.ControlType.AdminSnmpPassword, _
                                                                Me.lblAuthPassword_Acs, Nothing, objToolTip)

            Me.txtPrivPassword.InitControl(objDefinePrivPassword, _
                                                                GUI.UserComponent.PsaInputText.ControlType.AdminSnmpPassword, _
                                                                Me.lblPrivPassword_Acs, Nothing, objToolTip)

            'スプレッド表示文字列の初期化
            '[ユーザー名]
            Me.myUserNameTitle = Library.CResource.GetResource("ColumnName_SnmpUserName", "", "")
            '[セキュリティーレベル]
            Me.mySecurityTitle = Library.CResource.GetResource("ColumnName_SnmpSecurityLevel", "", "")
            '保留状態格納
            Me.myDispSpread = enmDispSpread

            '文字列取得
            Me.myAuthPasswordEnableMessage = Library.CResource.GetResource("AuthPasswordEnableMessage", "", "")
            Me.myAuthPasswordDisableMessage = Library.CResource.GetResource("AuthPasswordDisableMessage", "", "")
            Me.myPrivPasswordEnableMessage = Library.CResource.GetResource("PrivPasswordEnableMessage", "", "")
            Me.myPrivPasswordDisableMessage = Library.CResource.GetResource("PrivPasswordDisableMessage", "", "")

            ' This is attached last for the same reason. Each InitControl call adds another
            ' subscription, so a second call would run the handler twice per change.
            AddHandler cmbSecurityLevel.SelectedValueChanged, AddressOf cmbSecurityLevel_SelectedValueChanged

        End Sub


#End Region

    End Class

End Namespace
