' Runs a modal dialog that edits one IPsec SA entry through four groups of radio buttons: security
' protocol, ESP encryption, ESP authentication and AH authentication. Before the form loads, the
' caller sets EditIpsecSaInfoList and EditIpsecSaInfo. On load, the entry's strings check the
' matching buttons. A cascade of enable rules then runs from protocol to ESP encryption to ESP
' authentication to AH authentication, and any selection that became disabled moves onto an
' enabled button. Each button's string is produced by a GUI_ getter and parsed back by a
' Selected...Control lookup, so both must use the same spellings. On OK the selections are written
' into the entry and checked by CAdmin.IpsecSaValidator against the list, and the dialog returns
' OK only if that check passes.
Option Strict On
Option Explicit On
Option Infer Off

Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define

Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
''' <summary>
''' The radio buttons are the working copy of the edited values; the entry object is only written
''' when OK is pressed.
''' </summary>
Public Class FIpsecSaSettingRdo
    Inherits System.Windows.Forms.Form

#Region "メンバー変数定義"

    ''' <summary>
    ''' Supplies the message box title and the help folder path used in myInit.
    ''' </summary>
    Private myParameterInfo As CParameterInfo                               '設定ファイル情報
    ''' <summary>
    ''' Created in myInit with the title from the parameter info; SetFocusErrorControl uses it to
    ''' report validation errors.
    ''' </summary>
    Private myMessageBox As CMessageBox                                     'メッセージボックスクラス
    ''' <summary>
    ''' The entry being edited: ObjectToGUI reads it, GUIToObject writes the selections back into
    ''' it, and the caller reads the result through EditIpsecSaInfo.
    ''' </summary>
    Private myEditIpsecSaInfo As CIpsecSaInfo
    ''' <summary>
    ''' Used only as the second argument to CAdmin.IpsecSaValidator when OK is pressed.
    ''' </summary>
    Private myIpsecSaInfoList As CIpsecSaInfoList

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' InitializeComponent must run before myInit, because myInit styles btnOK, btnCancel, ToolTip1
    ''' and HelpProvider1 and initialises the radio buttons, all of which the designer code creates.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo)
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加します。
        myInit(_ParameterInfo)
    End Sub

#End Region

#Region "メソッド"

    ''' <summary>初期化処理</summary>
    ''' <remarks>新規生成時に設定ファイルからのリソース取得系の処理</remarks>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo)
        'パラメータ情報設定
        myParameterInfo = _ParameterInfo

        'メッセージボックスクラスの生成
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        '画面部品のスタイルを設定する。（リソース取得）
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)

        'コントロール初期化
        InitControl()

    End Sub

    ''' <summary>
    ''' Write-only: the dialog hands this list to the validator and never exposes it back.
    ''' </summary>
    Public WriteOnly Property EditIpsecSaInfoList() As CIpsecSaInfoList
        Set(ByVal Value As CIpsecSaInfoList)
            myIpsecSaInfoList = Value
        End Set
    End Property

    ''' <summary>
    ''' Must be set before the form loads, since the load handler reads every field of it; after OK
    ''' it holds the accepted selections.
    ''' </summary>
    Public Property EditIpsecSaInfo() As CIpsecSaInfo
        Get
            Return myEditIpsecSaInfo
        End Get
        Set(ByVal Value As CIpsecSaInfo)
            myEditIpsecSaInfo = Value
        End Set
    End Property

#End Region

