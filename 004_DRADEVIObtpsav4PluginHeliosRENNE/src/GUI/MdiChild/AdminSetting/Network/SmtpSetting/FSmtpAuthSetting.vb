' Counterpart of plugin 001's FSmtpAuthSetting (same dialog for the other model), on plugin 004's namespaces and V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.MdiChild.AdminSetting.Network.SmtpSetting
    ''' <summary>
    ''' Modal dialog that edits one SMTP receive authentication entry. The caller assigns
    ''' EditMailReceiveSmtpAuthSetting, the controls show and collect its user name, password switch
    ''' and password, and OK writes them back. OK closes the dialog only when
    ''' CAdmin.SmtpAuthValidator accepts the values.
    ''' </summary>
    Public Class FSmtpAuthSetting

#Region " コンストラクタ "
        Public Sub New(ByVal _ParameterInfo As CParameterInfo)
            MyBase.New()

            'この呼び出しは Windows フォーム デザイナで必要です。
            InitializeComponent()

            'InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit(_ParameterInfo)

        End Sub
#End Region

#Region "メンバー変数"
        '**********************************************************************************
        ' Name       : myParameterInfo
        ' Content    : パラメタを保持するクラス
        ' Value      : クラス
        '**********************************************************************************
        Private myParameterInfo As CParameterInfo
        '**********************************************************************************
        ' Name       : myMessageBox
        ' Content    : メッセージボックス用クラス
        ' Value      : クラス
        '**********************************************************************************
        Private myMessageBox As Library.CMessageBox
        '**********************************************************************************
        ' Name       : myEditMailReceiveSmtpAuthSetting
        ' Content    : 編集後 メール受信SMTP - 認証ユーザ設定情報
        ' Value      : CMailReceiveSmtpAuthSetting/Nothing
        '**********************************************************************************
        Private myEditMailReceiveSmtpAuthSetting As DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting
#End Region

#Region "初期化処理"
        '********************************************************************************
        ' * Method      : myInit
        ' * overview    : 初期化処理
        ' * Arguments   : _ParameterInfo/CParameterInfo
        ' * Return      : 
        '********************************************************************************
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo)

            'myParameterInfoの設定
            myParameterInfo = _ParameterInfo

            'ポップアップ型メッセージクラスの設定
            myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)

            'スタイル設定
            Library.CFormUtility.SetFormStyle(Me, _
                                              Library.CFormUtility.FormSizeType.Size_480_360, _
                                              Me.btnOK, _
                                              Me.btnCancel, _
                                              Nothing, _
                                              Me.ToolTip1, _
                                              Me.HelpProvider1, _
                                              myParameterInfo.HelpFolderPath, _
                                              True, _
                                              False, _
                                              True)

            '初期値設定
            InitControl()

        End Sub
#End Region

#Region "プロパティ"
        '********************************************************************************
        ' * Property    : EditMailReceiveSmtpAuthSetting
        ' * Name        : プロパティ
        ' * overview    : 編集後 メール受信SMTP - 認証ユーザ設定情報を設定する
        ' * Type        : CMailReceiveSmtpAuthSetting
        '********************************************************************************
        Public Property EditMailReceiveSmtpAuthSetting() As DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting
            Get
                ' Returns the entry that holds the values written back by GUIToObject on OK.
                Return myEditMailReceiveSmtpAuthSetting
            End Get
            Set(ByVal Value As DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting)
                ' Must be set before OK is pressed, because GUIToObject and isEditedData work
                ' directly on this field.
                myEditMailReceiveSmtpAuthSetting = Value
            End Set
        End Property
#End Region

