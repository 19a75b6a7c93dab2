' Presents the fourth fax line's admin settings as rows in the lstSetting list, with one docked
' editor control per setting, and copies values between the device setting object and those
' editors. The constructor runs myInit, which builds the shared CControl helper and docks the
' editors; no values are loaded until the form's Load event calls ObjectToGUI. ObjectToGUI fills
' the editors, snapshots the sender-info list, builds the rows, attaches the DataChanged handlers
' and sets the sender-name editor's enabled state. Each handler reports its setting type to
' CControl.DataChengedProcess, and GUIToObject writes the editors back into a caller's setting
' object. Refrash rebuilds the sender-name choices when the sender list or the apportion flag has
' moved away from the snapshot.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.CTitle
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library.CFormUtility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CDataGridViewUtility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CAdmin

Imports WELTAREL_CONST4 = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.CHeliosRENNEVOPh21MRPluginTypes
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine

Namespace GUI.MdiChild.AdminSetting.Fax
    Partial Public Class MfpMultiLineSetting4

#Region "宣言"

#Region "メンバー変数"

        Private myMessageBox As Library.CMessageBox
        Private myControl As CControl
        ''' <summary>
        ''' Maps list rows to setting types: the selection handler indexes it by the selected row
        ''' position and passes the result to VisibleTargetPanel, and CreateViewSubItem receives it
        ''' with every row it adds.
        ''' </summary>
        Private myTypeList As CConst.TypeAdminSetting()

        ''' <summary>
        ''' Snapshot of the sender-info list taken in ObjectToGUI. It stays Nothing until Load has
        ''' run, and Refrash uses it to tell whether the live list has changed.
        ''' </summary>
        Private myFaxInfoList As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfoList
        ''' <summary>
        ''' ファクス送信データ個別割り当てすることが可能なイングルかをテンポラリー的に保存する
        ''' </summary>
        Private myIsSenderInfoApportion As Boolean

#End Region

#End Region

#Region "生成処理"
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''     コンストラクタ </summary>
        ''' <param name="_DeviceManagementInfo">電子申請で選択されたデバイス情報を格納した情報</param>
        ''' <remarks></remarks>
        ''' -----------------------------------------------------------------------------
        Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo,
                       ByVal _DeviceInfo As v4.DataObjectV719.CDevice,
                       ByVal _ParameterInfo As CParameterInfo)

            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            'この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            '初期化処理を追加します。
            myInit()

        End Sub
#End Region

#Region "初期化"

#Region "myInit"

        ''' <summary>
        ''' Needs the designer controls (lstSetting, ToolTip1, the title labels), so it must follow
        ''' InitializeComponent; it only prepares the helpers and layout, leaving values to
        ''' ObjectToGUI at Load.
        ''' </summary>
        Private Sub myInit()

            '変数初期化
            myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)
            ' The list-view helper is bound to this form and to lstSetting, and every later row
            ' build, panel switch and change report goes through this instance.
            myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)

            'リソース文字列で、ラベル等を初期化
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

            'コントロールの初期化
            myControl.InitControl(WELTAREL_CONST4.FunctionTreeNodeType.AdminFaxMultiLine4Type, m_ParameterInfo, m_DeviceInfo)
            ' Every editor is docked to Fill, so all of them occupy the same area and only their
            ' Visible flags decide which one the user sees.
            AllInitialize()

            myControl.InitListView(22, False)

        End Sub
#End Region

#End Region