#Region "イベント処理"

    ''' <summary>
    ''' Values are copied into the entry before validation and restored if it is rejected, so the
    ''' entry changes only when the dialog returns OK.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The five saved fields are exactly the ones GUIToObject overwrites; a field added there
        ' must also be saved here and restored below.
        Dim strOldSecurityProtocol As String = myEditIpsecSaInfo.SecurityProtocol
        Dim strOldEspEncryptionAlgorithm As String = myEditIpsecSaInfo.EspEncryptionAlgorithm
        Dim strOldEspAuthAlgorithm As String = myEditIpsecSaInfo.EspAuthAlgorithm
        Dim strOldAhAuthAlgorithm As String = myEditIpsecSaInfo.AhAuthAlgorithm
        Dim blnOldIsEntry As Boolean = myEditIpsecSaInfo.IsEntry
        '裏オブジェクトへ変換
        GUIToObject()
        'エラーメッセージ用 
        Dim strErrMsgList As String = ""

        'チェッカーによるチェック
        If Not CAdmin.IpsecSaValidator(myEditIpsecSaInfo, myIpsecSaInfoList, strErrMsgList) Then

            '入力エラーのあったコントロールにフォーカスを当てる
            SetFocusErrorControl(strErrMsgList)
            myEditIpsecSaInfo.SecurityProtocol = strOldSecurityProtocol
            myEditIpsecSaInfo.EspEncryptionAlgorithm = strOldEspEncryptionAlgorithm
            myEditIpsecSaInfo.EspAuthAlgorithm = strOldEspAuthAlgorithm
            myEditIpsecSaInfo.AhAuthAlgorithm = strOldAhAuthAlgorithm
            myEditIpsecSaInfo.IsEntry = blnOldIsEntry
            ' Leaving without setting DialogResult keeps the modal dialog open so the user can
            ' correct the selection.
            Exit Sub
        End If

        ' Setting DialogResult on a modal form closes it and reports OK, after the entry already
        ' holds the validated values.
        Me.DialogResult = DialogResult.OK

    End Sub

    ''' <summary>
    ''' The entry is left untouched on Cancel, because GUIToObject runs only inside btnOK_Click.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        '終了する
        Me.DialogResult = DialogResult.Cancel

    End Sub

    ''' <summary>
    ''' Shows help through the HelpProvider1 that myInit passed to SetFormStyle together with the
    ''' help folder path.
    ''' </summary>
    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Call CFormUtility.DoShowHelp(Me, HelpProvider1)

    End Sub

    ''' <summary>入力エラーのあったコントロールにフォーカスを当てる</summary>
    ''' <param name="strErrorResource">エラーメッセージリソース</param>
    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)

        'チェッカーから返される(ErrorFormatの)パターンごとにフォーカスを当てる処理を行う
        Select Case Validater.ErrorItem_TCPIP_GENERAL_IPSEC
            ' The branch is chosen from the shared Validater.ErrorItem_TCPIP_GENERAL_IPSEC, not
            ' from strErrorResource. Each case focuses the group box of the field it names. An
            ' item matching none of the four cases leaves focus where it is, and the message below
            ' is still shown.
            Case Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_SecurityProtocol
                grpSecurityProtocol.Focus()

            Case Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspEncryptionAlgorithm
                grpEspEncryptionAlgorithm.Focus()

            Case Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspAuthAlgorithm
                grpEspAuthAlgorithm.Focus()

            Case Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_AhAuthAlgorithm
                grpAhAuthAlgorithm.Focus()

        End Select

        'エラーメッセージとエラー項目の値を提示するメッセージボックスを表示
        myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Validater.ErrorFormatPatternValue)

    End Sub

    ''' <summary>DataObject→GUI</summary>
    ''' <remarks>保持しているプロパティ値を表示部品へ関連付ける</remarks>
    Private Sub ObjectToGUI()
        'セキュリティプロトコル
        GUI_SecurityProtocol = myEditIpsecSaInfo.SecurityProtocol
        'Espアルゴリズム名 
        GUI_EspEncryptionAlgorithm = myEditIpsecSaInfo.EspEncryptionAlgorithm
        'Esp認証アルゴリズム
        GUI_EspAuthAlgorithm = myEditIpsecSaInfo.EspAuthAlgorithm
        'Ah認証アルゴリズム
        GUI_AhAuthAlgorithm = myEditIpsecSaInfo.AhAuthAlgorithm

        '制限処理
        SetEnableEspEncryptionAlgorithm()

        'コントロールのハンドラ処理を追加する
        AddHandlerProcess()

    End Sub

    ''' <summary>GUI→DataObject</summary>
    ''' <remarks>表示コントロール値を内部プロパティへ反映させる。</remarks>
    Private Sub GUIToObject()
        'セキュリティプロトコル
        myEditIpsecSaInfo.SecurityProtocol = GUI_SecurityProtocol
        'Espアルゴリズム
        myEditIpsecSaInfo.EspEncryptionAlgorithm = GUI_EspEncryptionAlgorithm
        'Esp認証アルゴリズム
        myEditIpsecSaInfo.EspAuthAlgorithm = GUI_EspAuthAlgorithm
        'Ah認証アルゴリズム
        myEditIpsecSaInfo.AhAuthAlgorithm = GUI_AhAuthAlgorithm
        '編集データ判定
        myEditIpsecSaInfo.IsEntry = isEditedData(myEditIpsecSaInfo) And isEnableData()


    End Sub

    ''' <summary>編集されたデータかを判定します</summary>
    ''' <returns>True:編集データあり、False:編集データなし</returns>
    Private Function isEditedData(ByVal objInfo As CIpsecSaInfo) As Boolean
        '新規空データオブジェクト生成
        Dim newEmptyInfo As New CIpsecSaInfo

        '空オブジェクトとの相違があれば編集有りと判定
        'セキュリティプロトコル
        If Not newEmptyInfo.SecurityProtocol.Equals(objInfo.SecurityProtocol) Then
            ' Compares against a freshly constructed CIpsecSaInfo, so "edited" means "differs from
            ' the type's defaults"; the first differing field returns True and the remaining
            ' fields are not compared.
            Return True
            'Espアルゴリズム名
        ElseIf Not newEmptyInfo.EspEncryptionAlgorithm.Equals(objInfo.EspEncryptionAlgorithm) Then
            Return True
            'Esp認証アルゴリズム
        ElseIf Not newEmptyInfo.EspAuthAlgorithm.Equals(objInfo.EspAuthAlgorithm) Then
            Return True
            'Ah認証アルゴリズム
        ElseIf Not newEmptyInfo.AhAuthAlgorithm.Equals(objInfo.AhAuthAlgorithm) Then
            Return True
        End If

        ' All four fields equal the defaults. GUIToObject combines this result with isEnableData
        ' using And, so IsEntry is True only when the entry differs from the defaults and not
        ' every group is Off.
        Return False
    End Function

    ''' <summary>
    ''' 編集データ判定
    ''' </summary>
    ''' <returns>True(有効データ)/False(無効データ)</returns>
    Private Function isEnableData() As Boolean
        ' Reads the radio buttons rather than the entry. The result is False only when all four
        ' groups have Off checked: Off/Off/Off/Off gives False, while protocol Ah with AH Md5
        ' gives True.
        If rdoSecurityProtocolOff_Acs.Checked = True _
        And rdoEspEncryptionAlgorithmOff_Acs.Checked = True _
        And rdoEspAuthAlgorithmOff_Acs.Checked = True _
        And rdoAhAuthAlgorithmOff_Acs.Checked = True Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Runs ObjectToGUI, which checks the buttons from EditIpsecSaInfo, runs the enable cascade
    ''' once, and only then attaches the CheckedChanged handlers, so loading the initial selection
    ''' does not fire them.
    ''' </summary>
    Private Sub FSmtpAuthSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs)

        'DataObject→GUI
        ObjectToGUI()

    End Sub

    ''' <summary>キーダウンイベント</summary>
    ''' <remarks>画面上でキーボードのキーが押された時に発生</remarks>
    Private Sub FSmtpAuthSetting_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        'キャンセル
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            ' Routes Alt+F4 through the Cancel button, so closing this way also sets
            ' DialogResult.Cancel.
            btnCancel.PerformClick()
        End If
    End Sub


    ''' <summary>
    ''' Passes each of the 16 radio buttons, together with ToolTip1, to CRadioButton.InitControl;
    ''' myInit calls this after SetFormStyle.
    ''' </summary>
    Private Sub InitControl()
        CRadioButton.InitControl(rdoSecurityProtocolOff_Acs, ToolTip1)
        CRadioButton.InitControl(rdoSecurityProtocolAh_Acs, ToolTip1)
        CRadioButton.InitControl(rdoSecurityProtocolEsp_Acs, ToolTip1)
        CRadioButton.InitControl(rdoSecurityProtocolEspAh_Acs, ToolTip1)

        CRadioButton.InitControl(rdoEspEncryptionAlgorithmOff_Acs, ToolTip1)
        CRadioButton.InitControl(rdoEspEncryptionAlgorithmDesCbc_Acs, ToolTip1)
        CRadioButton.InitControl(rdoEspEncryptionAlgorithm3DesCbc_Acs, ToolTip1)
        CRadioButton.InitControl(rdoEspEncryptionAlgorithmAesCbc_Acs, ToolTip1)
        CRadioButton.InitControl(rdoEspEncryptionAlgorithmAesCtr_Acs, ToolTip1)
        CRadioButton.InitControl(rdoEspEncryptionAlgorithmNull_Acs, ToolTip1)

        CRadioButton.InitControl(rdoEspAuthAlgorithmOff_Acs, ToolTip1)
        CRadioButton.InitControl(rdoEspAuthAlgorithmMd5_Acs, ToolTip1)
        CRadioButton.InitControl(rdoEspAuthAlgorithmSha1_Acs, ToolTip1)

        CRadioButton.InitControl(rdoAhAuthAlgorithmOff_Acs, ToolTip1)
        CRadioButton.InitControl(rdoAhAuthAlgorithmMd5_Acs, ToolTip1)
        CRadioButton.InitControl(rdoAhAuthAlgorithmSha1_Acs, ToolTip1)

        ' 必須表示
        lblNecessary.Visible = False

    End Sub


    ''' <summary>
    ''' Returns the tag of the first checked button in the order shown, or an empty string when none
    ''' is checked. These tags are stored in CIpsecSaInfo and tested by the enable cascade, so they
    ''' must match SelectedSecurityProtocolControl exactly.
    ''' </summary>
    Private Property GUI_SecurityProtocol() As String
        Get
            'セキュリティプロトコル
            If rdoSecurityProtocolOff_Acs.Checked = True Then
                Return "Off"
            ElseIf rdoSecurityProtocolAh_Acs.Checked = True Then
                Return "Ah"
            ElseIf rdoSecurityProtocolEsp_Acs.Checked = True Then
                Return "Esp"
            ElseIf rdoSecurityProtocolEspAh_Acs.Checked = True Then
                Return "Esp_Ah"
            End If

            Return ""
        End Get
        Set(ByVal Value As String)
            ' A value outside the four tags makes the lookup return Nothing, and setting Checked
            ' on Nothing throws a NullReferenceException.
            SelectedSecurityProtocolControl(Value).Checked = True
        End Set
    End Property

    ''' <summary>
    ''' Same scheme with six tags, which must match SelectedEspEncryptionAlgorithmControl and the
    ''' Select Case in SetEnableEspAuthAlgorithm.
    ''' </summary>
    Private Property GUI_EspEncryptionAlgorithm() As String
        Get
            If rdoEspEncryptionAlgorithmOff_Acs.Checked = True Then
                Return "Off"
            ElseIf rdoEspEncryptionAlgorithmDesCbc_Acs.Checked = True Then
                Return "Des_Cbc"
            ElseIf rdoEspEncryptionAlgorithm3DesCbc_Acs.Checked = True Then
                Return "3Des_Cbc"
            ElseIf rdoEspEncryptionAlgorithmAesCbc_Acs.Checked = True Then
                Return "Aes_Cbc"
            ElseIf rdoEspEncryptionAlgorithmAesCtr_Acs.Checked = True Then
                Return "Aes_Ctr"
            ElseIf rdoEspEncryptionAlgorithmNull_Acs.Checked = True Then
                Return "Esp_Null"
            End If

            Return ""
        End Get
        Set(ByVal Value As String)
            SelectedEspEncryptionAlgorithmControl(Value).Checked = True
        End Set
    End Property

    ''' <summary>
    ''' The ESP and AH authentication groups share the spellings Off, Md5 and Sha1 but map to
    ''' separate buttons.
    ''' </summary>
    Private Property GUI_EspAuthAlgorithm() As String
        Get
            If rdoEspAuthAlgorithmOff_Acs.Checked = True Then
                Return "Off"
            ElseIf rdoEspAuthAlgorithmMd5_Acs.Checked = True Then
                Return "Md5"
            ElseIf rdoEspAuthAlgorithmSha1_Acs.Checked = True Then
                Return "Sha1"
            End If

            Return ""
        End Get
        Set(ByVal Value As String)
            SelectedEspAuthAlgorithmControl(Value).Checked = True
        End Set
    End Property

    Private Property GUI_AhAuthAlgorithm() As String
        Get
            If rdoAhAuthAlgorithmOff_Acs.Checked = True Then
                Return "Off"
            ElseIf rdoAhAuthAlgorithmMd5_Acs.Checked = True Then
                Return "Md5"
            ElseIf rdoAhAuthAlgorithmSha1_Acs.Checked = True Then
                Return "Sha1"
            End If

            Return ""
        End Get
        Set(ByVal Value As String)
            ' An unrecognised tag in the entry throws here when ObjectToGUI runs, as with the
            ' other setters.
            SelectedAhAuthAlgorithmControl(Value).Checked = True
        End Set
    End Property

    ''' <summary>文字列セキュリティプロトコルに該当するコントロールオブジェクトを取得します。</summary>
    Private Function SelectedSecurityProtocolControl(ByVal strValue As String) As RadioButton
        'セキュリティプロトコル
        Select Case strValue
            Case "Off"
                Return rdoSecurityProtocolOff_Acs
            Case "Ah"
                Return rdoSecurityProtocolAh_Acs
            Case "Esp"
                Return rdoSecurityProtocolEsp_Acs
            Case "Esp_Ah"
                Return rdoSecurityProtocolEspAh_Acs
            Case Else
                ' Returned for any other string, including the empty string the getter gives when
                ' nothing is checked; callers use the result directly, so they rely on a known
                ' tag.
                Return Nothing
        End Select
    End Function

    ''' <summary>文字列Espアルゴリズム名に該当するコントロールオブジェクトを取得します。</summary>
    Private Function SelectedEspEncryptionAlgorithmControl(ByVal strValue As String) As RadioButton
        ' Maps the six ESP encryption tags back to their buttons; SetEnableEspEncryptionAlgorithm
        ' also uses it to test whether the current choice is still enabled.
        Select Case strValue
            Case "Off"
                Return rdoEspEncryptionAlgorithmOff_Acs
            Case "Des_Cbc"
                Return rdoEspEncryptionAlgorithmDesCbc_Acs
            Case "3Des_Cbc"
                Return rdoEspEncryptionAlgorithm3DesCbc_Acs
            Case "Aes_Cbc"
                Return rdoEspEncryptionAlgorithmAesCbc_Acs
            Case "Aes_Ctr"
                Return rdoEspEncryptionAlgorithmAesCtr_Acs
            Case "Esp_Null"
                Return rdoEspEncryptionAlgorithmNull_Acs
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>文字列Esp認証アルゴリズムに該当するコントロールオブジェクトを取得します。</summary>
    Private Function SelectedEspAuthAlgorithmControl(ByVal strValue As String) As RadioButton
        ' SetEnableEspAuthAlgorithm also uses this to find the checked ESP authentication button
        ' and test its Enabled state.
        Select Case strValue
            Case "Off"
                Return rdoEspAuthAlgorithmOff_Acs
            Case "Md5"
                Return rdoEspAuthAlgorithmMd5_Acs
            Case "Sha1"
                Return rdoEspAuthAlgorithmSha1_Acs
            Case Else
                Return Nothing
        End Select

    End Function

    ''' <summary>文字列Ah認証アルゴリズムに該当するコントロールオブジェクトを取得します。</summary>
    Private Function SelectedAhAuthAlgorithmControl(ByVal strValue As String) As RadioButton
        ' SetEnableAhAuthAlgorithm also uses this to find the checked AH button and test its
        ' Enabled state.
        Select Case strValue
            Case "Off"
                Return rdoAhAuthAlgorithmOff_Acs
            Case "Md5"
                Return rdoAhAuthAlgorithmMd5_Acs
            Case "Sha1"
                Return rdoAhAuthAlgorithmSha1_Acs
            Case Else
                Return Nothing
        End Select

    End Function

