' Shows a modal dialog for editing the encryption algorithm and authentication algorithm of one
' CIkeInfo, using two groups of radio buttons. The caller sets EditIkeInfo before the form loads.
' On load, ObjectToGUI copies the object's strings onto the radio buttons, limits which
' authentication choices are enabled, and only then attaches the encryption change handlers. On
' OK, GUIToObject writes the selection back into the object and recomputes IsEntry, then
' CAdmin.IkeValidator runs. The dialog closes with OK only when validation passes. The GUI
' properties and the Selected...Control functions share one fixed string-to-button mapping.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
    Public Class FIkeSettingRdo
        Inherits Form

#Region "変数定義"
        ''' <summary>
        ''' Supplies the message box title and the help folder path, both read once in myInit.
        ''' </summary>
        Private myParameterInfo As CParameterInfo
        Private myMessageBox As CMessageBox '共通メッセージボックス
        ''' <summary>
        ''' The object being edited, shared with the caller through EditIkeInfo; ObjectToGUI reads
        ''' it on Load and GUIToObject writes it on OK, so it must be set before the form is shown.
        ''' </summary>
        Private myEditIkeInfo As CIkeInfo
#End Region

#Region "コンストラクタ"
        Public Sub New(ByVal _ParameterInfo As CParameterInfo)
            ' InitializeComponents() などの必要なコードの後に追加
            Me.InitializeComponent()

            ' Runs after InitializeComponent because myInit hands btnOK, btnCancel, ToolTip1,
            ' HelpProvider1 and the radio buttons to helpers that need them already created.
            Me.myInit(_ParameterInfo)
        End Sub
#End Region

#Region "初期設定 myInit"
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo)
            Me.myParameterInfo = _ParameterInfo

            '共通メッセージボックスの生成
            Me.myMessageBox = New CMessageBox(Me.myParameterInfo.MessageBoxTitle)

            'フォーム共通初期化処理
            CFormUtility.SetFormStyle(Me _
                                      , CFormUtility.FormSizeType.Size_480_360 _
                                      , Me.btnOK _
                                      , Me.btnCancel _
                                      , Nothing _
                                      , Me.ToolTip1 _
                                      , Me.HelpProvider1 _
                                      , Me.myParameterInfo.HelpFolderPath _
                                      , True _
                                      , False _
                                      , True _
                                      )

            Me.InitControl()
        End Sub
#End Region

#Region "画面間共有データ EditIkeInfo"
        ''' <summary>
        ''' Ipsecを使用するオブジェクト情報を取得・設定します。
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property EditIkeInfo() As CIkeInfo
            Get
                Return Me.myEditIkeInfo
            End Get
            Set(ByVal value As CIkeInfo)
                Me.myEditIkeInfo = value
            End Set
        End Property
#End Region

#Region "EditIkeInfoのisEntry算出"
        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
            ' The shared object is updated before validation, so it holds the new selection and
            ' IsEntry even when validation fails and the dialog stays open.
            Me.GUIToObject()
            Dim strErrResource As String = ""

            ' On failure the validator fills strErrResource, which becomes the error message;
            ' returning without setting DialogResult keeps the dialog open for correction.
            If CAdmin.IkeValidator(Me.myEditIkeInfo, strErrResource) = False Then
                Me.SetFocusErrorControl(strErrResource)
                Return
            End If

            Me.DialogResult = DialogResult.OK
        End Sub
#End Region

#Region "キャンセル"
        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            Me.DialogResult = DialogResult.Cancel
        End Sub
#End Region

#Region "ヘルプ表示"
        Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
        End Sub
#End Region

#Region "コントロールフォーカス設定"
        ''' <summary>
        ''' エラー発生時にコントロールフォーカス移動
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub SetFocusErrorControl(ByVal strErrorResource As String)
            ' The focus target comes from the validator's ErrorItem_TCPIP_GENERAL_IPSEC value, not
            ' from strErrorResource, which is used only for the message text.
            Select Case Validater.ErrorItem_TCPIP_GENERAL_IPSEC
                Case Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_EncryptionAlgorithm
                    Me.grpEncryptionAlgorithm.Focus()
                Case Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_AuthenticationAlgorithm
                    Me.grpAuthAlgorithm.Focus()
            End Select
            ' Focus is moved before the message box opens, so the highlighted group box shows
            ' which item is wrong.
            Me.myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Validater.ErrorFormatPatternValue)
        End Sub
#End Region

#Region "オブジェクト→画面"
        ''' <summary>
        ''' Both values are set before SetEnableAuthAlgorithm runs, so an authentication value that
        ''' does not fit the encryption value is replaced by the first enabled authentication
        ''' choice.
        ''' </summary>
        Private Sub ObjectToGUI()
            Me.GUI_EncryptionAlgorithm = myEditIkeInfo.EncryptionAlgorithm
            Me.GUI_AuthAlgorithm = myEditIkeInfo.AuthenticationAlgorithm
            SetEnableAuthAlgorithm()
            ' Handlers are attached only after the initial values are loaded, so setting Checked
            ' from the object does not run SetEnableAuthAlgorithm early; the explicit call above
            ' covers the initial state instead.
            Me.AddHandlerProcess()
        End Sub
