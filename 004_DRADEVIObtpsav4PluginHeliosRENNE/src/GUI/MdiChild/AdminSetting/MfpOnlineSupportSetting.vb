' Lets the six text values of the device's general contact data be edited, from site name to
' online help URL. Each value is a row in the settings list with its own text editor underneath.
' Construction builds the controls and a Common.CControl bound to the list. Load fills every
' editor from the device data, builds the rows in a fixed order, and hooks the editors' change
' events last. Selecting a row shows its editor, and a change is mapped back to its setting type
' by position. GUIToObject copies all six values into a settings object the caller passes.
Namespace GUI.MdiChild.AdminSetting
    ''' <summary>
    ''' Admin-setting screen of node AdminOnLineSupportType (OnlineSupportSetting). It holds the list of
    ''' settings (Common.CControl, which reads the editors through
    ''' Common.Process.COnlineSupportSetting), one editor per setting (shown for the selected row), and
    ''' the device values read into the editors and written back by GUIToObject.
    ''' </summary>
    Public Class MfpOnlineSupportSetting
        Inherits AbstractMfpView

        Friend lstSetting As System.Windows.Forms.ListView
        Friend grpSetting As System.Windows.Forms.GroupBox
        Friend ToolTip1 As System.Windows.Forms.ToolTip
        Friend ctlSiteName As UserControl.UCtlAdminText
        Friend ctlSiteInfo As UserControl.UCtlAdminText
        Friend ctlProductURL As UserControl.UCtlAdminText
        Friend ctlCorpURL As UserControl.UCtlAdminText
        Friend ctlSupplyInfo As UserControl.UCtlAdminText
        Friend ctlOnlineURL As UserControl.UCtlAdminText

        Private myControl As Common.CControl
        Private myTypeList() As Common.CConst.TypeAdminSetting
        ''' <summary>
        ''' Starts at -1 and is never changed in this class; it is only handed to the CControl
        ''' constructor.
        ''' </summary>
        Private myIndex As Integer = -1

        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            InitializeComponent()
            ' Must follow InitializeComponent, since CControl and CFormUtility receive lstSetting
            ' and ToolTip1, which are created there.
            myInit()
        End Sub

        Private Sub InitializeComponent()
            Me.ToolTip1 = New System.Windows.Forms.ToolTip()
            Me.lstSetting = New System.Windows.Forms.ListView()
            Me.grpSetting = New System.Windows.Forms.GroupBox()
            Me.SuspendLayout()
            Me.lstSetting.Name = "lstSetting"
            Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
            Me.lstSetting.Height = 200
            Me.grpSetting.Name = "grpSetting"
            Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlSiteName = New UserControl.UCtlAdminText()
            Me.ctlSiteName.Name = "ctlSiteName"
            Me.ctlSiteName.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlSiteName.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlSiteName)
            Me.ctlSiteInfo = New UserControl.UCtlAdminText()
            Me.ctlSiteInfo.Name = "ctlSiteInfo"
            Me.ctlSiteInfo.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlSiteInfo.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlSiteInfo)
            Me.ctlProductURL = New UserControl.UCtlAdminText()
            Me.ctlProductURL.Name = "ctlProductURL"
            Me.ctlProductURL.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlProductURL.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlProductURL)
            Me.ctlCorpURL = New UserControl.UCtlAdminText()
            Me.ctlCorpURL.Name = "ctlCorpURL"
            Me.ctlCorpURL.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlCorpURL.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlCorpURL)
            Me.ctlSupplyInfo = New UserControl.UCtlAdminText()
            Me.ctlSupplyInfo.Name = "ctlSupplyInfo"
            Me.ctlSupplyInfo.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlSupplyInfo.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlSupplyInfo)
            Me.ctlOnlineURL = New UserControl.UCtlAdminText()
            Me.ctlOnlineURL.Name = "ctlOnlineURL"
            Me.ctlOnlineURL.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlOnlineURL.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlOnlineURL)
            Me.Controls.Add(Me.grpSetting)
            Me.Controls.Add(Me.lstSetting)
            Me.Name = "MfpOnlineSupportSetting"
            Me.ClientSize = New System.Drawing.Size(560, 480)
            Me.ResumeLayout(False)
        End Sub

        Private Sub myInit()
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminOnLineSupportType, m_ParameterInfo, m_DeviceInfo)
            myControl.InitListView(22, False)
        End Sub

        Private Sub MfpOnlineSupportSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ObjectToGUI()
        End Sub

        ''' <summary>The device's values into the editors, then the list; changes are handled only after.</summary>
        Private Sub ObjectToGUI()
            ' All six editors are filled before any DataChanged handler is attached, so these
            ' SetData calls never reach Editor_DataChanged.
            ctlSiteName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.SiteName)
            ctlSiteInfo.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.Info)
            ctlProductURL.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.ProductHelpUrl)
            ctlCorpURL.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.CorpUrl)
            ctlSupplyInfo.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.SupplyInfo)
            ctlOnlineURL.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.OnlineHelpUrl)
            AddHandler lstSetting.SelectedIndexChanged, AddressOf lstSetting_SelectedIndexChanged
            InitForm()
            ' The returned edit flag is dropped here; the public ReviewSubItem returns the result
            ' of the same call.
            myControl.ReviewSubItem(-1)
            AddHandler ctlSiteName.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlSiteInfo.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlProductURL.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlCorpURL.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlSupplyInfo.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlOnlineURL.DataChanged, AddressOf Editor_DataChanged
        End Sub

        Private Sub InitForm()
            ' Reset to Nothing and handed to each CreateViewSubItem call. The selection handler
            ' indexes it by list row, and Editor_DataChanged by editor position.
            myTypeList = Nothing
            myControl.BeginUpdateListView()
            ' The order of these six calls must match the order of myEditors, as long as each call
            ' adds one entry to myTypeList. For example, ctlCorpURL is fourth both here and in
            ' myEditors, so a change from it gives index 3, and myTypeList(3) is
            ' TypeAdminSetting.ctlCorpURL.
            myControl.CreateViewSubItem("ColumnName_SiteName", Common.CConst.TypeAdminSetting.ctlSiteName, myTypeList)
            myControl.CreateViewSubItem("ColumnName_SiteInfo", Common.CConst.TypeAdminSetting.ctlSiteInfo, myTypeList)
            myControl.CreateViewSubItem("ColumnName_ProductURL", Common.CConst.TypeAdminSetting.ctlProductURL, myTypeList)
            myControl.CreateViewSubItem("ColumnName_CorpURL", Common.CConst.TypeAdminSetting.ctlCorpURL, myTypeList)
            myControl.CreateViewSubItem("ColumnName_SupplyInfo", Common.CConst.TypeAdminSetting.ctlSupplyInfo, myTypeList)
            myControl.CreateViewSubItem("ColumnName_OnlineURL", Common.CConst.TypeAdminSetting.ctlOnlineURL, myTypeList)
            myControl.EndUpdateListView()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            If lstSetting.SelectedIndices.Count > 0 Then
                ' Every control in the group box is hidden first, so only what VisibleTargetPanel
                ' then shows stays visible.
                For Each objEditor As System.Windows.Forms.Control In grpSetting.Controls
                    objEditor.Visible = False
                Next
                ' With several rows selected, only the first selected index decides which editor
                ' is shown.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ''' <summary>An editor changed: its setting (named as the editor's type) goes through CControl.</summary>
        Private Sub Editor_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Array.IndexOf gives the sender's position in myEditors. A sender that is not in the
            ' array gives -1, and indexing myTypeList with it throws IndexOutOfRangeException.
            Dim enmType As Common.CConst.TypeAdminSetting = myTypeList(Array.IndexOf(myEditors, sender))
            myControl.DataChengedProcess(enmType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private ReadOnly Property myEditors() As Object()
            Get
                ' A new array is built on each read, and its order is the lookup key that
                ' Editor_DataChanged uses against myTypeList.
                Return New Object() {ctlSiteName, ctlSiteInfo, ctlProductURL, ctlCorpURL, ctlSupplyInfo, ctlOnlineURL}
            End Get
        End Property

        ''' <summary>The editors' values into objDeviceAdminSetting.</summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' Each editor writes into the matching contact field of the object the caller passes,
            ' not into m_DeviceInfo.
            ctlSiteName.GetData(objDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.SiteName)
            ctlSiteInfo.GetData(objDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.Info)
            ctlProductURL.GetData(objDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.ProductHelpUrl)
            ctlCorpURL.GetData(objDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.CorpUrl)
            ctlSupplyInfo.GetData(objDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.SupplyInfo)
            ctlOnlineURL.GetData(objDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.OnlineHelpUrl)
        End Sub

        Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            Return myControl.ReviewSubItem(-1)
        End Function

    End Class
End Namespace