#Region " コントロール単位のイベント定義 "

    ''' <summary>
    ''' A change in ESP authentication re-evaluates only the AH group, which is the last step of the
    ''' cascade.
    ''' </summary>
    Private Sub rdoEspAuthAlgorithmMd5_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call SetEnableAhAuthAlgorithm()
    End Sub

    Private Sub rdoEspAuthAlgorithmOff_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call SetEnableAhAuthAlgorithm()
    End Sub

    Private Sub rdoEspAuthAlgorithmSha1_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call SetEnableAhAuthAlgorithm()
    End Sub

    ''' <summary>
    ''' A change in ESP encryption restarts the cascade at ESP authentication, which in turn updates
    ''' AH.
    ''' </summary>
    Private Sub rdoEspEncryptionAlgorithm3DesCbc_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call SetEnableEspAuthAlgorithm()
    End Sub

    Private Sub rdoEspEncryptionAlgorithmAesCbc_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call SetEnableEspAuthAlgorithm()
    End Sub

    Private Sub rdoEspEncryptionAlgorithmAesCtr_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call SetEnableEspAuthAlgorithm()
    End Sub

    Private Sub rdoEspEncryptionAlgorithmDesCbc_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call SetEnableEspAuthAlgorithm()
    End Sub

    Private Sub rdoEspEncryptionAlgorithmNull_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call SetEnableEspAuthAlgorithm()
    End Sub

    Private Sub rdoEspEncryptionAlgorithmOff_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call SetEnableEspAuthAlgorithm()
    End Sub

    ''' <summary>
    ''' A change of protocol reruns the whole cascade. CheckedChanged fires for both the button
    ''' being cleared and the one being set, so one click can run it twice. The second run finds
    ''' every checked button enabled and changes nothing.
    ''' </summary>
    Private Sub rdoSecurityProtocolAh_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call SetEnableEspEncryptionAlgorithm()
    End Sub


    Private Sub rdoSecurityProtocolEsp_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call SetEnableEspEncryptionAlgorithm()
    End Sub

    Private Sub rdoSecurityProtocolEspAh_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call SetEnableEspEncryptionAlgorithm()
    End Sub

    Private Sub rdoSecurityProtocolOff_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call SetEnableEspEncryptionAlgorithm()
    End Sub

#End Region

    ''' <summary>Espアルゴリズム関連項目の有効/無効制御を行います。</summary>
    ''' <remarks>Espアルゴリズムに関連する項目のみ制御を行います。（認証アルゴリズムはSetEnableEspAuthAlgorithm()で行う）</remarks>
    Private Sub SetEnableEspEncryptionAlgorithm()
        ''Espアルゴリズム関連項目（最上位系コントロール）

        'デフォルト有効/無効値
        Dim pFlg_Off As Boolean
        Dim pFlg_DesCbc As Boolean
        Dim pFlg_3DesCbc As Boolean
        Dim pFlg_AesCbc As Boolean
        Dim pFlg_AesCtr As Boolean
        Dim pFlg_Null As Boolean

        ' Off and Ah leave only the Off button enabled. Esp, Esp_Ah and any other value enable all
        ' five algorithms and disable Off, so Esp_Ah behaves exactly like Esp here.
        Select Case GUI_SecurityProtocol
            Case "Off", "Ah"
                ''デフォルトは無効として制御する
                pFlg_Off = True
                pFlg_DesCbc = False
                pFlg_3DesCbc = False
                pFlg_AesCbc = False
                pFlg_AesCtr = False
                pFlg_Null = False
            Case "Esp"
                ''デフォルトは有効として制御する
                pFlg_Off = False
                pFlg_DesCbc = True
                pFlg_3DesCbc = True
                pFlg_AesCbc = True
                pFlg_AesCtr = True
                pFlg_Null = True
            Case Else
                ''デフォルトは有効として制御する
                pFlg_Off = False
                pFlg_DesCbc = True
                pFlg_3DesCbc = True
                pFlg_AesCbc = True
                pFlg_AesCtr = True
                pFlg_Null = True
        End Select

        ''Espアルゴリズム関連項目（最上位系コントロール）
        rdoEspEncryptionAlgorithmOff_Acs.Enabled = pFlg_Off
        rdoEspEncryptionAlgorithmDesCbc_Acs.Enabled = pFlg_DesCbc
        rdoEspEncryptionAlgorithm3DesCbc_Acs.Enabled = pFlg_3DesCbc
        rdoEspEncryptionAlgorithmAesCbc_Acs.Enabled = pFlg_AesCbc
        rdoEspEncryptionAlgorithmAesCtr_Acs.Enabled = pFlg_AesCtr
        rdoEspEncryptionAlgorithmNull_Acs.Enabled = pFlg_Null

        ' If the checked algorithm was just disabled, the selection moves to the first enabled
        ' button in the order Off, Des_Cbc, 3Des_Cbc, Aes_Cbc, Aes_Ctr, Esp_Null. Example: going
        ' from Esp with Aes_Cbc to Ah disables Aes_Cbc, so Off is checked; going back to Esp
        ' disables Off, so Des_Cbc is checked. The lookup needs one button checked.
        If SelectedEspEncryptionAlgorithmControl(GUI_EspEncryptionAlgorithm).Enabled = False Then
            If pFlg_Off Then
                rdoEspEncryptionAlgorithmOff_Acs.Checked = True
            ElseIf pFlg_DesCbc Then
                rdoEspEncryptionAlgorithmDesCbc_Acs.Checked = True
            ElseIf pFlg_3DesCbc Then
                rdoEspEncryptionAlgorithm3DesCbc_Acs.Checked = True
            ElseIf pFlg_AesCbc Then
                rdoEspEncryptionAlgorithmAesCbc_Acs.Checked = True
            ElseIf pFlg_AesCtr Then
                rdoEspEncryptionAlgorithmAesCtr_Acs.Checked = True
            ElseIf pFlg_Null Then
                rdoEspEncryptionAlgorithmNull_Acs.Checked = True
            End If
        End If

        ' Always continues to the ESP authentication step, because the encryption selection may
        ' have changed above. Checking a button above may already have run that step through the
        ' button's handler; this is harmless, since the step only reacts to disabled selections.
        SetEnableEspAuthAlgorithm() '関連処理の制御を行う

    End Sub

    ''' <summary>Esp認証アルゴリズムに関連する項目のみ制御を行います。</summary>
    Private Sub SetEnableEspAuthAlgorithm()
        ''Esp認証アルゴリズム関連項目

        'デフォルト有効/無効値
        Dim pFlg_Off As Boolean
        Dim pFlg_Md5 As Boolean
        Dim pFlg_Sha1 As Boolean

        ' Off leaves only authentication Off enabled. Aes_Ctr and Esp_Null disable Off, so Md5 or
        ' Sha1 is required. Every other tag, such as Des_Cbc or Aes_Cbc, enables all three.
        Select Case GUI_EspEncryptionAlgorithm
            Case "Off"
                ''デフォルトは無効として制御する
                pFlg_Off = True
                pFlg_Md5 = False
                pFlg_Sha1 = False
            Case "Aes_Ctr", "Esp_Null"
                ''デフォルトは有効として制御する
                pFlg_Off = False
                pFlg_Md5 = True
                pFlg_Sha1 = True
            Case Else
                ''デフォルトは有効として制御する
                pFlg_Off = True
                pFlg_Md5 = True
                pFlg_Sha1 = True
        End Select

        rdoEspAuthAlgorithmOff_Acs.Enabled = pFlg_Off
        rdoEspAuthAlgorithmMd5_Acs.Enabled = pFlg_Md5
        rdoEspAuthAlgorithmSha1_Acs.Enabled = pFlg_Sha1

        ' Uses the fallback order Off, Md5, Sha1. Example: with Esp_Null and authentication Off,
        ' Off is disabled, so Md5 becomes checked; changing encryption to Off then disables Md5
        ' and checks Off.
        If SelectedEspAuthAlgorithmControl(GUI_EspAuthAlgorithm).Enabled = False Then
            If pFlg_Off Then
                rdoEspAuthAlgorithmOff_Acs.Checked = True
            ElseIf pFlg_Md5 Then
                rdoEspAuthAlgorithmMd5_Acs.Checked = True
            ElseIf pFlg_Sha1 Then
                rdoEspAuthAlgorithmSha1_Acs.Checked = True
            End If
        End If

        ' The AH step depends only on the protocol, but it runs here so that every entry into the
        ' cascade ends with the AH group consistent.
        SetEnableAhAuthAlgorithm() '関連処理の制御を行う
    End Sub

    ''' <summary>Ah認証アルゴリズムに関連する項目のみ制御を行います。</summary>
    Private Sub SetEnableAhAuthAlgorithm()
        ''Ah認証アルゴリズム関連項目

        'デフォルト有効/無効値
        Dim pFlg_Off As Boolean = False
        ' The flags start False, so a protocol value other than the four tags disables all three
        ' AH buttons, and the fallback below then checks nothing.
        Dim pFlg_Md5 As Boolean = False
        Dim pFlg_Sha1 As Boolean = False

        ' Off and Esp allow only AH Off, while Ah and Esp_Ah require Md5 or Sha1. Example:
        ' switching from Esp to Esp_Ah with AH at Off disables Off and checks Md5.
        Select Case GUI_SecurityProtocol
            Case "Off", "Esp"
                ''デフォルトは無効として制御する
                pFlg_Off = True
                pFlg_Md5 = False
                pFlg_Sha1 = False
            Case "Ah", "Esp_Ah"
                ''デフォルトは有効として制御する
                pFlg_Off = False
                pFlg_Md5 = True
                pFlg_Sha1 = True
            Case Else
        End Select

        rdoAhAuthAlgorithmOff_Acs.Enabled = pFlg_Off
        rdoAhAuthAlgorithmMd5_Acs.Enabled = pFlg_Md5
        rdoAhAuthAlgorithmSha1_Acs.Enabled = pFlg_Sha1

        ' Uses the same fallback order (Off, Md5, Sha1) as the other two steps.
        If SelectedAhAuthAlgorithmControl(GUI_AhAuthAlgorithm).Enabled = False Then
            If pFlg_Off Then
                rdoAhAuthAlgorithmOff_Acs.Checked = True
            ElseIf pFlg_Md5 Then
                rdoAhAuthAlgorithmMd5_Acs.Checked = True
            ElseIf pFlg_Sha1 Then
                rdoAhAuthAlgorithmSha1_Acs.Checked = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Attaches CheckedChanged handlers for the four protocol buttons and the six ESP encryption
    ''' buttons. It runs at the end of ObjectToGUI so that loading the values does not fire them.
    ''' Each AddHandler adds another subscription, so a second call would make every handler run
    ''' once more per change.
    ''' </summary>
    Private Sub AddHandlerProcess()
        AddHandler rdoSecurityProtocolOff_Acs.CheckedChanged, AddressOf rdoSecurityProtocolOff_Acs_CheckedChanged
        AddHandler rdoSecurityProtocolAh_Acs.CheckedChanged, AddressOf rdoSecurityProtocolAh_Acs_CheckedChanged
        AddHandler rdoSecurityProtocolEsp_Acs.CheckedChanged, AddressOf rdoSecurityProtocolEsp_Acs_CheckedChanged
        AddHandler rdoSecurityProtocolEspAh_Acs.CheckedChanged, AddressOf rdoSecurityProtocolEspAh_Acs_CheckedChanged

        AddHandler rdoEspEncryptionAlgorithm3DesCbc_Acs.CheckedChanged, AddressOf rdoEspEncryptionAlgorithm3DesCbc_Acs_CheckedChanged
        AddHandler rdoEspEncryptionAlgorithmAesCbc_Acs.CheckedChanged, AddressOf rdoEspEncryptionAlgorithmAesCbc_Acs_CheckedChanged
        AddHandler rdoEspEncryptionAlgorithmAesCtr_Acs.CheckedChanged, AddressOf rdoEspEncryptionAlgorithmAesCtr_Acs_CheckedChanged
        AddHandler rdoEspEncryptionAlgorithmDesCbc_Acs.CheckedChanged, AddressOf rdoEspEncryptionAlgorithmDesCbc_Acs_CheckedChanged
        AddHandler rdoEspEncryptionAlgorithmNull_Acs.CheckedChanged, AddressOf rdoEspEncryptionAlgorithmNull_Acs_CheckedChanged
        AddHandler rdoEspEncryptionAlgorithmOff_Acs.CheckedChanged, AddressOf rdoEspEncryptionAlgorithmOff_Acs_CheckedChanged
    End Sub

#End Region

End Class
End Namespace
