' Shows and edits the IPv6 admission filter held in a device's administrator settings: one enable
' switch and five address ranges, each with a start and an end address. The constructor runs
' myInit, which builds the CControl helper over the lstSetting list view, docks the six edit
' panels, adds one list row per setting and loads the values through ObjectToGUI. DispData copies
' a settings object into the panels. GUIToObject copies the panel values back. ResetObjectToGUI
' reloads from a given settings object while the change handlers are detached. Each panel's
' DataChanged event is passed to CControl.DataChengedProcess with that panel's setting key, and
' ReviewSubItem either reports the edit state or disables the view.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AdminSetting.Network.IPFiltering

    ''' <summary>
    ''' MFP設定画面 IPv6アドレスフィルタリング（許可）設定クラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class MfpIPv6AdmissionSetting
        Inherits AbstractMfpView

#Region "メンバー変数定義"
        ''' <summary>
        ''' メッセージボックス格納変数
        ''' </summary>
        Private myMessageBox As CMessageBox

        ''' <summary>
        ''' コントロール共通関数クラス格納変数
        ''' </summary>
        ''' <remarks></remarks>
        Private myControl As CControl
        ''' <summary>
        ''' 設定項目リスト格納変数 
        ''' </summary>
        Private myTypeList() As CConst.TypeAdminSetting
#End Region

#Region "コンストラクタ"
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <param name="_DeviceManagementInfo">機器管理情報管理クラスインスタンス</param>
        ''' <param name="_DeviceInfo">対象装置情報クラスインスタンス</param>
        ''' <param name="_ParameterInfo">パラメータ情報クラスインスタンス</param>
        ''' <remarks></remarks>
        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
            ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice, _
            ByVal _ParameterInfo As CParameterInfo)

            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            InitializeComponent()

            ' myInit runs after both the base constructor and InitializeComponent, because it
            ' reads the inherited m_ParameterInfo and m_DeviceInfo and uses designer controls such
            ' as lstSetting, lblName, lblTitle_Acs and lblDetail.
            Call myInit()
        End Sub

#End Region

#Region "初回表示処理"
        ''' <summary>
        ''' 初回表示処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub myInit()
            ''バージョン+PJ名称+通信状態を表すタイトルバー文字列をセット
            myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

            ' The helper is bound to this view, to the admin settings under DeviceDataB02 and to
            ' lstSetting. It must exist before InitControl, InitListView, InitForm and every
            ' DataChanged handler, since all of them call through it.
            myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)

            ' フォームコントロールのスタイルを設定する
            CFormUtility.SetControlStyle(Me, ToolTip1)
            ' Prepares the title panel labels after the style and tooltip pass over the form's
            ' controls.
            CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

            'MODは編集
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpv6FilterAdmissionType, m_ParameterInfo, Nothing)

            '全コントロールの初期化
            AllInitialize()

            'リストビュー生成
            myControl.InitListView(22, False)

            'GUIへの表示
            ObjectToGUI()

        End Sub
#End Region

#Region "コントロールの更新"
        ''' <summary>
        ''' 初期表示の設定一覧生成
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitForm()
            '表示の更新を停止する
            myControl.BeginUpdateListView()

            '項目の名称一覧を生成し表示
            myControl.CreateViewSubItem("ColumnName_IPFilteringAdmissionEnable", CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionEnable, myTypeList)
            ' Rows are added in the order Enable, then Range1 to Range5. The selection handler
            ' maps the selected row index through myTypeList, so this order must stay in step with
            ' that list. For example, row index 0 should open the enable panel and row index 3 the
            ' Range3 panel.
            myControl.CreateViewSubItem("ColumnName_IPFilteringAdmissionRange1", CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange1, myTypeList)
            myControl.CreateViewSubItem("ColumnName_IPFilteringAdmissionRange2", CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange2, myTypeList)
            myControl.CreateViewSubItem("ColumnName_IPFilteringAdmissionRange3", CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange3, myTypeList)
            myControl.CreateViewSubItem("ColumnName_IPFilteringAdmissionRange4", CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange4, myTypeList)
            myControl.CreateViewSubItem("ColumnName_IPFilteringAdmissionRange5", CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange5, myTypeList)

            ' Resumes the display updates stopped by BeginUpdateListView at the top of InitForm;
            ' any new row belongs between the two calls.
            myControl.EndUpdateListView()
        End Sub

#End Region

#Region " MfpIPv6AdmissionSetting　から　GUI項目へデータセット  "

        ''' <summary>
        ''' MfpIPv6AdmissionSetting　から　GUI項目へデータセット
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ObjectToGUI()

            ' Values are loaded before the rows are built and before AddHandlerProcess runs, so
            ' filling the panels here cannot reach DataChengedProcess.
            DispData(m_DeviceInfo.DeviceData.DeviceAdminSetting)

            '表示処理
            InitForm()

            ' Passes the enable checkbox state that DispData just loaded, the same call the enable
            ' panel's DataChanged handler makes on later changes.
            SetControlEnable(ctlIPv6FilteringAdmissionEnable.chkData_Acs.Checked)

            ' 編集状態再表示
            myControl.ReviewSubItem(-1)

            ' イベントハンドラーの追加処理
            AddHandlerProcess()

        End Sub

#End Region

#Region "アップロード用のリセット処理"
        ''' <summary>
        ''' アップロード用のリセット処理
        ''' </summary>
        ''' <param name="objDeviceAdminSetting">管理者設定情報</param>
        ''' <remarks></remarks>
        Public Sub ResetObjectToGUI(ByVal objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting)

            ' イベントハンドラーの削除処理
            RemoveHandlerProcess()

            ' The handlers are detached around this reload, so any DataChanged raised while
            ' DispData fills the panels does not reach DataChengedProcess. Removing before adding
            ' also keeps each panel at a single subscription, because ObjectToGUI already attached
            ' them once.
            DispData(objDeviceAdminSetting)

            ' イベントハンドラーの追加処理
            AddHandlerProcess()
        End Sub
