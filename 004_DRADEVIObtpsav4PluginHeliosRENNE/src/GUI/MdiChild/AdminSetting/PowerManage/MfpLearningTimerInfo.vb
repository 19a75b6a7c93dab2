' Shows and edits the weekly-timer learning settings of a device: one master control holds the
' learning flag, the auto-adjustment level and the usage-data-clear flag, and seven day controls
' hold one timer each. A CControl helper builds the rows of lstSetting and shows the panel that
' matches the selected row. The constructor lays out the panels. The Load event then copies the
' device object into the controls through ObjectToGUI, builds the rows, and only after that
' attaches the DataChanged handlers. Edits go back to a settings object through the public
' GUIToObject. While the master checkbox is off, the day controls are disabled and every row but
' the first shows "-" in its value column.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common

Namespace GUI.MdiChild.AdminSetting.PowerManage

    ''' <summary>
    ''' Inherits AbstractMfpView, which receives all three constructor arguments and provides the
    ''' m_DeviceInfo and m_ParameterInfo used throughout this class.
    ''' </summary>
    Public Class MfpLearningTimerInfo
        Inherits AbstractMfpView

        ''' <summary>
        ''' Message box helper whose title comes from m_ParameterInfo.MessageBoxTitle.
        ''' </summary>
        Private myMessageBox As Library.CMessageBox
        ''' <summary>
        ''' Helper that owns the rows of lstSetting and the switching between panels; every list
        ''' refresh, every data-change report and every panel display in this class goes through it.
        ''' </summary>
        Private myControl As CControl
        Private myDeviceInfo As DataObjectV719.CDevice
        ''' <summary>
        ''' Maps each list row to the setting type it stands for. The selection handler uses the
        ''' selected row index to look up this array, so its order must match the order in which
        ''' InitForm creates the rows.
        ''' </summary>
        Private myTypeList() As CConst.TypeAdminSetting

#Region "  Constructor  "
        '----------------------------------------------------------------------
        '    機能: コンストラクタ
        '    引数: _DeviceManagementInfo > デバイス管理情報
        '          _DeviceInfo > デバイス情報
        '----------------------------------------------------------------------
        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            '------ この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()
            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            '--------------------------------------------------------------
            myDeviceInfo = _DeviceInfo
            ' myInit must run after InitializeComponent because it works on designer-created
            ' controls such as lstSetting and the day controls.
            myInit()        ' インスタンス初期化

        End Sub
#End Region

#Region " 初期化処理 "
        '-------------------------------------------------------------------------------
        '	機能：初期化処理
        '	引数：なし
        '	戻値：なし
        '-------------------------------------------------------------------------------
        Private Sub myInit()
            Dim lblProperty As Label = Nothing      ' 利用目的　ラベル

            '************************************************************
            '▽▽▽環境依存▽▽▽
            '************************************************************

            '-------- インスタンス生成 --------
            myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)
            ' The helper is bound to the admin settings held in DeviceDataB02 and to lstSetting,
            ' and drives both from here on.
            myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)

            Library.CFormUtility.SetControlStyle(Me, ToolTip1)                  ' 表示スタイル    
            ' lblProperty is still Nothing at this point and is passed to CTitle.InitPanel that
            ' way.
            CTitle.InitPanel(lblName, lblTitle_Acs, lblProperty)

            '-------- UserControl初期化 --------
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLearningTimer, m_ParameterInfo, m_DeviceInfo)

            '初期化
            AllInitialize()
            'enabledの設定
            SetControlEnable(ctlAdminWeeklyTimerLearningSetting.chkData_Acs.Checked)

            ' ListView初期化
            myControl.InitListView(22, False)


            '************************************************************
            '△△△環境依存△△△
            '************************************************************
        End Sub
#End Region

