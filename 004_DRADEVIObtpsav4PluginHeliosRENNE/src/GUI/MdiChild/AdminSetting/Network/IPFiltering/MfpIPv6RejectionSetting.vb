' Shows and edits the IPv6 rejection filter of a device's admin settings: one enable flag and five
' start/end address ranges, each in its own panel picked from the list view lstSetting. The
' constructor runs myInit, which sets up the shared CControl helper, docks the panels, builds the
' list view and then calls ObjectToGUI. ObjectToGUI copies the device's current values into the
' panels, adds the list rows and only then attaches the DataChanged handlers. ResetObjectToGUI
' reloads values with the handlers detached, and GUIToObject writes the panel values back into a
' CDeviceAdminSetting. ReviewSubItem greys out the whole view whenever IP address filtering as a
' whole is off.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Common
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common

Namespace GUI.MdiChild.AdminSetting.Network.IPFiltering
Public Class MfpIPv6RejectionSetting
    Inherits AbstractMfpView

    Private myMessageBox As Library.CMessageBox
    ''' <summary>
    ''' Helper tied to this form, lstSetting and the admin settings of DeviceDataB02; list row
    ''' creation, panel visibility, input review and change processing all go through it.
    ''' </summary>
    Private myControl As Common.CControl
    ''' <summary>
    ''' lstSetting_SelectedIndexChanged maps a selected row to its setting type as
    ''' myTypeList(rowIndex), so entry n must be the type of row n; the only place in this class
    ''' that hands it out is the CreateViewSubItem calls in InitForm.
    ''' </summary>
    Private myTypeList() As CConst.TypeAdminSetting


#Region "初期処理"
    ''' <summary>
    ''' The base constructor stores the management, device and parameter info read later through
    ''' m_DeviceInfo and m_ParameterInfo, and InitializeComponent must come before myInit because
    ''' myInit uses the designer controls.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()

    End Sub

    ''' <summary>
    ''' The order matters: the helper must exist before InitControl and InitListView are called on
    ''' it, and ObjectToGUI runs last so that the list view is ready when rows are added to it.
    ''' </summary>
    Private Sub myInit()

        myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)
        ' The helper is built on DeviceDataB02's admin setting, while the values shown in the
        ' panels come from DeviceData.DeviceAdminSetting in ObjectToGUI.
        myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)

        '2009.03.18 画面初期化処理 START

        GUI.UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

        '2009.03.18 画面初期化処理 END

        'パネルの初期化-詳細画面
        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpv6FilterRejectionType, m_ParameterInfo, Nothing)

        '各Controlの初期化
        AllInitialize()

        '7月度リリース以降任意（B）対応
        myControl.InitListView(22, False)

        '設定画面に情報を表示
        ObjectToGUI()

    End Sub

    ''' <summary>
    ''' Adds six rows in a fixed order (enable, then ranges 1 to 5); that order is the row index
    ''' order used to look up myTypeList when a row is selected.
    ''' </summary>
    Private Sub InitForm()

        '================================================================
        ' フォーム上にあるControlを共通処理用にListに追加する
        '================================================================
        myControl.BeginUpdateListView()

        'IP v6 フィルタリング（拒否）を有効にする
        myControl.CreateViewSubItem("ColumnName_IPFilteringRejectionEnable", CConst.TypeAdminSetting.ctlIPv6FilteringRejectionEnable, myTypeList)
        'IPv6フィルタリングを拒否するアドレス範囲1
        myControl.CreateViewSubItem("ColumnName_IPFilteringRejectionRange1", CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange1, myTypeList)
        'IPv6フィルタリングを拒否するアドレス範囲2
        myControl.CreateViewSubItem("ColumnName_IPFilteringRejectionRange2", CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange2, myTypeList)
        'IPv6フィルタリングを拒否するアドレス範囲3
        myControl.CreateViewSubItem("ColumnName_IPFilteringRejectionRange3", CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange3, myTypeList)
        'IPv6フィルタリングを拒否するアドレス範囲4
        myControl.CreateViewSubItem("ColumnName_IPFilteringRejectionRange4", CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange4, myTypeList)
        'IPv6フィルタリングを拒否するアドレス範囲5
        myControl.CreateViewSubItem("ColumnName_IPFilteringRejectionRange5", CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange5, myTypeList)

        ' Closes the batch update opened by BeginUpdateListView above; the two calls must stay
        ' paired.
        myControl.EndUpdateListView()

    End Sub

    ''' <summary>
    ''' Values are loaded before AddHandlerProcess runs, so any DataChanged raised by SetData during
    ''' loading has no handler yet and does not reach DataChengedProcess.
    ''' </summary>
    Private Sub ObjectToGUI()

        DispData(m_DeviceInfo.DeviceData.DeviceAdminSetting)

        ' The rows are built only after DispData has filled the panels.
        InitForm()

        'コントロールの有効無効
        SetControlEnable(ctlIPv6FilteringRejectionEnable.chkData_Acs.Checked)

        ' The helper's review result is not used here; the public ReviewSubItem below returns it
        ' to callers.
        myControl.ReviewSubItem(-1)

        ' ハンドラを登録
        AddHandlerProcess()

    End Sub

    ''' <summary>
    ''' Reloads only the panel values: handlers are detached first so the reload does not run change
    ''' processing, and the list rows are not rebuilt. A RemoveHandler for a handler that is not
    ''' attached is a no-op in VB.
    ''' </summary>
    Public Sub ResetObjectToGUI(ByVal objDeviceAdminSetting As CDeviceAdminSetting)

        ' ハンドラ削除
        RemoveHandlerProcess()

        DispData(objDeviceAdminSetting)

        ' ハンドラ追加
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' Each range i is looked up with the string key i.ToString(), so for i = 3 both StartAddress
    ''' and EndAddress come from GetItemByIndex("3") and go to ctlIPv6FilteringRejectionRange3.
    ''' </summary>
    Private Sub DispData(ByVal objDeviceAdminSetting As CDeviceAdminSetting)

        'IP v6 フィルタリング（拒否）を有効にする
        ctlIPv6FilteringRejectionEnable.SetData( _
                    objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.IsEnable)

        ' The Select only maps each index to its fixed control. A sixth range would need a new
        ' Case here and in GUIToObject, plus a new control, enum member, list row, handler and
        ' AllOff/AllInitialize line.
        For i As Integer = 1 To 5
            Select Case i
                Case 1
                    ctlIPv6FilteringRejectionRange1.SetData( _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).StartAddress, _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).EndAddress)
                Case 2
                    ctlIPv6FilteringRejectionRange2.SetData( _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).StartAddress, _
                       objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).EndAddress)
                Case 3
                    ctlIPv6FilteringRejectionRange3.SetData( _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).StartAddress, _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).EndAddress)
                Case 4
                    ctlIPv6FilteringRejectionRange4.SetData( _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).StartAddress, _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).EndAddress)
                Case 5
                    ctlIPv6FilteringRejectionRange5.SetData( _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).StartAddress, _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).EndAddress)
            End Select
        Next
    End Sub
