' Shows and edits the five allowed-address ranges and the on/off switch for IP filtering
' (admission) as a list of rows, where choosing a row shows that setting's panel. On construction
' the form loads the device's admission settings into its six panels through DispData, builds the
' rows, asks the shared CControl helper to review them, and only then attaches the change
' handlers. ResetObjectToGUI reloads values with the handlers detached. GUIToObject copies the
' panel values back into a settings object. Each handler forwards its setting key to
' CControl.DataChengedProcess.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports v4Device = DRADEVIO.bt.psa.v4.DataObjectV719

Namespace GUI.MdiChild.AdminSetting.Network.IPFiltering
Public Class MfpAdmissionSetting
    Inherits AbstractMfpView

#Region " メンバー変数 "

    ''' <summary>
    ''' Message box built with the title from the parameter info; it is not read again in this form.
    ''' </summary>
    Private myMessageBox As Library.CMessageBox
    ''' <summary>
    ''' Shared helper that owns the list view lstSetting and the panel switching for this form.
    ''' myInit creates it, and every later list, review and change step goes through it.
    ''' </summary>
    Private myControl As Common.CControl
    ''' <summary>
    ''' Maps list rows to setting keys. It is passed to each CreateViewSubItem call in InitForm and
    ''' is later indexed by the selected row number, so it must be filled before any selection is
    ''' handled.
    ''' </summary>
    Private myTypeList() As CConst.TypeAdminSetting
#End Region

    ''' <summary>
    ''' Initialisation order matters: the base class stores the device, management and parameter
    ''' info, InitializeComponent creates the panels, and myInit then uses both.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal _DeviceInfo As v4Device.CDevice, ByVal _ParameterInfo As CParameterInfo)

        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' Runs the whole setup, including the first load of data, before the constructor returns.
        myInit()
    End Sub

#Region " 初期処理 "
    ''' <summary>
    ''' Builds the helper, styles and docks the panels, sets up the list view, then fills the form.
    ''' AllInitialize and InitListView run before ObjectToGUI, so the panels and list exist when
    ''' data and rows are added.
    ''' </summary>
    Private Sub myInit()
        Me.myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)
        ' The helper is given DeviceDataB02.DeviceAdminSetting, but ObjectToGUI and ReviewSubItem
        ' read DeviceData.DeviceAdminSetting.
        Me.myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, Me.lstSetting, m_ParameterInfo, -1)

        '  フォームのコントロールプロパティを設定
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)

        ' パネル、ラベルの初期化
        GUI.UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

        ' コントロール初期化
        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType, m_ParameterInfo, Nothing)
        ' Docks every panel to fill its area, so the panels stack in one place and AllOff plus
        ' VisibleTargetPanel decide which one is seen.
        AllInitialize()

        ' リストビュー初期化
        myControl.InitListView(22, False)

        ' Done last, after the controls and list exist, because it creates the rows and attaches
        ' the handlers.
        ObjectToGUI()

    End Sub

    ''' <summary>
    ''' Adds one list row per setting: the switch first, then ranges 1 to 5. That order gives the
    ''' row numbers that lstSetting_SelectedIndexChanged uses to look up myTypeList.
    ''' </summary>
    Private Sub InitForm()

        ' The Begin/End pair wraps all six row additions and must stay balanced.
        Me.myControl.BeginUpdateListView()

        '***********************************
        ' IPフィルタリング（許可）
        '***********************************

        ' 機能有効 真／偽
        myControl.CreateViewSubItem("ColumnName_IPFilteringAdmissionEnable", CConst.TypeAdminSetting.ctlIPFilteringAdmissionEnable, myTypeList)

        ' IPフィルタリング（許可）範囲１
        myControl.CreateViewSubItem("ColumnName_IPFilteringAdmissionRange1", CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1, myTypeList)

        ' IPフィルタリング（許可）範囲２
        myControl.CreateViewSubItem("ColumnName_IPFilteringAdmissionRange2", CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2, myTypeList)

        ' IPフィルタリング（許可）範囲３
        myControl.CreateViewSubItem("ColumnName_IPFilteringAdmissionRange3", CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3, myTypeList)

        ' IPフィルタリング（許可）範囲４
        myControl.CreateViewSubItem("ColumnName_IPFilteringAdmissionRange4", CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4, myTypeList)

        ' IPフィルタリング（許可）範囲５
        myControl.CreateViewSubItem("ColumnName_IPFilteringAdmissionRange5", CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5, myTypeList)


        Me.myControl.EndUpdateListView()
    End Sub