#Region " フォーム初期化処理 "
        '----------------------------------------------------------------------
        '    機能: フォーム初期化処理
        '    引数: なし
        '    戻値: なし
        '----------------------------------------------------------------------
        Private Sub InitForm()

            ' Row creation is bracketed by BeginUpdateListView and EndUpdateListView so the list
            ' is updated in one batch rather than once per row.
            myControl.BeginUpdateListView()

            ' ListView登録
            myControl.CreateViewSubItem("ColumnName_WeeklyTimerLearningSetting", CConst.TypeAdminSetting.ctlAdminWeeklyTimerLearningSetting, myTypeList)
            ' The master row, created just above, becomes row 0, which
            ' DisableOnAdminWeeklyTimerLearningSetting skips. The day rows follow in
            ' Sunday-to-Saturday order, which is separate from the Monday-first order used in
            ' DispData and GUIToObject.
            myControl.CreateViewSubItem("ColumnName_LearningTimerSun", CConst.TypeAdminSetting.ctlLearningTimerSun, myTypeList)
            myControl.CreateViewSubItem("ColumnName_LearningTimerMon", CConst.TypeAdminSetting.ctlLearningTimerMon, myTypeList)
            myControl.CreateViewSubItem("ColumnName_LearningTimerTue", CConst.TypeAdminSetting.ctlLearningTimerTue, myTypeList)
            myControl.CreateViewSubItem("ColumnName_LearningTimerWed", CConst.TypeAdminSetting.ctlLearningTimerWed, myTypeList)
            myControl.CreateViewSubItem("ColumnName_LearningTimerThu", CConst.TypeAdminSetting.ctlLearningTimerThu, myTypeList)
            myControl.CreateViewSubItem("ColumnName_LearningTimerFri", CConst.TypeAdminSetting.ctlLearningTimerFri, myTypeList)
            myControl.CreateViewSubItem("ColumnName_LearningTimerSat", CConst.TypeAdminSetting.ctlLearningTimerSat, myTypeList)

            ' Must pair with the BeginUpdateListView call above.
            myControl.EndUpdateListView()

        End Sub
#End Region

#Region " オブジェクト→GUI変換処理 "
        '-------------------------------------------------------------------------------
        '	機能：オブジェクト→GUI変換処理
        '	引数：なし
        '	戻値：なし
        '-------------------------------------------------------------------------------
        Private Sub ObjectToGUI()
            ' The checkbox is seeded from DeviceDataB02 so SetControlEnable can set the day
            ' controls right away; DispData below then sets the master control again from the
            ' admin setting in DeviceData.
            ctlAdminWeeklyTimerLearningSetting.chkData_Acs.Checked = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.IsEnable
            'enabledの設定
            SetControlEnable(ctlAdminWeeklyTimerLearningSetting.chkData_Acs.Checked)
            DispData(m_DeviceInfo.DeviceData.DeviceAdminSetting)
            ' Rows are created only after the controls hold their data; ReviewSubItem(-1) then
            ' refreshes every row from that data.
            InitForm()
            myControl.ReviewSubItem(-1)

            ' Handlers are attached only after all SetData calls, so any DataChanged event raised
            ' during loading does not reach the handlers below.
            AddHandlerProcess()

            ' Runs last so the dashes replace what the refresh above wrote into the value column.
            If ctlAdminWeeklyTimerLearningSetting.chkData_Acs.Checked = False Then
                DisableOnAdminWeeklyTimerLearningSetting()
            End If

        End Sub
#End Region