#End Region

#Region "画面→オブジェクト"
        Private Sub GUIToObject()
            myEditIkeInfo.EncryptionAlgorithm = Me.GUI_EncryptionAlgorithm
            myEditIkeInfo.AuthenticationAlgorithm = Me.GUI_AuthAlgorithm
            ' IsEntry is true when either algorithm differs from the value a new CIkeInfo holds,
            ' not when it differs from the value the dialog opened with.
            myEditIkeInfo.IsEntry = isEditedData(myEditIkeInfo)
        End Sub
#End Region

#Region "画面情報変更チェック"
        ''' <summary>
        ''' 画面情報編集チェック
        ''' </summary>
        ''' <param name="objInfo"></param>
        ''' <returns> true: データー編集あり　false：データー編集の無し</returns>
        ''' <remarks></remarks>
        Private Function isEditedData(ByVal objInfo As CIkeInfo) As Boolean
            ' A newly constructed CIkeInfo acts as the baseline; if both strings equal its
            ' defaults, the entry counts as unedited.
            Dim objTmpInfo As New CIkeInfo

            If Not objTmpInfo.EncryptionAlgorithm.Equals(objInfo.EncryptionAlgorithm) Then
                Return True
            End If

            If Not objTmpInfo.AuthenticationAlgorithm.Equals(objInfo.AuthenticationAlgorithm) Then
                Return True
            End If

            Return False
        End Function
#End Region

#Region "イベントハンドラ"
        Private Sub FSmtpAuthSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            'コントロール内容を設定する
            ObjectToGUI()
        End Sub

        ''' <summary>
        ''' KeyDown(Form)
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub FSmtpAuthSetting_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
            ' Alt+F4 is routed through the Cancel button, so closing this way gives the same
            ' Cancel result as clicking Cancel.
            If e.Alt AndAlso e.KeyCode = Keys.F4 Then
                Me.btnCancel.PerformClick()
            End If
        End Sub
#End Region

#Region "コントロール初期化"
        ''' <summary>
        ''' コントロール初期化
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitControl()
            CRadioButton.InitControl(Me.rdoEncryptionAlgorithmOff_Acs, ToolTip1)
            CRadioButton.InitControl(Me.rdoEncryptionAlgorithmDesCbc_Acs, ToolTip1)
            CRadioButton.InitControl(Me.rdoEncryptionAlgorithm3DesCbc_Acs, ToolTip1)
            CRadioButton.InitControl(Me.rdoAuthAlgorithmOff_Acs, ToolTip1)
            CRadioButton.InitControl(Me.rdoAuthAlgorithmMd5_Acs, ToolTip1)
            CRadioButton.InitControl(Me.rdoAuthAlgorithmSha1_Acs, ToolTip1)
            ' This label is hidden for every field on this form.
            Me.lblNecessary.Visible = False
        End Sub
#End Region

#Region "GUI設定値 プロパティ"
        ''' <summary>
        ''' GUI設定値 プロパティ EncryptionAlgorithm 
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Property GUI_EncryptionAlgorithm() As String
            Get
                ' The checks run in button order, so the first checked button decides the value.
                If rdoEncryptionAlgorithmOff_Acs.Checked Then
                    Return "Off"
                End If
                If rdoEncryptionAlgorithmDesCbc_Acs.Checked Then
                    Return "Des_Cbc"
                End If
                If rdoEncryptionAlgorithm3DesCbc_Acs.Checked Then
                    Return "3Des_Cbc"
                End If
                ' Returns an empty string when no encryption button is checked.
                ' SelectedEncryptionAlgorithmControl has no button for an empty string.
                Return ""
            End Get

            Set(ByVal value As String)
                ' The string must be one of the three values that
                ' SelectedEncryptionAlgorithmControl recognizes. Checking one radio button clears
                ' the others in its group.
                SelectedEncryptionAlgorithmControl(value).Checked = True
            End Set
        End Property

        ''' <summary>
        ''' GUI設定値 プロパティ AuthAlgorithm 
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Property GUI_AuthAlgorithm() As String
            Get
                If rdoAuthAlgorithmOff_Acs.Checked Then
                    Return "Off"
                End If
                If rdoAuthAlgorithmMd5_Acs.Checked Then
                    Return "Md5"
                End If
                If rdoAuthAlgorithmSha1_Acs.Checked Then
                    Return "Sha1"
                End If
                Return ""
            End Get

            Set(ByVal value As String)
                SelectedAuthAlgorithmControl(value).Checked = True
            End Set
        End Property