#End Region

#Region " 表示処理 "
    ''' <summary>
    ''' オブジェクト内容をフォームに反映
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()
        ' The values are loaded before the handlers are attached, so any DataChanged raised while
        ' loading reaches no handler of this form.
        Me.DispData(m_DeviceInfo.DeviceData.DeviceAdminSetting)
        InitForm()
        SetControlEnable(ctlIPFilteringAdmissionEnable.chkData_Acs.Checked)
        ' The argument -1 matches the value passed when the helper was built and when
        ' ReviewSubItem delegates.
        Me.myControl.ReviewSubItem(-1)

        ' Attached only once, at the end of the first load. ResetObjectToGUI later removes and
        ' re-adds the handlers, so each one stays subscribed once.
        Me.AddHandlerProcess()
    End Sub

#End Region

#Region " オブジェクト内容をフォームに反映 "
    ''' <summary>
    ''' Detaches the handlers around the reload, so values set by the program are not processed as
    ''' user edits.
    ''' </summary>
    Public Sub ResetObjectToGUI(ByVal objDeviceAdminSetting As v4Device.Device.CDeviceAdminSetting)
        Me.RemoveHandlerProcess()
        Me.DispData(objDeviceAdminSetting)
        Me.AddHandlerProcess()
    End Sub
    ''' <summary>
    ''' Fills the switch from IsEnable and each range panel from the admission item whose key is the
    ''' loop number as a string.
    ''' </summary>
    Private Sub DispData(ByVal objDeviceAdminSetting As v4Device.Device.CDeviceAdminSetting)
        With objDeviceAdminSetting.NetworkSetting.IPFiltering.Admission
            '***********************************
            ' IPフィルタリング（許可）
            '***********************************
            ' 機能の有効/無効 
            Me.ctlIPFilteringAdmissionEnable.SetData(.IsEnable)
            ' The loop maps number to control by Select Case. For example, i = 3 gives key "3",
            ' whose start and end addresses go to ctlIPFilteringAdmissionRange3. A sixth range
            ' would need both a new case and a larger loop bound.
            For i As Integer = 1 To 5
                Select Case i
                    Case 1
                        Me.ctlIPFilteringAdmissionRange1.SetData(.GetItemByIndex(i.ToString()).StartAddress, .GetItemByIndex(i.ToString()).EndAddress)
                    Case 2
                        Me.ctlIPFilteringAdmissionRange2.SetData(.GetItemByIndex(i.ToString()).StartAddress, .GetItemByIndex(i.ToString()).EndAddress)
                    Case 3
                        Me.ctlIPFilteringAdmissionRange3.SetData(.GetItemByIndex(i.ToString()).StartAddress, .GetItemByIndex(i.ToString()).EndAddress)
                    Case 4
                        Me.ctlIPFilteringAdmissionRange4.SetData(.GetItemByIndex(i.ToString()).StartAddress, .GetItemByIndex(i.ToString()).EndAddress)
                    Case 5
                        Me.ctlIPFilteringAdmissionRange5.SetData(.GetItemByIndex(i.ToString()).StartAddress, .GetItemByIndex(i.ToString()).EndAddress)
                End Select
            Next
        End With
    End Sub

#End Region

