' Shows the device's FTP client, FTP server and proxy settings as list rows with a single editor
' area below, and writes edited values back into an admin-setting object. The constructor builds
' hidden editors and a Common.CControl over the list. The Load event then copies device values
' into the editors, builds the rows, and only afterwards subscribes to editor changes. Selecting a
' row hides every editor and has CControl show the one for that row's type, and an editor change
' is matched to its type by position and handed to CControl. Row index and editor position both
' index myTypeList, so the row order in InitForm and the order in myEditors must stay identical.
Namespace GUI.MdiChild.AdminSetting.Network
    ''' <summary>
    ''' Admin-setting screen of node AdminFtpType (FtpSetting). It holds the list of settings
    ''' (Common.CControl, which reads the editors through Common.Process.Network.CFtpSetting), one
    ''' editor per setting (shown for the selected row), and the device values read into the editors and
    ''' written back by GUIToObject.
    ''' </summary>
    Public Class MfpFtpSetting
        Inherits AbstractMfpView

        ''' <summary>
        ''' Each row's index is also an index into myTypeList; that is how a selection becomes a
        ''' setting type.
        ''' </summary>
        Friend lstSetting As System.Windows.Forms.ListView
        ''' <summary>
        ''' Parent of every editor; the selection handler hides all of its children, so any control
        ''' added here takes part in that hiding.
        ''' </summary>
        Friend grpSetting As System.Windows.Forms.GroupBox
        Friend ToolTip1 As System.Windows.Forms.ToolTip
        Friend ctlProxyServerAddress As UserControl.UCtlAdminText
        Friend ctlProxyPortNo As UserControl.UCtlAdminText
        Friend ctlFtpSending As UserControl.UCtlAdminCheck
        Friend ctlFtpPortNo As UserControl.UCtlAdminText
        Friend ctlFtpTimeOut As UserControl.UCtlAdminText
        Friend ctlFtpServer As UserControl.UCtlAdminCheck
        Friend ctlAdminFtpPrintPassword As UserControl.UCtlAdminPasswordReInput
        Friend ctlPortCommandSecurity As UserControl.UCtlAdminCheck
        Friend ctlCommandProhibition As UserControl.UCtlAdminCombo

        Private myControl As Common.CControl
        ''' <summary>
        ''' Setting types in row order. InitForm resets it to Nothing before CreateViewSubItem fills
        ''' it, and both event handlers read it by position.
        ''' </summary>
        Private myTypeList() As Common.CConst.TypeAdminSetting
        ''' <summary>
        ''' Handed to CControl with its initial -1; this class never assigns it again.
        ''' </summary>
        Private myIndex As Integer = -1

        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            ' myInit reads m_DeviceInfo and m_ParameterInfo, which this class never assigns, so
            ' the base constructor runs first.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            InitializeComponent()
            ' Must follow InitializeComponent: CControl is given lstSetting and ToolTip1, which
            ' are Nothing until the controls are created.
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
            Me.ctlProxyServerAddress = New UserControl.UCtlAdminText()
            Me.ctlProxyServerAddress.Name = "ctlProxyServerAddress"
            Me.ctlProxyServerAddress.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlProxyServerAddress.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlProxyServerAddress)
            Me.ctlProxyPortNo = New UserControl.UCtlAdminText()
            Me.ctlProxyPortNo.Name = "ctlProxyPortNo"
            Me.ctlProxyPortNo.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlProxyPortNo.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlProxyPortNo)
            Me.ctlFtpSending = New UserControl.UCtlAdminCheck()
            Me.ctlFtpSending.Name = "ctlFtpSending"
            Me.ctlFtpSending.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlFtpSending.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlFtpSending)
            Me.ctlFtpPortNo = New UserControl.UCtlAdminText()
            Me.ctlFtpPortNo.Name = "ctlFtpPortNo"
            Me.ctlFtpPortNo.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlFtpPortNo.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlFtpPortNo)
            Me.ctlFtpTimeOut = New UserControl.UCtlAdminText()
            Me.ctlFtpTimeOut.Name = "ctlFtpTimeOut"
            Me.ctlFtpTimeOut.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlFtpTimeOut.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlFtpTimeOut)
            Me.ctlFtpServer = New UserControl.UCtlAdminCheck()
            Me.ctlFtpServer.Name = "ctlFtpServer"
            Me.ctlFtpServer.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlFtpServer.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlFtpServer)
            Me.ctlAdminFtpPrintPassword = New UserControl.UCtlAdminPasswordReInput()
            Me.ctlAdminFtpPrintPassword.Name = "ctlAdminFtpPrintPassword"
            Me.ctlAdminFtpPrintPassword.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlAdminFtpPrintPassword.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlAdminFtpPrintPassword)
            Me.ctlPortCommandSecurity = New UserControl.UCtlAdminCheck()
            Me.ctlPortCommandSecurity.Name = "ctlPortCommandSecurity"
            Me.ctlPortCommandSecurity.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlPortCommandSecurity.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlPortCommandSecurity)
            Me.ctlCommandProhibition = New UserControl.UCtlAdminCombo()
            Me.ctlCommandProhibition.Name = "ctlCommandProhibition"
            Me.ctlCommandProhibition.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlCommandProhibition.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlCommandProhibition)
            Me.Controls.Add(Me.grpSetting)
            Me.Controls.Add(Me.lstSetting)
            Me.Name = "MfpFtpSetting"
            Me.ClientSize = New System.Drawing.Size(560, 480)
            Me.ResumeLayout(False)
        End Sub

        Private Sub myInit()
            ' All later list, panel and change calls go through this single instance, which gets
            ' the form, the device's DeviceDataB02 admin setting, the list and myIndex.
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            ' Identifies this screen to CControl by its tree node type, together with the
            ' parameter and device info.
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFtpType, m_ParameterInfo, m_DeviceInfo)
            myControl.InitListView(22, False)
        End Sub

        Private Sub MfpFtpSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' Values are filled at Load rather than in the constructor, so editors, list and
            ' CControl all exist before any value arrives.
            ObjectToGUI()
        End Sub

        ''' <summary>The device's values into the editors, then the list; changes are handled only after.</summary>
        Private Sub ObjectToGUI()
            ctlProxyServerAddress.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.FtpClient.Proxy.ServerAddress)
            ctlProxyPortNo.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.FtpClient.Proxy.PortNo)
            ctlFtpSending.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.FtpClient.IsEnable)
            ctlFtpPortNo.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.FtpClient.PortNo)
            ctlFtpTimeOut.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.FtpClient.TimeOut)
            ctlFtpServer.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ftpd.IsEnable)
            ctlAdminFtpPrintPassword.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ftpd.PrintPassword)
            ctlPortCommandSecurity.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ftpd.IsPortCommandSecurity)
            ctlCommandProhibition.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ftpd.CommandProhibition)
            ' Attached before InitForm, so any selection change raised while rows are built
            ' already reaches the handler.
            AddHandler lstSetting.SelectedIndexChanged, AddressOf lstSetting_SelectedIndexChanged
            InitForm()
            ' Runs once the rows exist. Its edit flag is discarded here, while the public
            ' ReviewSubItem returns the same call's result.
            myControl.ReviewSubItem(-1)
            ' Editor handlers come after every SetData and the list build, so loading device
            ' values never runs Editor_DataChanged.
            AddHandler ctlProxyServerAddress.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlProxyPortNo.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlFtpSending.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlFtpPortNo.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlFtpTimeOut.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlFtpServer.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlAdminFtpPrintPassword.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlPortCommandSecurity.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlCommandProhibition.DataChanged, AddressOf Editor_DataChanged
        End Sub

        Private Sub InitForm()
            ' The calls below fill it in order, so their sequence is the row order and must match
            ' myEditors.
            myTypeList = Nothing
            myControl.BeginUpdateListView()
            ' Row 0. The nine rows pair one to one with the nine editors in myEditors; for
            ' example, row 3 and editor index 3 are both ctlFtpPortNo.
            myControl.CreateViewSubItem("ColumnName_ProxyServerAddress", Common.CConst.TypeAdminSetting.ctlProxyServerAddress, myTypeList)
            myControl.CreateViewSubItem("ColumnName_ProxyPortNo", Common.CConst.TypeAdminSetting.ctlProxyPortNo, myTypeList)
            myControl.CreateViewSubItem("ColumnName_FtpSending", Common.CConst.TypeAdminSetting.ctlFtpSending, myTypeList)
            myControl.CreateViewSubItem("ColumnName_FtpPortNo", Common.CConst.TypeAdminSetting.ctlFtpPortNo, myTypeList)
            myControl.CreateViewSubItem("ColumnName_FtpTimeOut", Common.CConst.TypeAdminSetting.ctlFtpTimeOut, myTypeList)
            myControl.CreateViewSubItem("ColumnName_FtpServer", Common.CConst.TypeAdminSetting.ctlFtpServer, myTypeList)
            ' The type is named ctlFtpPrintPassword while the editor field is
            ' ctlAdminFtpPrintPassword; they are paired only by position 6.
            myControl.CreateViewSubItem("ColumnName_FtpPrintPassword", Common.CConst.TypeAdminSetting.ctlFtpPrintPassword, myTypeList)
            myControl.CreateViewSubItem("ColumnName_PortCommandSecurity", Common.CConst.TypeAdminSetting.ctlPortCommandSecurity, myTypeList)
            myControl.CreateViewSubItem("ColumnName_CommandProhibition", Common.CConst.TypeAdminSetting.ctlCommandProhibition, myTypeList)
            myControl.EndUpdateListView()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' A ListView also raises this when the old row is deselected and nothing is selected.
            ' That case is skipped, so the current editor stays visible.
            If lstSetting.SelectedIndices.Count > 0 Then
                For Each objEditor As System.Windows.Forms.Control In grpSetting.Controls
                    objEditor.Visible = False
                Next
                ' When several rows are selected, only the first selected index chooses the
                ' editor.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ''' <summary>An editor changed: its setting (named as the editor's type) goes through CControl.</summary>
        Private Sub Editor_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' The sender's position in myEditors indexes myTypeList; a change in ctlFtpTimeOut
            ' gives 4 and thus the fifth type, ctlFtpTimeOut. A sender not in the array gives -1,
            ' which is out of range for myTypeList.
            Dim enmType As Common.CConst.TypeAdminSetting = myTypeList(Array.IndexOf(myEditors, sender))
            myControl.DataChengedProcess(enmType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private ReadOnly Property myEditors() As Object()
            Get
                ' A new array is built on every read, in the same order as the rows from InitForm.
                Return New Object() {ctlProxyServerAddress, ctlProxyPortNo, ctlFtpSending, ctlFtpPortNo, ctlFtpTimeOut, ctlFtpServer, ctlAdminFtpPrintPassword, ctlPortCommandSecurity, ctlCommandProhibition}
            End Get
        End Property

        ''' <summary>The editors' values into objDeviceAdminSetting.</summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' Text, combo and password editors write through their argument, while check editors
            ' return a value that is assigned. The nine fields written are the ones ObjectToGUI
            ' read.
            ctlProxyServerAddress.GetData(objDeviceAdminSetting.NetworkSetting.FtpClient.Proxy.ServerAddress)
            ctlProxyPortNo.GetData(objDeviceAdminSetting.NetworkSetting.FtpClient.Proxy.PortNo)
            objDeviceAdminSetting.NetworkSetting.FtpClient.IsEnable = ctlFtpSending.GetData()
            ctlFtpPortNo.GetData(objDeviceAdminSetting.NetworkSetting.FtpClient.PortNo)
            ctlFtpTimeOut.GetData(objDeviceAdminSetting.NetworkSetting.FtpClient.TimeOut)
            objDeviceAdminSetting.NetworkSetting.Ftpd.IsEnable = ctlFtpServer.GetData()
            ctlAdminFtpPrintPassword.GetData(objDeviceAdminSetting.NetworkSetting.Ftpd.PrintPassword)
            objDeviceAdminSetting.NetworkSetting.Ftpd.IsPortCommandSecurity = ctlPortCommandSecurity.GetData()
            ctlCommandProhibition.GetData(objDeviceAdminSetting.NetworkSetting.Ftpd.CommandProhibition)
        End Sub

        Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            ' Same -1 argument that ObjectToGUI passes; the caller receives CControl's edit flag.
            Return myControl.ReviewSubItem(-1)
        End Function

    End Class
End Namespace