#Region "Adminより取得したデータをオブジェクトにセット。値を画面に表示"

        ''' <summary>
        ''' Adds the list rows in a fixed order between BeginUpdateListView and EndUpdateListView,
        ''' so the list repaints once rather than once per row.
        ''' </summary>
        Private Sub InitForm()

            myControl.BeginUpdateListView()
            myControl.CreateViewSubItem("ColumnName_AdminFaxIDMulti", TypeAdminSetting.ctlFaxIDMulti4, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminFaxSenderSetting", TypeAdminSetting.ctlFaxIdName4, myTypeList)
            myControl.CreateViewSubItem("ColumnName_LineSetting", TypeAdminSetting.ctlLine4Setting, myTypeList)
            myControl.CreateViewSubItem("ColumnName_DialType", TypeAdminSetting.ctlDialType4th, myTypeList)

            ' At most one of the receive-count and receive-time rows is added, chosen by the
            ' line's signal detection mode; any other mode adds neither. With the Australian
            ' ring-pattern row also optional, the list holds 6 to 8 rows. For example, "Time" in a
            ' non-Australian market gives 7 rows.
            If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.DeviceFaxSetting.Line4.NetworkSetting.SignalDetectionMode = "Number" Then
                myControl.CreateViewSubItem("ColumnName_NumberOfReceive", TypeAdminSetting.ctlNumberOfReceive4th, myTypeList)
            ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.DeviceFaxSetting.Line4.NetworkSetting.SignalDetectionMode = "Time" Then
                myControl.CreateViewSubItem("ColumnName_TimeOfReceive", TypeAdminSetting.ctlTimeOfReceive4th, myTypeList)
            End If

            myControl.CreateViewSubItem("ColumnName_CircuitMonitorSound_Enable", TypeAdminSetting.ctlSoundEnable4th, myTypeList)
            ' The ring-pattern row appears only when the device reports the Australian fax market
            ' area, though its editor is still filled and read back in every case.
            If (Me.m_DeviceInfo.WhatIsMyFaxMarketArea()) = FaxMarketAreaType.AUSTRALIA Then
                myControl.CreateViewSubItem("ColumnName_RingPattern", TypeAdminSetting.ctlRingPattern4th, myTypeList)
            End If
            myControl.CreateViewSubItem("ColumnName_AdminPausetime", TypeAdminSetting.ctlPausetime4th, myTypeList)

            myControl.EndUpdateListView()

        End Sub

        ''' <summary>
        ''' Order matters here: values are set before AddHandlerProcess, so filling the editors
        ''' cannot reach the change handlers, and the enable state is worked out before the
        ''' sender-name change is processed.
        ''' </summary>
        Private Sub ObjectToGUI()

            ctlFaxIDMulti4.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.MultiLinesFaxID4)
            myIsSenderInfoApportion = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.EnableSenderInfoApportion

            '発信元設定情報のコピーをとる(リスト更新による初期化をキャッチするため)
            myFaxInfoList = New DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfoList
            ' The snapshot is the result of Copy() on the live list, replacing the instance made
            ' just above, and it is what Refrash compares with the live list later.
            myFaxInfoList = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList.Copy()


            ' Enabled is whatever state the control had before this call. On the first Load that
            ' is the designer state, because SetControlEnable runs only further down; when reached
            ' from Refrash, SetControlEnable has already run.
            If ctlFaxIdName4.Enabled = True Then
                ctlFaxIdName4.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default4)
            End If

            ctlLine4Setting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting)
            ctlDialType4th.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.DialType)
            ' Both receive editors are filled regardless of which of their two rows InitForm will
            ' show.
            ctlNumberOfReceive4th.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.NumberOfReceive)
            ctlTimeOfReceive4th.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.TimeOfReceive)

            ctlSoundEnable4th.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.CircuitMonitorSound.IsEnable_OnOff)
            ctlRingPattern4th.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.RingPattern)
            ctlPausetime4th.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.Pausetime)

            '初期化処理の呼び出し
            InitForm()

            ' Each call attaches another copy of every handler. Refrash removes them first, so
            ' this runs with none attached; a second call without that removal would make each
            ' change be processed twice.
            AddHandlerProcess()

            Call SetControlEnable()

            ' 設定項目ごとにデータの編集状態を設定するのと、親のツリーに表示する苗字を
            ' 変更開始時点で特別にチェックをする必要があるため、呼び出し
            myControl.DataChengedProcess(TypeAdminSetting.ctlFaxIdName4, m_ParameterInfo, m_DeviceInfo)

        End Sub
#End Region

#Region "GUIより取得したデータをオブジェクトにセット"
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''     画面の値を設定情報に反映するメソッドです。 </summary>
        ''' <param name="objDeviceAdminSetting">設定情報クラス</param>
        ''' <remarks></remarks>
        ''' -----------------------------------------------------------------------------
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)

            ' Writes every editor into the given object. The sender name is written only while its
            ' editor is enabled, so a disabled editor leaves Default4 in the target as it was.
            ctlFaxIDMulti4.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.MultiLinesFaxID4)
            If ctlFaxIdName4.Enabled = True Then
                ctlFaxIdName4.GetData(objDeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default4)
            End If

            ctlLine4Setting.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting)
            ctlDialType4th.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.DialType)

            ctlNumberOfReceive4th.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.NumberOfReceive)
            ctlTimeOfReceive4th.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.TimeOfReceive)

            ' The sound editor returns its value instead of filling a ByRef argument like the
            ' other editors, so it is assigned directly.
            objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.CircuitMonitorSound.IsEnable_OnOff = ctlSoundEnable4th.GetData
            ctlRingPattern4th.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.RingPattern)
            ctlPausetime4th.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.Pausetime)

        End Sub
#End Region

