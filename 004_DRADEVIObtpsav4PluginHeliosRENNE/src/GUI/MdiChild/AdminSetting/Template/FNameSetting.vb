' Counterpart of plugin 001's FNameSetting (same dialog for the other model), on plugin 004's namespaces and V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Namespace GUI.MdiChild.AdminSetting.Template
''' <summary>
''' IPFilteringテンプレート名称設定ポップアップメニュークラス
''' </summary>
Public Class FNameSetting

#Region "プライベート変数"
    ''' <summary>パラメータクラス情報</summary>
    Private myParameterInfo As CParameterInfo

    ''' <summary>装置情報</summary>
    Private myDeviceInfo As DataObjectV719.CDevice

    ''' <summary>メッセージクラス</summary>
    Private myMessageBox As CMessageBox

    ''' <summary>選択されたテンプレート名</summary>
    Private mySettingTemplateName As String
#End Region

#Region "コンストラクタ/デストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_ParameterInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_ParameterInfo, _DeviceInfo)

    End Sub
#End Region

#Region "初期表示時処理"
    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <param name="_ParameterInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice)
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo

        '初期化宣言
        Me.myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        '画面初期化
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_180, Me.btnOK, Me.btnCancel, Nothing, Me.ToolTip1, Me.HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)

        ' テキストボックス初期値設定
        Me.txtTemplateName.Text = CResource.GetResource("NoSettingName", "", "")
        ' 必須入力項目を示すシンボルマークを追加
        Me.lblQueryString_Acs.Text += "*:"
    End Sub
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' テンプレート名称
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property SettingTemplateName() As String
        Get
            ' This is Nothing unless the dialog closed through OK.
            Return mySettingTemplateName
        End Get
    End Property

#End Region

#Region "イベントハンドラ"

	''' <summary>
	''' テンプレート名称変更時のイベントハンドラ
	''' </summary>
	''' <param name="sender">イベント の発生元</param>
	''' <param name="e">イベント データを格納している EventArgs</param>
	''' <remarks></remarks>
	Private Sub txtTemplateName_TextChanged(sender As Object, e As EventArgs) Handles txtTemplateName.TextChanged
        ' Trim makes whitespace-only names count as blank, so OK cannot be pressed for them.
        If txtTemplateName.Text.Trim = "" Then
            btnOK.Enabled = False
        Else
            btnOK.Enabled = True
        End If
    End Sub

	''' <summary>
	''' OKボタン押下時のイベントハンドラ
	''' </summary>
	''' <param name="sender">イベント の発生元</param>
	''' <param name="e">イベント データを格納している EventArgs</param>
	''' <remarks></remarks>
	Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The untrimmed text is returned, so leading and trailing spaces are kept. Typed input is
        ' limited to 64 characters by MaxLength.
        mySettingTemplateName = txtTemplateName.Text

        Me.DialogResult = DialogResult.OK

    End Sub

	''' <summary>
	''' キャンセルボタン押下時のイベントハンドラ
	''' </summary>
	''' <param name="sender">イベント の発生元</param>
	''' <param name="e">イベント データを格納している EventArgs</param>
	''' <remarks></remarks>
	Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

	''' <summary>
	''' ヘルプリンククリック
	''' </summary>
	''' <param name="sender">イベント の発生元</param>
	''' <param name="e">イベント データを格納している EventArgs</param>
	''' <remarks></remarks>
	Private Sub lnkHelp_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub
#End Region
End Class
End Namespace
