' Administrator settings view for six raw ports of a device. Each port's enabled flag and port
' number live in their own editor control, and a list view picks which editor is visible.
' Construction builds a CControl helper around the list view and the device's admin settings. The
' load handler calls ObjectToGUI, which copies the six ports from the device data into the
' editors, fills the list rows and only then subscribes to each editor's DataChanged. Edits are
' forwarded to the helper tagged with the port's TypeAdminSetting value; GUIToObject copies editor
' values back into a caller's object, and ReviewSubItem asks the helper for the edit flag.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.CHeliosRENNEVOPh21MRPluginTypes


Namespace GUI.MdiChild.AdminSetting.Network

    ''' <summary>
    ''' Every per-port method below maps ports 1 to 6 onto ctlRawPort1 to ctlRawPort6 by hand, so
    ''' adding or removing a port means changing each of them, plus the list rows in InitForm.
    ''' </summary>
    Public Class MfpRawSetting
        Inherits AbstractMfpView

#Region "フィールド変数"
        ''' <summary>
        ''' Built in myInit with the message box title taken from the parameter info.
        ''' </summary>
        Private myMessageBox As CMessageBox
        ''' <summary>
        ''' Helper that owns the list view and handles change processing and review for this view;
        ''' every list, panel and change call below goes through it.
        ''' </summary>
        Private myControl As CControl
        ''' <summary>
        ''' Handed to each CreateViewSubItem call and later indexed by the selected list row, so its
        ''' entries are expected to line up with the rows InitForm adds; it is not assigned anywhere
        ''' else in this class.
        ''' </summary>
        Private myTypeList() As CConst.TypeAdminSetting
#End Region

#Region "フォームのスタート"
        ''' <summary>
        ''' フォームのスタート関数
        ''' </summary>

        Public Sub New(ByVal _DeviceManagementInfo As V2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As V4.DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            ' Must run first, since myInit and later methods read the inherited m_ParameterInfo
            ' and m_DeviceInfo.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()
            ' Runs after InitializeComponent because it uses lstSetting, ToolTip1, the title
            ' labels and the ctlRawPort editors, which exist only once the designer code has
            ' created them.
            myInit()

        End Sub
#End Region


#Region "初期化処理"
        ''' <summary>
        ''' 初期処理
        ''' </summary>
        Private Sub myInit()
            ' Only the title is set here; this box is not shown by any code in this class.
            myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
            ' The helper is bound to DeviceDataB02's admin settings, while ObjectToGUI reads ports
            ' from DeviceData; the trailing -1 is the same value ReviewSubItem passes back to the
            ' helper.
            myControl = New CControl(Me, _
                                    m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, _
                                    lstSetting, _
                                    m_ParameterInfo, _
                                    -1)

            ' コントロールにスタイルを設定し、ツールチップを設定
            CFormUtility.SetControlStyle(Me, ToolTip1)
            ' コントロールを初期化する
            CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

            ' Sets the helper up for the raw port function type before the list view is
            ' initialised below.
            myControl.InitControl(FunctionTreeNodeType.AdminRawType, m_ParameterInfo, Nothing)

            ' カレントユーザコントロールを設定する
            AllInitialize()

            ' リストビューを初期化する
            myControl.InitListView(22, False)
        End Sub


#End Region