#Region " オブジェクトへ反映 "
    ''' <summary>
    ''' Reverse of DispData. It writes IsEnable from the switch panel and hands each range panel the
    ''' StartAddress and EndAddress of the item with the same key.
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As v4Device.Device.CDeviceAdminSetting)
        With objDeviceAdminSetting.NetworkSetting.IPFiltering.Admission
            '***********************************
            ' IPフィルタリング（許可）
            '***********************************
            ' 機能有効 真／偽
            .IsEnable = ctlIPFilteringAdmissionEnable.GetData()
            ' Same key scheme as DispData: i = 1 to 5 becomes keys "1" to "5", matching
            ' ctlIPFilteringAdmissionRange1 to Range5.
            For i As Integer = 1 To 5
                Select Case i
                    Case 1
                        Me.ctlIPFilteringAdmissionRange1.GetData(.GetItemByIndex(i.ToString()).StartAddress, .GetItemByIndex(i.ToString()).EndAddress)
                    Case 2
                        Me.ctlIPFilteringAdmissionRange2.GetData(.GetItemByIndex(i.ToString()).StartAddress, .GetItemByIndex(i.ToString()).EndAddress)
                    Case 3
                        Me.ctlIPFilteringAdmissionRange3.GetData(.GetItemByIndex(i.ToString()).StartAddress, .GetItemByIndex(i.ToString()).EndAddress)
                    Case 4
                        Me.ctlIPFilteringAdmissionRange4.GetData(.GetItemByIndex(i.ToString()).StartAddress, .GetItemByIndex(i.ToString()).EndAddress)
                    Case 5
                        Me.ctlIPFilteringAdmissionRange5.GetData(.GetItemByIndex(i.ToString()).StartAddress, .GetItemByIndex(i.ToString()).EndAddress)
                End Select
            Next
        End With
    End Sub
#End Region


#Region " リストクリック処理 "

    ''' <summary>
    ''' Shows only the panel for the chosen row.
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs) _
        Handles lstSetting.SelectedIndexChanged

        ' Guards against an empty selection: with no row selected, SelectedIndices(0) would throw.
        If lstSetting.SelectedIndices.Count > 0 Then
            AllOff()
            ' The selected row number indexes myTypeList to find the setting key for the panel to
            ' show.
            myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
        End If

    End Sub

#End Region

#Region " IPフィルタリング（許可）"
    Private Sub SetControlEnable(ByVal blnEnable As Boolean)

    End Sub

#End Region

#Region "全てのパネルをOFF"
    ''' <summary>
    ''' Hides all six panels so that only the one shown next is visible. A new panel must be added
    ''' here too, or it would stay visible beside the others.
    ''' </summary>
    Private Sub AllOff()

        ' IPフィルタリング（許可）
        ctlIPFilteringAdmissionEnable.Visible = False
        ctlIPFilteringAdmissionRange1.Visible = False
        ctlIPFilteringAdmissionRange2.Visible = False
        ctlIPFilteringAdmissionRange3.Visible = False
        ctlIPFilteringAdmissionRange4.Visible = False
        ctlIPFilteringAdmissionRange5.Visible = False

    End Sub

    ''' <summary>
    ''' Docks each panel to fill its container. This is only layout; no values are set here.
    ''' </summary>
    Private Sub AllInitialize()

        '***** initialize value *****
        '**** IPフィルタリング（許可）

        ' IPフィルタリング（許可）
        Me.ctlIPFilteringAdmissionEnable.Dock = DockStyle.Fill

        ' IPフィルタリング（許可）範囲1
        Me.ctlIPFilteringAdmissionRange1.Dock = DockStyle.Fill

        ' IPフィルタリング（許可）範囲2
        Me.ctlIPFilteringAdmissionRange2.Dock = DockStyle.Fill

        ' IPフィルタリング（許可）範囲3
        Me.ctlIPFilteringAdmissionRange3.Dock = DockStyle.Fill

        ' IPフィルタリング（許可）範囲4
        Me.ctlIPFilteringAdmissionRange4.Dock = DockStyle.Fill

        ' IPフィルタリング（許可）範囲5
        Me.ctlIPFilteringAdmissionRange5.Dock = DockStyle.Fill

    End Sub


#End Region

