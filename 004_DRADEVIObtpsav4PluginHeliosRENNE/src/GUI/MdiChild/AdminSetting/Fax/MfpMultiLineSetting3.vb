Namespace GUI.MdiChild.AdminSetting.Fax
Public Class MfpMultiLineSetting3
    Inherits AbstractMfpView

    Private myMessageBox As Library.CMessageBox

    ''' <summary>コントロール操作クラス</summary>
    ''' <remarks></remarks>
    Private myControl As Common.CControl

    '------------------------------------------------------------------------------
    ' 　機能： 初期設定
    ' 　引数： CDeviceManagementInfo    [in]：機器管理情報
    '           CDevice                  [in/out]：機器情報
    '           CParameterInfo           [in/out]：パラメータ情報
    ' 　戻値： なし
    '------------------------------------------------------------------------------
    Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
            ByVal _DeviceInfo As DataObjectV719.CDevice, _
            ByVal _ParameterInfo As CParameterInfo)

        ' Base construction runs first, then the designer controls are created, then myInit runs.
        ' myInit uses lstSetting, ToolTip1 and the ctl controls, so it must stay after
        ' InitializeComponent.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()

    End Sub

    ''' <summary>
    ''' Passed to every CreateViewSubItem call in InitForm. lstSetting_SelectedIndexChanged indexes
    ''' it by selected row, so its order must match the order of the rows InitForm creates.
    ''' </summary>
    Private myTypeList() As Common.CConst.TypeAdminSetting
    ''' <summary>
    ''' Snapshot of the sender list, taken in ObjectToGUI. Refrash compares it with the live list.
    ''' It stays Nothing until the first ObjectToGUI, and Refrash does nothing while it is Nothing.
    ''' </summary>
    Private myFaxInfoList As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfoList
    ''' <summary>
    ''' Snapshot of EnableSenderInfoApportion, taken in ObjectToGUI. Refrash compares it with the
    ''' live flag.
    ''' </summary>
    Private myIsSenderInfoApportion As Boolean

    '------------------------------------------------------------------------------
    ' 　機能： コントロールの初期化
    ' 　引数： なし
    ' 　戻値： なし
    '------------------------------------------------------------------------------
    Private Sub myInit()

        ' メッセージボックスクラス
        myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)

        ' The helper is built on DeviceDataB02's admin setting and lstSetting. Every other read
        ' and write in this class goes through DeviceData.
        myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)

        ' コントロールの共通処理
        ' コントロールスタイルの設定
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)
        ' タイトルの設定処理
        GUI.UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

        ' Prepares the child controls for this screen type before AllInitialize docks them and
        ' InitListView sets up the columns.
        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxMultiLine3Type, m_ParameterInfo, m_DeviceInfo)

        ' コントロールの配置
        AllInitialize()

        ' listview設定
        ' 列項目の設定
        myControl.InitListView(22, False)
    End Sub

    '------------------------------------------------------------------------------
    ' 　機能： フォームの初期化
    ' 　機能説明：
    '   動作仕様：
    ' 　備考：
    ' 　引数： なし
    ' 　戻値： なし
    '------------------------------------------------------------------------------
    Private Sub InitForm()

        '' listviewの項目を作成する
        myControl.BeginUpdateListView()

        '' サブアイテムを作成する
        myControl.CreateViewSubItem("ColumnName_AdminFaxIDMulti", Common.CConst.TypeAdminSetting.ctlFaxIDMulti3, myTypeList)
        ' Rows are created in a fixed order, and selection maps row indexes back through
        ' myTypeList. Inserting a row here therefore shifts every later index.
        myControl.CreateViewSubItem("ColumnName_AdminFaxSenderSetting", Common.CConst.TypeAdminSetting.ctlFaxIdName3, myTypeList)
        myControl.CreateViewSubItem("ColumnName_LineSetting", Common.CConst.TypeAdminSetting.ctlLine3Setting, myTypeList)
        myControl.CreateViewSubItem("ColumnName_DialType", Common.CConst.TypeAdminSetting.ctlDialType3rd, myTypeList)
        ' SignalDetectionMode, read from the network setting, decides which receive row appears.
        ' "Number" adds the count row and "Time" adds the time row. Any other value adds neither,
        ' so the following rows move up by one.
        If m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.DeviceFaxSetting.Line3.NetworkSetting.SignalDetectionMode = "Number" Then
            myControl.CreateViewSubItem("ColumnName_NumberOfReceive", Common.CConst.TypeAdminSetting.ctlNumberOfReceive3rd, myTypeList)
        ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.DeviceFaxSetting.Line3.NetworkSetting.SignalDetectionMode = "Time" Then
            myControl.CreateViewSubItem("ColumnName_TimeOfReceive", Common.CConst.TypeAdminSetting.ctlTimeOfReceive3rd, myTypeList)
        End If
        myControl.CreateViewSubItem("ColumnName_CircuitMonitorSound_Enable", Common.CConst.TypeAdminSetting.ctlSoundEnable3rd, myTypeList)
        ' The ring pattern row exists only when the fax market area is DE. In any other area the
        ' pause time row directly follows the sound row.
        If m_DeviceInfo.WhatIsMyFaxMarketArea() = DataObjectV719.Device.Common.CEnumDefine.FaxMarketAreaType.DE Then
            myControl.CreateViewSubItem("ColumnName_RingPattern", Common.CConst.TypeAdminSetting.ctlRingPattern3rd, myTypeList)
        End If
        myControl.CreateViewSubItem("ColumnName_AdminPausetime", Common.CConst.TypeAdminSetting.ctlPausetime3rd, myTypeList)

        ' Closes the update opened by BeginUpdateListView at the start of this method.
        myControl.EndUpdateListView()
    End Sub

    '------------------------------------------------------------------------------
    ' 　機能：オブジェクトから画面に表示する  
    ' 　機能説明：
    ' 　備考：
    ' 　引数：
    ' 　戻り値：
    '------------------------------------------------------------------------------
    Private Sub ObjectToGUI()

        ' 項目のオブジェクトから画面へ設定（マルチアクセス）
        ctlFaxIDMulti3.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.MultiLinesFaxID3)

        ' Taken on every load and refresh, so Refrash always compares against the state of the
        ' most recent ObjectToGUI.
        myIsSenderInfoApportion = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.EnableSenderInfoApportion
        myFaxInfoList = New DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfoList
        ' Refrash compares this snapshot with the live FaxSenderInfoList to decide whether the
        ' sender combo needs rebuilding.
        myFaxInfoList = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList.Copy()

        ' 発信元の設定
        If ctlFaxIdName3.Enabled Then
            ' The default sender is loaded only while the control is enabled. On the first load,
            ' Enabled has not yet been set by SetControlEnable, because that call comes below.
            ' Refrash calls SetControlEnable before ObjectToGUI, so on refresh this check sees the
            ' current state.
            ctlFaxIdName3.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default3)
        End If

        ctlLine3Setting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting)
        ctlDialType3rd.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.DialType)
        ' The receive count and receive time are both loaded, even though InitForm shows at most
        ' one of their rows. GUIToObject then writes both back.
        ctlNumberOfReceive3rd.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.NumberOfReceive)
        ctlTimeOfReceive3rd.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.TimeOfReceive)
        ctlSoundEnable3rd.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.CircuitMonitorSound.IsEnable_OnOff)
        ctlRingPattern3rd.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.RingPattern)
        ctlPausetime3rd.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.Pausetime)

        ' Runs after the SetData calls and again on every Refrash, rebuilding the rows from the
        ' current signal mode and market area.
        InitForm()

        ' 画面項目のイベント追加
        AddHandlerProcess()

        ' Recomputes the sender enablement from the current sender list, apportion flag and line
        ' mode.
        SetControlEnable()

        ' Runs the same processing as the ctlFaxIdName3 handler once, after loading, without
        ' waiting for user input.
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlFaxIdName3, m_ParameterInfo, m_DeviceInfo)

    End Sub

    '------------------------------------------------------------------------------
    ' 　機能：画面からオブジェクトに設定する
    ' 　機能説明：
    ' 　備考：
    ' 　引数： [in/out]：objDeviceAdminSetting  管理者設定オブジェクト
    ' 　戻り値：なし
    '------------------------------------------------------------------------------
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)

        ' The object is filled in place. Values come from the controls only, not from
        ' m_DeviceInfo.
        ctlFaxIDMulti3.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.MultiLinesFaxID3)
        ' 発信元の設定
        If ctlFaxIdName3.Enabled Then
            ' While the sender control is disabled, the target's Default3 is left as it was.
            ctlFaxIdName3.GetData(objDeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default3)
        End If
        ctlLine3Setting.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting)
        ctlDialType3rd.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.DialType)
        ctlNumberOfReceive3rd.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.NumberOfReceive)
        ctlTimeOfReceive3rd.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.TimeOfReceive)
        ' The monitor sound value comes from the return value of GetData, unlike the other
        ' controls, which receive the target property as an argument.
        objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.CircuitMonitorSound.IsEnable_OnOff = ctlSoundEnable3rd.GetData
        ctlRingPattern3rd.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.RingPattern)
        ctlPausetime3rd.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.Pausetime)
    End Sub

    '------------------------------------------------------------------------------
    ' 　機能： リスト選択時詳細設定の表示
    ' 　機能説明：
    ' 　備考：
    ' 　引数： sender  : object
    ' 　　　 ： e       : System.EventArgs
    ' 　戻り値：なし
    '------------------------------------------------------------------------------
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged

        ' With no selection, the shown panel is left unchanged.
        If lstSetting.SelectedIndices.Count > 0 Then

            ' Every panel is hidden first, so exactly one is visible after VisibleTargetPanel.
            AllOff()

            ' Only the first selected row is used. Its index selects the setting type from
            ' myTypeList.
            myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices.Item(0)))

        End If

    End Sub

    '------------------------------------------------------------------------------
    ' 　機能： コントロールのVisibleをすべてOFFにする
    ' 　機能説明：
    ' 　備考：
    ' 　引数： なし
    ' 　戻り値： なし
    '------------------------------------------------------------------------------
    Private Sub AllOff()

        ' All nine detail controls are hidden here. A new detail control must also be added to
        ' this list, to AllInitialize and to the handler lists.
        ctlFaxIDMulti3.Visible = False
        ctlFaxIdName3.Visible = False
        ctlLine3Setting.Visible = False
        ctlDialType3rd.Visible = False
        ctlNumberOfReceive3rd.Visible = False
        ctlTimeOfReceive3rd.Visible = False
        ctlSoundEnable3rd.Visible = False
        ctlRingPattern3rd.Visible = False
        ctlPausetime3rd.Visible = False

    End Sub

    '------------------------------------------------------------------------------
    ' 　機能：すべてのコントロールの初期化処理
    ' 　機能説明：
    ' 　備考：
    ' 　引数： なし
    ' 　戻り値： なし
    '------------------------------------------------------------------------------
    Private Sub AllInitialize()

        ' All controls fill the same area, so whichever one is made visible takes the whole detail
        ' panel.
        ctlFaxIDMulti3.Dock = DockStyle.Fill
        ctlFaxIdName3.Dock = DockStyle.Fill
        ctlLine3Setting.Dock = DockStyle.Fill
        ctlDialType3rd.Dock = DockStyle.Fill
        ctlNumberOfReceive3rd.Dock = DockStyle.Fill
        ctlTimeOfReceive3rd.Dock = DockStyle.Fill
        ctlSoundEnable3rd.Dock = DockStyle.Fill
        ctlRingPattern3rd.Dock = DockStyle.Fill
        ctlPausetime3rd.Dock = DockStyle.Fill

    End Sub

    '------------------------------------------------------------------------------
    ' 　機能：イベントプロシージャの追加
    ' 　機能説明：データ入力チェック・データ連携処理イベントプロシージャを追加する
    ' 　備考：
    ' 　引数： なし
    ' 　戻り値： なし
    '------------------------------------------------------------------------------
    Private Sub AddHandlerProcess()

        ' Called from every ObjectToGUI. Refrash removes these handlers before calling
        ' ObjectToGUI, and no other path calls ObjectToGUI twice. A second call without that
        ' removal would attach each handler twice.
        AddHandler ctlFaxIDMulti3.DataChanged, AddressOf ctlFaxIDMulti3_DataChanged

        AddHandler ctlFaxIdName3.DataChanged, AddressOf ctlFaxIdName3_DataChanged

        AddHandler ctlLine3Setting.DataChanged, AddressOf ctlLine3Setting_DataChanged
        AddHandler ctlDialType3rd.DataChanged, AddressOf ctlDialType3rd_DataChanged
        AddHandler ctlNumberOfReceive3rd.DataChanged, AddressOf ctlNumberOfReceive3rd_DataChanged
        AddHandler ctlTimeOfReceive3rd.DataChanged, AddressOf ctlTimeOfReceive3rd_DataChanged
        AddHandler ctlSoundEnable3rd.DataChanged, AddressOf ctlSoundEnable3rd_DataChanged
        AddHandler ctlRingPattern3rd.DataChanged, AddressOf ctlRingPattern3rd_DataChanged
        AddHandler ctlPausetime3rd.DataChanged, AddressOf ctlPausetime3rd_DataChanged

    End Sub

    '------------------------------------------------------------------------------
    ' 　機能：ユーザが、入力した時に発生するイベント
    ' 　機能説明：
    ' 　備考：
    ' 　引数： なし
    ' 　戻値： なし
    '------------------------------------------------------------------------------
    Private Sub ctlFaxIdName3_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Unlike the line handler, this does not write the value into m_DeviceInfo. It is written
        ' only through GUIToObject.
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlFaxIdName3, m_ParameterInfo, m_DeviceInfo)

    End Sub

    '------------------------------------------------------------------------------
    ' 　機能：ユーザが、入力した時に発生するイベント
    ' 　機能説明：
    ' 　備考：
    ' 　引数： なし
    ' 　戻値： なし
    '------------------------------------------------------------------------------
    Private Sub ctlLine3Setting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Written straight into m_DeviceInfo, because SetControlEnable reads Line3Setting from
        ' there rather than from the control.
        ctlLine3Setting.GetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting)

        SetControlEnable()

        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlLine3Setting, m_ParameterInfo, m_DeviceInfo)

    End Sub

    '------------------------------------------------------------------------------
    ' 　機能：ユーザが、入力した時に発生するイベント
    ' 　機能説明：
    ' 　備考：
    ' 　引数： なし
    ' 　戻値： なし
    '------------------------------------------------------------------------------
    Private Sub ctlSoundEnable3rd_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSoundEnable3rd, m_ParameterInfo, m_DeviceInfo)

    End Sub

    '------------------------------------------------------------------------------
    ' 　機能：ユーザが、入力した時に発生するイベント
    ' 　機能説明：
    ' 　備考：
    ' 　引数： なし
    ' 　戻値： なし
    '------------------------------------------------------------------------------
    Private Sub ctlNumberOfReceive3rd_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The remaining DataChanged handlers do only one thing: they pass their own setting type
        ' to DataChengedProcess.
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlNumberOfReceive3rd, m_ParameterInfo, m_DeviceInfo)

    End Sub

    '------------------------------------------------------------------------------
    ' 　機能：ユーザが、入力した時に発生するイベント
    ' 　機能説明：
    ' 　備考：
    ' 　引数： なし
    ' 　戻値： なし
    '------------------------------------------------------------------------------
    Private Sub ctlTimeOfReceive3rd_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlTimeOfReceive3rd, m_ParameterInfo, m_DeviceInfo)

    End Sub

    '------------------------------------------------------------------------------
    ' 　機能：ユーザが、入力した時に発生するイベント
    ' 　機能説明：
    ' 　備考：
    ' 　引数： なし
    ' 　戻値： なし
    '------------------------------------------------------------------------------
    Private Sub ctlDialType3rd_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlDialType3rd, m_ParameterInfo, m_DeviceInfo)

    End Sub

    '------------------------------------------------------------------------------
    ' 　機能：ユーザが、入力した時に発生するイベント
    ' 　機能説明：
    ' 　備考：
    ' 　引数： なし
    ' 　戻値： なし
    '------------------------------------------------------------------------------
    Private Sub ctlRingPattern3rd_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlRingPattern3rd, m_ParameterInfo, m_DeviceInfo)

    End Sub

    ''' <summary>
    ''' The handler for the pause time control, attached in AddHandlerProcess.
    ''' </summary>
    Private Sub ctlPausetime3rd_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlPausetime3rd, m_ParameterInfo, m_DeviceInfo)

    End Sub

    ''' <summary>
    ''' The handler for the fax ID control, attached in AddHandlerProcess.
    ''' </summary>
    Private Sub ctlFaxIDMulti3_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlFaxIDMulti3, m_ParameterInfo, m_DeviceInfo)

    End Sub

    '------------------------------------------------------------------------------
    ' 　機能： 画面の初期化
    ' 　引数： sender As System.Object
    '           e as system.EventArgs
    ' 　戻値： なし
    '------------------------------------------------------------------------------
    Private Sub MfpAdminSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Controls are first filled on Load, not in the constructor, so the device data must be in
        ' place before the form loads.
        ObjectToGUI()

    End Sub

    '------------------------------------------------------------------------------
    ' 　機能：チェックされている項目の状態を返す
    ' 　機能説明：
    ' 　備考：
    ' 　引数： なし
    ' 　戻り値： DataObjectV719.Device.Common.CEnumDefine.EEditFlag  編集フラグ
    '------------------------------------------------------------------------------
    Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag

        ' Passes -1, the same value given to the CControl constructor in myInit.
        Return myControl.ReviewSubItem(-1)

    End Function

    Private Sub SetControlEnable()

        Dim myEnableLine3EntryFlg As Boolean = False

        For Each FaxSenderInfo As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo In _
                m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList

            ' A single entry with IsEntry set is enough. An empty list leaves the flag False.
            If FaxSenderInfo.IsEntry = True Then
                myEnableLine3EntryFlg = True
            End If

        Next

        ' Both operands of "And" are always evaluated. Example: apportion True, line "Normal", one
        ' entry with IsEntry set, gives enabled. Apportion True with line "ReceiveOnly" gives
        ' disabled. Apportion False gives disabled whatever the entries are.
        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.EnableSenderInfoApportion = True And Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting = "ReceiveOnly" Then
            If myEnableLine3EntryFlg = True Then
                ctlFaxIdName3.Enabled = True
            Else
                ctlFaxIdName3.Enabled = False
            End If
        Else
            ctlFaxIdName3.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Refreshes the screen after the sender list or apportion flag may have been changed
    ''' elsewhere.
    ''' </summary>
    Public Sub Refrash()

        ' Before the first ObjectToGUI there is no snapshot to compare against, so nothing is
        ' refreshed.
        If myFaxInfoList Is Nothing Then
            Exit Sub
        End If


        ' The refresh is skipped only when both the sender list and the apportion flag still equal
        ' the snapshot. A change in either one refreshes the screen.
        If myFaxInfoList.Equals(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList) AndAlso _
                    myIsSenderInfoApportion.Equals(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.EnableSenderInfoApportion) Then
            Exit Sub
        End If

        ' The handlers are detached while the combo is rebuilt. ObjectToGUI attaches them again
        ' through AddHandlerProcess, so each stays attached once.
        RemoveHandler ctlFaxIDMulti3.DataChanged, AddressOf ctlFaxIDMulti3_DataChanged
        RemoveHandler ctlFaxIdName3.DataChanged, AddressOf ctlFaxIdName3_DataChanged
        RemoveHandler ctlLine3Setting.DataChanged, AddressOf ctlLine3Setting_DataChanged
        RemoveHandler ctlDialType3rd.DataChanged, AddressOf ctlDialType3rd_DataChanged
        RemoveHandler ctlNumberOfReceive3rd.DataChanged, AddressOf ctlNumberOfReceive3rd_DataChanged
        RemoveHandler ctlTimeOfReceive3rd.DataChanged, AddressOf ctlTimeOfReceive3rd_DataChanged
        RemoveHandler ctlSoundEnable3rd.DataChanged, AddressOf ctlSoundEnable3rd_DataChanged
        RemoveHandler ctlRingPattern3rd.DataChanged, AddressOf ctlRingPattern3rd_DataChanged
        RemoveHandler ctlPausetime3rd.DataChanged, AddressOf ctlPausetime3rd_DataChanged

        ' Default3 is saved before the combo is rebuilt and written back before ObjectToGUI, so
        ' ObjectToGUI loads the value held before the rebuild.
        Dim _Port3Default As String = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default3

        ' The combo items are rebuilt from the current sender list, so new or removed senders
        ' appear in it.
        ctlFaxIdName3.InitControl(Nothing, _
                Utility.CAdmin.GetFaxIdNameItemList(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList), _
                ToolTip1, _
                m_ParameterInfo, _
                Common.CConst.DoDispValueOnSpread.Yes)

        ' Must run before ObjectToGUI, whose Enabled check decides whether the restored Default3
        ' is shown.
        SetControlEnable()

        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default3 = _Port3Default
        ' Reloads all controls, rebuilds the rows, reattaches the handlers and takes new
        ' snapshots, so an unchanged state skips the next Refrash.
        ObjectToGUI()

    End Sub

End Class
End Namespace