#Region "データの読み込み関数"
        ''' <summary>
        ''' データの読み込み
        ''' </summary>
        Private Sub InitForm()

            ' リストビューの初期処理(開始)
            myControl.BeginUpdateListView()

            ' サブアイテム追加処理
            myControl.CreateViewSubItem("ColumnName_RawPort1", CConst.TypeAdminSetting.ctlRawPort1, myTypeList)
            ' Rows go in port order 1 to 6; since selection uses the row index to look up
            ' myTypeList, reordering these calls changes which editor each row shows.
            myControl.CreateViewSubItem("ColumnName_RawPort2", CConst.TypeAdminSetting.ctlRawPort2, myTypeList)
            myControl.CreateViewSubItem("ColumnName_RawPort3", CConst.TypeAdminSetting.ctlRawPort3, myTypeList)
            myControl.CreateViewSubItem("ColumnName_RawPort4", CConst.TypeAdminSetting.ctlRawPort4, myTypeList)
            myControl.CreateViewSubItem("ColumnName_RawPort5", CConst.TypeAdminSetting.ctlRawPort5, myTypeList)
            myControl.CreateViewSubItem("ColumnName_RawPort6", CConst.TypeAdminSetting.ctlRawPort6, myTypeList)

            ' リストビューの初期処理(終了)
            myControl.EndUpdateListView()
        End Sub

#End Region

#Region "rawポートオブジェクトをGUIに代入"

        ''' <summary>
        ''' rawポートオブジェクトをGUIに代入
        ''' </summary>

        Private Sub ObjectToGUI()

            ' Ports are looked up by their number as a string key, e.g. index 3 becomes "3", and
            ' each port goes to the editor with the same number.
            For index As Integer = 1 To 6
                ' Rawポートにデータを設定する
                Select Case index
                    Case 1
                        ' The item is fetched twice, once for IsEnable and once for PortNo, so
                        ' both values come from the same key.
                        Me.ctlRawPort1.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()). _
                                                                            IsEnable, _
                                                                            Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()). _
                                                                            PortNo)

                    Case 2
                        Me.ctlRawPort2.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()). _
                                                                    IsEnable, _
                                                                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()). _
                                                                    PortNo)

                    Case 3
                        Me.ctlRawPort3.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()). _
                                                                    IsEnable, _
                                                                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()). _
                                                                    PortNo)

                    Case 4
                        Me.ctlRawPort4.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()). _
                                                                    IsEnable, _
                                                                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()). _
                                                                    PortNo)

                    Case 5
                        Me.ctlRawPort5.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()). _
                                                                    IsEnable, _
                                                                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()). _
                                                                    PortNo)
                    Case 6
                        Me.ctlRawPort6.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()). _
                                                                    IsEnable, _
                                                                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()). _
                                                                    PortNo)
                End Select

            Next

            ' リストビューにデータを設定する
            InitForm()
            ' ハンドラプロセスの追加
            AddHandlerProcess()

        End Sub
#End Region

#Region "rawポートオブジェクトをGUIから取得"

        ''' <summary>
        ''' rawポートオブジェクトをGUIから取得
        ''' </summary>

        Public Sub GUIToObject(ByRef objDeviceAdminSetting As V4.DataObjectV719.Device.CDeviceAdminSetting)

            ' Same 1 to 6 mapping as ObjectToGUI, writing into the caller's object instead of
            ' reading from m_DeviceInfo.
            For index As Integer = 1 To 6

                ' IsEnable goes through this local, reused for every port despite its name, and is
                ' written back after the Select; seeding it with the stored value means that if
                ' GetData leaves it as it is, the old flag is kept.
                Dim myRawPort1 As Boolean = objDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()).IsEnable

                ' PortNo is handed to GetData as the property itself rather than through a local
                ' like IsEnable.
                Select Case index
                    Case 1
                        Me.ctlRawPort1.GetData(myRawPort1, _
                                         objDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()).PortNo)

                    Case 2
                        Me.ctlRawPort2.GetData(myRawPort1, _
                                         objDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()).PortNo)

                    Case 3
                        Me.ctlRawPort3.GetData(myRawPort1, _
                                         objDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()).PortNo)

                    Case 4
                        Me.ctlRawPort4.GetData(myRawPort1, _
                                     objDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()).PortNo)

                    Case 5
                        Me.ctlRawPort5.GetData(myRawPort1, _
                                     objDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()).PortNo)

                    Case 6
                        Me.ctlRawPort6.GetData(myRawPort1, _
                                     objDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()).PortNo)

                End Select

                ' Stores the flag as GetData left it, e.g. a port that was enabled and now reads
                ' False in its editor is saved as disabled.
                objDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(index.ToString()).IsEnable = myRawPort1

            Next

        End Sub

#End Region

#Region "リストビューの選択インデックスが変わった時の処理"
        ''' <summary>
        ''' リストビューの選択インデックスが変わった時の処理
        ''' </summary>
        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' リストの一つを選んだ場合は、それに相応するパネルを表示する
            If lstSetting.SelectedIndices.Count > 0 Then
                ' パネル制御
                Me.AllOff()
                ' All editors are hidden first so only one panel stays visible; with nothing
                ' selected, as when a ListView row is deselected, the guard skips this and the
                ' panels stay as they were.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub
#End Region

