' Edits a learning on/off flag, an auto-adjustment level chosen from a combo box, and a flag for
' clearing used data, and packs them into a comma-separated string. SetData loads values into the
' controls and snapshots them. GetData and GetValue report the controls while the control is
' enabled, and the snapshot otherwise. SetEnable ties the clear-data checkbox to the main
' checkbox, and every edit raises DataChanged. InitControl fills the combo list and sets the
' messages, parameter info and spread mode used by GetText.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst

Namespace GUI.MdiChild.AdminSetting.UserControl
    Public Class UCtlAdminWeeklyTimerLearningSetting
        Inherits System.Windows.Forms.UserControl

#Region " ﾌｨｰﾙﾄﾞ定義 "

        ''' <summary>ユーザーコントロール用パラメータ情報</summary>
        Private myParameterInfo As CParameterInfo
        ''' <summary>有効時表示メッセージ</summary>
        Private myEnableMessage As String

        ''' <summary>無効時表示メッセージ</summary>
        Private myDisableMessage As String

        ''' <summary>スプレッド表示区分</summary>
        Private myDispSpread As GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread

        ''' <summary>初期表示時に有効無効</summary>
        Private myInitEnable As Boolean

        ''' <summary>初期表示時に自動調整レベル</summary>
        Private myInitAutoAdjustmentLevel As String

        ''' <summary>初期表示時使用済データ初期化実施フラグ</summary>
        Private myInitIsUsageDataClear As Boolean

        ''' <summary>
        ''' データ変更イベント
        ''' </summary>
        Public Event DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

#End Region

        Public Sub New()
            InitializeComponent()
        End Sub

#Region " プロパティ "

        ''' <summary>
        ''' チェックボックス名
        ''' </summary>
        Public Property TitleText() As String
            Get
                Return Me.chkData_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.chkData_Acs.Text = Value
            End Set
        End Property

        ''' <summary>
        ''' 詳細テキスト
        ''' </summary>
        Public Property HelpText() As String
            Get
                Return Me.lblDetail.Text
            End Get
            Set(ByVal Value As String)
                Me.lblDetail.Text = Value
            End Set
        End Property

#End Region