#Region "コンボボックスを選択された時"

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged

            ' SelectedIndexChanged also fires when the selection is cleared, leaving no index to
            ' look up in myTypeList.
            If lstSetting.SelectedIndices.Count > 0 Then
                '選択されたパネルを表示
                Call AllOff()
                ' AllOff runs first so that exactly one editor is visible after each selection.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If

        End Sub

#End Region

#Region "すべてのコントロールを不可視にする"

        Private Sub AllOff()
            ctlFaxIDMulti4.Visible = False
            ctlFaxIdName4.Visible = False
            ctlLine4Setting.Visible = False
            ctlDialType4th.Visible = False
            ctlNumberOfReceive4th.Visible = False
            ctlTimeOfReceive4th.Visible = False
            ctlSoundEnable4th.Visible = False
            ctlRingPattern4th.Visible = False
            ctlPausetime4th.Visible = False

        End Sub

#End Region

#Region "全てのコントールを初期化"


        Private Sub AllInitialize()
            ctlFaxIDMulti4.Dock = DockStyle.Fill
            ctlFaxIdName4.Dock = DockStyle.Fill
            ctlLine4Setting.Dock = DockStyle.Fill
            ctlDialType4th.Dock = DockStyle.Fill
            ctlNumberOfReceive4th.Dock = DockStyle.Fill
            ctlTimeOfReceive4th.Dock = DockStyle.Fill
            ctlSoundEnable4th.Dock = DockStyle.Fill
            ctlRingPattern4th.Dock = DockStyle.Fill
            ctlPausetime4th.Dock = DockStyle.Fill
        End Sub

#End Region

#Region "Add handlerの処理を行う。"

        ''' <summary>
        ''' Must stay paired one-to-one with the RemoveHandler calls in Refrash, which use the same
        ''' handler addresses.
        ''' </summary>
        Private Sub AddHandlerProcess()

            AddHandler ctlFaxIDMulti4.DataChanged, AddressOf ctlFaxIDMulti4_DataChanged
            AddHandler ctlFaxIdName4.DataChanged, AddressOf ctlFaxIdName4_DataChanged
            AddHandler ctlLine4Setting.DataChanged, AddressOf ctlLine4Setting_DataChanged
            AddHandler ctlDialType4th.DataChanged, AddressOf ctlDialType4th_DataChanged
            AddHandler ctlNumberOfReceive4th.DataChanged, AddressOf ctlNumberOfReceive4th_DataChanged
            AddHandler ctlTimeOfReceive4th.DataChanged, AddressOf ctlTimeOfReceive4th_DataChanged
            AddHandler ctlSoundEnable4th.DataChanged, AddressOf ctlSoundEnable4th_DataChanged
            AddHandler ctlRingPattern4th.DataChanged, AddressOf ctlRingPattern4th_DataChanged
            AddHandler ctlPausetime4th.DataChanged, AddressOf ctlPausetime4th_DataChanged

        End Sub

#End Region

#Region "値が変更されたときに発生するﾌﾟﾛｾｽ"

        Private Sub ctlFaxIdName4_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(TypeAdminSetting.ctlFaxIdName4,
                                         m_ParameterInfo,
                                         m_DeviceInfo)

        End Sub

        ''' <summary>
        ''' This handler writes the new value into the live device data straight away, unlike the
        ''' other handlers. SetControlEnable reads Line4Setting from m_DeviceInfo, so choosing
        ''' "ReceiveOnly" disables the sender-name editor at once.
        ''' </summary>
        Private Sub ctlLine4Setting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            Call ctlLine4Setting.GetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting)
            Call SetControlEnable()
            myControl.DataChengedProcess(TypeAdminSetting.ctlLine4Setting, m_ParameterInfo, m_DeviceInfo)
        End Sub


        Private Sub ctlSoundEnable4th_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(TypeAdminSetting.ctlSoundEnable4th, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlNumberOfReceive4th_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(TypeAdminSetting.ctlNumberOfReceive4th, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlTimeOfReceive4th_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(TypeAdminSetting.ctlTimeOfReceive4th, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlDialType4th_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(TypeAdminSetting.ctlDialType4th, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlFaxIDMulti4_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(TypeAdminSetting.ctlFaxIDMulti4, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlRingPattern4th_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(TypeAdminSetting.ctlRingPattern4th, m_ParameterInfo, m_DeviceInfo)

        End Sub
        Private Sub ctlPausetime4th_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(TypeAdminSetting.ctlPausetime4th, m_ParameterInfo, m_DeviceInfo)

        End Sub
#End Region

#Region "ロードのタイミングで初期化処理が走るのを防ぐ"

        ''' <summary>
        ''' Loading values is deferred to Load, so the myFaxInfoList snapshot and the handlers exist
        ''' only once the form has loaded.
        ''' </summary>
        Private Sub MfpAdminSetting_Load(sender As Object, e As EventArgs) Handles Me.Load
            ObjectToGUI()
        End Sub

#End Region

#Region "共通処理メソッド群"
#Region "保持している値が現在の状態と診断がある場合、保持している値を反映"
        ''' <summary>
        ''' Delegates to the shared helper with the same -1 given to the CControl constructor.
        ''' </summary>
        Public Function ReviewSubItem() As EEditFlag
            Return myControl.ReviewSubItem(-1)
        End Function