#Region "イベント"
        '********************************************************************************
        ' * Method      : btnOK_Click
        ' * overview    : OKボタンクリック
        ' * Arguments   : sender/Object
        '             : e/EventArgs
        ' * Return      : 
        '********************************************************************************
        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

            'GUIを内部保持オブジェクトへ
            GUIToObject()

            'チェック
            Dim strErrorResource As String = ""
            ' GUIToObject has already run, so the entry holds the typed values even if validation
            ' fails. strErrorResource is passed on to SetFocusErrorControl as the resource for the
            ' error message.
            Dim bRet As Boolean = CAdmin.SmtpAuthValidator(myEditMailReceiveSmtpAuthSetting, strErrorResource)
            If bRet = False Then

                '入力エラー時、該当項目へForcus設定
                SetFocusErrorControl(strErrorResource)

                ' Returning without setting DialogResult keeps the dialog open so the user can
                ' correct the field.
                Exit Sub
            End If

            'ok時、dialog閉じる
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End Sub

        '********************************************************************************
        ' * Method      : btnCancel_Click
        ' * overview    : キャンセルボタンクリック
        ' * Arguments   : sender/Object
        '              : e/EventArgs
        ' * Return      : 
        '********************************************************************************
        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

            'Cancel時、キャンセル,dialog閉じる
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End Sub

        '********************************************************************************
        ' * Method      : lnkHelp_LinkClicked
        ' * overview    : リンクヘルプクリック
        ' * Arguments   : sender/Object
        '             : e/EventArgs
        ' * Return      : 
        '********************************************************************************
        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked

            'ヘルプ処理
            Library.CFormUtility.DoShowHelp(Me, HelpProvider1)
        End Sub
#End Region

#Region "メソッド"
        '********************************************************************************
        ' * Method      : SetFocusErrorControl
        ' * overview    : エラーコントロールにフォーカスセット
        ' * Arguments   : strErrorResource/String = エラーメッセージ用リソース文字列
        ' * Return      : 
        '********************************************************************************
        Private Sub SetFocusErrorControl(ByVal strErrorResource As String)
            ' The control to focus is chosen from Define.Validater.ErrorItem_MAIL_RECEIVE_SMTP,
            ' not from strErrorResource. If that value matches neither the user case nor the
            ' password case, focus stays where it is, but the error message below is still shown.
            Select Case Define.Validater.ErrorItem_MAIL_RECEIVE_SMTP
                Case Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_User
                    txtUserName.Focus()
                Case Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_Password
                    txtPassword.Focus()
            End Select

            'エラーメッセージ表示
            myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Define.Validater.ErrorFormatPatternValue)

        End Sub

        '********************************************************************************
        ' * Method      : SetPasswordEnable
        ' * overview    : パスワード設定状態
        ' * Arguments   : 
        ' * Return      : 
        '********************************************************************************
        Private Sub SetPasswordEnable()
            ' The password box can be edited only while the checkbox is ticked. This runs after
            ' values are loaded and on every checkbox change, so the two never get out of step.
            Me.txtPassword.Enabled = Me.chkEnablePassword_Acs.Checked
        End Sub

        '********************************************************************************
        ' * Method      : ObjectToGUI
        ' * overview    : オブジェクトからGUIへの変換処理
        ' * Arguments   : 
        ' * Return      : 
        '********************************************************************************
        Private Sub ObjectToGUI()

            ' Reads the entry directly, so EditMailReceiveSmtpAuthSetting must already be set when
            ' this runs.
            Me.txtUserName.Text = myEditMailReceiveSmtpAuthSetting.User
            Me.chkEnablePassword_Acs.Checked = myEditMailReceiveSmtpAuthSetting.IsPasswordEnable
            Me.txtPassword.Text = myEditMailReceiveSmtpAuthSetting.Password

            ' Called explicitly because assigning Checked its current value raises no
            ' CheckedChanged event, which would leave the password box's enabled state unset.
            SetPasswordEnable()
        End Sub

        '********************************************************************************
        ' * Method      : GUIToObject
        ' * overview    : GUIからオブジェクトへの変換処理
        ' * Arguments   : 
        ' * Return      : 
        '********************************************************************************
        Private Sub GUIToObject()

            myEditMailReceiveSmtpAuthSetting.User = Me.txtUserName.Text
            myEditMailReceiveSmtpAuthSetting.IsPasswordEnable = Me.chkEnablePassword_Acs.Checked
            ' With the checkbox cleared, the stored password is blanked, so text left in the
            ' disabled box is not kept in the entry.
            If Me.chkEnablePassword_Acs.Checked Then
                myEditMailReceiveSmtpAuthSetting.Password = Me.txtPassword.Text
            Else
                myEditMailReceiveSmtpAuthSetting.Password = ""
            End If

            ' Must run after all three fields are assigned, because isEditedData compares their
            ' final values.
            myEditMailReceiveSmtpAuthSetting.IsEntry = isEditedData(myEditMailReceiveSmtpAuthSetting)

        End Sub

        '********************************************************************************
        ' * Method      : isEditedData
        ' * overview    : 編集されているか
        ' * Arguments   : objInfo/CMailReceiveSmtpAuthSetting
        ' * Return      : True:編集されている
        ' *             : False:編集されていない
        '********************************************************************************
        Private Function isEditedData(ByVal objInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting) As Boolean
            ' A newly constructed entry is the baseline of default values. The result is True as
            ' soon as User, Password or IsPasswordEnable differs from it; for example, ticking the
            ' password checkbox alone counts as an edit whenever the default is unticked.
            Dim otmpAuthInfo As New DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting

            If Not otmpAuthInfo.User.Equals(objInfo.User) Then
                Return True
            End If

            If Not otmpAuthInfo.Password.Equals(objInfo.Password) Then
                Return True
            End If


            If Not otmpAuthInfo.IsPasswordEnable.Equals(objInfo.IsPasswordEnable) Then
                Return True
            End If

            ' All three fields equal the defaults, so IsEntry is set to False and the entry counts
            ' as not filled in.
            Return False
        End Function