#Region " IAdminSetting実装 "

        ''' <summary>
        ''' 設定値表示
        ''' </summary>
        ''' <param name="_IsEnable">使用フラグ</param>
        ''' <param name="_AutoAdjustmentLevel">自動調整レベル</param>
        ''' <param name="_IsUsageDataClear">使用済データ初期化実施フラグ</param>
        ''' <remarks>
        ''' - 引数の値を コントロールに格納します。
        ''' </remarks>
        Public Sub SetData(ByRef _IsEnable As Boolean, ByRef _AutoAdjustmentLevel As String, ByRef _IsUsageDataClear As Boolean)
            ' Assigning these can fire the change handlers, which raise DataChanged while values
            ' load. SetEnable at the end syncs the clear-data checkbox with the final flag.
            Me.chkData_Acs.Checked = _IsEnable
            ' The level is selected by value rather than by index or display text.
            Me.cmbAutoAdjustmentLevel.SelectedValue = _AutoAdjustmentLevel
            Me.chkUsageDataClear_Acs.Checked = _IsUsageDataClear

            ' 初期表示時の値を保持
            myInitEnable = _IsEnable
            ' This snapshot is what GetData and GetValue report while the control is disabled,
            ' whatever was edited since.
            myInitAutoAdjustmentLevel = _AutoAdjustmentLevel
            myInitIsUsageDataClear = _IsUsageDataClear

            SetEnable()
        End Sub

        ''' <summary>
        ''' 設定値取得
        ''' </summary>
        ''' <param name="_IsEnable">使用フラグ</param>
        ''' <param name="_AutoAdjustmentLevel">自動調整レベル</param>
        ''' <param name="_IsUsageDataClear">使用済データ初期化実施フラグ</param>
        ''' <remarks>- コントロールに格納されている値を、引数に格納します。</remarks>
        Public Sub GetData(ByRef _IsEnable As Boolean, ByRef _AutoAdjustmentLevel As String, ByRef _IsUsageDataClear As Boolean)
            ' While enabled, the combo must have a selected value, since SelectedValue.ToString is
            ' called on it here and in GetValue.
            If Me.Enabled Then
                _IsEnable = Me.chkData_Acs.Checked
                _AutoAdjustmentLevel = Me.cmbAutoAdjustmentLevel.SelectedValue.ToString
                _IsUsageDataClear = Me.chkUsageDataClear_Acs.Checked
            Else
                _IsEnable = myInitEnable
                _AutoAdjustmentLevel = myInitAutoAdjustmentLevel
                _IsUsageDataClear = myInitIsUsageDataClear
            End If

        End Sub

        ''' <summary>
        ''' スプレッドの表示メッセージを返す
        ''' </summary>
        ''' <returns>表示メッセージ制御が許可されている場合、スプレッドの表示メッセージを返す。</returns>
        ''' <remarks>- 表示許可条件</remarks>
        Public Function GetText() As String
            ' Display text depends only on the main checkbox; the level and the clear-data flag do
            ' not change it.
            If Me.Enabled Or GUI.MdiChild.AdminSetting.Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Return GetDispMessage(Me.chkData_Acs.Checked)
            Else
                Return myParameterInfo.GetNoSettingMessage
            End If
        End Function

        Private Function GetDispMessage(ByVal blnEnable As Boolean) As String
            If blnEnable Then
                Return myEnableMessage
            Else
                Return myDisableMessage
            End If
        End Function

        ''' <summary>
        ''' 設定値レジストリ格納用設定値文字列作成
        ''' </summary>
        ''' <returns>設定値レジストリ格納用文字列</returns>
        ''' <remarks></remarks>
        Public Function CreateValueList(ByVal _IsEnable As Boolean, ByVal _AutoAdjustmentLevel As String, ByVal _IsUsageDataClear As Boolean) As String
            '値編集
            Dim strValue As String = ""

            ' Example: enabled, level "2" and no clear give "True,2,False". Unlike
            ' UCtlAdminRegAppIconSetting, myDispSpread does not affect this string.
            strValue &= _IsEnable.ToString & ","
            strValue &= _AutoAdjustmentLevel & ","
            strValue &= _IsUsageDataClear.ToString

            Return strValue
        End Function

        ''' <summary>
        ''' 設定値レジストリ格納用設定値文字列取得
        ''' </summary>
        ''' <returns>設定値レジストリ格納用文字列</returns>
        ''' <remarks></remarks>
        Public Function GetValue() As String
            If Me.Enabled Then
                Return Me.CreateValueList(Me.chkData_Acs.Checked, Me.cmbAutoAdjustmentLevel.SelectedValue.ToString, Me.chkUsageDataClear_Acs.Checked)
            Else
                ' When disabled, the string is built from the SetData snapshot instead of the
                ' controls.
                Return Me.CreateValueList(Me.myInitEnable, Me.myInitAutoAdjustmentLevel, Me.myInitIsUsageDataClear)
            End If

        End Function

        ''' <summary>
        ''' チェックボックス[有効・無効]のチェック状態が変更された場合発生するイベント
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub chkData_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
            '有効・無効切り替え処理
            Me.SetEnable()

            ' SetEnable runs first so listeners see the clear-data checkbox already enabled or
            ' disabled.
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' 自動調整レベル値の選択状態が変更された場合発生するイベント
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub cmbAutoAdjustmentLevel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAutoAdjustmentLevel.SelectedIndexChanged
            ' Any level change, including one made while SetData loads values, is reported as a
            ' data change.
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' チェックボックス「学習済みタイマーを初期化する」チェック状態が変更された場合発生するイベント
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub chkUsageDataClear_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUsageDataClear_Acs.CheckedChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

#End Region

#Region " パブリックメソッド "

        ''' <summary>
        ''' 値の設定
        ''' </summary>
        ''' <param name="strEnableMessage"></param>
        ''' <param name="strDesableMessage"></param>
        ''' <remarks></remarks>
        Public Sub InitControl(ByVal strEnableMessage As String, _
                               ByVal strDesableMessage As String, _
                               ByVal objDefineItem As CDefineItem, _
                               ByVal aryComboList As ArrayList, _
                               ByRef objToolTip As System.Windows.Forms.ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                      Optional ByVal enmDispSpread As GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread = DoDispValueOnSpread.Yes)

            ' Messages are stored as given, Nothing included, unlike UCtlAdminRegAppIconSetting,
            ' which keeps its defaults for Nothing. enmDispSpread defaults to Yes when omitted.
            myEnableMessage = strEnableMessage
            myDisableMessage = strDesableMessage
            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread

            Call GUI.UserComponent.CCheckBox.InitControl(Me.chkData_Acs, objToolTip)

            Call GUI.UserComponent.CCheckBox.InitControl(Me.chkUsageDataClear_Acs, objToolTip)

            ' The combo items are loaded before the combo and its label are passed to the shared
            ' combo setup.
            Call Library.CFormUtility.SetComboBoxItem(Me.cmbAutoAdjustmentLevel, aryComboList)

            Call GUI.UserComponent.CComboBox.InitControl(objDefineItem, Me.cmbAutoAdjustmentLevel, Me.lblAutoAdjustmentLevel_Acs, objToolTip)

        End Sub

        ''' <summary>
        ''' 設定値表示
        ''' </summary>
        ''' <param name="_Value">チェックボックスの値</param>
        ''' <param name="_Enabled">制御対象コントロールの有効・無効状態</param>
        ''' <remarks>
        ''' - 引数の値を コントロールに格納します。
        ''' </remarks>
        Public Sub SetData(ByVal _Value As Boolean, ByVal _Enabled As Boolean)
            ' This overload sets only the control's own Enabled state and the main flag, and
            ' updates only the enable snapshot; the level and clear-data snapshots keep their
            ' earlier values. Disabling here makes GetData and GetValue fall back to the snapshot.
            Me.Enabled = _Enabled

            Me.chkData_Acs.Checked = _Value
            myInitEnable = _Value

        End Sub

#End Region

#Region " プライベートメソッド "

        ''' <summary>
        ''' Enabled状態切り替え
        ''' </summary>
        ''' <remarks>
        ''' - チェックボックス「学習済みタイマーを初期化する」は「学習機能を有効にする」がチェックされている場合のみEnabled
        '''   上記仕様を実現するためのロジック。
        ''' </remarks>
        Private Sub SetEnable()
            ' Called from SetData and the main checkbox's change handler, so the clear-data
            ' checkbox is usable only while learning is checked. Its checked value is left as it
            ' is when it gets disabled.
            Me.chkUsageDataClear_Acs.Enabled = Me.chkData_Acs.Checked
        End Sub

#End Region

    End Class
End Namespace
