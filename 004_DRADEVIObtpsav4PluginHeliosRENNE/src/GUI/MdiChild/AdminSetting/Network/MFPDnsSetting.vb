' Shows and edits a device's DNS admin settings as a list of items, where each item is backed by
' one of ten user controls that all share the same display area. On form load, ObjectToGUI copies
' the current values from m_DeviceInfo.DeviceData into the controls, then InitForm builds the list
' rows, then the DataChanged handlers are attached. Picking a row hides every control and asks
' myControl to show the panel for the setting type recorded for that row. Each edit is forwarded
' to myControl.DataChengedProcess with its setting type. GUIToObject copies the control values
' into a caller-supplied admin-setting object, and ReviewSubItem reports the edit state through
' myControl.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace GUI.MdiChild.AdminSetting.Network
''' <summary>
''' The base view supplies m_DeviceInfo and m_ParameterInfo through its constructor, and every
''' method here reads the device data and parameters from those two members.
''' </summary>
Public Class MfpDnsSetting
    Inherits DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AbstractMfpView

    ''' <summary>
    ''' Created in myInit, with its title taken from m_ParameterInfo.
    ''' </summary>
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Shared helper bound to lstSetting; every list-view build, panel switch, change notification
    ''' and edit-state query in this view goes through it, so it must exist before any of them runs.
    ''' </summary>
    Private myControl As CControl

    ''' <summary>
    ''' Holds the setting types passed with each CreateViewSubItem call; the selection handler reads
    ''' position i as the type for list row i. It stays Nothing until InitForm has run.
    ''' </summary>
    Private myTypeList() As CConst.TypeAdminSetting

#Region "初期化"

    ''' <summary>
    ''' The base constructor must run first so that m_DeviceInfo and m_ParameterInfo are set.
    ''' InitializeComponent must run before myInit, because myInit uses lstSetting, ToolTip1, the
    ''' title labels and all ten setting controls.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call myInit()

    End Sub

    ''' <summary>
    ''' Builds the helper objects and styles the form, but loads no device values; those are copied
    ''' at Load time by ObjectToGUI.
    ''' </summary>
    Private Sub myInit()

        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        ' myControl must be created before InitControl and InitListView are called on it below. It
        ' is given the DeviceDataB02 admin setting, while ObjectToGUI reads from DeviceData.
        myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)
        CFormUtility.SetControlStyle(Me, ToolTip1)
        'タイトルの文字色、背景色、罫線色を決定
        CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

        ' コントロール情報の表示
        Call myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDnsType, m_ParameterInfo, Nothing)
        ' 機能に属する項目画面設定初期化
        Call AllInitialize()
        ' リストビュー初期化
        Call myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' DNS設定の初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()

        ' リストビュー更新開始
        Call myControl.BeginUpdateListView()

        ' ●●以下設定項目一覧に表示する項目を設定してください。●●
        Call myControl.CreateViewSubItem("ColumnName_DnsHostName", CConst.TypeAdminSetting.ctlDnsHostName, myTypeList)
        ' Keep these ten calls in step with AllOff, AllInitialize, AddHandlerProcess, ObjectToGUI
        ' and GUIToObject. Each of those lists the same ten controls, so a control added here but
        ' missing from AllOff would stay visible under the others.
        Call myControl.CreateViewSubItem("ColumnName_DnsDomainAutoObtain", CConst.TypeAdminSetting.ctlDnsDomainAutoObtain, myTypeList)
        Call myControl.CreateViewSubItem("ColumnName_DnsSearchDomainAutoObtain", CConst.TypeAdminSetting.ctlDnsSearchDomainAutoObtain, myTypeList)
        Call myControl.CreateViewSubItem("ColumnName_DnsServerAutoObtain", CConst.TypeAdminSetting.ctlDnsServerAutoObtain, myTypeList)
        Call myControl.CreateViewSubItem("ColumnName_Ipv6DnsServerAutoObtain", CConst.TypeAdminSetting.ctlIpv6DnsServerAutoObtain, myTypeList)
        Call myControl.CreateViewSubItem("ColumnName_DNSServerSetting1", CConst.TypeAdminSetting.ctlDNSServerSetting1, myTypeList)
        Call myControl.CreateViewSubItem("ColumnName_DNSServerSetting2", CConst.TypeAdminSetting.ctlDNSServerSetting2, myTypeList)
        Call myControl.CreateViewSubItem("ColumnName_DNSServerSetting3", CConst.TypeAdminSetting.ctlDNSServerSetting3, myTypeList)
        Call myControl.CreateViewSubItem("ColumnName_DynamicDnsSetting", CConst.TypeAdminSetting.ctlDynamicDnsSetting, myTypeList)
        Call myControl.CreateViewSubItem("ColumnName_Llmnr", CConst.TypeAdminSetting.ctlLlmnr, myTypeList)

        ' リストビュー更新処理の完了
        Call myControl.EndUpdateListView()

    End Sub

#End Region

#Region "コントロール情報の表示"
    ''' <summary>
    ''' オブジェクトからGUIに設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()

        ' ●●以下にGUIコントロールへのデータ設定処理を記述してください。●●
        ctlDnsHostName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.HostName, _
                               m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DomainName, _
                               m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DnsSearchDomainList(0).DomainName, _
                               m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DnsSearchDomainList(1).DomainName, _
                               m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DnsSearchDomainList(2).DomainName)
        ' The host-name control above reads search domains 0, 1 and 2, so DnsSearchDomainList must
        ' hold at least three entries or the indexing throws before any later control is filled.
        ctlDnsDomainAutoObtain.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsDnsDomainAutoObtain)
        ctlDnsSearchDomainAutoObtain.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsDnsSearchDomainAutoObtain)
        ctlDnsServerAutoObtain.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsDnsServerAutoObtain)
        ctlIpv6DnsServerAutoObtain.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsIpv6DnsServerAutoObtain)
        ' Server settings 1 to 3 map to DNSServerList entries 0 to 2, so that list also needs at
        ' least three entries.
        ctlDNSServerSetting1.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DNSServerList(0).IpAddress)
        ctlDNSServerSetting2.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DNSServerList(1).IpAddress)
        ctlDNSServerSetting3.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DNSServerList(2).IpAddress)
        ctlDynamicDnsSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsDynamicDnsSetting)
        ctlLlmnr.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsLlmnr)

        ' The rows are built only after the values are in place, and the handlers are attached
        ' last. Because of this order, any DataChanged raised by the SetData calls above reaches
        ' none of this view's handlers, so loading does not count as an edit.
        InitForm()

        ' ハンドラ追加処理をコールします。
        Call AddHandlerProcess()

    End Sub

    ''' <summary>
    ''' GUIの内容をオブジェクトへ設定
    ''' </summary>
    ''' <param name="objDeviceAdminSetting"></param>
    ''' <remarks></remarks>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As Device.CDeviceAdminSetting)

        ' ●●以下にオブジェクトへのデータ設定処理を記述してください。●●
        ctlDnsHostName.GetData(objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.HostName, _
                               objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DomainName, _
                               objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DnsSearchDomainList(0).DomainName, _
                               objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DnsSearchDomainList(1).DomainName, _
                               objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DnsSearchDomainList(2).DomainName)
        ' GUIToObject mirrors ObjectToGUI field for field but writes into the object passed in
        ' rather than m_DeviceInfo. The host-name control fills its five fields through GetData
        ' arguments, and the four flags here are plain assignments.
        objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsDnsDomainAutoObtain = ctlDnsDomainAutoObtain.GetData
        objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsDnsSearchDomainAutoObtain = ctlDnsSearchDomainAutoObtain.GetData
        objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsDnsServerAutoObtain = ctlDnsServerAutoObtain.GetData
        objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsIpv6DnsServerAutoObtain = ctlIpv6DnsServerAutoObtain.GetData
        ' Each server control writes its address into the list entry with the same index used by
        ' ObjectToGUI, so setting 2 always reads and writes entry 1.
        ctlDNSServerSetting1.GetData(objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DNSServerList(0).IpAddress)
        ctlDNSServerSetting2.GetData(objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DNSServerList(1).IpAddress)
        ctlDNSServerSetting3.GetData(objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DNSServerList(2).IpAddress)
        objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsDynamicDnsSetting = ctlDynamicDnsSetting.GetData
        objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsLlmnr = ctlLlmnr.GetData

    End Sub