#End Region

#Region "データ表示処理"
        ''' <summary>
        ''' データを設定する処理
        ''' </summary>
        ''' <param name="objDeviceAdminSetting">管理者設定情報</param>
        ''' <remarks></remarks>
        Private Sub DispData(ByVal objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting)
            'IP Filtering(IPV6)
            ctlIPv6FilteringAdmissionEnable.SetData(objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.IsEnable)
            ' Fills ranges 1 to 5 in turn. GetItemByIndex is keyed by the index as a string, so
            ' pass 1 reads item "1" into ctlIPv6FilteringAdmissionRange1, and each pass matches
            ' exactly one Case.
            For intIndex As Integer = 1 To 5
                Select Case intIndex
                    Case 1
                        ' The item for this index is looked up once for its StartAddress and again
                        ' for its EndAddress, and the two values are handed to the panel together.
                        Me.ctlIPv6FilteringAdmissionRange1.SetData( _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).StartAddress, _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).EndAddress)
                    Case 2
                        Me.ctlIPv6FilteringAdmissionRange2.SetData( _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).StartAddress, _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).EndAddress)
                    Case 3
                        Me.ctlIPv6FilteringAdmissionRange3.SetData( _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).StartAddress, _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).EndAddress)
                    Case 4
                        Me.ctlIPv6FilteringAdmissionRange4.SetData( _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).StartAddress, _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).EndAddress)
                    Case 5
                        ' The panels are separate named fields, so a sixth range would need its
                        ' own Case here as well as a higher loop bound.
                        Me.ctlIPv6FilteringAdmissionRange5.SetData( _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).StartAddress, _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).EndAddress)
                End Select
            Next
        End Sub
#End Region

#Region " MfpIPv6AdmissionSetting　へ　GUI項目からデータセット  "

        ''' <summary>
        ''' MfpIPv6AdmissionSetting　へ　GUI項目からデータセット
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting)
            'IP Filtering(IPV6)
            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.IsEnable = ctlIPv6FilteringAdmissionEnable.GetData()
            ' Mirrors the DispData loop in the other direction: panel N writes into item
            ' N.ToString, so ctlIPv6FilteringAdmissionRange2 goes to item "2". The enable flag is
            ' written just before, from ctlIPv6FilteringAdmissionEnable.GetData.
            For intIndex As Integer = 1 To 5
                Select Case intIndex
                    Case 1
                        Me.ctlIPv6FilteringAdmissionRange1.GetData( _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).StartAddress, _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).EndAddress)
                    Case 2
                        Me.ctlIPv6FilteringAdmissionRange2.GetData( _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).StartAddress, _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).EndAddress)
                    Case 3
                        Me.ctlIPv6FilteringAdmissionRange3.GetData( _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).StartAddress, _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).EndAddress)
                    Case 4
                        Me.ctlIPv6FilteringAdmissionRange4.GetData( _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).StartAddress, _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).EndAddress)
                    Case 5
                        ' Cases 1 to 5 must keep the same panel-to-item pairing as DispData.
                        ' Otherwise loading and then saving would move a range into another slot.
                        Me.ctlIPv6FilteringAdmissionRange5.GetData( _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).StartAddress, _
                            objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex(intIndex.ToString).EndAddress)
                End Select
            Next
        End Sub

#End Region

#Region "選択時の処理"
        ''' <summary>
        ''' リスト選択時の処理
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            '選択されているアイテムがある場合
            If lstSetting.SelectedIndices.Count > 0 Then

                '全パネルをオフ
                AllOff()

                '各パネルを選択されているのが何番目の物からオンにするか
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))

            End If
        End Sub
#End Region

#Region "IPアドレスの許可・禁止による制御"
        ''' <summary>
        ''' IPアドレスの許可・禁止による制御
        ''' </summary>
        ''' <param name="blnEnable"></param>
        ''' <remarks></remarks>
        Private Sub SetControlEnable(ByVal blnEnable As Boolean)
        End Sub

