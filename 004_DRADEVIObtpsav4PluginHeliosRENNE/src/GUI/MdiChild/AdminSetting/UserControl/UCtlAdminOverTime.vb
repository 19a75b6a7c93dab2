' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>
''' Feature switch with an optional password. The password-enable box is usable only while the
''' feature box is checked. The password box is usable only while both boxes are checked.
''' </summary>
Public Class UCtlAdminOverTime

#Region "定数"
#End Region

#Region "Enum定義"
#End Region

#Region "イベント"

    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

#End Region

#Region "コンストラクタ"

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region "プロパティ"

    Public Property TitleText() As String
        Get
            Return chkSetting_Acs.Text
        End Get
        Set(ByVal Value As String)
            chkSetting_Acs.Text = Value
        End Set
    End Property

    Public Property TitleTextPassword() As String
        Get
            Return lblPassword_Acs.Text
        End Get
        Set(ByVal Value As String)
            lblPassword_Acs.Text = Value
        End Set
    End Property

    Public Property TitleEnablePassword() As String
        Get
            Return chkEnable_Acs.Text
        End Get
        Set(ByVal Value As String)
            chkEnable_Acs.Text = Value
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

#Region "変数定義"
    ''' <summary>
    ''' Display texts that GetText uses when the feature is on or off. They are set in InitControl.
    ''' </summary>
    Private myChecked As String
    Private myUnChecked As String

    Private myDispSpread As DoDispValueOnSpread
    ' ここへ定数、Enum、変数 を定義してください。
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Values from the last SetData. They are returned instead of the live controls whenever this
    ''' control is disabled.
    ''' </summary>
    Private myInitValSetting As Boolean
    Private myInitEnablePass As Boolean

    ' ReadOnly の場合に表示する本体のバックアップ値
    Private myInitValPass As String = ""

#End Region

#Region "Public関数"

    '/* ***************************************************
    '   NAME : SetData
    '   PROCESS : 値を設定する。
    '   CREATE : 2010.09.01
    '   MODIFY : 2010.09.01
    '   COMMENT :
    '   ARGUMENT : _ValueSetting As Boolean 設定
    '              _EnablePassword As Boolean パスワード有効
    '              _ValuePassword As String パスワード
    '   RETURN : なし
    ' *************************************************** */
    Public Sub SetData(ByVal _ValueSetting As Boolean, ByVal _EnablePassword As Boolean, ByVal _ValuePassword As String)

        ' Assigning these can run the change handlers and raise DataChanged, in assignment order.
        ' The chkEnable_Acs handler looks only at its own box, so it can enable the password with
        ' the feature off. The call at the end restores the combined rule.
        chkSetting_Acs.Checked = _ValueSetting
        chkEnable_Acs.Checked = _EnablePassword
        ' Setting Text raises TextChanged, and so DataChanged, when the text differs.
        txtPassword.Text = _ValuePassword
        myInitValSetting = _ValueSetting
        myInitEnablePass = _EnablePassword

        myInitValPass = _ValuePassword
        Call SetSettingControlEnabled(_ValueSetting)
    End Sub

    '/* ***************************************************
    '   NAME : GetData
    '   PROCESS : 値を取得する。
    '   CREATE : 2010.09.01
    '   MODIFY : 2010.09.01
    '   COMMENT :
    '   ARGUMENT : _ValueSetting As Boolean 設定
    '              _EnablePassword As Boolean パスワード有効
    '              _ValuePassword As String パスワード
    '   RETURN : なし
    ' *************************************************** */
    Public Sub GetData(ByRef _ValueSetting As Boolean, ByRef _EnablePassword As Boolean, ByRef _ValuePassword As String)

        If Me.Enabled Then
            _ValueSetting = chkSetting_Acs.Checked
            _EnablePassword = chkEnable_Acs.Checked
            ' A disabled password box reports the password from the last SetData, not its current
            ' text.
            If txtPassword.Enabled Then
                _ValuePassword = txtPassword.Text
            Else
                _ValuePassword = myInitValPass
            End If
        Else
            _ValueSetting = myInitValSetting
            _EnablePassword = myInitEnablePass
            _ValuePassword = myInitValPass
        End If
    End Sub

    '/* ***************************************************
    '   NAME : GetText
    '   PROCESS : 
    '   CREATE : 2009.07.26
    '   MODIFY : 2009.09.08 表示値補完区分
    '   COMMENT :
    '   ARGUMENT :
    '   RETURN :
    ' *************************************************** */
    Public Function GetText() As String
        ' When the control is disabled and the display flag says not to fill in values, the
        ' no-setting message is shown.
        If Me.Enabled OrElse CConst.GetDoDispValueOnSpread(myDispSpread) Then
            Dim strText As String = ""
            ' The password itself never appears here, only the enable or disable message. For
            ' example, myChecked "On" with the password enabled gives "On, " followed by
            ' PasswordEnableMessage.
            If chkSetting_Acs.Checked Then
                strText = myChecked
                If chkEnable_Acs.Checked Then
                    strText = strText & ", " & myParameterInfo.PasswordEnableMessage
                Else
                    strText = strText & ", " & myParameterInfo.PasswordDisableMessage
                End If
            Else
                strText = myUnChecked
            End If

            Return strText
        Else
            Return myParameterInfo.GetNoSettingMessage()
        End If
    End Function

    '/* ***************************************************
    '   NAME : CreateValueList
    '   PROCESS : 
    '   CREATE : 2010.09.01
    '   MODIFY : 
    '   COMMENT : 設定値の一覧をカンマ区切りで作成する
    '   ARGUMENT :  ByVal _ValueSetting   Boolean
    '               ByVal _EnablePassword Boolean
    '               ByVal _ValuePassword  String
    '   RETURN : String
    ' *************************************************** */
    Public Function CreateValueList(ByVal _ValueSetting As Boolean, ByVal _EnablePassword As Boolean, ByVal _ValuePassword As String) As String
        ' Examples: True, True, "ab12" gives "True,True,ab12". True, False gives "True,False".
        ' False gives "False" and drops the later fields.
        If _ValueSetting Then
            If _EnablePassword Then
                Return Convert.ToString(_ValueSetting) & "," & _
                       Convert.ToString(_EnablePassword) & "," & _
                       _ValuePassword
            Else
                Return Convert.ToString(_ValueSetting) & "," & _
                       Convert.ToString(_EnablePassword)
            End If
        Else
            Return Convert.ToString(_ValueSetting)
        End If
    End Function

    '/* ***************************************************
    '   NAME : GetValue
    '   PROCESS : 
    '   CREATE : 2009.09.08 
    '   MODIFY : 
    '   COMMENT :
    '   ARGUMENT :
    '   RETURN : String
    '       
    ' *************************************************** */
    Public Function GetValue() As String

        If Me.Enabled Then
            ' Takes the password text even when the password box is disabled, unlike GetData.
            Return CreateValueList(chkSetting_Acs.Checked, chkEnable_Acs.Checked, txtPassword.Text)
        Else
            Return CreateValueList(myInitValSetting, myInitEnablePass, myInitValPass)
        End If

    End Function