#End Region

#Region "リストビューのアイテムを押したときの動作"
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles lstSetting.SelectedIndexChanged

        ' Changing the selection in a WinForms ListView can raise this event while nothing is
        ' selected. That case is skipped, so the last shown panel stays visible instead of all
        ' panels being hidden.
        If (lstSetting.SelectedIndices.Count > 0) Then
            ' 選択した項目のグループ表示パネルを表示
            Call AllOff()
            ' Only the first selected row is used. Its index is looked up in myTypeList, so the
            ' row order built in InitForm decides which panel appears; for example, the first row
            ' maps to whatever type the first CreateViewSubItem call recorded.
            Call myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
        End If

    End Sub

#End Region

#Region "UserControlの表示・非表示"
    ''' <summary>
    ''' UserControlをすべて表示しない
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllOff()

        ' ●●以下に追加したUserControlを記述してください。●●
        ctlDnsHostName.Visible = False
        ' Every control is hidden first, so only the one panel that VisibleTargetPanel then shows
        ' stays visible, even though all ten fill the same area.
        ctlDnsDomainAutoObtain.Visible = False
        ctlDnsSearchDomainAutoObtain.Visible = False
        ctlDnsServerAutoObtain.Visible = False
        ctlIpv6DnsServerAutoObtain.Visible = False
        ctlDNSServerSetting1.Visible = False
        ctlDNSServerSetting2.Visible = False
        ctlDNSServerSetting3.Visible = False
        ctlDynamicDnsSetting.Visible = False
        ctlLlmnr.Visible = False

    End Sub

