' Shows and edits the device's IP filtering rejection settings: one enable flag and five address
' ranges, each in its own child control. The constructor runs myInit, which builds the helper
' objects, docks the six controls, prepares the list view and then calls ObjectToGUI. ObjectToGUI
' copies the device data into the controls, adds one list row per control, marks read-only items
' and only then attaches the DataChanged handlers. GUIToObject later copies the controls back into
' a settings object, and ResetObjectToGUI redisplays imported data with the handlers detached.
' Every edit event, list row and panel switch goes through the shared CControl instance.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Common

Namespace GUI.MdiChild.AdminSetting.Network.IPFiltering

#Region "IPフィルタリング（拒否）"
    ''' <summary>
    ''' IPフィルタリング（拒否）コントロールクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class MfpRejectionSetting
        Inherits AbstractMfpView

#Region "定数･変数"
        '
        Private myMessageBox As Library.CMessageBox                     ' ダイアログ
        ''' <summary>
        ''' Created once in myInit and used by every later step: list view setup, row creation,
        ''' panel switching, change tracking and the edit-flag review.
        ''' </summary>
        Private myControl As Common.CControl                            ' 実処理クラス
        ''' <summary>
        ''' Passed to CreateViewSubItem for each row, and read by list row index in
        ''' lstSetting_SelectedIndexChanged, so entry n is expected to be the type of row n in
        ''' lstSetting.
        ''' </summary>
        Private myTypeList As CConst.TypeAdminSetting()                 ' タイプリスト
#End Region

#Region "コントラクタ"
        ''' <summary>
        ''' IPフィルタリング（拒否）コントロールクラス
        ''' コントラクタ
        ''' </summary>
        Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo,
                       ByVal _DeviceInfo As v4.DataObjectV719.CDevice,
                       ByVal _ParameterInfo As CParameterInfo)

            ' myInit reads the base-class fields m_ParameterInfo and m_DeviceInfo, so they must be
            ' set by this point, before InitializeComponent and myInit run.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit()

        End Sub
#End Region

#Region "イベント（Form)"
#End Region

#Region "イベント（Control)"
#End Region

#Region "プロパティ"
#End Region

#Region "プロシージャー"
        ''' <summary>
        ''' 初期処理
        ''' </summary>
        ''' <creataData>2009.10.00</creataData>
        ''' <remarks></remarks>
        Private Sub myInit()

            ' ダイアログ生成
            myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)

            ' Control生成
            myControl = New Common.CControl(Me, _
                                            m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, _
                                            lstSetting, _
                                            m_ParameterInfo, -1)

            ' フォームスタイル設定
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)

            ' ラベル設定
            UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

            ' タイトル初期処理
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType, m_ParameterInfo, Nothing)

            ' コントロール初期化
            AllInitialize()

            ' ListViewの初期化
            Dim int_SubItemMax As Integer = 22
            ' The list view is prepared here, before ObjectToGUI, because InitForm adds its rows
            ' to it.
            myControl.InitListView(int_SubItemMax, False)

            ' データ⇒GUI
            ObjectToGUI()

        End Sub

        ''' <summary>
        ''' フォームデータの初期化
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitForm()

            ' The six row additions are bracketed by a begin/end pair; keep the pair together if
            ' rows are added or removed.
            myControl.BeginUpdateListView()

            ' Rows are created in the order Enable, Range1 to Range5. The selection handler maps a
            ' row index back to a type, so this order must stay in step with that mapping.
            myControl.CreateViewSubItem("ColumnName_IPFilteringRejectionEnable", CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable, myTypeList)

            myControl.CreateViewSubItem("ColumnName_IPFilteringRejectionRange1", CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1, myTypeList)

            myControl.CreateViewSubItem("ColumnName_IPFilteringRejectionRange2", CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2, myTypeList)

            myControl.CreateViewSubItem("ColumnName_IPFilteringRejectionRange3", CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3, myTypeList)

            myControl.CreateViewSubItem("ColumnName_IPFilteringRejectionRange4", CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4, myTypeList)

            myControl.CreateViewSubItem("ColumnName_IPFilteringRejectionRange5", CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5, myTypeList)

            ' Closes the bracket opened at the start of InitForm.
            myControl.EndUpdateListView()

        End Sub

        ''' <summary>
        ''' データ⇒GUI
        ''' </summary>
        ''' <creataData>2009.10.00</creataData>
        ''' <remarks></remarks>
        Private Sub ObjectToGUI()

            '-- 取得済みのデバイス情報から表示する
            DispData(m_DeviceInfo.DeviceData.DeviceAdminSetting)

            ' フォームデータの初期化
            InitForm()

            ' コントロールの入力制限
            SetControlEnable(ctlIPFilteringRejectionEnable.chkData_Acs.Checked)

            ' 変更不可設定
            myControl.ReviewSubItem(-1)

            ' 処理の追加
            AddHandlerProcess()

        End Sub

        ''' <summary>
        ''' GUI⇒データ（取込後の再表示）
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub ResetObjectToGUI(ByVal objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' 処理の削除
            RemoveHandlerProcess()

            ' データの出力
            DispData(objDeviceAdminSetting)

            ' 処理の追加
            AddHandlerProcess()
        End Sub

        ''' <summary>
        ''' デバイス情報の設定
        ''' </summary>
        ''' <param name="objDeviceAdminSetting"></param>
        ''' <remarks></remarks>
        Private Sub DispData(ByVal objDeviceAdminSetting As v4.DataObjectV719.Device.CDeviceAdminSetting)

            '-- ﾃﾞﾊﾞｲｽ状態で表示する

            ' IPフィルタリング（拒否）
            ctlIPFilteringRejectionEnable.SetData(objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.IsEnable)
            ' IPフィルタリング（拒否） Range
            For i As Integer = 1 To 5
                ' Each range is a separate control field, so the loop index picks the control
                ' through this Select. Example: i = 3 looks up item "3", because GetItemByIndex
                ' takes the index as a string, and shows its StartAddress and EndAddress in
                ' ctlIPFilteringRejectionRange3.
                Select Case i
                    Case 1
                        ' The item is looked up twice, once for the start address and once for the
                        ' end address.
                        ctlIPFilteringRejectionRange1.SetData( _
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).StartAddress,
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).EndAddress)

                    Case 2
                        ctlIPFilteringRejectionRange2.SetData( _
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).StartAddress,
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).EndAddress)

                    Case 3
                        ctlIPFilteringRejectionRange3.SetData( _
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).StartAddress,
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).EndAddress)

                    Case 4
                        ctlIPFilteringRejectionRange4.SetData( _
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).StartAddress,
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).EndAddress)

                    Case 5
                        ctlIPFilteringRejectionRange5.SetData( _
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).StartAddress,
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).EndAddress)

                End Select
            Next

        End Sub


        ''' <summary>
        ''' GUI⇒データ
        ''' </summary>
        ''' <param name="objDeviceAdminSetting"></param>
        ''' <remarks></remarks>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As v4.DataObjectV719.Device.CDeviceAdminSetting)

            ' Writes straight into the object the caller passed in; the caller's settings object
            ' is changed in place.
            objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.IsEnable = ctlIPFilteringRejectionEnable.GetData

            ' Mirrors DispData. The same index-to-control mapping must hold in both methods, or a
            ' range would be saved to a different slot than it was read from.
            For i As Integer = 1 To 5
                Select Case i
                    Case 1
                        ' The StartAddress and EndAddress properties are passed as arguments. If
                        ' GetData's parameters are ByRef, VB copies the values back into the
                        ' properties after the call returns.
                        ctlIPFilteringRejectionRange1.GetData( _
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).StartAddress,
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).EndAddress)

                    Case 2
                        ctlIPFilteringRejectionRange2.GetData( _
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).StartAddress,
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).EndAddress)

                    Case 3
                        ctlIPFilteringRejectionRange3.GetData( _
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).StartAddress,
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).EndAddress)

                    Case 4
                        ctlIPFilteringRejectionRange4.GetData( _
                                               objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).StartAddress,
                                               objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).EndAddress)

                    Case 5
                        ctlIPFilteringRejectionRange5.GetData( _
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).StartAddress,
                                              objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex(i.ToString()).EndAddress)

                End Select
            Next

        End Sub

        ''' <summary>
        ''' A ListView raises SelectedIndexChanged on deselection as well. With no row selected the
        ''' count is 0, nothing happens, and the current panel stays shown.
        ''' </summary>
        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            ' Only the first selected index is used to choose the panel.
            If Me.lstSetting.SelectedIndices.Count > 0 Then
                ' すべてのオブジェクトをOFFにする
                AllOff()

                ' オブジェクトを表示する
                myControl.VisibleTargetPanel(myTypeList(Me.lstSetting.SelectedIndices(0)))
            End If

        End Sub

        ''' <summary>
        ''' コントロール入力制限
        ''' </summary>
        ''' <param name="blnEnable"></param>
        ''' <remarks></remarks>
        Private Sub SetControlEnable(ByVal blnEnable As Boolean)

        End Sub

        ''' <summary>
        ''' すべてのオブジェクトをOFFにする
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AllOff()

            ' All six controls are docked to Fill by AllInitialize. Hiding them all first leaves
            ' only the one that VisibleTargetPanel shows afterwards.
            ctlIPFilteringRejectionEnable.Visible = False
            ctlIPFilteringRejectionRange1.Visible = False
            ctlIPFilteringRejectionRange2.Visible = False
            ctlIPFilteringRejectionRange3.Visible = False
            ctlIPFilteringRejectionRange4.Visible = False
            ctlIPFilteringRejectionRange5.Visible = False
        End Sub

        ''' <summary>
        ''' コントロール初期化
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AllInitialize()

            ' Fill docking makes every panel take the whole client area of its parent. AllOff then
            ' relies on visibility alone to decide which one is seen.
            ctlIPFilteringRejectionEnable.Dock = DockStyle.Fill
            ctlIPFilteringRejectionRange1.Dock = DockStyle.Fill
            ctlIPFilteringRejectionRange2.Dock = DockStyle.Fill
            ctlIPFilteringRejectionRange3.Dock = DockStyle.Fill
            ctlIPFilteringRejectionRange4.Dock = DockStyle.Fill
            ctlIPFilteringRejectionRange5.Dock = DockStyle.Fill

        End Sub

        ''' <summary>
        ''' 処理の追加
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AddHandlerProcess()

            ' Runs after DispData in both ObjectToGUI and ResetObjectToGUI. If SetData raises
            ' DataChanged, loading values is then not reported as a user edit.
            AddHandler Me.ctlIPFilteringRejectionEnable.DataChanged, AddressOf ctlIPFilteringRejectionEnable_DataChanged
            AddHandler Me.ctlIPFilteringRejectionRange1.DataChanged, AddressOf ctlIPFilteringRejectionRange1_DataChanged
            AddHandler Me.ctlIPFilteringRejectionRange2.DataChanged, AddressOf ctlIPFilteringRejectionRange2_DataChanged
            AddHandler Me.ctlIPFilteringRejectionRange3.DataChanged, AddressOf ctlIPFilteringRejectionRange3_DataChanged
            AddHandler Me.ctlIPFilteringRejectionRange4.DataChanged, AddressOf ctlIPFilteringRejectionRange4_DataChanged
            ' AddHandler does not check for an existing subscription. A second add without a
            ' matching remove would run each handler twice per change.
            AddHandler Me.ctlIPFilteringRejectionRange5.DataChanged, AddressOf ctlIPFilteringRejectionRange5_DataChanged
        End Sub

        ''' <summary>
        ''' 処理の削除
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub RemoveHandlerProcess()

            ' Detaches exactly the six delegates that AddHandlerProcess attaches. ResetObjectToGUI
            ' relies on them already being attached by ObjectToGUI.
            RemoveHandler Me.ctlIPFilteringRejectionEnable.DataChanged, AddressOf ctlIPFilteringRejectionEnable_DataChanged
            RemoveHandler Me.ctlIPFilteringRejectionRange1.DataChanged, AddressOf ctlIPFilteringRejectionRange1_DataChanged
            RemoveHandler Me.ctlIPFilteringRejectionRange2.DataChanged, AddressOf ctlIPFilteringRejectionRange2_DataChanged
            RemoveHandler Me.ctlIPFilteringRejectionRange3.DataChanged, AddressOf ctlIPFilteringRejectionRange3_DataChanged
            RemoveHandler Me.ctlIPFilteringRejectionRange4.DataChanged, AddressOf ctlIPFilteringRejectionRange4_DataChanged
            RemoveHandler Me.ctlIPFilteringRejectionRange5.DataChanged, AddressOf ctlIPFilteringRejectionRange5_DataChanged

        End Sub

        ''' <summary>
        ''' Only the enable control also calls SetControlEnable with its checkbox state, before
        ''' reporting the change.
        ''' </summary>
        Private Sub ctlIPFilteringRejectionEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            SetControlEnable(ctlIPFilteringRejectionEnable.chkData_Acs.Checked)
            ' Each handler reports its own TypeAdminSetting value, so CControl can tell which of
            ' the six items changed.
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable, m_ParameterInfo, m_DeviceInfo)
        End Sub
        ''' <summary>
        ''' Same pattern as the enable handler, for range 1.
        ''' </summary>
        Private Sub ctlIPFilteringRejectionRange1_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1, m_ParameterInfo, m_DeviceInfo)
        End Sub
        ''' <summary>
        ''' Same pattern, for range 2.
        ''' </summary>
        Private Sub ctlIPFilteringRejectionRange2_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2, m_ParameterInfo, m_DeviceInfo)
        End Sub
        ''' <summary>
        ''' Same pattern, for range 3.
        ''' </summary>
        Private Sub ctlIPFilteringRejectionRange3_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3, m_ParameterInfo, m_DeviceInfo)
        End Sub
        ''' <summary>
        ''' Same pattern, for range 4.
        ''' </summary>
        Private Sub ctlIPFilteringRejectionRange4_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4, m_ParameterInfo, m_DeviceInfo)
        End Sub
        ''' <summary>
        ''' Same pattern, for range 5.
        ''' </summary>
        Private Sub ctlIPFilteringRejectionRange5_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5, m_ParameterInfo, m_DeviceInfo)
        End Sub

        ''' <summary>
        ''' ロード時の処理
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        Private Sub MfpIpFilterringRejection_Load(sender As Object, e As EventArgs)

        End Sub

#End Region

#Region "［パブリック］変更項目数の取得"
        ''' <summary>
        ''' 変更項目数の取得
        ''' </summary>
        ''' <returns>CEnumDefine.EEditFlag</returns>
        ''' <remarks></remarks>
        Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            ' Reads the parent IP filtering switch from m_DeviceInfo.DeviceData, the same source
            ' ObjectToGUI displays, and not from any object passed to GUIToObject.
            If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable Then
                ' IPフィルタリング設定がDisabledの場合は編集不可とする
                Me.Enabled = False
                ' Returns early without asking myControl, so per-item edit flags are not reviewed
                ' while filtering is off.
                Return DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ReadOnly
            Else
                ' Re-enables the page, since an earlier call may have disabled it when filtering
                ' was off.
                Me.Enabled = True
            End If
            ' Passes the same -1 argument that ObjectToGUI uses, so the result comes from the same
            ' review of the list items.
            Return myControl.ReviewSubItem(-1)
        End Function
#End Region

    End Class
#End Region
End Namespace