#End Region

#Region "共通コントロール設定"
        ''' <summary>
        ''' EncryptionAlgorithm値 コントロール変換
        ''' </summary>
        ''' <param name="strValue"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function SelectedEncryptionAlgorithmControl(ByVal strValue As String) As RadioButton
            ' This is the inverse of the GUI_EncryptionAlgorithm getter, so the two must keep the
            ' same strings. Any other value returns Nothing.
            Select Case strValue
                Case "Off"
                    Return rdoEncryptionAlgorithmOff_Acs
                Case "Des_Cbc"
                    Return rdoEncryptionAlgorithmDesCbc_Acs
                Case "3Des_Cbc"
                    Return rdoEncryptionAlgorithm3DesCbc_Acs
                Case Else
                    Return Nothing
            End Select
        End Function

        ''' <summary>
        ''' AuthAlgorithm値 コントロール変換
        ''' </summary>
        ''' <param name="strValue"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function SelectedAuthAlgorithmControl(ByVal strValue As String) As RadioButton
            ' This is the inverse of the GUI_AuthAlgorithm getter, so the two must keep the same
            ' strings. Any other value returns Nothing.
            Select Case strValue
                Case "Off"
                    Return rdoAuthAlgorithmOff_Acs
                Case "Md5"
                    Return rdoAuthAlgorithmMd5_Acs
                Case "Sha1"
                    Return rdoAuthAlgorithmSha1_Acs
                Case Else
                    Return Nothing
            End Select
        End Function
#End Region

#Region "コントロールイベント"
        Private Sub SetEnableAuthAlgorithm()
            Dim isOff As Boolean = False
            Dim isMd5 As Boolean = False
            Dim isSha1 As Boolean = False

            ' If no encryption button is checked, no case matches and all three flags stay False,
            ' which disables every authentication button.
            Select Case Me.GUI_EncryptionAlgorithm
                Case "Off"
                    isOff = True
                    isMd5 = False
                    isSha1 = False
                ' Example: with encryption Des_Cbc or 3Des_Cbc, Md5 and Sha1 are enabled and Off
                ' is disabled; with encryption Off, only the Off authentication button is enabled.
                Case "Des_Cbc", "3Des_Cbc"
                    isOff = False
                    isMd5 = True
                    isSha1 = True
            End Select

            rdoAuthAlgorithmOff_Acs.Enabled = isOff
            rdoAuthAlgorithmMd5_Acs.Enabled = isMd5
            rdoAuthAlgorithmSha1_Acs.Enabled = isSha1

            ' When the checked authentication button has just been disabled, the first enabled one
            ' is checked instead, in the order Off, Md5, Sha1. Example: switching encryption from
            ' Off to Des_Cbc while authentication is Off moves the selection to Md5.
            If Not SelectedAuthAlgorithmControl(GUI_AuthAlgorithm).Enabled Then
                If isOff Then
                    rdoAuthAlgorithmOff_Acs.Checked = True
                ElseIf isMd5 Then
                    rdoAuthAlgorithmMd5_Acs.Checked = True
                ElseIf isSha1 Then
                    rdoAuthAlgorithmSha1_Acs.Checked = True
                End If
            End If

        End Sub

        ''' <summary>
        ''' All three encryption buttons get the same handler behavior. A switch raises
        ''' CheckedChanged on both the button that clears and the button that becomes checked, so
        ''' SetEnableAuthAlgorithm may run more than once. Each run depends only on the current
        ''' selection.
        ''' </summary>
        Private Sub AddHandlerProcess()
            AddHandler rdoEncryptionAlgorithmOff_Acs.CheckedChanged, AddressOf rdoEncryptionAlgorithmOff_Acs_CheckedChanged
            AddHandler rdoEncryptionAlgorithmDesCbc_Acs.CheckedChanged, AddressOf rdoEncryptionAlgorithmDesCbc_Acs_CheckedChanged
            AddHandler rdoEncryptionAlgorithm3DesCbc_Acs.CheckedChanged, AddressOf rdoEncryptionAlgorithm3DesCbc_Acs_CheckedChanged
        End Sub

        ''' <summary>
        ''' Keeps the authentication choices in step with the encryption choice whenever the user
        ''' changes it.
        ''' </summary>
        Private Sub rdoEncryptionAlgorithmOff_Acs_CheckedChanged(sender As Object, e As EventArgs)
            SetEnableAuthAlgorithm()
        End Sub

        Private Sub rdoEncryptionAlgorithmDesCbc_Acs_CheckedChanged(sender As Object, e As EventArgs)
            SetEnableAuthAlgorithm()
        End Sub

        Private Sub rdoEncryptionAlgorithm3DesCbc_Acs_CheckedChanged(sender As Object, e As EventArgs)
            SetEnableAuthAlgorithm()
        End Sub
#End Region

    End Class
End Namespace