#End Region

#Region "初期化"
    ''' <summary>
    ''' 機能に属する項目をFillDock
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllInitialize()

        ' ●●以下に追加したUserControlを記述してください。●●
        ctlDnsHostName.Dock = DockStyle.Fill
        ' All ten controls fill the same parent area, so whichever one is visible takes the whole
        ' area. Without Fill, a shown panel would keep its designer size and position.
        ctlDnsDomainAutoObtain.Dock = DockStyle.Fill
        ctlDnsSearchDomainAutoObtain.Dock = DockStyle.Fill
        ctlDnsServerAutoObtain.Dock = DockStyle.Fill
        ctlIpv6DnsServerAutoObtain.Dock = DockStyle.Fill
        ctlDNSServerSetting1.Dock = DockStyle.Fill
        ctlDNSServerSetting2.Dock = DockStyle.Fill
        ctlDNSServerSetting3.Dock = DockStyle.Fill
        ctlDynamicDnsSetting.Dock = DockStyle.Fill
        ctlLlmnr.Dock = DockStyle.Fill

    End Sub

#End Region

#Region "データ変更通知"
    ''' <summary>
    ''' データ設定用のハンドラを追加
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddHandlerProcess()

        ' ●●以下にデータ変更イベントを追加するコードを記述してください。●●
        AddHandler ctlDnsHostName.DataChanged, AddressOf ctlDnsHostName_DataChanged
        ' Each control gets its own handler, so the setting type passed on is fixed by which
        ' control raised the event; sender and e are not used.
        AddHandler ctlDnsDomainAutoObtain.DataChanged, AddressOf ctlDnsDomainAutoObtain_DataChanged
        AddHandler ctlDnsSearchDomainAutoObtain.DataChanged, AddressOf ctlDnsSearchDomainAutoObtain_DataChanged
        AddHandler ctlDnsServerAutoObtain.DataChanged, AddressOf ctlDnsServerAutoObtain_DataChanged
        AddHandler ctlIpv6DnsServerAutoObtain.DataChanged, AddressOf ctlIpv6DnsServerAutoObtain_DataChanged
        AddHandler ctlDNSServerSetting1.DataChanged, AddressOf ctlDNSServerSetting1_DataChanged
        AddHandler ctlDNSServerSetting2.DataChanged, AddressOf ctlDNSServerSetting2_DataChanged
        AddHandler ctlDNSServerSetting3.DataChanged, AddressOf ctlDNSServerSetting3_DataChanged
        AddHandler ctlDynamicDnsSetting.DataChanged, AddressOf ctlDynamicDnsSetting_DataChanged
        AddHandler ctlLlmnr.DataChanged, AddressOf ctlLlmnr_DataChanged

    End Sub

    ''' <summary>
    ''' ホスト名　にデータ変更通知イベントを追加します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlDnsHostName_DataChanged(ByVal sender As Object, ByVal e As EventArgs)

        ' The helper receives the changed setting type together with the current parameters and
        ' device info. What it does with them is up to myControl; this view only reports which
        ' item changed.
        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDnsHostName, m_ParameterInfo, m_DeviceInfo)

    End Sub

    ''' <summary>
    ''' DNSドメイン名を自動取得するにデータ変更通知イベントを追加します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlDnsDomainAutoObtain_DataChanged(ByVal sender As Object, ByVal e As EventArgs)

        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDnsDomainAutoObtain, m_ParameterInfo, m_DeviceInfo)

    End Sub

    ''' <summary>
    ''' DNS検索ドメイン名自動取得設定を表示する(&B)にデータ変更通知イベントを追加します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlDnsSearchDomainAutoObtain_DataChanged(ByVal sender As Object, ByVal e As EventArgs)

        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDnsSearchDomainAutoObtain, m_ParameterInfo, m_DeviceInfo)

    End Sub

    ''' <summary>
    ''' DNSサーバの自動取得するにデータ変更通知イベントを追加します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlDnsServerAutoObtain_DataChanged(ByVal sender As Object, ByVal e As EventArgs)

        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDnsServerAutoObtain, m_ParameterInfo, m_DeviceInfo)

    End Sub

    ''' <summary>
    ''' DNSサーバの自動取得(IPv6)を表示するにデータ変更通知イベントを追加します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlIpv6DnsServerAutoObtain_DataChanged(ByVal sender As Object, ByVal e As EventArgs)

        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIpv6DnsServerAutoObtain, m_ParameterInfo, m_DeviceInfo)

    End Sub
    ''' <summary>
    ''' DNSサーバ設定1にデータ変更通知イベントを追加します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlDNSServerSetting1_DataChanged(ByVal sender As Object, ByVal e As EventArgs)

        ' Each of the three server slots reports its own setting type, so an edit in slot 1 is
        ' never reported as slot 2 or 3.
        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDNSServerSetting1, m_ParameterInfo, m_DeviceInfo)

    End Sub

    ''' <summary>
    ''' DNSサーバ設定2にデータ変更通知イベントを追加します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlDNSServerSetting2_DataChanged(ByVal sender As Object, ByVal e As EventArgs)

        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDNSServerSetting2, m_ParameterInfo, m_DeviceInfo)

    End Sub

    ''' <summary>
    ''' DNSサーバ設定3にデータ変更通知イベントを追加します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlDNSServerSetting3_DataChanged(ByVal sender As Object, ByVal e As EventArgs)

        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDNSServerSetting3, m_ParameterInfo, m_DeviceInfo)

    End Sub

    ''' <summary>
    ''' DynamicDNSを設定するにデータ変更通知イベントを追加します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlDynamicDnsSetting_DataChanged(ByVal sender As Object, ByVal e As EventArgs)

        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDynamicDnsSetting, m_ParameterInfo, m_DeviceInfo)

    End Sub

    ''' <summary>
    ''' LLMNR設定を表示する(&B) にデータ変更通知イベントを追加します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlLlmnr_DataChanged(ByVal sender As Object, ByVal e As EventArgs)

        ' This is the last of the ten forwarders. A new control needs a handler like this one and
        ' a matching AddHandler line in AddHandlerProcess, or its edits are never reported.
        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLlmnr, m_ParameterInfo, m_DeviceInfo)

    End Sub

#End Region

#Region "フォームロード処理"

    ''' <summary>
    ''' フォームロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MfpAdminSetting_Load(sender As Object, e As EventArgs) _
     Handles MyBase.Load

        ' オブジェクトのデータをGUIに設定
        Call ObjectToGUI()

    End Sub

#End Region

#Region "項目が編集状態かを判断する"
    ''' <summary>
    ''' 項目が編集状態かを判断する
    ''' </summary>
    ''' <returns>CEnumDefine.EEditFlag</returns>
    ''' <remarks></remarks>
    Public Function ReviewSubItem() As Device.Common.CEnumDefine.EEditFlag

        ' The edit state is decided entirely by myControl, so this view keeps no edit flag of its
        ' own.
        Return myControl.ReviewSubItem(-1)

    End Function

#End Region

End Class
End Namespace
