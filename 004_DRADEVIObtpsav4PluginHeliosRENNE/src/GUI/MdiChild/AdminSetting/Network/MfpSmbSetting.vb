' Shows the SMB, WINS/NetBIOS, direct hosting and browsing admin settings of one device as a
' categorised list, with one detail editor per setting, and copies edited values back into a
' device admin setting object. The constructor builds the helper objects and lays out the editors,
' while the form's Load event fills the editors from the device data, builds the list rows and
' only then wires change handlers. Selecting a row hides every editor and shows the one whose
' setting type sits at that row's index in the shared type array. Each edit updates dependent
' enable states and hands the changed setting type to the shared control helper, and GUIToObject
' writes every editor's value into a caller-supplied object.
Namespace GUI.MdiChild.AdminSetting.Network
    ''' <summary>
    ''' Form-level state is split between the base view's m_DeviceInfo and m_ParameterInfo and the
    ''' helper in myControl, which every handler, list operation and review call goes through.
    ''' </summary>
    Public Class MfpSmbSetting
        Inherits AbstractMfpView

#Region " プロパティ "

        ''' <summary>
        ''' Message box helper built in myInit with the caption from
        ''' m_ParameterInfo.MessageBoxTitle.
        ''' </summary>
        Private myMessageBox As Library.CMessageBox
        ''' <summary>
        ''' Shared helper that owns the list view rows, category grouping, panel visibility and
        ''' change processing; it must exist before any other method here runs, which myInit
        ''' ensures.
        ''' </summary>
        Private myControl As Common.CControl
        ''' <summary>
        ''' Row-to-setting-type map that is passed to every CreateViewSubItem call in InitForm and
        ''' later indexed by the selected row, so row i of lstSetting is shown through
        ''' myTypeList(i).
        ''' </summary>
        Private myTypeList() As Common.CConst.TypeAdminSetting

#End Region

