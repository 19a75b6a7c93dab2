' Counterpart of plugin 001's file of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Authentication
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Setting.Authentication.User
''' <summary>
''' 機能制限設定[ユーザカウンタクリア] 画面クラス
''' </summary>
Public Class FCounterClear
    '' ---------------------------------------------------------
    '' 宣言部
    '' ---------------------------------------------------------

    '' パラメタ情報
    Private myParameterInfo As CParameterInfo

    '' デバイス情報
    Private myDeviceInfo As DataObjectV719.CDevice

    '' メッセージボックス
    Private myMessageBox As CMessageBox

    '' カウンタクリア設定 (返却値)
    Private myResultCounterLimitSetting As CResultCounterLimitSetting

    '' ---------------------------------------------------------
    '' コンストラクタ
    '' ---------------------------------------------------------

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo _
                   , ByVal _DeviceInfo As DataObjectV719.CDevice _
                   , ByVal _ResultCounterLimitSetting As CResultCounterLimitSetting)
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()
        ' 初期化処理を追加します。
        Me.myInit(_ParameterInfo, _DeviceInfo, _ResultCounterLimitSetting)
    End Sub

    '' ---------------------------------------------------------
    '' メソッド
    '' ---------------------------------------------------------

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo _
                       , ByVal _DeviceInfo As DataObjectV719.CDevice _
                       , ByVal _ResultCounterLimitSetting As CResultCounterLimitSetting)
        '' パラメタ情報
        Me.myParameterInfo = _ParameterInfo

        '' デバイス情報
        Me.myDeviceInfo = _DeviceInfo

        '' カウンタクリア設定(返却値)
        Me.myResultCounterLimitSetting = _ResultCounterLimitSetting

        '' メッセージボックス
        Me.myMessageBox = New CMessageBox(Me.myParameterInfo.MessageBoxTitle)
        '' ヘルプファイルパスの設定
        CFormUtility.SetFormStyle(Me _
                                   , CFormUtility.FormSizeType.Size_400_240 _
                                   , Me.btnOK _
                                   , Me.btnCancel _
                                   , Nothing _
                                   , Me.ttpCounterClear _
                                   , Me.HelpProvider1 _
                                   , Me.myParameterInfo.HelpFolderPath _
                                   , True _
                                   , False _
                                   , True _
                                   )
    End Sub

    ''' <summary>
    ''' カウンタクリア設定をGUIに反映
    ''' </summary>
    Private Sub ObjectToGUI()
        '' クリア対象 Nothing なら設定不可
        If (Me.myResultCounterLimitSetting.SelectedItemCount = 0) Then
            ' With no users selected, the "selected users only" option cannot be chosen.
            rdoSelectClear_Acs.Enabled = False
        End If
        ' The radio button matching the incoming Target is checked. If Target has any other value,
        ' neither radio button is set here.
        Select Case Me.myResultCounterLimitSetting.Target
            Case CResultCounterLimitSetting.TargetType.SelectedItem
                '選択されているユーザのみ設定(デフォルト)
                Me.rdoSelectClear_Acs.Checked = True  '' 選択されているユーザのみ
            Case CResultCounterLimitSetting.TargetType.AllItem
                Me.rdoAllClear_Acs.Checked = True     '' 全てのユーザ
        End Select
    End Sub

    ''' <summary>
    ''' カウンタクリア設定をメモリ保持オブジェクトに反映
    ''' </summary>
    Private Sub GUIToObject()
        ' If neither radio button is checked, Target keeps its incoming value.
        If (Me.rdoSelectClear_Acs.Checked) Then
            Me.myResultCounterLimitSetting.Target = CResultCounterLimitSetting.TargetType.SelectedItem
        ElseIf Me.rdoAllClear_Acs.Checked Then
            Me.myResultCounterLimitSetting.Target = CResultCounterLimitSetting.TargetType.AllItem
        End If
    End Sub

    '' ---------------------------------------------------------
    '' イベントハンドリング
    '' ---------------------------------------------------------

    ''' <summary>
    ''' ＯＫボタンが押下されたときに発生します。
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        '' 入力されたカウンタクリア設定値を保持オブジェクトに反映
        GUIToObject()

        '' フォームを閉じる
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Cancelボタンが押下されたときに発生します。
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        '' フォームを閉じる
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' フォームのロード完了時に発生します。
    ''' </summary>
    Private Sub FCounterClear_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form is filled from myResultCounterLimitSetting when it loads. The values are
        ' written back only by btnOK_Click through GUIToObject, so Cancel leaves Target unchanged.
        Me.ObjectToGUI()
    End Sub

    ''' <summary>
    ''' FCounterClear画面でキーが押された時のイベント
    ''' </summary>
    Private Sub FCounterClear_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        '' Alt + F4
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            '' キャンセル
            btnCancel.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' リンクラベルをクリックした際に発生します。
    ''' </summary>
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        ' Opens help using HelpProvider1, which SetFormStyle was given along with the help folder
        ' path in myInit.
        Library.CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub


End Class
End Namespace