#Region " イベントハンドラ追加/削除 "
    ''' <summary>
    ''' One subscription per panel. RemoveHandlerProcess must list exactly the same pairs, or a
    ''' reload would leave duplicate subscriptions.
    ''' </summary>
    Private Sub AddHandlerProcess()
        ' IPフィルタリング（許可）
        AddHandler Me.ctlIPFilteringAdmissionEnable.DataChanged, AddressOf Me.ctlIPFilteringAdmissionEnable_DataChanged
        AddHandler Me.ctlIPFilteringAdmissionRange1.DataChanged, AddressOf Me.ctlIPFilteringAdmissionRange1_DataChanged
        AddHandler Me.ctlIPFilteringAdmissionRange2.DataChanged, AddressOf Me.ctlIPFilteringAdmissionRange2_DataChanged
        AddHandler Me.ctlIPFilteringAdmissionRange3.DataChanged, AddressOf Me.ctlIPFilteringAdmissionRange3_DataChanged
        AddHandler Me.ctlIPFilteringAdmissionRange4.DataChanged, AddressOf Me.ctlIPFilteringAdmissionRange4_DataChanged
        AddHandler Me.ctlIPFilteringAdmissionRange5.DataChanged, AddressOf Me.ctlIPFilteringAdmissionRange5_DataChanged
    End Sub

    ''' <summary>
    ''' Mirror of AddHandlerProcess, called before ResetObjectToGUI reloads values.
    ''' </summary>
    Private Sub RemoveHandlerProcess()
        ' IPフィルタリング（許可）
        RemoveHandler Me.ctlIPFilteringAdmissionEnable.DataChanged, AddressOf Me.ctlIPFilteringAdmissionEnable_DataChanged
        RemoveHandler Me.ctlIPFilteringAdmissionRange1.DataChanged, AddressOf Me.ctlIPFilteringAdmissionRange1_DataChanged
        RemoveHandler Me.ctlIPFilteringAdmissionRange2.DataChanged, AddressOf Me.ctlIPFilteringAdmissionRange2_DataChanged
        RemoveHandler Me.ctlIPFilteringAdmissionRange3.DataChanged, AddressOf Me.ctlIPFilteringAdmissionRange3_DataChanged
        RemoveHandler Me.ctlIPFilteringAdmissionRange4.DataChanged, AddressOf Me.ctlIPFilteringAdmissionRange4_DataChanged
        RemoveHandler Me.ctlIPFilteringAdmissionRange5.DataChanged, AddressOf Me.ctlIPFilteringAdmissionRange5_DataChanged
    End Sub
#End Region

#Region " フォームイベント等 "

    ''' <summary>
    ''' The switch handler first calls SetControlEnable with the new checked state, then reports the
    ''' change. The range handlers only report.
    ''' </summary>
    Private Sub ctlIPFilteringAdmissionEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetControlEnable(ctlIPFilteringAdmissionEnable.chkData_Acs.Checked)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringAdmissionEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Each range handler passes its own setting key, so the helper knows which row changed.
    ''' </summary>
    Private Sub ctlIPFilteringAdmissionRange1_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIPFilteringAdmissionRange2_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIPFilteringAdmissionRange3_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIPFilteringAdmissionRange4_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIPFilteringAdmissionRange5_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5, m_ParameterInfo, m_DeviceInfo)
    End Sub

    'Load
    Private Sub MfpIpFilterringAdmission_Load( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
    Handles Me.Load

    End Sub
#End Region

#Region " 有効/無効設定 "

    ''' <summary>
    ''' Returns Mask and disables the whole form when IP address filtering as a whole is off.
    ''' Otherwise it re-enables the form and returns whatever the helper's review reports.
    ''' </summary>
    Public Function ReviewSubItem() As v4Device.Device.Common.CEnumDefine.EEditFlag
        ' Reads the general filtering flag from the device data, not from the admission settings,
        ' so the whole form turns on and off with that single flag.
        If m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable = False Then
            Me.Enabled = False
            Return v4Device.Device.Common.CEnumDefine.EEditFlag.Mask
        Else
            Me.Enabled = True
            Return myControl.ReviewSubItem(-1)
        End If

    End Function

#End Region

End Class
End Namespace