#End Region
#Region "回線4設定は「受信(Receive)」「実行(Send&Receive)」のみ設定を有効とする"
        ''' <summary>
        ''' 回線4設定は「受信(Receive)」「実行(Send&Receive)」のみ設定を有効とする
        ''' </summary>
        ''' <remarks>
        ''' </remarks>
        Private Sub SetControlEnable()
            Dim faxExistence As Boolean = False
            ' The loop visits every entry even after a match, but the result is the same, because
            ' faxExistence only ever changes from False to True.
            For Each item In Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList
                If CType(item, DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo).IsEntry = True Then
                    faxExistence = True
                End If
            Next
            ' Both operands of And are always evaluated, and neither has side effects, so the
            ' result matches a short-circuit test.
            If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.EnableSenderInfoApportion = True And Not Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting = "ReceiveOnly" Then
                If faxExistence Then
                    Me.ctlFaxIdName4.Enabled = True
                Else
                    Me.ctlFaxIdName4.Enabled = False
                End If
            Else
                Me.ctlFaxIdName4.Enabled = False
            End If


        End Sub

#End Region


#Region "Fax発信元設定の再読み込み"

        ''' <summary>
        ''' Rebuilds the sender-name choices and reloads the whole page, but only when something
        ''' relevant moved since the last ObjectToGUI.
        ''' </summary>
        Public Sub Refrash()
            ' Nothing until Load has run ObjectToGUI, so calls made before the form has loaded do
            ' nothing.
            If myFaxInfoList Is Nothing Then
                Exit Sub
            End If


            ' Skips the rebuild when the list compares equal to the snapshot, by that type's
            ' Equals, and the apportion flag is unchanged. A change in either one forces a reload.
            If myFaxInfoList.Equals(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList) _
                AndAlso myIsSenderInfoApportion.Equals(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.EnableSenderInfoApportion) Then
                Exit Sub
            End If

            ' Detached so that filling the rebuilt combo does not run DataChengedProcess as if the
            ' user had edited it; ObjectToGUI attaches them again through AddHandlerProcess.
            RemoveHandler Me.ctlFaxIdName4.DataChanged, AddressOf ctlFaxIdName4_DataChanged
            RemoveHandler Me.ctlFaxIDMulti4.DataChanged, AddressOf ctlFaxIDMulti4_DataChanged
            RemoveHandler Me.ctlLine4Setting.DataChanged, AddressOf ctlLine4Setting_DataChanged
            RemoveHandler Me.ctlDialType4th.DataChanged, AddressOf ctlDialType4th_DataChanged
            RemoveHandler Me.ctlNumberOfReceive4th.DataChanged, AddressOf ctlNumberOfReceive4th_DataChanged
            RemoveHandler Me.ctlTimeOfReceive4th.DataChanged, AddressOf ctlTimeOfReceive4th_DataChanged
            RemoveHandler Me.ctlSoundEnable4th.DataChanged, AddressOf ctlSoundEnable4th_DataChanged
            RemoveHandler Me.ctlRingPattern4th.DataChanged, AddressOf ctlRingPattern4th_DataChanged
            RemoveHandler Me.ctlPausetime4th.DataChanged, AddressOf ctlPausetime4th_DataChanged

            ' Default4 is saved before the combo is rebuilt and written back after
            ' SetControlEnable. This way ObjectToGUI loads the value that was held before the
            ' rebuild into the new item list.
            Dim beforeMyIndex As String = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default4


            ' The new items are built from the current live sender list, so newly added or removed
            ' senders appear as choices.
            Me.ctlFaxIdName4.InitControl(Nothing, GetFaxIdNameItemList(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList), _
    ToolTip1, m_ParameterInfo, DoDispValueOnSpread.Yes)

            Me.SetControlEnable()
            Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default4 = beforeMyIndex

            ' Takes a new snapshot and reattaches the handlers detached above. It also reruns the
            ' enable check and the sender-name change processing.
            ObjectToGUI()
        End Sub


#End Region

#End Region

    End Class

End Namespace