#End Region

#Region "全コンポーネント非表示"
        ''' <summary>
        ''' 全コンポーネント非表示
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AllOff()

            ' Hides all six panels so that only the one the selection handler then passes to
            ' VisibleTargetPanel is shown. A new panel must be added here too, or it would stay
            ' visible beside the selected one.
            ctlIPv6FilteringAdmissionEnable.Visible = False
            ctlIPv6FilteringAdmissionRange1.Visible = False
            ctlIPv6FilteringAdmissionRange2.Visible = False
            ctlIPv6FilteringAdmissionRange3.Visible = False
            ctlIPv6FilteringAdmissionRange4.Visible = False
            ctlIPv6FilteringAdmissionRange5.Visible = False

        End Sub
#End Region

#Region "全コントロールの初期化"
        ''' <summary>
        ''' 全コントロールの初期化
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AllInitialize()
            ' Each panel fills its parent area, so panels that share an area lie on top of one
            ' another and their visibility alone decides which one is seen.
            ctlIPv6FilteringAdmissionEnable.Dock = System.Windows.Forms.DockStyle.Fill
            ctlIPv6FilteringAdmissionRange1.Dock = System.Windows.Forms.DockStyle.Fill
            ctlIPv6FilteringAdmissionRange2.Dock = System.Windows.Forms.DockStyle.Fill
            ctlIPv6FilteringAdmissionRange3.Dock = System.Windows.Forms.DockStyle.Fill
            ctlIPv6FilteringAdmissionRange4.Dock = System.Windows.Forms.DockStyle.Fill
            ctlIPv6FilteringAdmissionRange5.Dock = System.Windows.Forms.DockStyle.Fill
        End Sub
#End Region

#Region " イベントハンドラの追加処理  "

        ''' <summary>
        ''' イベントハンドラの追加処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AddHandlerProcess()
            ' プロパティの変更イベントハンドラーを追加する
            AddHandler ctlIPv6FilteringAdmissionEnable.DataChanged, AddressOf ctlIPv6FilteringAdmissionEnable_DataChanged
            ' AddHandlerProcess runs once at the end of ObjectToGUI and again in ResetObjectToGUI
            ' after RemoveHandlerProcess. Calling it twice with no removal in between would attach
            ' each handler twice, so DataChengedProcess would run twice for every change.
            AddHandler ctlIPv6FilteringAdmissionRange1.DataChanged, AddressOf ctlIPv6FilteringAdmissionRange1_DataChanged
            AddHandler ctlIPv6FilteringAdmissionRange2.DataChanged, AddressOf ctlIPv6FilteringAdmissionRange2_DataChanged
            AddHandler ctlIPv6FilteringAdmissionRange3.DataChanged, AddressOf ctlIPv6FilteringAdmissionRange3_DataChanged
            AddHandler ctlIPv6FilteringAdmissionRange4.DataChanged, AddressOf ctlIPv6FilteringAdmissionRange4_DataChanged
            AddHandler ctlIPv6FilteringAdmissionRange5.DataChanged, AddressOf ctlIPv6FilteringAdmissionRange5_DataChanged
        End Sub

#End Region