#Region " オブジェクト→GUI表示処理 "
        '-------------------------------------------------------------------------------
        '	機能：オブジェクト→GUI表示処理
        '	引数：なし
        '	戻値：なし
        '-------------------------------------------------------------------------------
        Private Sub DispData(ByVal objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' The two flags go through locals, and the locals are assigned back after SetData. If
            ' SetData changes them through its parameters, the setting object gets the new values;
            ' if not, the assignments leave the object unchanged.
            Dim isEnable As Boolean = objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.IsEnable
            Dim isUsageDataClear As Boolean = objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.IsUsageDataClear

            ' AutoAdjustmentLevel is passed straight from the property. If the matching parameter
            ' is ByRef, Visual Basic copies the value back into the property after the call.
            ctlAdminWeeklyTimerLearningSetting.SetData(isEnable, objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.AutoAdjustmentLevel, isUsageDataClear)
            objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.IsEnable = isEnable
            objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.IsUsageDataClear = isUsageDataClear

            ' Each day control gets the item that GetItemByWeek returns for its three-letter day
            ' key, so the keys here must match the keys stored in LearningTimerList.
            ctlLearningTimerMon.SetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Mon"))
            ctlLearningTimerTue.SetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Tue"))
            ctlLearningTimerWed.SetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Wed"))
            ctlLearningTimerThu.SetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Thu"))
            ctlLearningTimerFri.SetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Fri"))
            ctlLearningTimerSat.SetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Sat"))
            ctlLearningTimerSun.SetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Sun"))
        End Sub
#End Region

#Region " GUI→オブジェクト変換処理 "
        '-------------------------------------------------------------------------------
        '	機能：GUI→オブジェクト変換処理
        '   引数：objDeviceAdminSetting > デバイス情報
        '	戻値：なし
        '-------------------------------------------------------------------------------
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' The current flags of the object are the starting values. Whatever GetData leaves in
            ' the locals is stored back, so the object ends up with the control's values, or keeps
            ' its old ones if GetData does not change them.
            Dim isEnable As Boolean = objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.IsEnable
            Dim isUsageDataClear As Boolean = objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.IsUsageDataClear

            ' As in DispData, AutoAdjustmentLevel is passed as a property, so with a ByRef
            ' parameter the value GetData produces is written back into it when the call returns.
            ctlAdminWeeklyTimerLearningSetting.GetData(isEnable, objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.AutoAdjustmentLevel, isUsageDataClear)
            objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.IsEnable = isEnable
            objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.IsUsageDataClear = isUsageDataClear

            ' GetData receives the item that GetItemByWeek returns. Nothing is assigned back into
            ' LearningTimerList here, so changes reach the list only through that item.
            ctlLearningTimerMon.GetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Mon"))
            ctlLearningTimerTue.GetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Tue"))
            ctlLearningTimerWed.GetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Wed"))
            ctlLearningTimerThu.GetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Thu"))
            ctlLearningTimerFri.GetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Fri"))
            ctlLearningTimerSat.GetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Sat"))
            ctlLearningTimerSun.GetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Sun"))
        End Sub
#End Region

#Region " 個別設定処理イベント "

#Region "   項目名選択処理 "
        '-------------------------------------------------------------------------------
        '	機能：リスト選択時処理
        '-------------------------------------------------------------------------------
        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
            ' SelectedIndexChanged also fires when a row is deselected and the selection is empty;
            ' the check keeps the current panel shown in that case instead of indexing an empty
            ' collection.
            If lstSetting.SelectedIndices.Count > 0 Then
                ' All panels are hidden first, so only the panel that VisibleTargetPanel picks for
                ' the row's setting type ends up visible.
                AllOff()
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))

            End If
        End Sub
