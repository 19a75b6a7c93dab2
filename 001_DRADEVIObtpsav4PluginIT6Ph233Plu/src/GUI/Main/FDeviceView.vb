' Hosts one device's editing session: a function tree on the left, and in the MDI area one view
' per node type, created on first selection and cached by the type's value. LoadDevice is the one
' path that rebuilds everything: it closes the old views, makes a new CParameterInfo, rebuilds the
' tree and selects the first node, whose view then opens through AfterSelect. Writing and each
' wizard end with LoadDevice(True) when they succeed, while import edits the loaded device in
' place and leaves the write to the user. Progress and status reported from the SDK sequences may
' arrive off the UI thread and are posted to it with BeginInvoke.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace GUI.Main
    ''' <summary>
    ''' The device window (MDI parent) that CMfpLoadControl.FirstLoadDeviceSetting hands to the host.
    ''' When shown it loads the device through CMfpLoadControl.LoadDeviceSetting, builds the
    ''' function tree of the screens this plugin holds (CParameterInfo.FunctionNodeArray, labels from
    ''' FunctionStringArray, one MDI view per TreeItem in CParameterInfo's view array), opens the
    ''' chosen node's view in the MDI area, and writes through CMfpWriteControl. The menu items are
    ''' the ones the screens and CParameterInfo switch on and off.
    ''' </summary>
    Public Class FDeviceView
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' The host plugin; it supplies the folder paths, crypto key, message box title and
        ''' templates that the load, write and wizard calls need.
        ''' </summary>
        Private m_Plugin As CIT6Ph233Plugin
        ''' <summary>
        ''' The edited device. It is replaced by each successful LoadDevice and is Nothing until the
        ''' first one.
        ''' </summary>
        Private m_TargetDevice As DataObjectV751.CDevice
        ''' <summary>
        ''' Identifies the device, or the local file when IsLocalFileManagement is set. LoadDevice
        ''' takes it back from the load control.
        ''' </summary>
        Private m_TargetDeviceManagementInfo As CDeviceManagementInfo
        Private m_LogFolderPath As String = ""
        Private m_ParameterInfo As CParameterInfo
        ''' <summary>
        ''' Views by FunctionTreeNodeType value, 117 slots (0 to 116). A slot stays Nothing for node
        ''' types that have no view or have not been selected yet.
        ''' </summary>
        Private m_Views(116) As MdiChild.AbstractMfpView

        ''' <summary>Tracks copied by a track list, for pasting in this or another device window.</summary>
        Private Shared s_ClipBoardTrack As DataObjectV751.Device.UserAuth.CTrackInfoCollection
        ''' <summary>
        ''' Set together with s_ClipBoardTrack and records the management info of the device the
        ''' tracks were copied from. Being Shared, both fields are common to every device window in
        ''' the process.
        ''' </summary>
        Private Shared s_ClipBoardDeviceManagementInfo As CDeviceManagementInfo

        Friend WithEvents mnuMain As MenuStrip
        Friend WithEvents mnuFile As ToolStripMenuItem
        Friend WithEvents mnuLoadFromDevice As ToolStripMenuItem
        Friend WithEvents mnuWriteToDevice As ToolStripMenuItem
        Friend WithEvents mnuFileExportAll As ToolStripMenuItem
        Friend WithEvents mnuFileImport As ToolStripMenuItem
        Friend WithEvents mnuClose As ToolStripMenuItem
        Friend WithEvents mnuEdit As ToolStripMenuItem
        Friend WithEvents mnuEditAdd As ToolStripMenuItem
        Friend WithEvents mnuEditModify As ToolStripMenuItem
        Friend WithEvents mnuEditRemove As ToolStripMenuItem
        Friend WithEvents mnuEditCopy As ToolStripMenuItem
        Friend WithEvents mnuEditPaste As ToolStripMenuItem
        Friend WithEvents mnuEditSearch As ToolStripMenuItem
        Friend WithEvents mnuEditSetDefault As ToolStripMenuItem
        Friend WithEvents mnuView As ToolStripMenuItem
        Friend WithEvents mnuListColumnSetting As ToolStripMenuItem
        Friend WithEvents mnuTool As ToolStripMenuItem
        Friend WithEvents mnuAuthModeChange As ToolStripMenuItem
        Friend WithEvents mnuAuthRestore As ToolStripMenuItem
        Friend WithEvents mnuAuthCounterDivisionChange As ToolStripMenuItem
        Friend WithEvents mnuClearCounterTrack As ToolStripMenuItem
        Friend WithEvents pnlTool As Panel
        Friend WithEvents btnLoad_AcsD As Button
        Friend WithEvents btnWrite_AcsD As Button
        Friend WithEvents tvwFunction As TreeView
        Friend WithEvents splFunction As Splitter
        Friend WithEvents stsMain As StatusStrip
        Friend WithEvents lblStatus As ToolStripStatusLabel
        Friend WithEvents prgSequence As ToolStripProgressBar

        Public Sub New(ByVal _Plugin As CIT6Ph233Plugin)
            MyBase.New()
            ' The plugin is kept before the controls are built. LoadDevice later reads its paths
            ' and title.
            m_Plugin = _Plugin
            InitializeComponent()
        End Sub

        Private Sub InitializeComponent()
            Me.mnuMain = New MenuStrip
            Me.mnuFile = New ToolStripMenuItem("File")
            Me.mnuLoadFromDevice = New ToolStripMenuItem("Load from device")
            Me.mnuWriteToDevice = New ToolStripMenuItem("Write to device")
            Me.mnuFileExportAll = New ToolStripMenuItem("Export all...")
            Me.mnuFileImport = New ToolStripMenuItem("Import...")
            Me.mnuClose = New ToolStripMenuItem("Close")
            Me.mnuEdit = New ToolStripMenuItem("Edit")
            Me.mnuEditAdd = New ToolStripMenuItem("Add")
            Me.mnuEditModify = New ToolStripMenuItem("Modify")
            Me.mnuEditRemove = New ToolStripMenuItem("Remove")
            Me.mnuEditCopy = New ToolStripMenuItem("Copy")
            Me.mnuEditPaste = New ToolStripMenuItem("Paste")
            Me.mnuEditSearch = New ToolStripMenuItem("Search")
            Me.mnuEditSetDefault = New ToolStripMenuItem("Set default")
            Me.mnuView = New ToolStripMenuItem("View")
            Me.mnuListColumnSetting = New ToolStripMenuItem("List columns...")
            Me.mnuTool = New ToolStripMenuItem("Tools")
            Me.mnuAuthModeChange = New ToolStripMenuItem("Change authentication mode...")
            Me.mnuAuthRestore = New ToolStripMenuItem("Restore authentication settings...")
            Me.mnuAuthCounterDivisionChange = New ToolStripMenuItem("Change counter area...")
            Me.mnuClearCounterTrack = New ToolStripMenuItem("Clear track counters...")
            Me.mnuFile.DropDownItems.AddRange(New ToolStripItem() {mnuLoadFromDevice, mnuWriteToDevice, New ToolStripSeparator, mnuFileExportAll, mnuFileImport, New ToolStripSeparator, mnuClose})
            Me.mnuEdit.DropDownItems.AddRange(New ToolStripItem() {mnuEditAdd, mnuEditModify, mnuEditRemove, mnuEditCopy, mnuEditPaste, mnuEditSearch, mnuEditSetDefault})
            Me.mnuView.DropDownItems.Add(mnuListColumnSetting)
            Me.mnuTool.DropDownItems.AddRange(New ToolStripItem() {mnuAuthModeChange, mnuAuthRestore, mnuAuthCounterDivisionChange, mnuClearCounterTrack})
            Me.mnuMain.Items.AddRange(New ToolStripItem() {mnuFile, mnuEdit, mnuView, mnuTool})

            Me.pnlTool = New Panel
            Me.btnLoad_AcsD = New Button
            Me.btnWrite_AcsD = New Button
            Me.pnlTool.Dock = DockStyle.Top
            Me.pnlTool.Height = 34
            Me.btnLoad_AcsD.Name = "btnLoad_AcsD"
            Me.btnLoad_AcsD.Text = "Load"
            Me.btnLoad_AcsD.SetBounds(4, 4, 108, 26)
            Me.btnWrite_AcsD.Name = "btnWrite_AcsD"
            Me.btnWrite_AcsD.Text = "Write"
            Me.btnWrite_AcsD.SetBounds(116, 4, 108, 26)
            Me.pnlTool.Controls.Add(Me.btnLoad_AcsD)
            Me.pnlTool.Controls.Add(Me.btnWrite_AcsD)

            Me.tvwFunction = New TreeView
            Me.tvwFunction.Name = "tvwFunction"
            Me.tvwFunction.Dock = DockStyle.Left
            Me.tvwFunction.Width = 240
            Me.tvwFunction.HideSelection = False
            Me.splFunction = New Splitter
            Me.splFunction.Dock = DockStyle.Left

            Me.stsMain = New StatusStrip
            Me.lblStatus = New ToolStripStatusLabel
            Me.prgSequence = New ToolStripProgressBar
            Me.prgSequence.Maximum = 100
            Me.stsMain.Items.AddRange(New ToolStripItem() {lblStatus, prgSequence})

            Me.IsMdiContainer = True
            Me.Name = "FDeviceView"
            Me.Size = New System.Drawing.Size(1024, 720)
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.Controls.Add(Me.splFunction)
            Me.Controls.Add(Me.tvwFunction)
            Me.Controls.Add(Me.pnlTool)
            Me.Controls.Add(Me.stsMain)
            Me.Controls.Add(Me.mnuMain)
            Me.MainMenuStrip = Me.mnuMain
        End Sub

#Region "Properties set and read by the load/write controls"
        ''' <summary>
        ''' Set by the load and write controls; it shares m_TargetDevice with DeviceData.
        ''' </summary>
        Public Property TargetDevice() As DataObjectV751.CDevice
            Get
                Return m_TargetDevice
            End Get
            Set(ByVal Value As DataObjectV751.CDevice)
                m_TargetDevice = Value
            End Set
        End Property

        ''' <summary>
        ''' LoadDevice passes this to the load control and then replaces it with the info the load
        ''' control returns.
        ''' </summary>
        Public Property TargetDeviceManagementInfo() As CDeviceManagementInfo
            Get
                Return m_TargetDeviceManagementInfo
            End Get
            Set(ByVal Value As CDeviceManagementInfo)
                m_TargetDeviceManagementInfo = Value
            End Set
        End Property

        Public Property LogFolderPath() As String
            Get
                Return m_LogFolderPath
            End Get
            Set(ByVal Value As String)
                m_LogFolderPath = Value
            End Set
        End Property

        ''' <summary>The loaded device (set by CMfpLoadControl.LoadDeviceSetting).</summary>
        Public Property DeviceData() As DataObjectV751.CDevice
            Get
                ' Same field as TargetDevice, so setting either property changes both.
                Return m_TargetDevice
            End Get
            Set(ByVal Value As DataObjectV751.CDevice)
                m_TargetDevice = Value
            End Set
        End Property

        ''' <summary>The screens' shared information (Nothing until a device is loaded).</summary>
        Public ReadOnly Property ParameterInfo() As CParameterInfo
            Get
                ' Replaced by a new instance on every successful LoadDevice, so callers should not
                ' keep an old reference across a reload.
                Return m_ParameterInfo
            End Get
        End Property
#End Region

#Region "Load / tree / views"
        Private Sub FDeviceView_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
            ' The first show loads the device only when nothing was loaded before. If that load
            ' fails, the window closes instead of showing an empty tree.
            If m_ParameterInfo Is Nothing AndAlso Not LoadDevice(False) Then
                Me.Close()
            End If
        End Sub

        ''' <summary>
        ''' Loads the device (again) and rebuilds the tree and the views on the loaded data.
        ''' Returns False when the load failed (a device load has shown why; a local file that can't
        ''' be read - missing, another key - shows the load error here, as 004's window does).
        ''' </summary>
        Public Function LoadDevice(ByVal blnReload As Boolean) As Boolean
            ' blnReload is False only for the load on first show. The menu, the write and the
            ' wizards pass True.
            Dim objLoad As New MainControl.CMfpLoadControl(m_TargetDeviceManagementInfo, m_Plugin.DataFolderPath, m_LogFolderPath, m_Plugin.HelpFolderPath, m_Plugin, Me, blnReload)
            ' Reset so the bar starts from zero for this sequence's OnNextProgress reports.
            prgSequence.Value = 0
            Dim objDevice As DataObjectV751.CDevice = objLoad.LoadDeviceSetting()
            ' A failed load returns here before anything is replaced, so the previous device, tree
            ' and views stay as they were.
            If objDevice Is Nothing Then
                If m_TargetDeviceManagementInfo.IsLocalFileManagement Then
                    Dim objMessage As New Library.CMessageBox(m_Plugin.MessageBoxTitle)
                    ' The path in the message is DataFolderPath and LocalFileName joined as they
                    ' are, with no separator added.
                    objMessage.ShowErrorMsg(Me, "Message_LoadError", m_Plugin.DataFolderPath & m_TargetDeviceManagementInfo.LocalFileName)
                End If
                Return False
            End If
            m_TargetDevice = objDevice
            ' Taken from the load control rather than kept, so the window follows any change the
            ' load made to the management info.
            m_TargetDeviceManagementInfo = objLoad.DeviceManagementInfo
            ' Old views are closed before the new CParameterInfo is made, so no open view stays
            ' bound to the previous device object.
            CloseViews()
            ' This order matters. AddNode reads FunctionStringArray and fills FunctionNodeArray of
            ' this instance, and UpdateTree needs those nodes to exist.
            m_ParameterInfo = New CParameterInfo(m_TargetDeviceManagementInfo, m_Plugin.MessageBoxTitle, m_Plugin.DataFolderPath, m_Plugin.HelpFolderPath, m_TargetDevice)
            m_ParameterInfo.AbstractMfpView = m_Views
            m_ParameterInfo.FDeviceView = Me
            BuildTree()
            m_ParameterInfo.UpdateTree(m_TargetDevice, True, True, True)
            SetMenuEnabled()
            ' Selecting the first root raises AfterSelect, which opens the device information
            ' view.
            If tvwFunction.Nodes.Count > 0 Then
                tvwFunction.SelectedNode = tvwFunction.Nodes(0)
            End If
            Return True
        End Function

        ''' <summary>
        ''' The nodes of the screens this plugin holds, under their root nodes. Each node's Tag is its
        ''' FunctionTreeNodeType and it sits in CParameterInfo.FunctionNodeArray at that index.
        ''' </summary>
        Private Sub BuildTree()
            ' BeginUpdate and EndUpdate bracket the rebuild so the tree redraws once.
            tvwFunction.BeginUpdate()
            tvwFunction.Nodes.Clear()
            tvwFunction.ImageList = m_ParameterInfo.IconImageLst
            ' A Nothing parent makes a root node. Each call returns the node so its children can
            ' be added under it.
            Dim objDeviceInfo As TreeNode = AddNode(Nothing, FunctionTreeNodeType.DeviceInfoRootType)
            AddNode(objDeviceInfo, FunctionTreeNodeType.DeviceCounterType)
            Dim objAuth As TreeNode = AddNode(Nothing, FunctionTreeNodeType.AuthRootType)
            AddNode(objAuth, FunctionTreeNodeType.AuthAccountType)
            AddNode(objAuth, FunctionTreeNodeType.AuthModeServerType)
            Dim objServerGroup As TreeNode = AddNode(objAuth, FunctionTreeNodeType.AuthServerGroupInfo)
            AddNode(objServerGroup, FunctionTreeNodeType.AuthICCServerGroupInfoList)
            AddNode(objServerGroup, FunctionTreeNodeType.AuthICCServerGroupServerInfoList)
            AddNode(objServerGroup, FunctionTreeNodeType.AuthSimpleServerGroupInfoList)
            AddNode(objServerGroup, FunctionTreeNodeType.AuthSimpleServerGroupServerInfoList)
            Dim objAddress As TreeNode = AddNode(Nothing, FunctionTreeNodeType.AddressRootType)
            AddNode(objAddress, FunctionTreeNodeType.AddressSpeedDialType)
            AddNode(objAddress, FunctionTreeNodeType.AddressGroupType)
            AddNode(objAddress, FunctionTreeNodeType.AddressProgramType)
            AddNode(objAddress, FunctionTreeNodeType.AddressTitleType)
            AddNode(objAddress, FunctionTreeNodeType.AddressTextType)
            AddNode(objAddress, FunctionTreeNodeType.AddressPrefixSuffixType)
            AddNode(objAddress, FunctionTreeNodeType.AddressPageName)
            Dim objAddressVLAN As TreeNode = AddNode(Nothing, FunctionTreeNodeType.AddressRootTypeVLAN)
            AddNode(objAddressVLAN, FunctionTreeNodeType.AddressGroupTypeVLAN)
            AddNode(objAddressVLAN, FunctionTreeNodeType.AddressProgramTypeVLAN)
            Dim objBox As TreeNode = AddNode(Nothing, FunctionTreeNodeType.BoxInfo)
            AddNode(objBox, FunctionTreeNodeType.BoxList)
            Dim objAdmin As TreeNode = AddNode(Nothing, FunctionTreeNodeType.AdminRootType)
            Dim objFax As TreeNode = AddNode(objAdmin, FunctionTreeNodeType.AdminFaxRootType)
            AddNode(objFax, FunctionTreeNodeType.AdminFaxSendAuthType)
            AddNode(objFax, FunctionTreeNodeType.AdminFaxMultiLine2Type)
            Dim objPowerManage As TreeNode = AddNode(objAdmin, FunctionTreeNodeType.AdminPowerManageRootType)
            AddNode(objPowerManage, FunctionTreeNodeType.AdminSleepSettingType)
            Dim objNetwork As TreeNode = AddNode(objAdmin, FunctionTreeNodeType.AdminNetworkRootType)
            AddNode(objNetwork, FunctionTreeNodeType.AdminEMailSmtpType)
            ' Expanded so every screen is visible without opening groups.
            tvwFunction.ExpandAll()
            tvwFunction.EndUpdate()
        End Sub

        Private Function AddNode(ByVal objParent As TreeNode, ByVal enmType As FunctionTreeNodeType) As TreeNode
            ' The label comes from FunctionStringArray at the enum's value.
            Dim objNode As New TreeNode(m_ParameterInfo.FunctionStringArray(enmType))
            objNode.Tag = enmType
            objNode.NodeFont = tvwFunction.Font
            ' The image key is the enum's integer as text; for example, a type of value 5 looks
            ' for key "5". If the list has no such key, the node gets no icon.
            If m_ParameterInfo.IconImageLst IsNot Nothing AndAlso m_ParameterInfo.IconImageLst.Images.ContainsKey(CInt(enmType).ToString()) Then
                objNode.ImageKey = CInt(enmType).ToString()
                ' The same key when selected, so the icon does not change on selection.
                objNode.SelectedImageKey = objNode.ImageKey
            End If
            ' Registered by type, so other code can reach a node through
            ' CParameterInfo.FunctionNodeArray.
            m_ParameterInfo.FunctionNodeArray(enmType) = objNode
            If objParent Is Nothing Then
                tvwFunction.Nodes.Add(objNode)
            Else
                objParent.Nodes.Add(objNode)
            End If
            Return objNode
        End Function

        Private Sub tvwFunction_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles tvwFunction.AfterSelect
            ' AfterSelect can fire while the tree is being rebuilt or before anything is loaded.
            ' Without a CParameterInfo there is nothing to show.
            If e.Node Is Nothing OrElse m_ParameterInfo Is Nothing Then
                Return
            End If
            ' Tag holds the FunctionTreeNodeType set in AddNode.
            ShowView(CType(e.Node.Tag, FunctionTreeNodeType))
        End Sub

        ''' <summary>
        ''' Shows the node's view in the MDI area, creating it on first use. Returns the view, or
        ''' Nothing for a node that only groups others.
        ''' </summary>
        Public Function ShowView(ByVal enmType As FunctionTreeNodeType) As MdiChild.AbstractMfpView
            ' Recorded even for grouping nodes, which have no view.
            m_ParameterInfo.SelectedFunction = enmType
            Dim objView As MdiChild.AbstractMfpView = m_Views(enmType)
            ' A view is built again when its slot is empty or when it was disposed other than
            ' through CloseViews.
            If objView Is Nothing OrElse objView.IsDisposed Then
                objView = CreateView(enmType)
                ' Grouping nodes (AuthRootType, AddressRootType, AddressRootTypeVLAN, BoxInfo,
                ' AdminRootType, AdminPowerManageRootType, AdminNetworkRootType) have no case in
                ' CreateView. Nothing is cached for them, and the MDI area keeps whatever it
                ' showed.
                If objView Is Nothing Then
                    Return Nothing
                End If
                m_Views(enmType) = objView
                objView.MdiParent = Me
                ' Borderless and docked to fill, so the views stack in the MDI area like pages.
                objView.FormBorderStyle = FormBorderStyle.None
                objView.Dock = DockStyle.Fill
            End If
            ' All views fill the same area, so BringToFront decides which one is seen. Activate
            ' makes it the ActiveMdiChild that SetMenuEnabled and the track counter clear check.
            objView.Show()
            objView.BringToFront()
            objView.Activate()
            Return objView
        End Function

        Private Function CreateView(ByVal enmType As FunctionTreeNodeType) As MdiChild.AbstractMfpView
            ' Each view is built on the device and info current at creation. After a reload,
            ' CloseViews ensures none keeps the old objects.
            Dim objInfo As CDeviceManagementInfo = m_TargetDeviceManagementInfo
            Dim objDevice As DataObjectV751.CDevice = m_TargetDevice
            Select Case enmType
                Case FunctionTreeNodeType.DeviceInfoRootType
                    Return New MdiChild.DeviceInfo.MfpDeviceInfo(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.DeviceCounterType
                    Return New MdiChild.DeviceInfo.MfpCounterInfo(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AuthAccountType
                    Return New MdiChild.AuthSetting.MfpTrackSetting(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AuthModeServerType
                    Return New MdiChild.AuthSetting.MfpServerSetting(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AuthServerGroupInfo
                    Return New MdiChild.AuthSetting.MfpServerGroupInfo(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AuthICCServerGroupInfoList
                    Return New MdiChild.AuthSetting.MfpICCServerGroupInfo(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AuthICCServerGroupServerInfoList
                    Return New MdiChild.AuthSetting.MfpICCServerGroupServerInfo(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AuthSimpleServerGroupInfoList
                    Return New MdiChild.AuthSetting.MfpSimpleServerGroupInfo(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AuthSimpleServerGroupServerInfoList
                    Return New MdiChild.AuthSetting.MfpSimpleServerGroupServerInfo(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AddressSpeedDialType
                    Return New MdiChild.AddressSetting.MfpAbbrSetting(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AddressGroupType
                    Return New MdiChild.AddressSetting.MfpGroupSetting(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AddressProgramType
                    Return New MdiChild.AddressSetting.MfpProgramKeySetting(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AddressTitleType
                    Return New MdiChild.AddressSetting.MfpTitleSetting(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AddressTextType
                    Return New MdiChild.AddressSetting.MfpTextSetting(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AddressPrefixSuffixType
                    Return New MdiChild.AddressSetting.MfpPrefixSuffixSetting(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AddressPageName
                    Return New MdiChild.AddressSetting.MfpPageNameSetting(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AddressGroupTypeVLAN
                    Return New MdiChild.AddressSettingVLAN.MfpGroupSettingVLAN(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AddressProgramTypeVLAN
                    Return New MdiChild.AddressSettingVLAN.MfpProgramKeySettingVLAN(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.BoxList
                    Return New MdiChild.BoxInfo.MfpBoxList(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AdminFaxSendAuthType
                    Return New MdiChild.AdminSetting.Fax.MfpSendAuth(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AdminFaxRootType
                    Return New MdiChild.AdminSetting.MfpFaxSetting(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AdminFaxMultiLine2Type
                    Return New MdiChild.AdminSetting.Fax.MfpMultiLineSetting2(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AdminEMailSmtpType
                    Return New MdiChild.AdminSetting.Network.MfpEmailSmtpSetting(objInfo, objDevice, m_ParameterInfo)
                Case FunctionTreeNodeType.AdminSleepSettingType
                    Return New MdiChild.AdminSetting.PowerManage.MfpSleepSetting(objInfo, objDevice, m_ParameterInfo)
            End Select
            Return Nothing
        End Function

        Private Sub CloseViews()
            ' Closes and forgets every cached view, so the next ShowView builds a fresh one.
            For intIndex As Integer = 0 To m_Views.Length - 1
                If m_Views(intIndex) IsNot Nothing Then
                    m_Views(intIndex).Close()
                    m_Views(intIndex) = Nothing
                End If
            Next
        End Sub
#End Region

#Region "Members the screens and CParameterInfo call"
        ''' <summary>Menu state after the tree was updated: what needs a loaded device.</summary>
        Public Sub SetMenuEnabled()
            ' Something is loaded once a device object is held.
            Dim blnLoaded As Boolean = (m_TargetDevice IsNot Nothing)
            mnuFileExportAll.Enabled = blnLoaded
            mnuFileImport.Enabled = blnLoaded
            ' The whole Tools menu, with all four wizards and the counter clear, needs a loaded
            ' device.
            mnuTool.Enabled = blnLoaded
            ' Load always stays available, so a reload is possible whatever the state.
            mnuLoadFromDevice.Enabled = True
            btnLoad_AcsD.Enabled = True
            ' While a view is active, the Edit items and the list column item are left as they
            ' are.
            If TypeOf Me.ActiveMdiChild Is MdiChild.AbstractMfpView Then
                Return
            End If
            ' With no view active, none of these items has a target, so they are all switched off.
            For Each objItem As ToolStripMenuItem In New ToolStripMenuItem() {mnuEditAdd, mnuEditModify, mnuEditRemove, mnuEditCopy, mnuEditPaste, mnuEditSearch, mnuEditSetDefault, mnuListColumnSetting}
                objItem.Enabled = False
            Next
        End Sub

        ''' <summary>The templates the host keeps for the plugin.</summary>
        Public Function GetTemplate() As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template.CTemplate
            Return m_Plugin.Template
        End Function

        Public ReadOnly Property ExistsAuthLdapSetingNode() As Boolean
            Get
                ' True only when FunctionNodeArray holds a node for AuthLdapServerSetting;
                ' BuildTree itself adds none of that type.
                Return m_ParameterInfo IsNot Nothing AndAlso m_ParameterInfo.FunctionNodeArray(FunctionTreeNodeType.AuthLdapServerSetting) IsNot Nothing
            End Get
        End Property

        Public ReadOnly Property ExsitPrintEasySettingNode() As Boolean
            Get
                ' True only when FunctionNodeArray holds a node for PrintEasyAuthentication;
                ' BuildTree adds none of that type either.
                Return m_ParameterInfo IsNot Nothing AndAlso m_ParameterInfo.FunctionNodeArray(FunctionTreeNodeType.PrintEasyAuthentication) IsNot Nothing
            End Get
        End Property

        Public Sub ClipBoardCopyTrack(ByVal objTracks As DataObjectV751.Device.UserAuth.CTrackInfoCollection)
            ' The collection is kept as passed in, together with this window's device info. The
            ' last copy in any window replaces both.
            s_ClipBoardTrack = objTracks
            s_ClipBoardDeviceManagementInfo = m_TargetDeviceManagementInfo
        End Sub

        Public Function ClipBoardPasteTrack() As DataObjectV751.Device.UserAuth.CTrackInfoCollection
            ' Nothing until some window has copied tracks.
            Return s_ClipBoardTrack
        End Function

        Public Function ClipBoardCountTrack() As Integer
            ' Zero when nothing has been copied yet.
            If s_ClipBoardTrack Is Nothing Then
                Return 0
            End If
            Return s_ClipBoardTrack.Count
        End Function

        ''' <summary>
        ''' Lets a caller compare where the clipboard tracks came from with this window's device.
        ''' </summary>
        Public Function ClipBoardDeviceManagementInfo() As CDeviceManagementInfo
            Return s_ClipBoardDeviceManagementInfo
        End Function
#End Region

#Region "Progress (handlers of the SDK sequences' events)"
        Private Delegate Sub ProgressDelegate(ByVal intValue As Integer)
        Private Delegate Sub StatusDelegate(ByVal strStatus As String)

        Public Sub OnNextProgress(ByVal percent As Double)
            ' The percentage is rounded and clamped to the bar's 0 to 100 range. For example,
            ' 104.6 becomes 105 and then 100, -0.4 becomes 0, and 2.5 rounds to even, giving 2.
            Dim intValue As Integer = Math.Max(0, Math.Min(100, Convert.ToInt32(percent)))
            If Me.InvokeRequired Then
                ' BeginInvoke posts the update to the UI thread without waiting, so the reporting
                ' sequence is not held up.
                Me.BeginInvoke(New ProgressDelegate(AddressOf SetProgress), intValue)
            Else
                SetProgress(intValue)
            End If
        End Sub

        Public Sub OnPauseProgress(ByVal onOff As Boolean)
            ' True gives the stepped bar and False the moving marquee.
            prgSequence.Style = If(onOff, ProgressBarStyle.Blocks, ProgressBarStyle.Marquee)
        End Sub

        Public Sub OnNextDevice(ByVal sStatus As String)
            If Me.InvokeRequired Then
                ' Status text is posted to the UI thread in the same way as the progress.
                Me.BeginInvoke(New StatusDelegate(AddressOf SetStatus), sStatus)
            Else
                SetStatus(sStatus)
            End If
        End Sub

        Private Sub SetProgress(ByVal intValue As Integer)
            ' Always 0 to 100 here, because OnNextProgress clamps the value and LoadDevice and
            ' WriteDevice only set 0.
            prgSequence.Value = intValue
        End Sub

        Private Sub SetStatus(ByVal strStatus As String)
            lblStatus.Text = strStatus
        End Sub
#End Region

#Region "Menu"
        Private Sub mnuLoadFromDevice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuLoadFromDevice.Click, btnLoad_AcsD.Click
            ' A reload from both the menu and the toolbar button. If it fails, the current data
            ' stays.
            LoadDevice(True)
        End Sub

        Private Sub mnuWriteToDevice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuWriteToDevice.Click, btnWrite_AcsD.Click
            WriteDevice()
        End Sub

        ''' <summary>
        ''' Writes the edited data to the device (or the local file) and loads it back, so the
        ''' screens show what the device now holds. Returns the write's result.
        ''' </summary>
        Public Function WriteDevice() As Boolean
            ' With nothing loaded there is nothing to write, and the call reports failure.
            If m_TargetDevice Is Nothing Then
                Return False
            End If
            Dim objWrite As New MainControl.CMfpWriteControl(m_TargetDeviceManagementInfo, m_TargetDevice, m_LogFolderPath, m_Plugin.DataFolderPath, m_Plugin.CryptoKey, False, False, Me)
            Dim blnResult As Boolean = False
            ' Starts the bar from zero for this write.
            prgSequence.Value = 0
            ' The result comes back through the ByRef argument.
            objWrite.WriteDeviceSetting(blnResult)
            If blnResult Then
                ' Only a successful write is read back. After a failed write the edits stay in the
                ' window so they can be written again.
                LoadDevice(True)
            End If
            Return blnResult
        End Function

        ''' <summary>Exports the device's data to a backup file (FileIO.CFileExportAll) and says how it went, as 004's window does.</summary>
        Private Sub mnuFileExportAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFileExportAll.Click
            Dim objExport As New FileIO.CFileExportAll(Me)
            Dim objMessage As New Library.CMessageBox(m_Plugin.MessageBoxTitle)
            ' On success a completion message is shown. A user cancel shows nothing, and any other
            ' failure shows the export error.
            If objExport.Execute(m_TargetDevice, m_TargetDeviceManagementInfo, m_Plugin.HelpFolderPath, m_Plugin.MessageBoxTitle) Then
                objMessage.ShowConfirmMsg("CompleteExport", MessageBoxButtons.OK, "")
            ElseIf Not objExport.UserCancel Then
                objMessage.ShowErrorMsg("Error_FailedExport", "")
            End If
        End Sub

        ''' <summary>
        ''' Imports the address book of a backup file into the edited data (FileIO.CFileImport): the
        ''' address sets and the scan lists are taken from the file, as 004's window does, the rest of
        ''' the device stays as loaded; the screens are then opened again on the imported data.
        ''' </summary>
        Private Sub mnuFileImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFileImport.Click
            Dim objImport As New FileIO.CFileImport(Me)
            ' Filled by ExecuteImportAddress when the import succeeds.
            Dim objLoaded As DataObjectV751.CDevice = Nothing
            If objImport.ExecuteImportAddress(objLoaded, m_TargetDeviceManagementInfo, m_Plugin.HelpFolderPath, DateTime.Now.ToString(), False) Then
                ' All six address sets, plain and VLAN, are replaced by the file's.
                m_TargetDevice.DeviceDataB02.Address = objLoaded.DeviceDataB02.Address
                m_TargetDevice.DeviceData.Address = objLoaded.DeviceData.Address
                m_TargetDevice.DeviceDataB01.Address = objLoaded.DeviceDataB01.Address
                m_TargetDevice.DeviceDataB02VLAN.Address = objLoaded.DeviceDataB02VLAN.Address
                m_TargetDevice.DeviceDataVLAN.Address = objLoaded.DeviceDataVLAN.Address
                m_TargetDevice.DeviceDataB01VLAN.Address = objLoaded.DeviceDataB01VLAN.Address
                ' The file's scan lists are read from its DeviceData and copied into the three
                ' non-VLAN data sets, each with its own Copy. The VLAN data sets keep their scan
                ' lists.
                For Each objData As DataObjectV751.Device.CDeviceData In {m_TargetDevice.DeviceDataB02, m_TargetDevice.DeviceData, m_TargetDevice.DeviceDataB01}
                    With objData.DeviceAdminSetting.PermanentSetting.Scan
                        .SubjectSettingList = objLoaded.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Copy
                        .ContentSettingList = objLoaded.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList.Copy
                        .PrefixSettingList = objLoaded.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Copy
                        .SuffixSettingList = objLoaded.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Copy
                    End With
                Next
                ' The views were built on the previous address data, so they are closed and the
                ' tree is updated.
                CloseViews()
                m_ParameterInfo.UpdateTree(m_TargetDevice, True, True, True)
                ' The selected node's view is reopened on the imported data.
                If tvwFunction.SelectedNode IsNot Nothing Then
                    ShowView(CType(tvwFunction.SelectedNode.Tag, FunctionTreeNodeType))
                End If
                ' the imported entries keep the flags the file holds, so the tree sees no edit: the import itself is to be written
                m_ParameterInfo.SetEnabledWriteButton(True)
            ElseIf Not objImport.UserCancel Then
                Dim objMessage As New Library.CMessageBox(m_Plugin.MessageBoxTitle)
                objMessage.ShowErrorMsg("Error_FailedImport", "")
            End If
        End Sub

        ''' <summary>
        ''' The authentication-mode change wizard (ChangeAuthMode.CWizardControl) on the loaded device;
        ''' it writes the new mode to the device (or the local file) itself, so after it the device is
        ''' loaded again.
        ''' </summary>
        Private Sub mnuAuthModeChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAuthModeChange.Click
            ' A reload follows only when Execute returns True.
            Dim objWizard As New ChangeAuthMode.CWizardControl(m_TargetDeviceManagementInfo, m_TargetDevice, m_Plugin.Template, Me, m_LogFolderPath, m_Plugin.DataFolderPath, m_Plugin.CryptoKey, m_Plugin.MessageBoxTitle, m_Plugin.HelpFolderPath, False)
            If objWizard.Execute() Then
                LoadDevice(True)
            End If
        End Sub

        ''' <summary>
        ''' Restores the authentication settings of a backup file (FileIO.CFileImport picks and reads
        ''' it) through the AuthRestore wizard, which writes them to the device (or the local file);
        ''' the device is then loaded again. A failed import shows why.
        ''' </summary>
        Private Sub mnuAuthRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAuthRestore.Click
            Dim objImport As New FileIO.CFileImport(Me)
            Dim objOutput As DataObjectV751.CDevice = Nothing
            ' The restore works on a copy, so the window's device is untouched until the reload
            ' that follows a successful restore.
            Dim objDevice As DataObjectV751.CDevice = m_TargetDevice.Copy()
            If objImport.ExecuteImportAuthSetting(objOutput, objDevice, m_TargetDeviceManagementInfo, m_Plugin.HelpFolderPath, False) Then
                ' The file's authentication and admin settings, read from its DeviceDataB02, go
                ' into the copy's DeviceData.
                objDevice.DeviceData.Authentication = objOutput.DeviceDataB02.Authentication
                objDevice.DeviceData.DeviceAdminSetting = objOutput.DeviceDataB02.DeviceAdminSetting
                Dim objRestore As New AuthRestore.AuthRestoreControl(m_TargetDeviceManagementInfo, objDevice, Me, m_LogFolderPath, m_Plugin.DataFolderPath, m_Plugin.CryptoKey, m_Plugin.MessageBoxTitle, m_Plugin.HelpFolderPath, objImport.bDeviceConflict, objImport.CanUseAuthDevice, m_TargetDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting, m_TargetDevice.DeviceData.DeviceAdminSetting.PermanentSetting.SystemPermanentSetting.KeyMode.Equals("VendorKM"), False)
                ' A reload follows only when the restore wizard returns True.
                If objRestore.Execute() Then
                    LoadDevice(True)
                End If
            ElseIf Not objImport.UserCancel Then
                Dim objMessage As New Library.CMessageBox(m_Plugin.MessageBoxTitle)
                ' The first matching flag picks the message. For example, with both a device
                ' conflict and an option conflict only the device conflict is reported, and with
                ' no flag set the general import error is shown.
                If objImport.bDeviceConflict Then
                    objMessage.ShowErrorMsg("Error_DeviceConflict", "")
                ElseIf objImport.bOptionConflict Then
                    objMessage.ShowErrorMsg("Error_OptionConflict", "")
                ElseIf objImport.OnSecurity Then
                    objMessage.ShowErrorMsg("Error_SecurityModeUnmatch", "")
                ElseIf objImport.bAuthType Then
                    objMessage.ShowErrorMsg("Error_AuthType", "")
                Else
                    objMessage.ShowErrorMsg("Error_FailedImport", "")
                End If
            End If
        End Sub

        ''' <summary>
        ''' The counter-area change wizard (ChangeCounterArea.CWizardControl) on the loaded device; it
        ''' writes the new share of users and tracks itself, so after it the device is loaded again.
        ''' </summary>
        ''' <summary>The Track Setting screen's counter clear (its ClearCounterProcess, on the selected or all tracks).</summary>
        Private Sub mnuClearCounterTrack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearCounterTrack.Click
            ' Does something only while the Track Setting view is the active MDI child; otherwise
            ' nothing happens.
            If TypeOf Me.ActiveMdiChild Is MdiChild.AuthSetting.MfpTrackSetting Then CType(Me.ActiveMdiChild, MdiChild.AuthSetting.MfpTrackSetting).ClearCounterProcess()
        End Sub

        Private Sub mnuAuthCounterDivisionChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAuthCounterDivisionChange.Click
            ' This wizard control works on copies of the device and info, so the window's data
            ' changes only through the reload.
            Dim objWizard As New ChangeCounterArea.CWizardControl(m_TargetDeviceManagementInfo, m_TargetDevice, Me, m_LogFolderPath, m_Plugin.DataFolderPath, m_Plugin.CryptoKey, m_Plugin.MessageBoxTitle, m_Plugin.HelpFolderPath)
            ' Execute returns False only on cancel, and any other end of the wizard reloads the
            ' device.
            If objWizard.Execute() Then
                LoadDevice(True)
            End If
        End Sub

        Private Sub mnuClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClose.Click
            ' Same as closing the window itself.
            Me.Close()
        End Sub
#End Region

    End Class
End Namespace