#Region "編集コントロールをすべて消す"
        ''' <summary>
        ''' 編集コントロールをすべて消す
        ''' </summary>
        Private Sub AllOff()

            ' すべてのパネルを消去する
            Me.ctlRawPort1.Visible = False
            ' Hidden here and shown again only through VisibleTargetPanel, so an editor stays
            ' hidden until its row is picked.
            Me.ctlRawPort2.Visible = False
            Me.ctlRawPort3.Visible = False
            Me.ctlRawPort4.Visible = False
            Me.ctlRawPort5.Visible = False
            Me.ctlRawPort6.Visible = False


        End Sub
#End Region

#Region "編集コントロールをすべて初期設定"
        ''' <summary>
        ''' 編集コントロールをすべて初期設定
        ''' </summary>
        Private Sub AllInitialize()

            ' すべてのパネルを初期設定
            Me.ctlRawPort1.Dock = DockStyle.Fill
            ' Every editor fills the same area, which is why AllOff must hide the others before
            ' one is shown.
            Me.ctlRawPort2.Dock = DockStyle.Fill
            Me.ctlRawPort3.Dock = DockStyle.Fill
            Me.ctlRawPort4.Dock = DockStyle.Fill
            Me.ctlRawPort5.Dock = DockStyle.Fill
            Me.ctlRawPort6.Dock = DockStyle.Fill
        End Sub
#End Region

#Region "ハンドラプロセスの追加"
        ''' <summary>
        ''' ハンドラプロセスの追加
        ''' </summary>
        Private Sub AddHandlerProcess()

            ' Rawポート1データ退避処理（イベントハンドラに追加）
            AddHandler Me.ctlRawPort1.DataChanged, AddressOf Me.ctlRawPort1_DataChanged

            ' Rawポート2データ退避処理（イベントハンドラに追加）
            AddHandler Me.ctlRawPort2.DataChanged, AddressOf Me.ctlRawPort2_DataChanged

            ' Rawポート3データ退避処理（イベントハンドラに追加）
            AddHandler Me.ctlRawPort3.DataChanged, AddressOf Me.ctlRawPort3_DataChanged

            ' Rawポート4データ退避処理（イベントハンドラに追加）
            AddHandler Me.ctlRawPort4.DataChanged, AddressOf Me.ctlRawPort4_DataChanged

            ' Rawポート5データ退避処理（イベントハンドラに追加）
            AddHandler Me.ctlRawPort5.DataChanged, AddressOf Me.ctlRawPort5_DataChanged

            ' Rawポート6データ退避処理（イベントハンドラに追加）
            AddHandler Me.ctlRawPort6.DataChanged, AddressOf Me.ctlRawPort6_DataChanged

        End Sub
#End Region

#Region " 各ポートのデータ退避処理"
        ''' <summary>
        ''' rawポート1
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        Private Sub ctlRawPort1_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Each handler differs only in the TypeAdminSetting value, which tells the helper
            ' which port changed; the device and parameter info are passed through unchanged.
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlRawPort1, m_ParameterInfo, m_DeviceInfo)
        End Sub

        ''' <summary>
        ''' rawポート2
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        Private Sub ctlRawPort2_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlRawPort2, m_ParameterInfo, m_DeviceInfo)
        End Sub

        ''' <summary>
        ''' rawポート3
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        Private Sub ctlRawPort3_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlRawPort3, m_ParameterInfo, m_DeviceInfo)
        End Sub

        ''' <summary>
        ''' rawポート4
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        Private Sub ctlRawPort4_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlRawPort4, m_ParameterInfo, m_DeviceInfo)
        End Sub

        ''' <summary>
        ''' rawポート5
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        Private Sub ctlRawPort5_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlRawPort5, m_ParameterInfo, m_DeviceInfo)
        End Sub

        ''' <summary>
        ''' rawポート6
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        Private Sub ctlRawPort6_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlRawPort6, m_ParameterInfo, m_DeviceInfo)
        End Sub

#End Region


#Region "フォームを読み込んだ時に必要なオブジェクトを読み込む"
        ''' <summary>
        ''' フォームを読み込み処理
        ''' </summary>
        Private Sub MfpRawSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs)
            ' オブジェクトをGUIに代入
            ObjectToGUI()

        End Sub
#End Region

#Region "データ比較"
        ''' <summary>
        ''' データの比較処理
        ''' </summary>

        Public Function ReviewSubItem() As V4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            ' Passes the same -1 given to the CControl constructor; the returned flag comes
            ' entirely from the helper's comparison.
            Return myControl.ReviewSubItem(-1)
        End Function
#End Region


    End Class

End Namespace
