' Opens one device window on a V719 device saved in the device store, and drives its admin screens
' the way a user does. AdminWindowFixture builds the device with fixed list slots, saves it under
' the host address, opens the window through the plugin and IAction, and waits for the function
' tree; xUnit makes one fixture for all ScreensAdminTest facts, so every test must put back what
' it changes or later tests see it. OpenNode selects a node and returns the visible screen,
' keeping the node in SelectedNode so tests can check its text for "Update" or "Error";
' EditorText, RowError and DeviceOf find an editor's text box, its row error and the screen's
' private device data. AdminErrorPlacementTest and NewDeviceAdminTest call the admin validators
' directly, with no window.
Imports System.IO
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psda.Core.DataContainer.BeanDefine
Imports DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin
Imports Xunit

''' <summary>
''' The device window of a stand-in device that scans and faxes, opened once as the host opens it;
''' the admin screens are opened from their tree nodes (the window makes them through
''' AbstractMfpView.CreateView).
''' </summary>
Public Class AdminWindowFixture
    Implements IDisposable

    ''' <summary>
    ''' A unique temporary folder per fixture instance; the environment variable points at it until
    ''' Dispose.
    ''' </summary>
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "helios-admin-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Window As GUI.Main.FDeviceView

    ''' <summary>
    ''' The folder and environment variable are set up before the device is saved, and the device is
    ''' saved before the window is opened, which loads it.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(Folder)
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Folder)
        ' A device with the fixed slots a real one has (six raw ports, LDAP servers 1-5, DNS servers and search domains 1-3, DPWS proxies 1-3, the application list).
        Dim objDevice As New DRADEVIO.bt.psa.v4.DataObjectV719.CDevice
        ' The same SysObjectId as the plugin tests use for their target device.
        objDevice.SysObjectId = "1.3.6.1.4.1.18334.1.1.1.2.1.121.1"
        ' Indexes 1 to 6 with ports 9100 + index, so port 1 is 9101 and port 6 is 9106; the raw
        ' port test edits the slot with Index "1".
        For intPort As Integer = 1 To 6
            objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.RawPort.PortSettingList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPortSetting With {.Index = intPort.ToString(), .PortNo = (9100 + intPort).ToString()})
        Next
        ' Each LDAP server slot gets one authentication user, Index "1".
        For intServer As Integer = 1 To 5
            Dim objServer As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CLdapServer With {.Index = intServer.ToString()}
            objServer.AuthenticationUserList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAuthenticationUser With {.Index = "1"})
            objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList.Add(objServer)
        Next
        ' DNS server n has Index and Priority n, so list position 1 is server 2, the slot behind
        ' the ctlDNSServerSetting2 editor.
        For intDns As Integer = 1 To 3
            objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DNSServerList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDNSServer With {.Index = intDns.ToString(), .Priority = intDns.ToString(), .IpAddress = "0.0.0.0"})
            objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DnsSearchDomainList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDnsSearchDomain)
        Next
        ' Three proxy slots; list position 0 is the one the first proxy node's Address and
        ' Directory editors change.
        For intProxy As Integer = 1 To 3
            objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProxySetting With {.Index = intProxy.ToString()})
        Next
        objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApp With {.AppListName = "Apps"})
        With objDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo
            .SupportFunction.IsSupportScan = True
            .SupportFunction.IsSupportFax = True
            .LoadingOption.IsSupportHddFunction = True
            .SupportFunction.IsSupportFax2nd = True
            .SupportFunction.IsSupportFax3rd = True
            .SupportFunction.IsSupportFax4th = True
        End With
        ' Packet filtering on with two entries, as a configured device reports them.
        With objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering
            .IsPacketFilteringEnable = True
            For intEntry As Integer = 1 To 2
                ' Two enabled input entries, 1 and 2, kept in that order; the packet-filter tests
                ' move, disable and re-enable entry 2.
                .PacketFiltering.AddressRangeList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressRange With {.Index = intEntry.ToString(), .Enable = "On", .AddressInOut = "Input", .AddressPolicy = "Accept", .AddressType = "IPv4", .IsEntry = True, .IsExist = True, .IPv4Address = New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIPv4Address With {.StartAddress = "192.168.1." & intEntry.ToString()}})
            Next
        End With
        ' IPsec: one SA, PFS and protocol entry (a slot more each) and the policy values, as a device reports them.
        With objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec
            For intSlot As Integer = 1 To 2
                ' Slot 1 of each list is a named entry and slot 2 is empty with IsEntry False; the
                ' protocol-assign dialog test opens slot 2, and a policy test refers to slot 1 of
                ' the peer and protocol lists.
                .IpsecSa.IpsecSaInfoList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfo With {.Index = intSlot.ToString(), .Name = If(intSlot = 1, "SA1", ""), .IsEntry = (intSlot = 1)})
                .CorrespondencePartAddress.PfsInfoList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfo With {.Index = intSlot.ToString(), .Name = If(intSlot = 1, "Peer1", ""), .IpAddress = If(intSlot = 1, "192.168.1.20", ""), .IsEntry = (intSlot = 1)})
                .ProtocolAssign.ProtocolAssignList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo With {.Index = intSlot.ToString(), .Name = If(intSlot = 1, "All", ""), .IsEntry = (intSlot = 1)})
            Next
            ' DeadPeerDetection "15" is checked again after the IPsec setting is ticked.
            .IpsecPolicy.DefaultAction = "On" : .IpsecPolicy.Cookie = "Off" : .IpsecPolicy.IpsecSettingPassedIcmp = "On" : .IpsecPolicy.IpsecSettingPassedIcmpV6 = "On" : .IpsecPolicy.DeadPeerDetection = "15"
        End With
        ' As a device reports them: an SMTP authentication method, the web service's and the application list's names.
        objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsPlain = True
        objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.WebService.FriendlyName = "MFP"
        objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ScanFileNameSetting.AddString = "DeviceName"
        ' The copy is taken after all edits, so DeviceData and DeviceDataB02 are equal in the
        ' saved device.
        objDevice.DeviceData = objDevice.DeviceDataB02.Copy()
        ' Saved under the same host address the target info and the IAction Key use.
        DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.Save("10.0.4.8", objDevice)

        Dim objPlugin As New CHeliosRENNEVOPh21MRPlugin
        ' Data definitions come from the test output folder; log and help files go to the fixture
        ' folder.
        objPlugin.DataFolderPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & Path.DirectorySeparatorChar
        objPlugin.LogFolderPath = Folder & Path.DirectorySeparatorChar
        objPlugin.HelpFolderPath = Folder & Path.DirectorySeparatorChar
        objPlugin.MessageBoxTitle = "Test"
        Dim objInfo As New CDeviceManagementInfo With {.HostAddress = "10.0.4.8", .RegisterName = "Test", .GroupName = "Group"}
        objInfo.AdminInfo.Password = "admin"
        objPlugin.TargetDeviceManagementInfo = objInfo
        ' GetDeviceInfoForm returns a Form; the window tests need its FDeviceView type and IAction
        ' interface.
        Window = CType(objPlugin.GetDeviceInfoForm(), GUI.Main.FDeviceView)
        Dim objAction As IAction = Window
        Dim objTarget As New Bean
        objTarget.SetValue("Key", "10.0.4.8")
        ' The registration name is passed to the window as well as the Key.
        objTarget.SetValue("RegistrationName", "Test")
        objAction.SetTargetDevice(objTarget)
        Dim objContext As New Bean
        objContext.SetValue("pluginid", "CHeliosRENNEVOPh21MRPlugin")
        objAction.Init(objContext, New Bean)
        Window.Show()
        ' The result of Execute is not checked here; a failed open shows up as an empty tree in
        ' OpenNode.
        objAction.Execute(Window)
        Dim objTree As TreeView = CType(Window.Controls.Find("treFunc", True)(0), TreeView)
        Dim dtEnd As DateTime = DateTime.Now.AddSeconds(90)
        ' Pumps messages until the tree has nodes or 90 seconds pass.
        While objTree.Nodes.Count = 0 AndAlso DateTime.Now < dtEnd
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Selects the node of the screen in the window's tree, as a click does; the screen shown.</summary>
    Public Function OpenNode(ByVal enmType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As GUI.MdiChild.AbstractMfpView
        ' Selecting the node in code and pumping messages lets the window's selection handling
        ' show the node's screen, as a click would.
        Dim objTree As TreeView = CType(Window.Controls.Find("treFunc", True)(0), TreeView)
        Dim objNode As TreeNode = FindNode(objTree.Nodes, enmType)
        Assert.NotNull(objNode)
        objTree.SelectedNode = objNode
        Application.DoEvents()
        ' Kept so tests can read the node text the screen changes while it is edited.
        SelectedNode = objNode
        ' Returns the first visible AbstractMfpView in pnlView, or Nothing when none is visible.
        For Each objControl As Control In Window.Controls.Find("pnlView", True)(0).Controls
            If TypeOf objControl Is GUI.MdiChild.AbstractMfpView AndAlso objControl.Visible Then Return CType(objControl, GUI.MdiChild.AbstractMfpView)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Depth-first search in tree order: a node is tested before its children and the first match
    ''' wins. A node without a Tag is skipped but its children are searched; Convert.ToInt32 throws
    ''' on a Tag that is not a number.
    ''' </summary>
    Public Shared Function FindNode(ByVal objNodes As TreeNodeCollection, ByVal enmType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As TreeNode
        For Each objNode As TreeNode In objNodes
            If objNode.Tag IsNot Nothing AndAlso Convert.ToInt32(objNode.Tag) = CInt(enmType) Then Return objNode
            Dim objFound As TreeNode = FindNode(objNode.Nodes, enmType)
            If objFound IsNot Nothing Then Return objFound
        Next
        Return Nothing
    End Function

    ''' <summary>The text box of a screen's editor, where a user types.</summary>
    Public Shared Function EditorText(ByVal objView As Control, ByVal strEditor As String) As TextBox
        ' Finds the editor by name (the first control with that name, throwing if there is none),
        ' then its txtData controls, and returns the first that is a TextBox, or Nothing.
        For Each objControl As Control In objView.Controls.Find(strEditor, True)(0).Controls.Find("txtData", True)
            If TypeOf objControl Is TextBox Then Return CType(objControl, TextBox)
        Next
        Return Nothing
    End Function

    ''' <summary>The error column of the editor's row in the screen's setting list.</summary>
    Public Shared Function RowError(ByVal objView As Control, ByVal strEditor As String) As String
        ' Looks through every list named lstSetting for the row whose Tag equals the editor name
        ' and returns its last column; when no row matches it returns Nothing, which fails an
        ' assert that expects an empty string.
        For Each objList As ListView In objView.Controls.Find("lstSetting", True)
            For Each objItem As ListViewItem In objList.Items
                If Convert.ToString(objItem.Tag) = strEditor Then Return objItem.SubItems(objItem.SubItems.Count - 1).Text
            Next
        Next
        Return Nothing
    End Function

    ''' <summary>The device data the screen edits.</summary>
    Public Shared Function DeviceOf(ByVal objView As GUI.MdiChild.AbstractMfpView) As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice
        ' The private field is looked up on AbstractMfpView itself because a private field of a
        ' base class is not found through the derived screen's type.
        Return CType(GetType(GUI.MdiChild.AbstractMfpView).GetField("m_DeviceInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objView), DRADEVIO.bt.psa.v4.DataObjectV719.CDevice)
    End Function

    ''' <summary>The tree node of the screen opened last; its text tells the screen's state.</summary>
    Public SelectedNode As TreeNode

    ''' <summary>
    ''' The window's own Write button, not a button of the screen.
    ''' </summary>
    Public ReadOnly Property WriteEnabled As Boolean
        Get
            Return Window.Controls.Find("btnWrite_AcsD", True)(0).Enabled
        End Get
    End Property

    ''' <summary>
    ''' The window is disposed before the folder is deleted, then the environment variable is
    ''' cleared and the folder removed with everything in it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Dispose()
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>
''' One admin screen of each group (general/panel, fax, power, network) opened from its node: a
''' value typed into its editor goes into the device data; a wrong one is shown in the error column
''' of its row, marks its node as in error and Write is refused.
''' </summary>
Public Class ScreensAdminTest
    Implements IClassFixture(Of AdminWindowFixture)

    ''' <summary>
    ''' The one fixture instance xUnit passes to every test in this class, so all of them share its
    ''' window and device.
    ''' </summary>
    Private ReadOnly myFixture As AdminWindowFixture

    Public Sub New(ByVal objFixture As AdminWindowFixture)
        myFixture = objFixture
    End Sub

    <Fact>
    Public Sub ScannerTwainLockTimeIsTakenAndAnOutOfRangeOneRefused()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminScanType)
        Assert.IsType(Of GUI.MdiChild.AdminSetting.MfpScannerSetting)(objView)
        ' "120" is expected to be stored as the TWAIN panel lock time, and "999" to be refused.
        AssertTakenThenRefused(objView, "ctlTwainLockTime", "120", "999", _
            Function(d) d.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanFunction.RealTwainDefault.PanelLockTimeOut)
    End Sub

    <Fact>
    Public Sub ScannerAdfSkewTakesItsChoices()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminScanType)
        ' The ADF skew editor is found through CScannerSetting.GetControl by its setting type;
        ' SetData with "Auto" must read back as "Auto" through GetValue.
        Dim objSkew As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo = CType(GUI.MdiChild.AdminSetting.Common.Process.CScannerSetting.GetControl(objView, GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlADFSkewSetting), GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo)
        objSkew.SetData("Auto")
        Assert.Equal("Auto", objSkew.GetValue())
    End Sub

    <Fact>
    Public Sub FaxIdIsTakenAndOneWithLettersRefused()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxRootType)
        Assert.IsType(Of GUI.MdiChild.AdminSetting.MfpFaxSetting)(objView)
        ' A digits-only ID is expected to be stored; one with a space and letters to be refused.
        AssertTakenThenRefused(objView, "ctlFaxID", "0311112222", "03 ABC", _
            Function(d) d.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxID.ID)
    End Sub

    <Fact>
    Public Sub FaxRedialCountIsTakenAfterTheScreenWasSetUpForACanadianDevice()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxRootType)
        ' The screen's parameter info is read from its private field, so InitControl gets the same
        ' one the screen uses.
        Dim objParameter As GUI.CParameterInfo = CType(GetType(GUI.MdiChild.AbstractMfpView).GetField("m_ParameterInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objView), GUI.CParameterInfo)
        ' a Canadian device's fax screen set up first (another window of the session), then this one's again
        Dim objCanada As New DRADEVIO.bt.psa.v4.DataObjectV719.CDevice
        ' A new device with only its market area set to "CANADA".
        objCanada.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "CANADA"
        ' The set-up order matters to this test: the Canadian device's first, then the screen's
        ' own device again; the redial count is then expected to take the value with no row error.
        GUI.MdiChild.AdminSetting.Common.Process.CFaxSetting.InitControl(objView, objParameter, objCanada)
        GUI.MdiChild.AdminSetting.Common.Process.CFaxSetting.InitControl(objView, objParameter, AdminWindowFixture.DeviceOf(objView))
        Dim objText As TextBox = AdminWindowFixture.EditorText(objView, "ctlNumberOfRedial")
        ' Kept so the shared screen gets its old redial count back at the end.
        Dim strBefore As String = objText.Text
        objText.Text = "5"
        Application.DoEvents()
        ' The value typed is read back from the screen's own device data.
        Assert.Equal("5", AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.NumberOfReDial)
        Assert.Equal("", AdminWindowFixture.RowError(objView, "ctlNumberOfRedial"))
        objText.Text = strBefore
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub SleepLowPowerTimeIsTakenAndAnOutOfRangeOneRefused()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSleepSettingType)
        Assert.IsType(Of GUI.MdiChild.AdminSetting.PowerManage.MfpSleepSetting)(objView)
        AssertTakenThenRefused(objView, "ctlLowPowerValue", "30", "999", _
            Function(d) d.DeviceData.DeviceAdminSetting.PermanentSetting.Power.LowPower.Value)
    End Sub

    <Fact>
    Public Sub RawPortNumberIsTakenAndAnOutOfRangeOneRefused()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminRawType)
        Assert.IsType(Of GUI.MdiChild.AdminSetting.Network.MfpRawSetting)(objView)
        ' Port 1 is ticked on first; "9200" is expected to be stored and "70000", above the
        ' largest port number 65535, to be refused.
        CType(objView.Controls.Find("ctlRawPort1", True)(0).Controls.Find("chkData_Acs", True)(0), CheckBox).Checked = True
        AssertTakenThenRefused(objView, "ctlRawPort1", "9200", "70000", _
            Function(d) d.DeviceData.DeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex("1").PortNo)
    End Sub

    <Fact>
    Public Sub WrongDnsServerAddressIsShownOnItsOwnRow()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDnsType)
        Assert.IsType(Of GUI.MdiChild.AdminSetting.Network.MfpDnsSetting)(objView)
        ' passes the definition's pattern, fails the address format check (made without a definition item)
        AssertTakenThenRefused(objView, "ctlDNSServerSetting2", "192.168.1.30", "192.168.1.300", _
            Function(d) d.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DNSServerList(1).IpAddress)
        ' The wrong value is typed into server 2 again so server 1's row can be checked while the
        ' error is shown.
        AdminWindowFixture.EditorText(objView, "ctlDNSServerSetting2").Text = "192.168.1.300"
        Application.DoEvents()
        ' The error is expected on server 2's row only; server 1's row stays empty.
        Assert.Equal("", AdminWindowFixture.RowError(objView, "ctlDNSServerSetting1"))
        ' The good value is put back so the shared screen and node are left without an error.
        AdminWindowFixture.EditorText(objView, "ctlDNSServerSetting2").Text = "192.168.1.30"
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub LdapScreenOpensUneditedAndMarksADefaultDisplayChange()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapType)
        ' The node text is checked on open, after one change and after changing back, so "Update"
        ' must follow the difference from the loaded value, not just any edit.
        Assert.DoesNotContain("Update", myFixture.SelectedNode.Text)
        Dim objCheck As CheckBox = CType(objView.Controls.Find("ctlLdapDefaultDisplay", True)(0).Controls.Find("chkData_Acs", True)(0), CheckBox)
        objCheck.Checked = Not objCheck.Checked
        Application.DoEvents()
        Assert.Contains("Update", myFixture.SelectedNode.Text)
        ' Toggling twice leaves the check as it was loaded.
        objCheck.Checked = Not objCheck.Checked
        Application.DoEvents()
        Assert.DoesNotContain("Update", myFixture.SelectedNode.Text)
    End Sub

    <Fact>
    Public Sub ScanFileNameRowIsNotMarkedOnOpen()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminScanType)
        ' Single throws when no row, or more than one, carries the scan file name tag, so the row
        ' must appear exactly once.
        Dim objRow As ListViewItem = CType(objView.Controls.Find("lstSetting", True)(0), ListView).Items.Cast(Of ListViewItem)().Single(Function(i) Convert.ToString(i.Tag) = "ctlScanFileNameSetting")
        ' The row is expected to be shown in a plain, not bold, font right after the screen opens.
        Assert.False(objRow.Font.Bold)
    End Sub

    <Fact>
    Public Sub PacketFilterEntryMovedIsMarkedAndMovedBackIsNot()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPacketFilteringSetting)
        Assert.IsType(Of GUI.MdiChild.AdminSetting.Network.MfpPacketFilteringSetting)(objView)
        Assert.DoesNotContain("Update", myFixture.SelectedNode.Text)
        Dim objList As ListView = CType(objView.Controls.Find("lstPacketFilteringAddressRange", True)(0), ListView)
        ' Selection cleared first so only entry 2, in row 1, is selected when the buttons are
        ' updated.
        objList.SelectedIndices.Clear()
        objList.Items(1).Selected = True
        ' as the list's MouseUp does after a click on the row
        CType(objView, GUI.MdiChild.AdminSetting.Network.MfpPacketFilteringSetting).SetButtonsEnabled()
        ' Up swaps entry 2 above entry 1, so list position 0 now holds entry 2's start address.
        CType(objView.Controls.Find("btnUp_Acs", True)(0), Button).PerformClick()
        Application.DoEvents()
        Assert.Equal("192.168.1.2", AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(0).IPv4Address.StartAddress)
        Assert.Contains("Update", myFixture.SelectedNode.Text)
        ' A changed order marks the node and enables the window's Write button.
        Assert.True(myFixture.WriteEnabled)
        ' Down puts entry 2 back, so the order matches the loaded one and the node loses its mark.
        CType(objView.Controls.Find("btnDown_Acs", True)(0), Button).PerformClick()
        Application.DoEvents()
        Assert.DoesNotContain("Update", myFixture.SelectedNode.Text)
    End Sub

    <Fact>
    Public Sub PacketFilterEntryDisabledAfterAnEmptySlotIsTheOneShown()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPacketFilteringSetting)
        Dim objScreen As GUI.MdiChild.AdminSetting.Network.MfpPacketFilteringSetting = CType(objView, GUI.MdiChild.AdminSetting.Network.MfpPacketFilteringSetting)
        Dim objDevice As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice = AdminWindowFixture.DeviceOf(objView)
        Dim objList As ListView = CType(objView.Controls.Find("lstPacketFilteringAddressRange", True)(0), ListView)
        ' a slot left empty (as a deleted entry is) ahead of the two entries, as the device reports it on a refresh
        For Each objData As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData In New DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData() {objDevice.DeviceData, objDevice.DeviceDataB02}
            ' The empty slot goes in at position 0 of both DeviceData and DeviceDataB02, so the
            ' two lists stay aligned; the Finally removes position 0 from both.
            objData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.Insert(0, New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressRange With {.Index = "0", .Enable = "Off", .AddressInOut = "Input", .AddressPolicy = "Accept", .AddressType = "IPv4", .IsEntry = False, .IsExist = False, .IPv4Address = New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIPv4Address})
        Next
        Try
            ' The list is redrawn from the changed data, so its rows now include the empty slot.
            objScreen.DispListView()
            ' The row is found by the entry's start address in any column, not by position,
            ' because the empty slot shifts rows.
            Dim objRow As ListViewItem = objList.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(s) s.Text = "192.168.1.2"))
            objList.SelectedIndices.Clear()
            objRow.Selected = True
            objScreen.SetButtonsEnabled()
            CType(objView.Controls.Find("btnDisable_Acs", True)(0), Button).PerformClick()
            Application.DoEvents()
            With objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering
                ' After the inserted slot, entry 1 sits at position 1 and entry 2 at position 2;
                ' only entry 2 is expected to be turned off.
                Assert.Equal("Off", .AddressRangeList(2).Enable)
                Assert.Equal("On", .AddressRangeList(1).Enable)
            End With
        Finally
            ' Runs even when an assert failed; the row still selected is turned back on before the
            ' inserted slot is removed and the list redrawn.
            CType(objView.Controls.Find("btnEnable_Acs", True)(0), Button).PerformClick()
            Application.DoEvents()
            objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.RemoveAt(0)
            objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.RemoveAt(0)
            objScreen.DispListView()
        End Try
    End Sub

    <Fact>
    Public Sub FilteringModeChangeIsMarkedAndChangedBackIsNot()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterMainRootType)
        ' Choosing no filtering is expected to turn packet filtering off in the device data, mark
        ' the node and enable Write.
        CType(objView.Controls.Find("rdoNoFiltering", True)(0), RadioButton).Checked = True
        Application.DoEvents()
        Assert.False(AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable)
        Assert.Contains("Update", myFixture.SelectedNode.Text)
        Assert.True(myFixture.WriteEnabled)
        ' Choosing packet filtering again matches the loaded value, so the node mark is expected
        ' to go.
        CType(objView.Controls.Find("rdoPacketFilteringEnable", True)(0), RadioButton).Checked = True
        Application.DoEvents()
        Assert.DoesNotContain("Update", myFixture.SelectedNode.Text)
    End Sub

    <Fact>
    Public Sub FaxLines2To4OpenFromTheirNodesAndTakeAFaxId()
        Dim aryType() As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType = {CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxMultiLine2Type, _
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxMultiLine3Type, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxMultiLine4Type}
        For intLine As Integer = 2 To 4
            Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(aryType(intLine - 2))
            ' "031234567" with the line number appended gives "0312345672", "0312345673" and
            ' "0312345674".
            AdminWindowFixture.EditorText(objView, "ctlFaxIDMulti" & intLine.ToString()).Text = "031234567" & intLine.ToString()
            Application.DoEvents()
            Assert.Contains("Update", myFixture.SelectedNode.Text)
        Next
        With AdminWindowFixture.DeviceOf(myFixture.OpenNode(aryType(0))).DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting
            Assert.Equal({"0312345672", "0312345673", "0312345674"}, {.MultiLinesFaxID, .MultiLinesFaxID3, .MultiLinesFaxID4})
        End With
    End Sub

    <Fact>
    Public Sub MailReceiveSmtpOpensFromItsNodeAndTakesEnable()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType)
        Assert.IsType(Of GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting)(objView)
        ' The tick is left on after the test; the device is expected to show IsEnable and the node
        ' "Update".
        CType(objView.Controls.Find("ctlMlRcvSmtpEnable", True)(0).Controls.Find("chkData_Acs", True)(0), CheckBox).Checked = True
        Application.DoEvents()
        Assert.True(AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp.IsEnable)
        Assert.Contains("Update", myFixture.SelectedNode.Text)
    End Sub

    <Fact>
    Public Sub MailReceivePrintCheckShowsTheOnOrOffTextOfTheScreen()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEMailPopType)
        Dim objParameter As GUI.CParameterInfo = CType(GetType(GUI.MdiChild.AbstractMfpView).GetField("m_ParameterInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objView), GUI.CParameterInfo)
        ' The mail receive print check set up with the E-mail POP screen's parameter info, as the screen sets up its editors.
        Using objCheck As New GUI.MdiChild.AdminSetting.UserControl.UCtlAdminMailPlintMailReceivePrint
            objCheck.InitControl(objParameter)
            objCheck.SetData(True)
            ' GetText is expected to return the parameter info's OnMessage for True and OffMessage
            ' for False.
            Assert.Equal(objParameter.OnMessage, objCheck.GetText())
            objCheck.SetData(False)
            Assert.Equal(objParameter.OffMessage, objCheck.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub IpsecSettingTickedIsTakenWithThePolicy()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpSecSettingType)
        Assert.IsType(Of GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting)(objView)
        Dim objCheck As CheckBox = CType(objView.Controls.Find("ctlIpsecSetting", True)(0).Controls.Find("chkData_Acs", True)(0), CheckBox)
        ' The IPsec tick must be enabled before it can be changed.
        Assert.True(objCheck.Enabled)
        objCheck.Checked = True
        Application.DoEvents()
        With AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec
            Assert.True(.IsEnable)
            ' Ticking IPsec must keep the policy value the device reported.
            Assert.Equal("15", .IpsecPolicy.DeadPeerDetection)
        End With
        Assert.Contains("Update", myFixture.SelectedNode.Text)
        ' Unticked again so the shared screen is left as it opened.
        objCheck.Checked = False
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub IkeListNamesEachAuthenticationAlgorithmAnEntryHasOn()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpSecSettingType)
        Dim objIke As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListIke = CType(objView.Controls.Find("ctlIpsecIke", True)(0), GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListIke)
        Dim objTcpip As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CTcpipGeneral = AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral
        ' IKEv1 with SHA1 alone, IKEv2 with MD5 and SHA1, as a device reports them.
        Dim objEntries As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CTcpipGeneral = objTcpip.Copy()
        objEntries.Ipsec.Ike1.IsEntry = True
        objEntries.Ipsec.Ike1.EspAuthAlgorithmInfo.IsSha1 = True
        objEntries.Ipsec.Ike2.IsEntry = True
        objEntries.Ipsec.Ike2.EspAuthAlgorithmInfo.IsMd5 = True
        objEntries.Ipsec.Ike2.EspAuthAlgorithmInfo.IsSha1 = True
        Try
            objIke.SetData(objEntries)
            Dim objList As ListView = CType(objIke.Controls.Find("lstSetting", True)(0), ListView)
            Dim strSha1 As String = Library.CResource.GetResource("Ipsec_Item_Sha1", "", "")
            ' Row 0 is IKEv1 and row 1 IKEv2; column 2 names each algorithm that is on, joined by
            ' a comma with MD5 before SHA1, using the same resource texts the list uses.
            Assert.Equal(strSha1, objList.Items(0).SubItems(2).Text)
            Assert.Equal(Library.CResource.GetResource("Ipsec_Item_Md5", "", "") & "," & strSha1, objList.Items(1).SubItems(2).Text)
        Finally
            objIke.SetData(objTcpip)
        End Try
    End Sub

    <Fact>
    Public Sub IkeClearTurnsEveryAlgorithmOfTheEntryOff()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpSecSettingType)
        Dim objParameter As GUI.CParameterInfo = CType(GetType(GUI.MdiChild.AbstractMfpView).GetField("m_ParameterInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objView), GUI.CParameterInfo)
        ' IKEv1 with SHA1 and AES-XCBC, IKEv2 on (AES-XCBC is listed while it is), as a device reports them.
        Dim objEntries As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CTcpipGeneral = AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Copy()
        objEntries.Ipsec.Ike1.IsEntry = True
        objEntries.Ipsec.Ike1.EspAuthAlgorithmInfo.IsSha1 = True
        objEntries.Ipsec.Ike1.EspAuthAlgorithmInfo.IsAesXcbc = True
        objEntries.Ipsec.Ike2.IsEntry = True
        ' A new IKE list on its own form, so Clear does not touch the shared screen's list.
        Using objForm As New Form
            Dim objIke As New GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListIke
            objForm.Controls.Add(objIke)
            ' InitControl runs before SetData, the order the list needs its tooltip and parameter
            ' info in.
            objIke.InitControl(New ToolTip, objParameter)
            objIke.SetData(objEntries)
            objForm.Show()
            Application.DoEvents()
            Dim objList As ListView = CType(objIke.Controls.Find("lstSetting", True)(0), ListView)
            Dim objClear As Button = CType(objIke.Controls.Find("btnClear_Acs", True)(0), Button)
            objList.Items(0).Selected = True
            ' Called directly, as a mouse-up on the row would, so Clear is enabled for the
            ' selected row.
            objIke.SetButtonsEnabled()
            Assert.True(objClear.Enabled)
            ' Clear on IKEv1, answered Yes.
            Using objAnswers As New CDialogAnswers(CDialogAnswers.Press("Yes"))
                objClear.PerformClick()
                ' Left at 0 shows the one queued answer was used, so exactly one confirmation was
                ' asked.
                Assert.Equal(0, objAnswers.Left)
            End Using
            ' These asserts read objEntries, so Clear is expected to change the very object passed
            ' to SetData.
            Assert.False(objEntries.Ipsec.Ike1.IsEntry)
            Assert.False(objEntries.Ipsec.Ike1.EspAuthAlgorithmInfo.IsSha1)
            Assert.False(objEntries.Ipsec.Ike1.EspAuthAlgorithmInfo.IsAesXcbc)
            ' An entry with no algorithm on shows "-" in the algorithm column.
            Assert.Equal("-", objList.Items(0).SubItems(2).Text)
        End Using
    End Sub

    <Fact>
    Public Sub ProtocolAssignDialogOpensOnASlotWithoutProtocol()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpSecSettingType)
        Dim objParameter As GUI.CParameterInfo = CType(GetType(GUI.MdiChild.AbstractMfpView).GetField("m_ParameterInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objView), GUI.CParameterInfo)
        Dim objTcpip As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CTcpipGeneral = AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Copy()
        ' The dialog gets a copy of the data and a copy of slot 2, the protocol-assign slot the
        ' fixture left empty.
        Using objDialog As New GUI.MdiChild.AdminSetting.Network.Ipsec.FProtocolAssign(objParameter)
            objDialog.TcpipGeneral = objTcpip
            objDialog.EditProtocolAssignInfo = objTcpip.Ipsec.ProtocolAssign.ProtocolAssignList(1).Copy()
            objDialog.Show()
            Application.DoEvents()
            ' With no protocol chosen, the source port box is expected to be disabled.
            Assert.False(objDialog.Controls.Find("txtSrcPort", True)(0).Enabled)
            objDialog.Close()
        End Using
    End Sub

    <Fact>
    Public Sub IpsecPolicyRejectingSentTrafficIsRefusedWithoutAnSa()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpSecSettingType)
        Dim objParameter As GUI.CParameterInfo = CType(GetType(GUI.MdiChild.AbstractMfpView).GetField("m_ParameterInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objView), GUI.CParameterInfo)
        Dim objTcpip As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CTcpipGeneral = AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Copy()
        ' Makes sure policy slot 1 exists in the copy when the device reported none.
        If objTcpip.Ipsec.IpsecPolicy.IpsecPolicyList.Count = 0 Then objTcpip.Ipsec.IpsecPolicy.IpsecPolicyList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo With {.Index = "1"})
        ' a policy that rejects sent traffic: peer and protocol chosen, no SA (only Protect asks for one)
        Dim objPolicy As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo With {.Index = "1", .Name = "P1", .IsEntry = True, .Action = "Reject", .Detection = "Send", .CorrespondencePartAddressNo = 1, .ProtocolAssignNo = "1"}
        ' No answers queued; the messages shown while it is in scope are recorded.
        Using objAnswers As New CDialogAnswers()
            Using objDialog As New GUI.MdiChild.AdminSetting.Network.Ipsec.FIpsecPolicy(objParameter)
                objDialog.TcpipGeneral = objTcpip
                objDialog.PfsInfoList = objTcpip.Ipsec.CorrespondencePartAddress.PfsInfoList.Copy
                objDialog.ProtocolAssignList = objTcpip.Ipsec.ProtocolAssign.ProtocolAssignList.Copy
                objDialog.IpsecSaInfoList = objTcpip.Ipsec.IpsecSa.IpsecSaInfoList.Copy
                objDialog.EditIpsecPolicyInfo = objPolicy
                objDialog.Show()
                Application.DoEvents()
                CType(objDialog.Controls.Find("btnOK", True)(0), Button).PerformClick()
                Application.DoEvents()
                ' The dialog must not close with OK; exactly one message, containing "No14", is
                ' expected.
                Assert.NotEqual(DialogResult.OK, objDialog.DialogResult)
                Assert.Single(objAnswers.Messages)
                Assert.Contains("No14", objAnswers.Messages(0))
                objDialog.Close()
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub IpsecPolicyDialogOpensOnAFreeSlot()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpSecSettingType)
        Dim objParameter As GUI.CParameterInfo = CType(GetType(GUI.MdiChild.AbstractMfpView).GetField("m_ParameterInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objView), GUI.CParameterInfo)
        Dim objTcpip As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CTcpipGeneral = AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Copy()
        ' the slot as Clear leaves it: no action, no direction
        Using objDialog As New GUI.MdiChild.AdminSetting.Network.Ipsec.FIpsecPolicy(objParameter)
            objDialog.TcpipGeneral = objTcpip
            objDialog.PfsInfoList = objTcpip.Ipsec.CorrespondencePartAddress.PfsInfoList.Copy
            objDialog.ProtocolAssignList = objTcpip.Ipsec.ProtocolAssign.ProtocolAssignList.Copy
            objDialog.IpsecSaInfoList = objTcpip.Ipsec.IpsecSa.IpsecSaInfoList.Copy
            ' A policy with only its Index set, as Clear leaves a slot.
            objDialog.EditIpsecPolicyInfo = New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo With {.Index = "1"}
            objDialog.Show()
            Application.DoEvents()
            ' Such a slot is expected to open as Protect in both directions, with the SA button
            ' enabled.
            Assert.Equal("Protect", CType(objDialog.Controls.Find("cmbAction", True)(0), ComboBox).SelectedValue)
            Assert.Equal("Both", CType(objDialog.Controls.Find("cmbDetection", True)(0), ComboBox).SelectedValue)
            Assert.True(objDialog.Controls.Find("btnSa", True)(0).Enabled)
            objDialog.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ProxyDirectoryTypedAsAPathIsTaken()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminProxySetting1)
        Dim objText As TextBox = AdminWindowFixture.EditorText(objView, "ctlDirectory")
        ' Typed key by key so the box's key filter sees each character, including the slashes.
        TypeKeys(objText, "/dpws/proxy")
        Application.DoEvents()
        Assert.Equal("/dpws/proxy", AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList(0).Directory)
        ' Emptied again so the shared screen keeps no proxy directory.
        objText.Text = ""
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub ProxyAddressTypedAsAHostNameIsTaken()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminProxySetting1)
        Dim objText As TextBox = AdminWindowFixture.EditorText(objView, "ctlAddress")
        ' A host name typed into the address editor is expected to be stored and leave no error on
        ' its row.
        TypeKeys(objText, "proxy.example.com")
        Application.DoEvents()
        Assert.Equal("proxy.example.com", AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList(0).Address)
        ' The row is tagged ctlDpwsExtensionAddress, not with the editor's name ctlAddress.
        Assert.Equal("", AdminWindowFixture.RowError(objView, "ctlDpwsExtensionAddress"))
        objText.Text = ""
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub AppKeyListOffersFaxByTheFaxFunctionNotTheHardDisk()
        ' A new device, not the fixture's; the hard-disk option is set both as a flag and as a
        ' string for each case.
        Dim objDevice As New DRADEVIO.bt.psa.v4.DataObjectV719.CDevice
        With objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo
            ' fax, no hard disk
            .SupportFunction.IsSupportFax = True
            .LoadingOption.Hdd.IsInstalled = False : .LoadingOption.Hdd.Installed = "False"
            ' With fax support and no hard disk, "Fax" is offered.
            Assert.Contains("Fax", AppKeys(objDevice))
            ' a hard disk, no fax
            .SupportFunction.IsSupportFax = False
            .LoadingOption.Hdd.IsInstalled = True : .LoadingOption.Hdd.Installed = "True"
            ' With a hard disk and no fax support, "Box" is offered and "Fax" is not, so the fax
            ' key follows fax support only.
            Assert.DoesNotContain("Fax", AppKeys(objDevice))
            Assert.Contains("Box", AppKeys(objDevice))
        End With
    End Sub

    ''' <summary>The keys the application key lists offer for the device.</summary>
    Private Shared Function AppKeys(ByVal objDevice As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice) As List(Of String)
        ' Called with every flag False and an empty string; returns the items' ValueMember values
        ' as strings.
        Return Utility.CAdmin.GetAppKeyItemList(False, False, False, "", False, objDevice).Cast(Of DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem)().Select(Function(i) Convert.ToString(i.ValueMember)).ToList()
    End Function

    <Fact>
    Public Sub SoftKeyListOffersFaxByTheFaxFunctionNotTheHardDisk()
        Dim objDevice As New DRADEVIO.bt.psa.v4.DataObjectV719.CDevice
        With objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo
            ' fax, no hard disk
            .SupportFunction.IsSupportFax = True
            .LoadingOption.Hdd.IsInstalled = False : .LoadingOption.Hdd.Installed = "False"
            Assert.Contains("Fax", SoftKeys(objDevice))
            ' a hard disk, no fax
            .SupportFunction.IsSupportFax = False
            .LoadingOption.Hdd.IsInstalled = True : .LoadingOption.Hdd.Installed = "True"
            Assert.DoesNotContain("Fax", SoftKeys(objDevice))
            Assert.Contains("Box", SoftKeys(objDevice))
        End With
    End Sub

    ''' <summary>The keys the soft key lists offer for the device.</summary>
    Private Shared Function SoftKeys(ByVal objDevice As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice) As List(Of String)
        Return Utility.CAdmin.GetSoftKeyItemList(False, False, False, "", False, objDevice).Cast(Of DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem)().Select(Function(i) Convert.ToString(i.ValueMember)).ToList()
    End Function

    ''' <summary>Types the text key by key, as a user does: a key the box refuses is not entered.</summary>
    Private Shared Sub TypeKeys(ByVal objText As TextBox, ByVal strText As String)
        ' Calls the protected OnKeyPress by reflection, so the box's KeyPress handlers run as for
        ' a real key. A key they leave unhandled replaces the selection at the caret; a key they
        ' mark handled is dropped, unlike setting Text, which skips the filter.
        For Each c As Char In strText
            Dim e As New KeyPressEventArgs(c)
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(objText, {e})
            If Not e.Handled Then objText.SelectedText = c.ToString()
        Next
    End Sub

    <Fact>
    Public Sub NetworkInfoKeepsALaterRowSelectedWhenTheAutoConfigListShrinks()
        ' The list is reviewed with two extra auto-config rows, the last row is selected, the rows
        ' are cleared and the list reviewed again; the selection is expected to move to the new
        ' last row instead of being lost.
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminNetworkRootType)
        Dim objNetwork As GUI.MdiChild.AdminSetting.MfpNetworkInfo = Assert.IsType(Of GUI.MdiChild.AdminSetting.MfpNetworkInfo)(objView)
        Dim objAutoConfig As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAutoConfigListCollection = AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Address.AutoConfigList
        ' A copy of the entries taken before any change; the Finally clears the list and adds the
        ' saved entries back.
        Dim objSaved As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAutoConfigListCollection = objAutoConfig.Copy()
        Try
            objAutoConfig.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig With {.Index = "1", .Name = "DHCP"})
            objAutoConfig.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig With {.Index = "2", .Name = "BOOTP"})
            objNetwork.ReviewSubItem()
            Dim objList As ListView = CType(objView.Controls.Find("lstSetting", True)(0), ListView)
            objList.SelectedIndices.Clear()
            objList.Items(objList.Items.Count - 1).Selected = True
            objAutoConfig.Clear()
            objNetwork.ReviewSubItem()
            ' SelectedIndices(0) throws when nothing is selected, so an empty selection fails here
            ' too.
            Assert.Equal(objList.Items.Count - 1, objList.SelectedIndices(0))
        Finally
            objAutoConfig.Clear()
            For Each objItem As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig In objSaved
                objAutoConfig.Add(objItem)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub RunSettingShowsTheDaysWhenTheShownYearIsPast()
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminNetworkRootType)
        Dim objParameter As GUI.CParameterInfo = CType(GetType(GUI.MdiChild.AbstractMfpView).GetField("m_ParameterInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objView), GUI.CParameterInfo)
        ' as a window opened last December shows it now
        objParameter.RunSettingDispYear = DateTime.Today.Year - 1
        objParameter.RunSettingDispMonth = 12
        Using objForm As New Form
            ' The screen is built directly with the view's device management info, read from its
            ' private field, plus its device data and the changed parameter info.
            Dim objRun As New GUI.MdiChild.AdminSetting.PowerManage.MfpRunSetting(CType(GetType(GUI.MdiChild.AbstractMfpView).GetField("m_DeviceManagementInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objView), CDeviceManagementInfo), AdminWindowFixture.DeviceOf(objView), objParameter)
            objForm.Controls.Add(objRun)
            objForm.Show()
            Application.DoEvents()
            ' The year combo is expected to show this year, with days listed.
            Assert.Equal(DateTime.Today.Year.ToString(), Convert.ToString(CType(objRun.Controls.Find("cmbYear", True)(0), ComboBox).SelectedValue))
            Assert.NotEmpty(CType(objRun.Controls.Find("lstDay", True)(0), ListView).Items)
            objForm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SnmpReadUserAuthPasswordTickIsTakenForTheReadUser()
        Dim objView As GUI.MdiChild.AbstractMfpView = OpenSnmpV3()
        Dim objRead As Control = objView.Controls.Find("ctlSnmpReadUserName", True)(0)
        Dim objLevel As ComboBox = CType(objRead.Controls.Find("cmbSecurityLevel", True)(0), ComboBox)
        ' Kept so the security level can be put back at the end.
        Dim intLevelBefore As Integer = objLevel.SelectedIndex
        objLevel.SelectedValue = "AuthPassword"
        Application.DoEvents()
        Dim objSnmp As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSnmp = AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.NetworkSetting.Snmp
        ' the read user's tick made to differ from the write user's
        Dim blnWriteUser As Boolean = objSnmp.UserList.GetItemByAccessType("ReadWrite").IsEnableAuthPassword
        Dim objTick As CheckBox = CType(objRead.Controls.Find("chkEnableAuthPassword_Acs", True)(0), CheckBox)
        ' Set to the write user's value first and then to the other, so the last step always
        ' changes the tick whatever it was.
        objTick.Checked = blnWriteUser
        Application.DoEvents()
        objTick.Checked = Not blnWriteUser
        Application.DoEvents()
        ' The read user takes the new tick; the write user's must stay as it was.
        Assert.Equal(Not blnWriteUser, objSnmp.UserList.GetItemByAccessType("ReadOnly").IsEnableAuthPassword)
        Assert.Equal(blnWriteUser, objSnmp.UserList.GetItemByAccessType("ReadWrite").IsEnableAuthPassword)
        ' Tick and security level put back for the shared screen.
        objTick.Checked = False
        objLevel.SelectedIndex = intLevelBefore
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub SnmpWriteUserPasswordTypedTwiceIsTakenAndWriteAllowed()
        Dim objView As GUI.MdiChild.AbstractMfpView = OpenSnmpV3()
        Dim objWrite As Control = objView.Controls.Find("ctlSnmpWriteUserName", True)(0)
        Dim objLevel As ComboBox = CType(objWrite.Controls.Find("cmbSecurityLevel", True)(0), ComboBox)
        Dim intLevelBefore As Integer = objLevel.SelectedIndex
        objLevel.SelectedValue = "AuthPassword"
        CType(objWrite.Controls.Find("chkEnableAuthPassword_Acs", True)(0), CheckBox).Checked = True
        Application.DoEvents()
        ' Each name is a container; its TextBox children are filled, with messages pumped after
        ' each field so the change handling runs in this order. The old, new and repeated
        ' passwords are all "password1".
        For Each strName As String In New String() {"txtUserName", "txtAuthPasswordOld", "txtAuthPassword", "txtAuthPasswordRe"}
            For Each objText As Control In objWrite.Controls.Find(strName, True)(0).Controls
                If TypeOf objText Is TextBox Then objText.Text = If(strName = "txtUserName", "writer", "password1")
            Next
            Application.DoEvents()
        Next
        Assert.Equal("password1", AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").AuthPassword)
        ' No row error is expected and Write stays enabled.
        Assert.Equal("", AdminWindowFixture.RowError(objView, "ctlSnmpWriteUserName"))
        Assert.True(myFixture.WriteEnabled)
        objLevel.SelectedIndex = intLevelBefore
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Application Setting of an application whose group the device no longer lists (its group combo
    ''' shows no group): the screen's review goes through and leaves the application's group alone.
    ''' </summary>
    <Fact>
    Public Sub AppSettingReviewWithNoGroupChosenGoesThrough()
        Dim objDevice As New DRADEVIO.bt.psa.v4.DataObjectV719.CDevice
        With objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel
            ' Group 1 is the only group listed, while the application belongs to group "2".
            .OpenapiAppSetting.OpenapiAppGroupList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup With {.Index = "1", .GroupName = "Office"})
            .GroupAffiliationAppList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CGroupAffiliationApp With {.AppId = "10", .AppName = "Scan App", .AppGroupIndex = "2"})
        End With
        objDevice.DeviceData = objDevice.DeviceDataB02.Copy()
        Dim objInfo As New CDeviceManagementInfo With {.HostAddress = "10.0.4.11", .RegisterName = "Test"}
        Dim objParameter As New GUI.CParameterInfo(objInfo, "Test", AppDomain.CurrentDomain.BaseDirectory, "", objDevice)
        ' The view is made directly with its own FDeviceView, outside the fixture's window.
        objParameter.FDeviceView = New GUI.Main.FDeviceView(New CHeliosRENNEVOPh21MRPlugin With {.MessageBoxTitle = "Test"})
        Using objHost As New Form
            Dim objView As GUI.MdiChild.AdminSetting.MfpAppSetting = CType(GUI.MdiChild.AbstractMfpView.CreateView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.RegApp, objInfo, objDevice, objParameter), GUI.MdiChild.AdminSetting.MfpAppSetting)
            objHost.Controls.Add(objView)
            objHost.Show()
            Application.DoEvents()
            ' No group is chosen in the combo, since group "2" is not listed.
            Assert.Null(CType(objView.Controls.Find("cmbAppGroup", True)(0), ComboBox).SelectedValue)
            objView.ReviewSubItem()
            ' After the review the application still belongs to group "2".
            Assert.Equal("2", objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.GroupAffiliationAppList(0).AppGroupIndex)
        End Using
    End Sub

    ''' <summary>The SNMP screen with SNMP and SNMPv3 ticked, so the v3 users can be edited.</summary>
    Private Function OpenSnmpV3() As GUI.MdiChild.AbstractMfpView
        Dim objView As GUI.MdiChild.AbstractMfpView = myFixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSnmpType)
        Assert.IsType(Of GUI.MdiChild.AdminSetting.Network.MfpSnmpSetting)(objView)
        ' Both SNMP and SNMPv3 are ticked so the v3 user editors can be changed; they are not
        ' unticked afterwards.
        CType(objView.Controls.Find("ctlSnmpEnable", True)(0).Controls.Find("chkData_Acs", True)(0), CheckBox).Checked = True
        CType(objView.Controls.Find("ctlSnmpV3", True)(0).Controls.Find("chkData_Acs", True)(0), CheckBox).Checked = True
        Application.DoEvents()
        Return objView
    End Function

    ''' <summary>
    ''' Types the good value, expects it stored, no row error and no "Error" on the node; types the
    ''' wrong one, expects a row error, "Error" on the node and Write disabled. The stored value is
    ''' not checked after the wrong one.
    ''' </summary>
    Private Sub AssertTakenThenRefused(ByVal objView As GUI.MdiChild.AbstractMfpView, ByVal strEditor As String, _
                                       ByVal strGood As String, ByVal strWrong As String, _
                                       ByVal fncValue As Func(Of DRADEVIO.bt.psa.v4.DataObjectV719.CDevice, String))
        Dim objText As TextBox = AdminWindowFixture.EditorText(objView, strEditor)
        objText.Text = strGood
        Application.DoEvents()
        Assert.Equal(strGood, fncValue(AdminWindowFixture.DeviceOf(objView)))
        Assert.Equal("", AdminWindowFixture.RowError(objView, strEditor))
        Assert.DoesNotContain("Error", myFixture.SelectedNode.Text)

        objText.Text = strWrong
        Application.DoEvents()
        Assert.NotEqual("", AdminWindowFixture.RowError(objView, strEditor))
        Assert.Contains("Error", myFixture.SelectedNode.Text)
        Assert.False(myFixture.WriteEnabled)
        ' The good value is typed again so the shared screen and node lose the error before the
        ' next test.
        objText.Text = strGood
        Application.DoEvents()
    End Sub

End Class

''' <summary>
''' Admin errors of a whole-device check land on the editor that shows them: a list slot's error on
''' its slot's editor (secondary WINS server), an error without a definition item by the item's last
''' word (the application list's name).
''' </summary>
Public Class AdminErrorPlacementTest

    <Fact>
    Public Sub ErrorsAreListedUnderTheirSlotsAndNamesEditor()
        ' A new device from the device store, with no window; only the values set below are
        ' changed.
        Dim objDevice As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.NewDevice()
        objDevice.SysObjectId = "1.3.6.1.4.1.18334.1.1.1.2.1.121.1"
        With objDevice.DeviceData.DeviceAdminSetting
            .NetworkSetting.WebService.WebService.FriendlyName = "MFP"
            ' The primary WINS address is set and the secondary left empty; the error is expected
            ' on the secondary slot's editor only.
            .NetworkSetting.WindowsNetwork.Wins.WinsServerList.GetItemByPriority("Primary").IpAddress = "0.0.0.0"
            .NetworkSetting.WindowsNetwork.Wins.WinsServerList.GetItemByPriority("Secondary").IpAddress = ""
            ' An empty application list name is expected to be reported on the name editor, not
            ' the icon editor.
            .PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).AppListName = ""
        End With
        Define.Validater.Init(AppDomain.CurrentDomain.BaseDirectory, "Japan", False, "127.0.0.1")
        Dim objInfo As New CDeviceManagementInfo With {.HostAddress = "10.0.4.10", .RegisterName = "Test"}
        Dim objParameter As New GUI.CParameterInfo(objInfo, "Test", AppDomain.CurrentDomain.BaseDirectory, "", objDevice)
        ' The whole-device check fills objParameter.AdminErrorList, which the IsFoundError calls
        ' below read.
        Utility.CAdmin.AllValidator(objDevice.DeviceData.DeviceAdminSetting, objParameter, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll, objDevice)

        Dim strResource As String = ""
        Dim strDetail As String = ""
        Assert.True(objParameter.AdminErrorList.IsFoundError(CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress, strResource, strDetail, -1))
        Assert.False(objParameter.AdminErrorList.IsFoundError(CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress, strResource, strDetail, -1))
        Assert.True(objParameter.AdminErrorList.IsFoundError(CConst.TypeAdminSetting.ctlRegAppListName, strResource, strDetail, -1))
        Assert.False(objParameter.AdminErrorList.IsFoundError(CConst.TypeAdminSetting.ctlRegAppListIcon, strResource, strDetail, -1))
    End Sub

End Class

''' <summary>
''' A device never written, as the window loads it (defaults filled in): the admin checks of every
''' node find nothing, so its settings can be changed and written.
''' </summary>
Public Class NewDeviceAdminTest

    <Fact>
    Public Sub NewDeviceValidatesClean()
        ' A new device given the model's friendly name, then default collections filled, as the
        ' window does on load.
        Dim objDevice As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.NewDevice()
        objDevice.SysObjectId = "1.3.6.1.4.1.18334.1.1.1.2.1.121.1"
        ' the first read names a new device by its model (web service friendly name)
        objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.WebService.FriendlyName = "MFP"
        Define.Validater.Init(AppDomain.CurrentDomain.BaseDirectory, "Japan", False, "127.0.0.1")
        ' Defaults are filled using the device's IsA4Device.
        Utility.CCommon.SettingDefaultCollection(objDevice, objDevice.IsA4Device)
        Dim aryErrorCategory As New ArrayList
        ' Validator checks DeviceDataB02, where the friendly name was set, and adds lists of
        ' ErrorListItem to aryErrorCategory.
        Utility.CAdmin.Validator(objDevice.DeviceDataB02.DeviceAdminSetting, aryErrorCategory, _
                                 CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll, objDevice)
        Dim lstError As New List(Of String)
        ' Each error is turned into its category and status, so a failing assert lists them all.
        For Each aryItems As ArrayList In aryErrorCategory
            For Each objItem As Define.ErrorListItem In aryItems
                lstError.Add(objItem.ErrorCatecory.ToString() & " " & objItem.ErrorStatus.ToString())
            Next
        Next
        Assert.Empty(lstError)
    End Sub

End Class