#End Region

#Region "メソッド（Private)"
        '********************************************************************************
        ' * Method      : FSmtpAuthSetting_Load
        ' * overview    : 認証ユーザ設定処理
        ' * Arguments   : sender/System.Object
        '             : e/System.EventArgs
        ' * Return      : 
        '********************************************************************************
        Private Sub FSmtpAuthSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

            ObjectToGUI()
        End Sub

        '********************************************************************************
        ' * Method      : FSmtpAuthSetting_KeyDown
        ' * overview    : Altキー+F4に対する処理
        ' * Arguments   : sender/System.Object
        '             : e/System.Windows.Forms.KeyEventArgs
        ' * Return      : 
        '********************************************************************************
        Private Sub FSmtpAuthSetting_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

            If e.Alt AndAlso
               e.KeyCode = Keys.F4 Then

                Me.btnCancel.PerformClick()

            End If
        End Sub


        '********************************************************************************
        ' * Method      : InitControl
        ' * overview    : Control初期化
        ' * Arguments   : 
        ' * Return      : 
        '********************************************************************************
        Private Sub InitControl()

            ' Links the user name box to its validation definition and allows the ControlType.All
            ' input class. The box is also given its label, the shared lblNecessary marker and the
            ' tooltip.
            Me.txtUserName.InitControl(Define.Validater.DefDeviceInfoDetail_MailReceiveSmtp.Authentication.SmtpAuthSettingList.SmtpAuthSetting.User, _
                                       UserComponent.PsaInputText.ControlType.All, _
                                       Me.lblUserName_Acs, _
                                       Me.lblNecessary, _
                                       Me.ToolTip1)

            ' The password box uses its own definition and is limited to the AlphabetAndNumeric
            ' input class.
            Me.txtPassword.InitControl(Define.Validater.DefDeviceInfoDetail_MailReceiveSmtp.Authentication.SmtpAuthSettingList.SmtpAuthSetting.Password, _
                                       UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, _
                                       Me.lblPassword_Acs, _
                                       Me.lblNecessary, _
                                       Me.ToolTip1)

            ' Prepares the password checkbox with the shared tooltip.
            UserComponent.CCheckBox.InitControl(chkEnablePassword_Acs, Me.ToolTip1)


        End Sub

        '********************************************************************************
        ' * Method      : chkEnablePassword_Acs_CheckedChanged
        ' * overview    : パスワードチェックボックス
        ' * Arguments   : sender/System.Object
        '             : e/System.EventArgs
        ' * Return      : 
        '********************************************************************************
        Private Sub chkEnablePassword_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnablePassword_Acs.CheckedChanged

            ' Keeps the password box's enabled state in step with the checkbox whenever the user
            ' toggles it.
            SetPasswordEnable()
        End Sub
#End Region

    End Class
End Namespace