#End Region

#Region "前処理"
    ''' <summary>
    ''' Mirror of DispData. The enable flag is assigned directly, while each range's StartAddress
    ''' and EndAddress are handed to that control's GetData as its two arguments, keyed "1" to "5"
    ''' the same way as when loading.
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As CDeviceAdminSetting)

        'IP v6 フィルタリング（拒否）を有効にする
        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.IsEnable = _
            ctlIPv6FilteringRejectionEnable.GetData()

        ' Index i pairs with ctlIPv6FilteringRejectionRange{i} and key i.ToString(), exactly as in
        ' DispData.
        For i As Integer = 1 To 5
            Select Case i
                Case 1
                    ctlIPv6FilteringRejectionRange1.GetData( _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).StartAddress, _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).EndAddress)
                Case 2
                    ctlIPv6FilteringRejectionRange2.GetData( _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).StartAddress, _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).EndAddress)
                Case 3
                    ctlIPv6FilteringRejectionRange3.GetData( _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).StartAddress, _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).EndAddress)
                Case 4
                    ctlIPv6FilteringRejectionRange4.GetData( _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).StartAddress, _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).EndAddress)
                Case 5
                    ctlIPv6FilteringRejectionRange5.GetData( _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).StartAddress, _
                        objDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex(i.ToString()).EndAddress)
            End Select
        Next
    End Sub