#End Region

        ''' <summary>enable/disable</summary>
        Private Sub SetControlEnable(ByVal blnEnable As Boolean)

            ' Only the seven day controls follow the flag.
            ctlLearningTimerMon.Enabled = blnEnable
            ctlLearningTimerTue.Enabled = blnEnable
            ctlLearningTimerWed.Enabled = blnEnable
            ctlLearningTimerThu.Enabled = blnEnable
            ctlLearningTimerFri.Enabled = blnEnable
            ctlLearningTimerSat.Enabled = blnEnable
            ctlLearningTimerSun.Enabled = blnEnable

            ' The master control stays enabled in every case; otherwise, turning the flag off
            ' would leave no control for turning it back on.
            ctlAdminWeeklyTimerLearningSetting.Enabled = True

        End Sub

        ''' <summary>全てを不可視</summary>
        Private Sub AllOff()
            ctlLearningTimerMon.Visible = False
            ctlLearningTimerTue.Visible = False
            ctlLearningTimerWed.Visible = False
            ctlLearningTimerThu.Visible = False
            ctlLearningTimerFri.Visible = False
            ctlLearningTimerSat.Visible = False
            ctlLearningTimerSun.Visible = False
            ' Includes the master control, so the master panel is hidden along with the day
            ' panels.
            ctlAdminWeeklyTimerLearningSetting.Visible = False
        End Sub

        ''' <summary>UserControlをDockfillする</summary>
        Private Sub AllInitialize()
            ' Docking every panel to Fill stacks them all in the same area, which is why AllOff
            ' hides them all before one is shown.
            ctlLearningTimerMon.Dock = System.Windows.Forms.DockStyle.Fill
            ctlLearningTimerTue.Dock = System.Windows.Forms.DockStyle.Fill
            ctlLearningTimerWed.Dock = System.Windows.Forms.DockStyle.Fill
            ctlLearningTimerThu.Dock = System.Windows.Forms.DockStyle.Fill
            ctlLearningTimerFri.Dock = System.Windows.Forms.DockStyle.Fill
            ctlLearningTimerSat.Dock = System.Windows.Forms.DockStyle.Fill
            ctlLearningTimerSun.Dock = System.Windows.Forms.DockStyle.Fill
            ctlAdminWeeklyTimerLearningSetting.Dock = System.Windows.Forms.DockStyle.Fill

            ' The checkbox of each day control is hidden, so the master checkbox alone decides
            ' enabling, through SetControlEnable.
            ctlLearningTimerMon.chkData_Acs.Visible = False
            ctlLearningTimerTue.chkData_Acs.Visible = False
            ctlLearningTimerWed.chkData_Acs.Visible = False
            ctlLearningTimerThu.chkData_Acs.Visible = False
            ctlLearningTimerFri.chkData_Acs.Visible = False
            ctlLearningTimerSat.chkData_Acs.Visible = False
            ctlLearningTimerSun.chkData_Acs.Visible = False

            ''OffTimeを編集不能にする
            ctlLearningTimerMon.ctlTimeRange.numOffTime.Enabled = False
            ctlLearningTimerTue.ctlTimeRange.numOffTime.Enabled = False
            ctlLearningTimerWed.ctlTimeRange.numOffTime.Enabled = False
            ctlLearningTimerThu.ctlTimeRange.numOffTime.Enabled = False
            ctlLearningTimerFri.ctlTimeRange.numOffTime.Enabled = False
            ctlLearningTimerSat.ctlTimeRange.numOffTime.Enabled = False
            ctlLearningTimerSun.ctlTimeRange.numOffTime.Enabled = False

            ' The off-time labels inside each time range are disabled too, matching the off-time
            ' inputs disabled just above.
            ctlLearningTimerMon.ctlTimeRange.lblOffTime_Acs.Enabled = False
            ctlLearningTimerTue.ctlTimeRange.lblOffTime_Acs.Enabled = False
            ctlLearningTimerWed.ctlTimeRange.lblOffTime_Acs.Enabled = False
            ctlLearningTimerThu.ctlTimeRange.lblOffTime_Acs.Enabled = False
            ctlLearningTimerFri.ctlTimeRange.lblOffTime_Acs.Enabled = False
            ctlLearningTimerSat.ctlTimeRange.lblOffTime_Acs.Enabled = False
            ctlLearningTimerSun.ctlTimeRange.lblOffTime_Acs.Enabled = False

            ' The off-time label on each day control itself is also disabled.
            ctlLearningTimerMon.lblOffTime.Enabled = False
            ctlLearningTimerTue.lblOffTime.Enabled = False
            ctlLearningTimerWed.lblOffTime.Enabled = False
            ctlLearningTimerThu.lblOffTime.Enabled = False
            ctlLearningTimerFri.lblOffTime.Enabled = False
            ctlLearningTimerSat.lblOffTime.Enabled = False
            ctlLearningTimerSun.lblOffTime.Enabled = False
        End Sub

#Region "データ変更処理 "
        ''' <summary>
        ''' Called from ObjectToGUI once the data is loaded. Each day handler reports its own
        ''' setting type, and the master handler also updates the enable state and the dashes.
        ''' </summary>
        Private Sub AddHandlerProcess()
            AddHandler ctlLearningTimerMon.DataChanged, AddressOf ctlLearningTimerMon_DataChanged
            AddHandler ctlLearningTimerTue.DataChanged, AddressOf ctlLearningTimerTue_DataChanged
            AddHandler ctlLearningTimerWed.DataChanged, AddressOf ctlLearningTimerWed_DataChanged
            AddHandler ctlLearningTimerThu.DataChanged, AddressOf ctlLearningTimerThu_DataChanged
            AddHandler ctlLearningTimerFri.DataChanged, AddressOf ctlLearningTimerFri_DataChanged
            AddHandler ctlLearningTimerSat.DataChanged, AddressOf ctlLearningTimerSat_DataChanged
            AddHandler ctlLearningTimerSun.DataChanged, AddressOf ctlLearningTimerSun_DataChanged
            AddHandler ctlAdminWeeklyTimerLearningSetting.DataChanged, AddressOf ctlAdminWeeklyTimerLearningSetting_DataChanged
        End Sub

        ''' <summary>
        ''' Detaches the same method targets that AddHandlerProcess attached; Visual Basic matches a
        ''' RemoveHandler only to a handler added with the same AddressOf target.
        ''' </summary>
        Private Sub RemoveHandlerProcess()
            RemoveHandler ctlLearningTimerMon.DataChanged, AddressOf ctlLearningTimerMon_DataChanged
            RemoveHandler ctlLearningTimerTue.DataChanged, AddressOf ctlLearningTimerTue_DataChanged
            RemoveHandler ctlLearningTimerWed.DataChanged, AddressOf ctlLearningTimerWed_DataChanged
            RemoveHandler ctlLearningTimerThu.DataChanged, AddressOf ctlLearningTimerThu_DataChanged
            RemoveHandler ctlLearningTimerFri.DataChanged, AddressOf ctlLearningTimerFri_DataChanged
            RemoveHandler ctlLearningTimerSat.DataChanged, AddressOf ctlLearningTimerSat_DataChanged
            RemoveHandler ctlLearningTimerSun.DataChanged, AddressOf ctlLearningTimerSun_DataChanged
            RemoveHandler ctlAdminWeeklyTimerLearningSetting.DataChanged, AddressOf ctlAdminWeeklyTimerLearningSetting_DataChanged
        End Sub

#Region " データ変更処理"

        ''' <summary>
        ''' Order matters: the enable state is set first, then all rows are refreshed, then the
        ''' master row's change is reported, and the dashes come last so they are what stays in the
        ''' value column while the flag is off.
        ''' </summary>
        Private Sub ctlAdminWeeklyTimerLearningSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            'enabledの設定
            SetControlEnable(ctlAdminWeeklyTimerLearningSetting.chkData_Acs.Checked)
            ' Refreshes every row, because switching the flag changes what each day row shows, not
            ' just the master row.
            myControl.ReviewSubItem(-1)
            'チェックがOFFの場合、学習済みウィークリータイマー設定およびウィークリータイマー設定以外の項目はすべて[-]と表示する
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlAdminWeeklyTimerLearningSetting, m_ParameterInfo, m_DeviceInfo)
            '項目以外の表示
            If ctlAdminWeeklyTimerLearningSetting.chkData_Acs.Checked = False Then
                ' When the flag is turned back on, this is skipped, and the dashes stay replaced
                ' by whatever the refresh above wrote.
                DisableOnAdminWeeklyTimerLearningSetting()
            End If
        End Sub
        'ウィークリータイマーセットイングが無効時の表示
        Private Sub DisableOnAdminWeeklyTimerLearningSetting()
            ' Walks every row of lstSetting; row 0 is the master row created first in InitForm and
            ' keeps its text.
            For Each lvItem As ListViewItem In lstSetting.Items
                If lvItem.Index <> 0 Then
                    ' Subitem 2 is the value column. Each row must have at least three subitems,
                    ' or the ListView subitem indexer throws ArgumentOutOfRangeException.
                    lvItem.SubItems.Item(2).Text = "-"
                End If
            Next
        End Sub

        ''' <summary>
        ''' Day handlers only report which row's setting changed; enabling and the dashes are left
        ''' to the master handler.
        ''' </summary>
        Private Sub ctlLearningTimerMon_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Passes the Monday setting type so only that row's change is processed.
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLearningTimerMon, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlLearningTimerTue_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Passes the Tuesday setting type for the same per-row processing.
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLearningTimerTue, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlLearningTimerWed_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Passes the Wednesday setting type.
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLearningTimerWed, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlLearningTimerThu_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Passes the Thursday setting type.
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLearningTimerThu, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlLearningTimerFri_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Passes the Friday setting type.
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLearningTimerFri, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlLearningTimerSat_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Passes the Saturday setting type.
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLearningTimerSat, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlLearningTimerSun_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Passes the Sunday setting type.
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLearningTimerSun, m_ParameterInfo, m_DeviceInfo)
        End Sub

#End Region
#End Region

#End Region

#Region " メニューイベント "
        '----------------------------------------------------------------------
        '   機能: フォームロード
        '   引数: sender > 呼び出し元
        '         e > イベントパラメータ
        '----------------------------------------------------------------------
        Private Sub MfpLearningTimerSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            '-------- 処理内容　ここから --------
            ObjectToGUI()
        End Sub
#End Region

#Region " 入力チェック "
        '-------------------------------------------------------------------------------
        '	機能：入力チェック
        '   引数：なし
        '-------------------------------------------------------------------------------
        Public Function ReviewSubItem() As CEnumDefine.EEditFlag

            ' Assigning to the function name sets the return value. The dashes below are applied
            ' after the result is taken, so they change only the displayed text, not the edit flag
            ' returned.
            ReviewSubItem = myControl.ReviewSubItem(-1)
            ' Same rule as in ObjectToGUI and the master handler: whenever the rows are refreshed,
            ' a cleared master checkbox means the dashes must be written again.
            If ctlAdminWeeklyTimerLearningSetting.chkData_Acs.Checked = False Then
                DisableOnAdminWeeklyTimerLearningSetting()
            End If
        End Function
#End Region

    End Class
End Namespace