#Region " イベントハンドラの削除処理  "

        ''' <summary>
        ''' イベントハンドラの削除処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub RemoveHandlerProcess()

            ' プロパティの変更イベントハンドラーを削除する
            RemoveHandler ctlIPv6FilteringAdmissionEnable.DataChanged, AddressOf ctlIPv6FilteringAdmissionEnable_DataChanged
            ' Each removal must name the same handler as its AddHandler line, or the old
            ' subscription stays and the next attach doubles it. Removing a handler that is not
            ' attached does nothing.
            RemoveHandler ctlIPv6FilteringAdmissionRange1.DataChanged, AddressOf ctlIPv6FilteringAdmissionRange1_DataChanged
            RemoveHandler ctlIPv6FilteringAdmissionRange2.DataChanged, AddressOf ctlIPv6FilteringAdmissionRange2_DataChanged
            RemoveHandler ctlIPv6FilteringAdmissionRange3.DataChanged, AddressOf ctlIPv6FilteringAdmissionRange3_DataChanged
            RemoveHandler ctlIPv6FilteringAdmissionRange4.DataChanged, AddressOf ctlIPv6FilteringAdmissionRange4_DataChanged
            RemoveHandler ctlIPv6FilteringAdmissionRange5.DataChanged, AddressOf ctlIPv6FilteringAdmissionRange5_DataChanged
        End Sub

#End Region

#Region "「IPフィルタリング（許可）を有効にする」チェックボックスの操作時"
        ''' <summary>
        ''' 「IPフィルタリング（許可）を有効にする」チェックボックスの操作時
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub ctlIPv6FilteringAdmissionEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            'IPアドレスの許否による制御
            SetControlEnable(ctlIPv6FilteringAdmissionEnable.chkData_Acs.Checked)

            '表示項目の状態変更
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionEnable, m_ParameterInfo, m_DeviceInfo)
        End Sub
        ''' <summary>
        ''' IPフィルタリング（許可）の「範囲1」の開始IPアドレス、または終了IPアドレスを設定変更したことを通知するイベントです。
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub ctlIPv6FilteringAdmissionRange1_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Reports a change to range 1 under its own setting key, together with the parameter
            ' and device info. The enable handler does the same with the enable key after calling
            ' SetControlEnable.
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange1, m_ParameterInfo, m_DeviceInfo)
        End Sub
        ''' <summary>
        ''' IPフィルタリング（許可）の「範囲2」の開始IPアドレス、または終了IPアドレスを設定変更したことを通知するイベントです。
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub ctlIPv6FilteringAdmissionRange2_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Same as range 1, keyed to ctlIPv6FilteringAdmissionRange2; the key must match the
            ' panel, or the change is recorded against another setting.
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange2, m_ParameterInfo, m_DeviceInfo)
        End Sub
        ''' <summary>
        ''' IPフィルタリング（許可）の「範囲3」の開始IPアドレス、または終了IPアドレスを設定変更したことを通知するイベントです。
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub ctlIPv6FilteringAdmissionRange3_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Reports a range 3 change under ctlIPv6FilteringAdmissionRange3.
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange3, m_ParameterInfo, m_DeviceInfo)
        End Sub
        ''' <summary>
        ''' IPフィルタリング（許可）の「範囲4」の開始IPアドレス、または終了IPアドレスを設定変更したことを通知するイベントです。
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub ctlIPv6FilteringAdmissionRange4_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Reports a range 4 change under ctlIPv6FilteringAdmissionRange4.
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange4, m_ParameterInfo, m_DeviceInfo)
        End Sub
        ''' <summary>
        ''' IPフィルタリング（許可）の「範囲5」の開始IPアドレス、または終了IPアドレスを設定変更したことを通知するイベントです。
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub ctlIPv6FilteringAdmissionRange5_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Reports a range 5 change under ctlIPv6FilteringAdmissionRange5, the last of the five
            ' range keys that match the five rows InitForm adds.
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange5, m_ParameterInfo, m_DeviceInfo)
        End Sub
#End Region
        Private Sub MfpIpFilterringAdmission_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End Sub

        ''' <summary>
        ''' 表示中の設定項目に対する編集状態の再表示します。
        ''' </summary>
        ''' <remarks></remarks>
        Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            'IPアドレス許否の判定
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable = False Then
                ' When IP address filtering as a whole is off, the entire view with its list and
                ' panels is disabled, and NoEdit is returned whatever the panels hold.
                Me.Enabled = False
                Return DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NoEdit
            Else
                Me.Enabled = True
                ' Otherwise the view is enabled again, undoing any earlier disable, and the edit
                ' flag comes from CControl.ReviewSubItem with the same -1 argument that
                ' ObjectToGUI uses.
                Return myControl.ReviewSubItem(-1) '編集フラグ
            End If

        End Function

    End Class

End Namespace
