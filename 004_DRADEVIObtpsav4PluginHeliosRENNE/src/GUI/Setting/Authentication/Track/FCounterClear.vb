' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Authentication.Track
''' <summary>
''' Dialog that chooses whether a counter clear applies to the selected items or to all items. It
''' reads and writes only Target on the CResultCounterLimitSetting handed to the constructor. It
''' shows that value on Load, writes it back on OK and leaves it unchanged on Cancel.
''' </summary>
Public Class FCounterClear
    '----------------------------------------------------------
    'フィールド
    '----------------------------------------------------------
    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As DataObjectV719.CDevice
    Private myMessageBox As Library.CMessageBox
    ''' <summary>
    ''' The only state the dialog changes: OK writes the chosen Target into this object, and its
    ''' SelectedItemCount decides whether the selected-items option can be picked.
    ''' </summary>
    Private myResultCounterLimitSetting As CResultCounterLimitSetting

    '----------------------------------------------------------
    '初期処理
    '----------------------------------------------------------
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_ParameterInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, _
                   ByVal _DeviceInfo As DataObjectV719.CDevice, _
                   ByVal _ResultCounterLimitSetting As CResultCounterLimitSetting)
        ''----------------------------------------------------------
        ''デザイン自動生成メソッド実行
        ''----------------------------------------------------------
        Call MyBase.New()
        InitializeComponent()
        ''----------------------------------------------------------
        ''初期処理
        ''----------------------------------------------------------
        Call myInit(_ParameterInfo, _DeviceInfo, _ResultCounterLimitSetting)
    End Sub

    ''' <summary>
    ''' 画面変数初期化
    ''' </summary>
    ''' <remarks>
    ''' GUI内で使用される変数の初期化を行います
    ''' </remarks>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ResultCounterLimitSetting As CResultCounterLimitSetting)
        ''パラメタ格納
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        ' Stored before the form loads, because ObjectToGUI reads it in the Load event and would
        ' fail on Nothing.
        myResultCounterLimitSetting = _ResultCounterLimitSetting
        ''----------------------------------------------------------
        ''変数初期化
        ''----------------------------------------------------------
        ''メッセージ用タイトル設定
        myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)

        '----------------------------------------------------------
        'フォーム初期化
        '----------------------------------------------------------
        Library.CFormUtility.SetFormStyle(Me, _
            DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library.CFormUtility.FormSizeType.Size_400_240, _
            btnOK, btnCancel, Nothing, Me.ttpCounterClear, Me.HelpProvider1, myParameterInfo.HelpFolderPath, _
            True, False, True)
    End Sub

    ''' <summary>
    ''' オブジェクトからＧＵＩへのデータセット
    ''' </summary>
    ''' <remarks>
    ''' 内部オブジェクトから各コントロールへのデータセットを行う部分のロジック。
    ''' </remarks>
    Private Sub ObjectToGUI()
        ' With zero selected items, the selected-items option is disabled so the user cannot pick
        ' it. Disabling does not change Target, which is applied by the Select Case below.
        If myResultCounterLimitSetting.SelectedItemCount = 0 Then
            Me.rdoSelectClear_Acs.Enabled = False
        End If

        ' Any Target other than these two cases checks neither option here, leaving the radio
        ' buttons as the designer set them.
        Select Case myResultCounterLimitSetting.Target
            Case CResultCounterLimitSetting.TargetType.SelectedItem
                Me.rdoSelectClear_Acs.Checked = True
            Case CResultCounterLimitSetting.TargetType.AllItem
                Me.rdoAllClear_Acs.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' G_to_Oのデータセット
    ''' </summary>
    ''' <remarks>
    ''' 各コントロールから内部オブジェクトへのデータセットを行う部分のロジック。
    ''' </remarks>
    Private Sub GUIToObject()
        ' If neither option is checked, Target keeps the value it had when the dialog opened.
        If Me.rdoSelectClear_Acs.Checked Then
            myResultCounterLimitSetting.Target = CResultCounterLimitSetting.TargetType.SelectedItem
        ElseIf Me.rdoAllClear_Acs.Checked Then
            myResultCounterLimitSetting.Target = CResultCounterLimitSetting.TargetType.AllItem
        End If
    End Sub

    '----------------------------------------------------------
    'メイン処理
    '----------------------------------------------------------

    ''' <summary>
    ''' Ｏｋクリック
    ''' </summary>
    ''' <remarks>
    ''' ユーザーの設定内容をユーザー情報に反映し、ダイアログを閉じます</remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ''----------------------------------------------------------
        ''GUI⇒オブジェクト
        ''----------------------------------------------------------
        Call GUIToObject()

        '----------------------------------------------------------
        'ダイアログ設定
        '----------------------------------------------------------
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub


    ''' <summary>
    ''' キャンセルクリック
    ''' </summary>
    ''' <remarks>
    ''' 変更を反映せずダイアログを閉じます
    ''' </remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ''----------------------------------------------------------
        ''クローズ処理
        ''----------------------------------------------------------
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub


    ''' <summary>
    ''' ロード
    ''' </summary>
    ''' <remarks>
    ''' ユーザー情報の読み込み処理を実施します
    ''' </remarks>
    Private Sub FCounterClear_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ''----------------------------------------------------------
        ''オブジェクト⇒GUI
        ''----------------------------------------------------------
        Call ObjectToGUI()
    End Sub
    ''' <summary>
    ''' Alt+F4 goes through the Cancel button, so closing by keyboard returns DialogResult.Cancel
    ''' and leaves Target untouched.
    ''' </summary>
    Private Sub FCounterClear_KeyDown(ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.Alt AndAlso e.KeyCode = Windows.Forms.Keys.F4 Then
            Me.btnCancel.PerformClick()
        End If

    End Sub

    ''' <summary>
    '''ヘルプボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        ' Shows help through HelpProvider1, the provider SetFormStyle received in myInit together
        ' with the help folder path.
        Library.CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub

End Class
End Namespace