#Region " コンストラクタ "

        ''' <summary>
        ''' Each argument goes to the base class first; the designer controls and then myInit
        ''' follow, because myInit touches lstSetting, ToolTip1 and the detail editors that
        ''' InitializeComponent creates.
        ''' </summary>
        Public Sub New(ByVal _DeviceManagementInfo As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            ' The base constructor must run before myInit, which reads the m_ParameterInfo and
            ' m_DeviceInfo fields it exposes.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit()
        End Sub

#End Region

#Region " プロパティ "

        ''' <summary>
        ''' フォームの設定初期処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub myInit()

            ' メッセージボックスクラスの生成
            myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)

            ' コントロールクラスの生成
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)

            ' コントロールの設定
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)

            ' パネルの設定
            GUI.UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

            ' Controlの初期化
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSmbType, m_ParameterInfo, Nothing)
            ' Docking is set after the helper has initialised the controls for the SMB node type
            ' and before the category columns are set up, so each editor fills its host area once
            ' it is shown.
            AllInitialize()
            'CATEGORY
            myControl.InitListView_Category(22, False)

        End Sub

        ''' <summary>
        ''' フォームの表示項目設定処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitForm()

            ' リストビュー列幅設定処理開始
            myControl.BeginUpdateListView()

            'CATEGORY
            myControl.CreateViewSubItem("ColumnName_SmbSendingEnable", Common.CConst.TypeAdminSetting.ctlSmbSendingEnable, myTypeList, "Category_Client")
            myControl.CreateViewSubItem("ColumnName_NtlmUserAuth", Common.CConst.TypeAdminSetting.ctlNtlmUserAuth, myTypeList, "Category_Client")
            myControl.CreateViewSubItem("ColumnName_NtlmSetting", Common.CConst.TypeAdminSetting.ctlNtlmSetting, myTypeList, "Category_Client")
            myControl.CreateViewSubItem("ColumnName_DfsSetting", Common.CConst.TypeAdminSetting.ctlDfsSetting, myTypeList, "Category_Client")
            myControl.CreateViewSubItem("ColumnName_DefaultDomainName", Common.CConst.TypeAdminSetting.ctlDefaultDomainName, myTypeList, "Category_Client")
            myControl.CreateViewSubItem("ColumnName_AuthInfoQuotation", Common.CConst.TypeAdminSetting.ctlAuthInfoQuotation, myTypeList, "Category_Client")
            myControl.CreateViewSubItem("ColumnName_AuthInfoRegister", Common.CConst.TypeAdminSetting.ctlAuthInfoRegister, myTypeList, "Category_Client")
            myControl.CreateViewSubItem("ColumnName_ClientSmbMsgSigningSetting", Common.CConst.TypeAdminSetting.ctlClientSmbMsgSigningSetting, myTypeList, "Category_Client")

            ' Server-side rows go under a second category; each call's type constant must match
            ' the editor that AllOff hides and that its DataChanged handler reports, or the wrong
            ' panel would open.
            myControl.CreateViewSubItem("ColumnName_SmbServerEnable", Common.CConst.TypeAdminSetting.ctlSmbServerEnable, myTypeList, "Category_SmbServer")
            myControl.CreateViewSubItem("ColumnName_SmbHostName", Common.CConst.TypeAdminSetting.ctlNetBiosName, myTypeList, "Category_SmbServer")
            myControl.CreateViewSubItem("ColumnName_WorkGroup", Common.CConst.TypeAdminSetting.ctlWorkGroup, myTypeList, "Category_SmbServer")
            myControl.CreateViewSubItem("ColumnName_SmbProtocol", Common.CConst.TypeAdminSetting.ctlSmbProtocol, myTypeList, "Category_SmbServer")
            myControl.CreateViewSubItem("ColumnName_ServerSmbMsgSigningSetting", Common.CConst.TypeAdminSetting.ctlServerSmbMsgSigningSetting, myTypeList, "Category_SmbServer")
            myControl.CreateViewSubItem("ColumnName_SmbPrintFunctionEnable", Common.CConst.TypeAdminSetting.ctlPrintFunctionEnable, myTypeList, "Category_SmbServer")
            myControl.CreateViewSubItem("ColumnName_PrintServiceName", Common.CConst.TypeAdminSetting.ctlPrintServiceName, myTypeList, "Category_SmbServer")
            myControl.CreateViewSubItem("ColumnName_SmbFileSharing", Common.CConst.TypeAdminSetting.ctlSmbFileSharing, myTypeList, "Category_SmbServer")

            ' The five WINS rows share one category; the primary and secondary address rows map to
            ' the entries that ObjectToGUI looks up by the "Primary" and "Secondary" priority
            ' keys.
            myControl.CreateViewSubItem("ColumnName_WinsNetBiosEnable", Common.CConst.TypeAdminSetting.ctlWinsEnable, myTypeList, "Category_Wins_NetBios")
            myControl.CreateViewSubItem("ColumnName_WinsAutoObtainSetting", Common.CConst.TypeAdminSetting.ctlWinsAutoObtainSetting, myTypeList, "Category_Wins_NetBios")
            myControl.CreateViewSubItem("ColumnName_WinsNodeTypeSetting", Common.CConst.TypeAdminSetting.ctlWinsNodeTypeSetting, myTypeList, "Category_Wins_NetBios")
            myControl.CreateViewSubItem("ColumnName_PrimaryWinsServerIpAddress", Common.CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress, myTypeList, "Category_Wins_NetBios")
            myControl.CreateViewSubItem("ColumnName_SecondaryWinsServerIpAddress", Common.CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress, myTypeList, "Category_Wins_NetBios")

            ' Single-row categories such as direct hosting and browsing still need their own
            ' category key so the grouping in ReviewSubItem_Category keeps them apart.
            myControl.CreateViewSubItem("ColumnName_DirectHosting", Common.CConst.TypeAdminSetting.ctlDirectHosting, myTypeList, "Category_DirectHosting")

            myControl.CreateViewSubItem("ColumnName_SmbBrowsing", Common.CConst.TypeAdminSetting.ctlSmbBrowsing, myTypeList, "Category_Browsing")
            ' Closes the update bracket opened by BeginUpdateListView, so every row above is added
            ' in one batch; a new row must be inserted between the two calls.
            myControl.EndUpdateListView()

        End Sub

        ''' <summary>
        ''' オブジェクトの値をフォームに表示
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ObjectToGUI()

            ' Values are read from m_DeviceInfo.DeviceData, while myControl was built over
            ' DeviceDataB02, so this method and the helper work on separate roots of the same
            ' device info.
            ctlPrintFunctionEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.PrintFunction.IsEnable)
            ctlNetBiosName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.Host)
            ' Only the first entry of SmbPrinterList is shown and edited; the list must hold at
            ' least one entry, or indexing 0 fails while the form loads.
            ctlPrintServiceName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.PrintFunction.SmbPrinterList(0).Name)
            ctlWorkGroup.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.WorkGroup)
            ctlWinsEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.Wins.IsEnable)
            ctlWinsAutoObtainSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.Wins.IsAutoObtainSetting)
            ' GetItemByPriority must return an entry for both "Primary" and "Secondary", since
            ' .IpAddress is read straight from its result with no Nothing check.
            ctlPrimaryWinsServerIpAddress.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.Wins.WinsServerList.GetItemByPriority("Primary").IpAddress)
            ctlSecondaryWinsServerIpAddress.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.Wins.WinsServerList.GetItemByPriority("Secondary").IpAddress)
            ctlSmbSendingEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.IsEnable)
            ctlNtlmUserAuth.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.IsNtlmUserAuthentication)
            ctlNtlmSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.NtlmSetting)
            ctlDfsSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.IsDfsSetting)
            ctlDirectHosting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.IsEnableDirectHosting)
            ctlDefaultDomainName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.DefaultDomainName)
            ctlAuthInfoQuotation.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.IsAuthInfoQuotation)
            ctlAuthInfoRegister.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.IsAuthInfoRegister)
            ctlWinsNodeTypeSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.Wins.NodeType)

            ' Server values come from SmbServerSetting, whereas the client-side values above come
            ' from ScanFunction; both sub-objects must be populated before the form loads.
            ctlSmbServerEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.SmbServerSetting.ServerCommon.IsSmbServer)
            ctlSmbProtocol.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.SmbServerSetting.ServerCommon.SmbProtocol)
            ctlSmbFileSharing.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.SmbServerSetting.FileSharingSetting.IsSmbFileSharing)

            ' Client and server message signing are separate values, one under ScanFunction and
            ' one under ServerCommon, edited by two distinct editors.
            ctlClientSmbMsgSigningSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.SmbMsgSigningSetting)
            ctlServerSmbMsgSigningSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.SmbServerSetting.ServerCommon.SmbMsgSigningSetting)

            'V6.5.10.22027.3　Verflist　C015	No.25 Start
            ctlSmbBrowsing.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.IsEnableSmbBrowsing)
            'V6.5.10.22027.3　Verflist　C015	No.25 End

            Call InitForm()

            ' Enable states are computed from the editors' checkboxes after all SetData calls, so
            ' they reflect the loaded values rather than designer defaults.
            SetControlEnable(ctlPrintFunctionEnable.chkData_Acs.Checked)
            ' With the quotation checkbox loaded as unchecked, the register editor starts
            ' disabled; checking it later re-enables it through the quotation change handler.
            SetControlEnableAuthInfoQuotation(ctlAuthInfoQuotation.chkData_Acs.Checked)

            'V6.5.10.22027.3　Verflist　C015	No.25 Start
            SetControlEnableSmbBrowsing()
            'V6.5.10.22027.3　Verflist　C015	No.25 End

            'CATEGORY
            myControl.ReviewSubItem_Category(-1)

            ' ハンドラー追加
            Call AddHandlerProcess()

        End Sub

        ''' <summary>
        ''' 入力された値をオブジェクトに設定
        ''' </summary>
        ''' <param name="objDeviceAdminSetting"></param>
        ''' <remarks></remarks>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)

            ' Boolean editors return their value from GetData and are assigned, while text and
            ' choice editors receive the target member as an argument; both forms write into the
            ' object the caller passed.
            objDeviceAdminSetting.NetworkSetting.WindowsNetwork.PrintFunction.IsEnable = ctlPrintFunctionEnable.GetData
            ' The caller's object is written, not m_DeviceInfo, so the caller decides when the
            ' edited values take effect.
            ctlNetBiosName.GetData(objDeviceAdminSetting.NetworkSetting.WindowsNetwork.Host)
            ' As in ObjectToGUI, only printer entry 0 receives the service name, and it must exist
            ' in the caller's object.
            ctlPrintServiceName.GetData(objDeviceAdminSetting.NetworkSetting.WindowsNetwork.PrintFunction.SmbPrinterList(0).Name)
            ctlWorkGroup.GetData(objDeviceAdminSetting.NetworkSetting.WindowsNetwork.WorkGroup)
            objDeviceAdminSetting.NetworkSetting.WindowsNetwork.Wins.IsEnable = ctlWinsEnable.GetData
            objDeviceAdminSetting.NetworkSetting.WindowsNetwork.Wins.IsAutoObtainSetting = ctlWinsAutoObtainSetting.GetData
            ' Both WINS priorities must resolve to entries in the caller's object too, or writing
            ' the address fails.
            ctlPrimaryWinsServerIpAddress.GetData(objDeviceAdminSetting.NetworkSetting.WindowsNetwork.Wins.WinsServerList.GetItemByPriority("Primary").IpAddress)
            ctlSecondaryWinsServerIpAddress.GetData(objDeviceAdminSetting.NetworkSetting.WindowsNetwork.Wins.WinsServerList.GetItemByPriority("Secondary").IpAddress)
            objDeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.IsEnable = ctlSmbSendingEnable.GetData
            objDeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.IsNtlmUserAuthentication = ctlNtlmUserAuth.GetData
            ctlNtlmSetting.GetData(objDeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.NtlmSetting)
            objDeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.IsDfsSetting = ctlDfsSetting.GetData
            objDeviceAdminSetting.NetworkSetting.WindowsNetwork.IsEnableDirectHosting = ctlDirectHosting.GetData
            ctlDefaultDomainName.GetData(objDeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.DefaultDomainName)
            objDeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.IsAuthInfoQuotation = ctlAuthInfoQuotation.GetData
            objDeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.IsAuthInfoRegister = ctlAuthInfoRegister.GetData
            ctlWinsNodeTypeSetting.GetData(objDeviceAdminSetting.NetworkSetting.WindowsNetwork.Wins.NodeType)
            objDeviceAdminSetting.NetworkSetting.WindowsNetwork.SmbServerSetting.ServerCommon.IsSmbServer = ctlSmbServerEnable.GetData
            ctlSmbProtocol.GetData(objDeviceAdminSetting.NetworkSetting.WindowsNetwork.SmbServerSetting.ServerCommon.SmbProtocol)
            objDeviceAdminSetting.NetworkSetting.WindowsNetwork.SmbServerSetting.FileSharingSetting.IsSmbFileSharing = ctlSmbFileSharing.GetData
            ctlClientSmbMsgSigningSetting.GetData(objDeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.SmbMsgSigningSetting)
            ' Values are copied whether or not an editor is enabled, so a disabled register or
            ' browsing editor still saves its current value.
            ctlServerSmbMsgSigningSetting.GetData(objDeviceAdminSetting.NetworkSetting.WindowsNetwork.SmbServerSetting.ServerCommon.SmbMsgSigningSetting)

            'V6.5.10.22027.3　Verflist　C015	No.25 Start
            objDeviceAdminSetting.NetworkSetting.WindowsNetwork.IsEnableSmbBrowsing = ctlSmbBrowsing.GetData
            'V6.5.10.22027.3　Verflist　C015	No.25 End

        End Sub

