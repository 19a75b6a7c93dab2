' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Authentication.AuthServer
''' <summary>
''' Dialog for the Active Directory settings of one authentication server. The caller sets
''' EditAuthenticationServerInfo, and Load copies its fields into the controls. OK copies them back,
''' validates the result against the device's server list, and closes with OK only when validation
''' passes. The SRV-record and SPNEGO host-name radio buttons enable or disable their related text
''' boxes, but every box's text is written back whatever its enabled state.
''' </summary>
Public Class FEditActiveDirectory

#Region "Member"

    ''' <summary>入力パラメーター情報</summary>
    Private myParameterInfo As CParameterInfo

    ''' <summary>機器情報</summary>
    Private myDeviceInfo As DataObjectV719.CDevice

    ''' <summary>編集中の認証サーバー情報</summary>
    Private myEditAuthenticationServerInfo As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo

    ''' <summary>編集前の認証サーバー情報</summary>
    Private myOriginalAuthenticationServerInfo As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo

    ''' <summary>メッセージボックス</summary>
    Private myMessageBox As Library.CMessageBox

#End Region

#Region "Constructor"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_ParameterInfo">入力パラメーター情報</param>
    ''' <param name="_DeviceInfo">機器情報</param>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_ParameterInfo, _DeviceInfo)

    End Sub

#End Region

#Region "Property"

    ''' <summary>
    ''' 編集中の認証サーバーのプロパティー
    ''' </summary>
    ''' <value>編集中の認証サーバー情報</value>
    ''' <remarks></remarks>
    Public Property EditAuthenticationServerInfo() As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo
        Get
            ' Returns the same instance the caller set, because the dialog edits it in place
            ' rather than building a new object; after OK the caller reads its changes here.
            Return Me.myEditAuthenticationServerInfo
        End Get
        Set(ByVal Value As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo)
            ' Must be set before the form is shown, because the Load handler reads it through
            ' ObjectToGUI and would fail on Nothing. GUIToObject writes into this instance before
            ' validation, so it holds the typed values whenever OK was pressed, whatever the final
            ' dialog result.
            Me.myEditAuthenticationServerInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' 編集前の元の認証サーバーのプロパティー
    ''' </summary>
    ''' <value>編集前の元の認証サーバー情報</value>
    ''' <remarks></remarks>
    Public WriteOnly Property OriginalAuthenticationServerInfo() As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo
        Set(ByVal Value As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo)
            Me.myOriginalAuthenticationServerInfo = Value
        End Set
    End Property


#End Region

#Region "Method"

    ''' <summary>
    ''' メンバー初期化
    ''' </summary>
    ''' <param name="_ParameterInfo">入力パラメーター情報</param>
    ''' <param name="_DeviceInfo">機器情報</param>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice)

        ' Stored first because the message box title and help folder below, and later the
        ' validator's server list, are all read from these two fields.
        myParameterInfo = _ParameterInfo
        ' Read only when validating, to supply the device's full authentication server list so the
        ' edited entry is checked together with the other servers.
        myDeviceInfo = _DeviceInfo

        ' メッセージボックス作成
        myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)

        ' フォームスタイル設定
        Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_600_440, _
                                          btnOK, btnCancel, Nothing, ttlToolTip, hlpHelp, _
                                          myParameterInfo.HelpFolderPath, True, False, True)
        ' コントロールの初期化
        Call InitControl()

    End Sub

    ''' <summary>
    ''' コントロールの初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitControl()

        ' ドメイン名
        Call Me.txtDomain.InitControl(Define.Validater.DefAuth_AuthSettingServerInfo.ActiveDirectoryInfo.ActiveDirectoryDomain, _
                                      GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, _
                                      Me.lblDomain_Acs, Me.lblNecessary, Me.ttlToolTip)

        ' タイムアウト時間
        Call Me.txtTimeout.InitControl(Define.Validater.DefAuth_AuthSettingServerInfo.ActiveDirectoryInfo.ActiveDirectoryTimeout, _
                                       GUI.UserComponent.PsaInputText.ControlType.ValueArea, _
                                       Me.lblTimeout_Acs, Me.lblNecessary, Me.ttlToolTip)

        ' DCホスト名
        Call Me.txtActiveDirectoryDCHostName.InitControl(Define.Validater.DefAuth_AuthSettingServerInfo.ActiveDirectoryInfo.ActiveDirectoryDCHostName, _
                                                         GUI.UserComponent.PsaInputText.ControlType.ValueArea, _
                                                         Me.lblActiveDirectoryDCHostName_Acs, Me.lblNecessary, Me.ttlToolTip)

        ' サイト名
        Call Me.txtActiveDirectorySiteName.InitControl(Define.Validater.DefAuth_AuthSettingServerInfo.ActiveDirectoryInfo.ActiveDirectorySiteName, _
                                                       GUI.UserComponent.PsaInputText.ControlType.ValueArea, _
                                                       Me.lblActiveDirectorySiteName_Acs, Me.lblNecessary, Me.ttlToolTip)

        ' SPNEGO認証許可サーバーホスト名
        Call Me.txtSPNEGOAuthServerName.InitControl(Define.Validater.DefAuth_AuthSettingServerInfo.ActiveDirectoryInfo.SPNEGOAuthServerName, _
                                                    GUI.UserComponent.PsaInputText.ControlType.ValueArea, _
                                                    Me.lblSPNEGOAuthServerName_Acs, Me.lblNecessary, Me.ttlToolTip)

    End Sub

    ''' <summary>
    ''' オブジェクト→GUI反映
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()

        ' タイトルにサーバー番号設定
        Me.Text = String.Format(Me.Text, Me.myEditAuthenticationServerInfo.Index.PadLeft(2, "0"c))
        ' ドメイン名
        Me.txtDomain.Text = Me.myEditAuthenticationServerInfo.ActiveDirectoryInfo.ActiveDirectoryDomain
        ' タイムアウト時間
        Me.txtTimeout.Text = Me.myEditAuthenticationServerInfo.ActiveDirectoryInfo.ActiveDirectoryTimeout
        ' DCホスト名
        Me.txtActiveDirectoryDCHostName.Text = Me.myEditAuthenticationServerInfo.ActiveDirectoryInfo.ActiveDirectoryDCHostName
        ' サイト名
        Me.txtActiveDirectorySiteName.Text = Me.myEditAuthenticationServerInfo.ActiveDirectoryInfo.ActiveDirectorySiteName
        ' サイト名、DCホスト名指定
        If (Me.myEditAuthenticationServerInfo.ActiveDirectoryInfo.IsActiveDirectorySRVRecord) Then
            ' When this changes the radio's state, it raises the CheckedChanged handler below,
            ' which enables the DC host name and site name boxes; the False branch disables them,
            ' so the boxes open in the state matching the loaded flag.
            rdoActiveDirectorySRVReordTrue_Acs.Checked = True
        Else
            rdoActiveDirectorySRVReordFalse_Acs.Checked = True
        End If

        ' SPNEGO認証許可サーバーホスト名
        Me.txtSPNEGOAuthServerName.Text = Me.myEditAuthenticationServerInfo.ActiveDirectoryInfo.SPNEGOAuthServerName
        ' SPNEGO認証許可サーバー変更可否
        If (Me.myEditAuthenticationServerInfo.ActiveDirectoryInfo.IsSPNEGOAuthServerNameChange) Then
            ' Drives the SPNEGO host-name box the same way: True enables it and False disables it
            ' through the CheckedChanged handlers further down.
            Me.rdoSPNEGOAuthServerNameChangeTrue_Acs.Checked = True
        Else
            Me.rdoSPNEGOAuthServerNameChangeFalse_Acs.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' GUI→オブジェクト反映
    ''' </summary>
    ''' <param name="objAuthenticationServerInfo">認証サーバーオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub GUIToObject(ByVal objAuthenticationServerInfo As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo)

        ' ドメイン名
        objAuthenticationServerInfo.ActiveDirectoryInfo.ActiveDirectoryDomain = Me.txtDomain.Text
        ' タイムアウト時間
        objAuthenticationServerInfo.ActiveDirectoryInfo.ActiveDirectoryTimeout = Me.txtTimeout.Text
        ' DCホスト名
        objAuthenticationServerInfo.ActiveDirectoryInfo.ActiveDirectoryDCHostName = Me.txtActiveDirectoryDCHostName.Text
        ' サイト名
        objAuthenticationServerInfo.ActiveDirectoryInfo.ActiveDirectorySiteName = Me.txtActiveDirectorySiteName.Text
        ' サイト名、DCホスト名指定
        If (Me.rdoActiveDirectorySRVReordFalse_Acs.Checked) Then
            ' Only the False radio is tested, so any other state, including neither radio checked,
            ' stores True.
            objAuthenticationServerInfo.ActiveDirectoryInfo.IsActiveDirectorySRVRecord = False
        Else
            objAuthenticationServerInfo.ActiveDirectoryInfo.IsActiveDirectorySRVRecord = True
        End If

        ' SPNEGO認証許可サーバーホスト名
        objAuthenticationServerInfo.ActiveDirectoryInfo.SPNEGOAuthServerName = Me.txtSPNEGOAuthServerName.Text
        ' SPNEGO認証許可サーバー変更可否
        If (Me.rdoSPNEGOAuthServerNameChangeFalse_Acs.Checked) Then
            ' Same rule as the SRV flag: unless the False radio is checked, the change flag is
            ' saved as True.
            objAuthenticationServerInfo.ActiveDirectoryInfo.IsSPNEGOAuthServerNameChange = False
        Else
            objAuthenticationServerInfo.ActiveDirectoryInfo.IsSPNEGOAuthServerNameChange = True
        End If

    End Sub

    ''' <summary>
    ''' フォームのロード・イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FSingleEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load fires when the form is first shown, so the properties above must be set between
        ' construction and ShowDialog. ObjectToGUI fills the title's placeholder with the index
        ' padded to two characters, turning "3" into "03" and leaving "12" as it is.
        Call Me.ObjectToGUI()
    End Sub

    ''' <summary>
    ''' OKボタンのクリック・イベント
    ''' </summary>
    ''' <param name="sender">イベントの送信元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Starts empty and goes to the validator together with a zero-based position. Index is a
        ' one-based numeric string, so "3" becomes position 2 in AuthenticationServerInfoList, and
        ' a non-numeric Index makes Convert.ToInt32 throw.
        Dim strErrorResource As String = ""

        '画面入力項目をオブジェクトに格納
        GUIToObject(Me.myEditAuthenticationServerInfo)

        'データの検証
        If (Utility.CAuthServerSetting.Validator(Me.myEditAuthenticationServerInfo, _
                                                 Convert.ToInt32(Me.myEditAuthenticationServerInfo.Index) - 1, _
                                                 Me.myDeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList, _
                                                 strErrorResource) = False) Then
            '検証エラーはエラーメッセージを表示、入力項目に制御を渡す
            Call SetFocusErrorControl(strErrorResource)
            ' Leaves DialogResult unset so the dialog stays open for correction; the values typed
            ' so far are already in the edited object.
            Exit Sub
        End If

        '編集の場合は戻る
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' キャンセルボタンのクリック・イベント
    ''' </summary>
    ''' <param name="sender">イベントの送信元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Setting DialogResult closes a modal dialog. Nothing from the controls is copied here,
        ' but values from an earlier rejected OK remain in the edited object.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' キー操作を判定するイベント（Formのみで有効）
    ''' </summary>
    ''' <param name="sender">イベントの送信元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks> [Alt]+[F4]の場合、[キャンセル]ボタンのクリックとする </remarks>
    Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            'Cancelボタンクリック
            Me.btnCancel.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' エラーのためフォーカス移動
    ''' </summary>
    ''' <param name="strErrorResource">エラーリソースID</param>
    ''' <remarks></remarks>
    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)

        ' 初期フォーカスを設定
        Select Case Define.Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO
            ' The focus target comes from
            ' Define.Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO, not from
            ' strErrorResource, which is used only for the message text.
            Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ActiveDirectoryInfo_ActiveDirectoryDomain
                ' ドメイン名
                Me.txtDomain.Focus()
            Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ActiveDirectoryInfo_ActiveDirectoryTimeout
                ' タイムアウト時間
                Me.txtTimeout.Focus()
            Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ActiveDirectoryInfo_ActiveDirectorySiteName
                ' サイト名
                Me.txtActiveDirectorySiteName.Focus()
            Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ActiveDirectoryInfo_ActiveDirectoryDCHostName
                ' DCホスト名
                Me.txtActiveDirectoryDCHostName.Focus()
            ' Any other failed item, the SPNEGO host name among them, has no matching case here
            ' and puts focus on the OK button.
            Case Else
                ' その他
                Me.btnOK.Focus()
        End Select

        ' Shown after focus has moved, using the resource ID from validation and the validator's
        ' format pattern.
        Call Me.myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Define.Validater.ErrorFormatPatternValue)

    End Sub

    ''' <summary>
    ''' ヘルプのクリック・イベント
    ''' </summary>
    ''' <param name="sender">イベントの送信元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        ' hlpHelp was passed with the help folder path to SetFormStyle in myInit.
        Call Library.CFormUtility.DoShowHelp(Me, Me.hlpHelp)
    End Sub

    ''' <summary>
    ''' キー操作を判定するイベント
    ''' </summary>
    ''' <param name="sender">イベントの送信元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks> [Alt]+[F4]の場合、[キャンセル]ボタンのクリックとする </remarks>
    Private Sub FEditActiveDirectory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Turns Alt+F4 into a Cancel click, so closing that way yields DialogResult.Cancel through
        ' the same path as the button.
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            'Cancelボタンクリック
            Me.btnCancel.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' サイト名、DCホスト名指定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub rdoActiveDirectorySRVReordTrue_Acs_CheckedChanged(sender As Object, e As EventArgs) Handles rdoActiveDirectorySRVReordTrue_Acs.CheckedChanged
        ' With SRV-record True, the DC host name and site name boxes and their labels become
        ' editable.
        Me.txtActiveDirectoryDCHostName.Enabled = True
        Me.txtActiveDirectorySiteName.Enabled = True
        Me.lblActiveDirectoryDCHostName_Acs.Enabled = True
        Me.lblActiveDirectorySiteName_Acs.Enabled = True
    End Sub

    ''' <summary>
    ''' サイト名、DCホスト名指定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub rdoActiveDirectorySRVReordFalse_Acs_CheckedChanged(sender As Object, e As EventArgs) Handles rdoActiveDirectorySRVReordFalse_Acs.CheckedChanged
        ' SRV-record False greys them out, yet GUIToObject still saves their text, so whatever
        ' they held is kept in the object.
        Me.txtActiveDirectoryDCHostName.Enabled = False
        Me.txtActiveDirectorySiteName.Enabled = False
        Me.lblActiveDirectoryDCHostName_Acs.Enabled = False
        Me.lblActiveDirectorySiteName_Acs.Enabled = False
    End Sub

    ''' <summary>
    ''' SPNEGO認証許可サーバー変更可否
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub rdoSPNEGOAuthServerNameChangeTrue_Acs_CheckedChanged(sender As Object, e As EventArgs) Handles rdoSPNEGOAuthServerNameChangeTrue_Acs.CheckedChanged
        ' When a change is allowed, the SPNEGO host-name box and its label become editable.
        Me.txtSPNEGOAuthServerName.Enabled = True
        Me.lblSPNEGOAuthServerName_Acs.Enabled = True
    End Sub

    ''' <summary>
    ''' SPNEGO認証許可サーバー変更可否
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub rdoSPNEGOAuthServerNameChangeFalse_Acs_CheckedChanged(sender As Object, e As EventArgs) Handles rdoSPNEGOAuthServerNameChangeFalse_Acs.CheckedChanged
        ' When a change is not allowed, both are disabled, but their text is still written back by
        ' GUIToObject.
        Me.txtSPNEGOAuthServerName.Enabled = False
        Me.lblSPNEGOAuthServerName_Acs.Enabled = False
    End Sub

#End Region

End Class
End Namespace