#End Region

#Region "Private関数"

    ' 有効無効の設定
    Private Sub SetControlEnabled(ByVal blnEnabled As Boolean)
        ' Covers only the password label and box. SetSettingControlEnabled handles chkEnable_Acs.
        lblPassword_Acs.Enabled = blnEnabled
        txtPassword.Enabled = blnEnabled
    End Sub

    '/* ***************************************************
    '   NAME : SetSettingControlEnabled
    '   PROCESS : ニューロックコントロール
    '   CREATE : 2009.07.29
    '   MODIFY :
    '   COMMENT :
    '   ARGUMENT : isEnable As Boolean
    ' *************************************************** */
    Private Sub SetSettingControlEnabled(ByVal isEnable As Boolean)
        chkEnable_Acs.Enabled = isEnable
        ' Turning the feature off disables the password box whatever chkEnable_Acs shows, and that
        ' box keeps its checked state.
        If isEnable AndAlso chkEnable_Acs.Checked Then
            SetControlEnabled(True)
        Else
            SetControlEnabled(False)
        End If
    End Sub

#End Region

#Region "コントロールイベント"

    Private Sub txtPassword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkEnable_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEnable_Acs.CheckedChanged
        ' Enables the password box from this box alone. This holds by itself only because the box
        ' can be clicked only while the feature box is checked and enabled.
        Call SetControlEnabled(chkEnable_Acs.Checked)
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkSetting_Acs_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSetting_Acs.CheckStateChanged
        ' Re-applies both levels, so the password box follows chkEnable_Acs again when the feature
        ' is turned back on.
        Call SetSettingControlEnabled(chkSetting_Acs.Checked)
        RaiseEvent DataChanged(Me, e)
    End Sub

#End Region

#Region " コントロール初期化 "

    '/* ***************************************************
    '   NAME : InitControl
    '   PROCESS : 
    '   CREATE : 2010.09.01
    '   MODIFY : 
    '   COMMENT :
    '   ARGUMENT :  objDefinePassword       CDefineItem
    '               objToolTip              ToolTip
    '               objParameterInfo        CParameterInfo
    '               strChecked              String
    '               strUnChecked            String
    '               enmDispSpread           DoDispValueOnSpread
    '   RETURN :
    ' *************************************************** */
    Sub InitControl(ByVal objDefinePassword As CDefineItem, _
                    ByRef objToolTip As ToolTip, _
                    ByVal objParameterInfo As CParameterInfo, _
                    ByVal strChecked As String, _
                    ByVal strUnChecked As String, _
                    Optional ByVal enmDispSpread As DoDispValueOnSpread = DoDispValueOnSpread.Yes)
        'ユーザーコントロール上の全てのコントロールに対して以下の３つを設定する
        Dim lblTmp As Label = Nothing
        myChecked = strChecked
        myUnChecked = strUnChecked
        ' パラメータの設定
        myParameterInfo = objParameterInfo
        myDispSpread = enmDispSpread
        Call CCheckBox.InitControl(chkSetting_Acs, objToolTip)
        Call CCheckBox.InitControl(chkEnable_Acs, objToolTip)
        ' Password input uses the AlphabetAndNumeric control type.
        txtPassword.InitControl(objDefinePassword, PsaInputText.ControlType.AlphabetAndNumeric, lblPassword_Acs, lblTmp, objToolTip)

    End Sub

#End Region


End Class
End Namespace