#End Region

#Region "メニュー作成"

#End Region

#Region "表示切り替え制御"
    ''' <summary>
    ''' A ListView also raises SelectedIndexChanged when the selection is cleared; the count check
    ''' skips that case, so SelectedIndices(0) is only read when a row exists.
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        If lstSetting.SelectedIndices.Count > 0 Then
            ' Hiding all six panels first leaves only the one chosen by VisibleTargetPanel
            ' visible.
            AllOff()
            'コントロールの表示制御
            myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
        End If
    End Sub

#End Region

#Region "提供関数"

#End Region

#Region "内部関数"
    Private Sub SetControlEnable(ByVal blnEnable As Boolean)
    End Sub

    ''' <summary>
    ''' Only clears visibility; choosing which panel to show again is left to
    ''' myControl.VisibleTargetPanel.
    ''' </summary>
    Private Sub AllOff()
        Me.ctlIPv6FilteringRejectionEnable.Visible = False
        Me.ctlIPv6FilteringRejectionRange1.Visible = False
        Me.ctlIPv6FilteringRejectionRange2.Visible = False
        Me.ctlIPv6FilteringRejectionRange3.Visible = False
        Me.ctlIPv6FilteringRejectionRange4.Visible = False
        Me.ctlIPv6FilteringRejectionRange5.Visible = False
    End Sub

    ''' <summary>
    ''' Each panel fills the same area, so whichever one is made visible takes the whole detail
    ''' space.
    ''' </summary>
    Private Sub AllInitialize()
        '===============================================
        'IP v6 フィルタリング（拒否）を有効にする
        Me.ctlIPv6FilteringRejectionEnable.Dock = DockStyle.Fill
        'IPv6フィルタリングを拒否するアドレス範囲1
        Me.ctlIPv6FilteringRejectionRange1.Dock = DockStyle.Fill
        'IPv6フィルタリングを拒否するアドレス範囲2
        Me.ctlIPv6FilteringRejectionRange2.Dock = DockStyle.Fill
        'IPv6フィルタリングを拒否するアドレス範囲3
        Me.ctlIPv6FilteringRejectionRange3.Dock = DockStyle.Fill
        'IPv6フィルタリングを拒否するアドレス範囲4
        Me.ctlIPv6FilteringRejectionRange4.Dock = DockStyle.Fill
        'IPv6フィルタリングを拒否するアドレス範囲5
        Me.ctlIPv6FilteringRejectionRange5.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' ハンドラを登録
    ''' </summary>
    Private Sub AddHandlerProcess()
        'IP v6 フィルタリング（拒否）を有効にする
        AddHandler ctlIPv6FilteringRejectionEnable.DataChanged, AddressOf ctlIPv6FilteringRejectionEnable_DataChanged
        'IPv6フィルタリングを拒否するアドレス範囲1
        AddHandler ctlIPv6FilteringRejectionRange1.DataChanged, AddressOf ctlIPv6FilteringRejectionRange1_DataChanged
        'IPv6フィルタリングを拒否するアドレス範囲2
        AddHandler ctlIPv6FilteringRejectionRange2.DataChanged, AddressOf ctlIPv6FilteringRejectionRange2_DataChanged
        'IPv6フィルタリングを拒否するアドレス範囲3
        AddHandler ctlIPv6FilteringRejectionRange3.DataChanged, AddressOf ctlIPv6FilteringRejectionRange3_DataChanged
        'IPv6フィルタリングを拒否するアドレス範囲4
        AddHandler ctlIPv6FilteringRejectionRange4.DataChanged, AddressOf ctlIPv6FilteringRejectionRange4_DataChanged
        'IPv6フィルタリングを拒否するアドレス範囲5
        AddHandler ctlIPv6FilteringRejectionRange5.DataChanged, AddressOf ctlIPv6FilteringRejectionRange5_DataChanged
    End Sub

    ''' <summary>
    ''' ハンドラを削除
    ''' </summary>
    Private Sub RemoveHandlerProcess()
        'IP v6 フィルタリング（拒否）を有効にする
        RemoveHandler ctlIPv6FilteringRejectionEnable.DataChanged, AddressOf ctlIPv6FilteringRejectionEnable_DataChanged
        'IPv6フィルタリングを拒否するアドレス範囲1
        RemoveHandler ctlIPv6FilteringRejectionRange1.DataChanged, AddressOf ctlIPv6FilteringRejectionRange1_DataChanged
        'IPv6フィルタリングを拒否するアドレス範囲2
        RemoveHandler ctlIPv6FilteringRejectionRange2.DataChanged, AddressOf ctlIPv6FilteringRejectionRange2_DataChanged
        'IPv6フィルタリングを拒否するアドレス範囲3
        RemoveHandler ctlIPv6FilteringRejectionRange3.DataChanged, AddressOf ctlIPv6FilteringRejectionRange3_DataChanged
        'IPv6フィルタリングを拒否するアドレス範囲4
        RemoveHandler ctlIPv6FilteringRejectionRange4.DataChanged, AddressOf ctlIPv6FilteringRejectionRange4_DataChanged
        'IPv6フィルタリングを拒否するアドレス範囲5
        RemoveHandler ctlIPv6FilteringRejectionRange5.DataChanged, AddressOf ctlIPv6FilteringRejectionRange5_DataChanged
    End Sub
#End Region

#Region "個別Control制御処理"
    '------------------------------------------
    ' IP v6 フィルタリング（拒否）を有効にする
    '------------------------------------------
    Private Sub ctlIPv6FilteringRejectionEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetControlEnable(ctlIPv6FilteringRejectionEnable.chkData_Acs.Checked)
        ' Each handler passes its own TypeAdminSetting member to the helper, together with the
        ' parameter and device info, so the helper knows which setting changed.
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPv6FilteringRejectionEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    '----------------------------------------------
    ' IPv6フィルタリングを拒否するアドレス範囲1
    '----------------------------------------------
    Private Sub ctlIPv6FilteringRejectionRange1_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Range handlers only report the change; unlike the enable handler, they do not call
        ' SetControlEnable.
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange1, m_ParameterInfo, m_DeviceInfo)
    End Sub

    '----------------------------------------------
    ' IPv6フィルタリングを拒否するアドレス範囲2
    '----------------------------------------------
    Private Sub ctlIPv6FilteringRejectionRange2_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange2, m_ParameterInfo, m_DeviceInfo)
    End Sub

    '----------------------------------------------
    ' IPv6フィルタリングを拒否するアドレス範囲3
    '----------------------------------------------
    Private Sub ctlIPv6FilteringRejectionRange3_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange3, m_ParameterInfo, m_DeviceInfo)
    End Sub

    '----------------------------------------------
    ' IPv6フィルタリングを拒否するアドレス範囲4
    '----------------------------------------------
    Private Sub ctlIPv6FilteringRejectionRange4_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange4, m_ParameterInfo, m_DeviceInfo)
    End Sub

    '----------------------------------------------
    ' IPv6フィルタリングを拒否するアドレス範囲5
    '----------------------------------------------
    Private Sub ctlIPv6FilteringRejectionRange5_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange5, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

#Region "項目変換"
    Private Sub MfpIpFilterringRejection_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
#End Region

#Region "起動条件"

#End Region

#Region "入力条件"

    ''' <summary>
    ''' Returns Disabled without running any input check when base IP address filtering is off;
    ''' otherwise it returns the helper's review result for all rows.
    ''' </summary>
    Public Function ReviewSubItem() As CEnumDefine.EEditFlag
        'ベースの設定が無効の時はGray Out

        If m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable = False Then
            ' Disabling the form also disables every panel and the list view it contains.
            Me.Enabled = False
            Return CEnumDefine.EEditFlag.Disabled
        End If
        ' Re-enabling is needed because an earlier call may have disabled the view while base
        ' filtering was off.
        Me.Enabled = True

        '入力チェック
        Return myControl.ReviewSubItem(-1)

    End Function
#End Region

End Class
End Namespace