#End Region

#Region " イベントハンドラー "

        ''' <summary>
        ''' リストビュー選択インデックス変更処理
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
            Handles lstSetting.SelectedIndexChanged

            ' The guard skips the event when the selection is cleared, which would leave
            ' SelectedIndices empty and make index 0 fail.
            If 0 < lstSetting.SelectedIndices.Count Then
                '詳細パネルを閉じます。
                AllOff()
                ' Only the first selected row counts: selecting the third row gives index 2, so
                ' myTypeList(2) picks the one panel made visible after AllOff has hidden the rest.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If

        End Sub

#End Region

#Region " Private Method(ACSSmbView)"

        ''' <summary>
        ''' コントロールのEnable設定
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub SetControlEnable(ByVal blnEnable As Boolean)

        End Sub

        ''' <summary>
        ''' コントロールのEnable設定(認証情報の引用設定)
        ''' </summary>
        ''' <param name="blnEnable"></param>
        ''' <remarks></remarks>
        Private Sub SetControlEnableAuthInfoQuotation(ByVal blnEnable As Boolean)
            ' Rule kept here: the register setting can be edited only while the quotation setting
            ' is checked.
            ctlAuthInfoRegister.Enabled = blnEnable
        End Sub

        'V6.5.10.22027.3　Verflist　C015	No.25 Start
        ''' <summary>
        ''' コントロールのEnable設定(SMBブラウジング設定)
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub SetControlEnableSmbBrowsing()
            ' Browsing is editable only while SMB sending is checked; it reads the checkbox
            ' directly, so it needs no argument and is called both at load and on every sending
            ' change.
            ctlSmbBrowsing.Enabled = ctlSmbSendingEnable.chkData_Acs.Checked
        End Sub
        'V6.5.10.22027.3　Verflist　C015	No.25 End

#End Region

#Region " Private Method(All)"

        ''' <summary>
        ''' 全てのコントロールの非表示
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AllOff()
            ' Every detail editor is hidden here; an editor added to the form must be added to
            ' this list, or it would stay visible over the next selected panel.
            ctlPrintFunctionEnable.Visible = False
            ctlNetBiosName.Visible = False
            ctlPrintServiceName.Visible = False
            ctlWorkGroup.Visible = False
            ctlWinsEnable.Visible = False
            ctlWinsAutoObtainSetting.Visible = False
            ctlPrimaryWinsServerIpAddress.Visible = False
            ctlSecondaryWinsServerIpAddress.Visible = False
            ctlSmbSendingEnable.Visible = False
            ctlNtlmUserAuth.Visible = False
            ctlNtlmSetting.Visible = False
            ctlDfsSetting.Visible = False
            ctlDirectHosting.Visible = False
            ctlDefaultDomainName.Visible = False
            ctlAuthInfoQuotation.Visible = False
            ctlAuthInfoRegister.Visible = False
            ctlWinsNodeTypeSetting.Visible = False
            ctlSmbServerEnable.Visible = False
            ctlSmbProtocol.Visible = False
            ctlSmbFileSharing.Visible = False
            ctlClientSmbMsgSigningSetting.Visible = False
            ctlServerSmbMsgSigningSetting.Visible = False
            ctlSmbBrowsing.Visible = False
        End Sub

        ''' <summary>
        ''' 全てのコントロールのDock設定
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AllInitialize()
            ' Every editor is set to fill its container, so whichever one VisibleTargetPanel shows
            ' takes the whole detail area; a new editor needs the same line here.
            ctlPrintFunctionEnable.Dock = DockStyle.Fill
            ctlNetBiosName.Dock = DockStyle.Fill
            ctlPrintServiceName.Dock = DockStyle.Fill
            ctlWorkGroup.Dock = DockStyle.Fill
            ctlWinsEnable.Dock = DockStyle.Fill
            ctlWinsAutoObtainSetting.Dock = DockStyle.Fill
            ctlPrimaryWinsServerIpAddress.Dock = DockStyle.Fill
            ctlSecondaryWinsServerIpAddress.Dock = DockStyle.Fill
            ctlSmbSendingEnable.Dock = DockStyle.Fill
            ctlNtlmUserAuth.Dock = DockStyle.Fill
            ctlNtlmSetting.Dock = DockStyle.Fill
            ctlDfsSetting.Dock = DockStyle.Fill
            ctlDirectHosting.Dock = DockStyle.Fill
            ctlDefaultDomainName.Dock = DockStyle.Fill
            ctlAuthInfoQuotation.Dock = DockStyle.Fill
            ctlAuthInfoRegister.Dock = DockStyle.Fill
            ctlWinsNodeTypeSetting.Dock = DockStyle.Fill
            ctlSmbServerEnable.Dock = DockStyle.Fill
            ctlSmbProtocol.Dock = DockStyle.Fill
            ctlSmbFileSharing.Dock = DockStyle.Fill
            ctlClientSmbMsgSigningSetting.Dock = DockStyle.Fill
            ctlServerSmbMsgSigningSetting.Dock = DockStyle.Fill
            ctlSmbBrowsing.Dock = DockStyle.Fill

        End Sub

#End Region

#Region " イベントハンドラの設定 "

        ''' <summary>
        ''' Handlers are attached at the end of ObjectToGUI, after all SetData calls, so any
        ''' DataChanged raised while loading values is not processed as a user edit.
        ''' </summary>
        Private Sub AddHandlerProcess()

            ' Handlers are attached with AddHandler rather than Handles, which keeps them inactive
            ' until this method runs.
            AddHandler ctlPrintFunctionEnable.DataChanged, AddressOf ctlPrintFunctionEnable_DataChanged
            AddHandler ctlNetBiosName.DataChanged, AddressOf ctlNetBiosName_DataChanged
            AddHandler ctlPrintServiceName.DataChanged, AddressOf ctlPrintServiceName_DataChanged
            AddHandler ctlWorkGroup.DataChanged, AddressOf ctlWorkGroup_DataChanged
            AddHandler ctlWinsEnable.DataChanged, AddressOf ctlWinsEnable_DataChanged
            AddHandler ctlWinsAutoObtainSetting.DataChanged, AddressOf ctlWinsAutoObtainSetting_DataChanged
            AddHandler ctlPrimaryWinsServerIpAddress.DataChanged, AddressOf ctlPrimaryWinsServerIpAddress_DataChanged
            AddHandler ctlSecondaryWinsServerIpAddress.DataChanged, AddressOf ctlSecondaryWinsServerIpAddress_DataChanged
            AddHandler ctlSmbSendingEnable.DataChanged, AddressOf ctlSmbSendingEnable_DataChanged
            AddHandler ctlNtlmUserAuth.DataChanged, AddressOf ctlNtlmUserAuth_DataChanged
            AddHandler ctlNtlmSetting.DataChanged, AddressOf ctlNtlmSetting_DataChanged
            AddHandler ctlDfsSetting.DataChanged, AddressOf ctlDfsSetting_DataChanged
            AddHandler ctlDirectHosting.DataChanged, AddressOf ctlDirectHosting_DataChanged
            AddHandler ctlDefaultDomainName.DataChanged, AddressOf ctlDefaultDomainName_DataChanged
            AddHandler ctlAuthInfoQuotation.DataChanged, AddressOf ctlAuthInfoQuotation_DataChanged
            AddHandler ctlAuthInfoRegister.DataChanged, AddressOf ctlAuthInfoRegister_DataChanged
            AddHandler ctlWinsNodeTypeSetting.DataChanged, AddressOf ctlWinsNodeTypeSetting_DataChanged
            AddHandler ctlSmbServerEnable.DataChanged, AddressOf ctlSmbServerEnable_DataChanged
            AddHandler ctlSmbProtocol.DataChanged, AddressOf ctlSmbProtocol_DataChanged
            AddHandler ctlSmbFileSharing.DataChanged, AddressOf ctlSmbFileSharing_DataChanged
            AddHandler ctlClientSmbMsgSigningSetting.DataChanged, AddressOf ctlClientSmbMsgSigningSetting_DataChanged
            AddHandler ctlServerSmbMsgSigningSetting.DataChanged, AddressOf ctlServerSmbMsgSigningSetting_DataChanged
            AddHandler ctlSmbBrowsing.DataChanged, AddressOf ctlSmbBrowsing_DataChanged

        End Sub

        ''' <summary>
        ''' Handlers follow one pattern: refresh any dependent enable state, then pass the matching
        ''' TypeAdminSetting constant with the parameter and device info to DataChengedProcess.
        ''' </summary>
        Private Sub ctlPrintFunctionEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            ' The enable state is refreshed from the checkbox before the shared change processing
            ' runs.
            SetControlEnable(ctlPrintFunctionEnable.chkData_Acs.Checked)
            ' The constant must name this same editor, because the helper uses it to identify
            ' which setting changed.
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlPrintFunctionEnable, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlNetBiosName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlNetBiosName, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlPrintServiceName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlPrintServiceName, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlWorkGroup_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWorkGroup, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlWinsEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWinsEnable, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlWinsAutoObtainSetting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWinsAutoObtainSetting, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlPrimaryWinsServerIpAddress_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlSecondaryWinsServerIpAddress_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress, m_ParameterInfo, m_DeviceInfo)

        End Sub

        ''' <summary>
        ''' Changing SMB sending also re-evaluates whether the browsing editor can be edited, before
        ''' the change itself is processed.
        ''' </summary>
        Private Sub ctlSmbSendingEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            'V6.5.10.22027.3　Verflist　C015	No.25 Start
            SetControlEnableSmbBrowsing()
            'V6.5.10.22027.3　Verflist　C015	No.25 End
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSmbSendingEnable, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlNtlmUserAuth_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlNtlmUserAuth, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlDfsSetting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlDfsSetting, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlNtlmSetting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlNtlmSetting, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlDirectHosting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlDirectHosting, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlWinsNodeTypeSetting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWinsNodeTypeSetting, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlDefaultDomainName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlDefaultDomainName, m_ParameterInfo, m_DeviceInfo)

        End Sub

        ''' <summary>
        ''' Changing the quotation setting first toggles the register editor, then records the
        ''' change.
        ''' </summary>
        Private Sub ctlAuthInfoQuotation_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            ' Passes the new checkbox state, so unchecking quotation disables the register editor
            ' at once.
            SetControlEnableAuthInfoQuotation(ctlAuthInfoQuotation.chkData_Acs.Checked)
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlAuthInfoQuotation, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlAuthInfoRegister_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlAuthInfoRegister, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlSmbServerEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSmbServerEnable, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlSmbProtocol_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSmbProtocol, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlSmbFileSharing_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSmbFileSharing, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlClientSmbMsgSigningSetting_DataChanged(ByVal sender As Object, ByVal e As EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlClientSmbMsgSigningSetting, m_ParameterInfo, m_DeviceInfo)

        End Sub

        Private Sub ctlServerSmbMsgSigningSetting_DataChanged(ByVal sender As Object, ByVal e As EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlServerSmbMsgSigningSetting, m_ParameterInfo, m_DeviceInfo)

        End Sub

        ''' <summary>
        ''' Browsing changes only reach the helper while the editor is enabled, that is, while SMB
        ''' sending is checked.
        ''' </summary>
        Private Sub ctlSmbBrowsing_DataChanged(ByVal sender As Object, ByVal e As EventArgs)

            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSmbBrowsing, m_ParameterInfo, m_DeviceInfo)

        End Sub

#End Region

#Region " Windows フォームのコード "

        ''' <summary>
        ''' Values are loaded on Load rather than in the constructor, so the list view and handlers
        ''' are built when the form is first shown.
        ''' </summary>
        Private Sub MfpSmbSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles MyBase.Load

            ' Runs the whole load sequence: values, list rows, enable states, category review,
            ' then handler wiring.
            ObjectToGUI()

        End Sub

#End Region

#Region " Public Method "

        ''' <summary>
        ''' ReviewSubItem
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function ReviewSubItem() As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            ' Returns the helper's edit flag for the category list, using the same -1 argument as
            ' the review at the end of ObjectToGUI.
            Return myControl.ReviewSubItem_Category(-1)
        End Function

#End Region

    End Class

End Namespace
