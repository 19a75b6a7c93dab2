Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin
Imports DRADEVIO.bt.psa.v4.SdkLibV719
Imports Xunit

''' <summary>
''' A stand-in device that reports VLAN on (CDevice.IsVLANEnable) with user authentication and an IC
''' card reader on its VLAN side, one VLAN speed dial and a program key (405) written to that dial,
''' opened once as the host opens it: the window builds the VLAN nodes, and their screens are opened
''' from the tree.
''' </summary>
Public Class VlanWindowFixture
    Implements IDisposable

    Public Const Host As String = "10.0.4.12"
    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "helios-vlan-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Window As GUI.Main.FDeviceView

    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Folder)
        Dim objDevice As CDevice = CDeviceStore.NewDevice()
        objDevice.IsVLANEnable = True
        With objDevice.DeviceDataVLAN
            .Authentication.AuthSetting.SimpleAuthenticateMode = Device.UserAuth.CAuthSetting.EAuthModeSimple.UserBarcodeAuth
            .Authentication.AuthSetting.AuthMode.AuthType = "Device"
            .Authentication.AuthSetting.AuthMode.AssignedAuthUser = "100"
            .Authentication.AuthSetting.TrackMode.TrackType = "Name"
            .DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "CardAuth"
            .DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth = True
            With .Address.AbbrCollection(0)
                .Name = "VAlice"
                .EditFlag = Device.Common.CEnumDefine.EEditFlag.EXIST
                .SendConfiguration.AddressInfo.SendMode = "Email"
                .SendConfiguration.AddressInfo.EmailMode.ToInfo = "valice@example.org"
            End With
            With .Address.ProgramKeyCollection(4)
                .Name = "VDial"
                .EditFlag = Device.Common.CEnumDefine.EEditFlag.Change
                .SendConfiguration.AddressInfo.SendMode = "Abbr"
                .SendConfiguration.AddressInfo.AbbrNo = "2001"
            End With
        End With
        CDeviceStore.Save(Host, objDevice)

        Dim objPlugin As New CHeliosRENNEVOPh21MRPlugin With {.MessageBoxTitle = "Test"}
        objPlugin.DataFolderPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & IO.Path.DirectorySeparatorChar
        objPlugin.LogFolderPath = Folder & IO.Path.DirectorySeparatorChar
        objPlugin.HelpFolderPath = Folder & IO.Path.DirectorySeparatorChar
        Dim objInfo As New CDeviceManagementInfo With {.HostAddress = Host, .RegisterName = "Test", .GroupName = "Group"}
        objInfo.AdminInfo.Password = "admin"
        objPlugin.TargetDeviceManagementInfo = objInfo
        Window = CType(objPlugin.GetDeviceInfoForm(), GUI.Main.FDeviceView)
        Dim objAction As DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface.IAction = Window
        Dim objTarget As New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean
        objTarget.SetValue("Key", Host)
        objTarget.SetValue("RegistrationName", "Test")
        objAction.SetTargetDevice(objTarget)
        Dim objContext As New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean
        objContext.SetValue("pluginid", "CHeliosRENNEVOPh21MRPlugin")
        objAction.Init(objContext, New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean)
        Window.Show()
        objAction.Execute(Window)
        Dim objTree As TreeView = CType(Window.Controls.Find("treFunc", True)(0), TreeView)
        Dim dtEnd As DateTime = DateTime.Now.AddSeconds(90)
        While objTree.Nodes.Count = 0 AndAlso DateTime.Now < dtEnd
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Selects the node in the window's tree, as a click does; the screen shown (Nothing when the tree has no such node).</summary>
    Public Function OpenNode(ByVal enmType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As GUI.MdiChild.AbstractMfpView
        Dim objTree As TreeView = CType(Window.Controls.Find("treFunc", True)(0), TreeView)
        Dim objNode As TreeNode = FindNode(objTree.Nodes, enmType)
        If objNode Is Nothing Then Return Nothing
        objTree.SelectedNode = objNode
        Application.DoEvents()
        For Each objControl As Control In Window.Controls.Find("pnlView", True)(0).Controls
            If TypeOf objControl Is GUI.MdiChild.AbstractMfpView AndAlso objControl.Visible Then Return CType(objControl, GUI.MdiChild.AbstractMfpView)
        Next
        Return Nothing
    End Function

    Private Shared Function FindNode(ByVal objNodes As TreeNodeCollection, ByVal enmType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As TreeNode
        For Each objNode As TreeNode In objNodes
            If objNode.Tag IsNot Nothing AndAlso Convert.ToInt32(objNode.Tag) = CInt(enmType) Then Return objNode
            Dim objFound As TreeNode = FindNode(objNode.Nodes, enmType)
            If objFound IsNot Nothing Then Return objFound
        Next
        Return Nothing
    End Function

    Public ReadOnly Property WriteEnabled As Boolean
        Get
            Return Window.Controls.Find("btnWrite_AcsD", True)(0).Enabled
        End Get
    End Property

    ''' <summary>The device the window holds (after a write, the one it read back).</summary>
    Public Function WindowDevice() As CDevice
        Return CType(GetType(GUI.Main.FDeviceView).GetField("m_DeviceInfo", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Window), CDevice)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Dispose()
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
        If IO.Directory.Exists(Folder) Then IO.Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>
''' The VLAN screens of groups 2 and 3 (authentication, users, authentication device; speed dials,
''' groups, program keys) on a device that reports VLAN: opened from their nodes, a change goes
''' through the screen's own code into DeviceDataVLAN and turns Write on.
''' </summary>
Public Class ScreensVlanTest
    Implements IClassFixture(Of VlanWindowFixture)

    Private ReadOnly m_Fixture As VlanWindowFixture

    Public Sub New(ByVal objFixture As VlanWindowFixture)
        m_Fixture = objFixture
    End Sub

    Private Shared Function Find(Of T As Control)(ByVal objView As Control, ByVal strName As String) As T
        Return CType(objView.Controls.Find(strName, True)(0), T)
    End Function

    ''' <summary>
    ''' Every VLAN node is in the tree and opens its screen; the VLAN address book lists the device's
    ''' slots by their VLAN numbers (speed dials from 2001, groups from 101, program keys from 401).
    ''' </summary>
    <Fact>
    Public Sub VlanNodesOpenOnTheVlanAddressBook()
        For Each enmType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType In {
                CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootTypeVLAN, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserTypeVLAN,
                CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthDeviceInfoTypeVLAN, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN,
                CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupTypeVLAN, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramTypeVLAN}
            Assert.True(m_Fixture.OpenNode(enmType) IsNot Nothing, enmType.ToString())
        Next
        Dim objView As GUI.MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN)
        Assert.Equal({"2001", "VAlice"}, {Find(Of ListView)(objView, "lstDial").Items(0).SubItems(1).Text, Find(Of ListView)(objView, "lstDial").Items(0).SubItems(2).Text})
        Assert.Equal(0, CInt(Find(Of ListView)(objView, "lstDial").Items(0).Tag))
        objView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupTypeVLAN)
        Assert.Equal("101", Find(Of ListView)(objView, "lstGroup").Items(0).SubItems(1).Text)
        objView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramTypeVLAN)
        Assert.Equal("401", Find(Of ListView)(objView, "lstProgramKey").Items(0).SubItems(1).Text)
    End Sub

    ''' <summary>
    ''' Program Key Setting VLAN > the written key 405 to VLAN speed dial 2001: selecting it turns Edit on
    ''' (the dial is looked up by its VLAN number).
    ''' </summary>
    <Fact>
    Public Sub VlanSpeedDialKeyCanBeEdited()
        Dim objView As GUI.MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramTypeVLAN)
        Dim objList As ListView = Find(Of ListView)(objView, "lstProgramKey")
        objList.SelectedItems.Clear()
        objList.Items(4).Selected = True
        CType(objView, GUI.MdiChild.AddressSettingVLAN.MfpProgramKeySettingVLAN).SetButtonsEnabled() ' as the mouse-up on the row does
        Assert.Equal({"405", "VDial"}, {objList.Items(4).SubItems(1).Text, objList.Items(4).SubItems(2).Text})
        Assert.True(Find(Of Button)(objView, "btnEdit_AcsD").Enabled)
    End Sub

    ''' <summary>
    ''' Program Key Setting VLAN > the written key 405 selected together with the empty slot above it:
    ''' Delete is on, since a selected row holds a program.
    ''' </summary>
    <Fact>
    Public Sub VlanProgramKeysSelectedWithARegisteredOneCanBeDeleted()
        Dim objView As GUI.MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramTypeVLAN)
        Dim objList As ListView = Find(Of ListView)(objView, "lstProgramKey")
        objList.SelectedItems.Clear()
        objList.Items(3).Selected = True
        objList.Items(4).Selected = True
        CType(objView, GUI.MdiChild.AddressSettingVLAN.MfpProgramKeySettingVLAN).SetButtonsEnabled() ' as the mouse-up on the row does
        Assert.True(Find(Of Button)(objView, "btnDelete_Acs").Enabled)
    End Sub

    ''' <summary>
    ''' User Setting VLAN > Add: the template list (default) and the user dialog put a user into the
    ''' VLAN user list (counted against the VLAN side's assigned users) and Write is on.
    ''' </summary>
    <Fact>
    Public Sub VlanUserAddPutsTheUserInTheVlanList()
        Dim objView As GUI.MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserTypeVLAN)
        Using objAnswers As New CDialogAnswers(CDialogAnswers.Press("OK"),
                                               Sub(f As Form)
                                                   Find(Of Control)(f, "txtUserName").Text = "vuser"
                                                   Find(Of Control)(f, "txtPassword").Text = "pw1234"
                                                   CDialogAnswers.Press("OK")(f)
                                               End Sub)
            Find(Of Button)(objView, "btnAdd_AcsD").PerformClick()
        End Using
        Dim objUsers As Device.UserAuth.CUserInfoCollection = AdminWindowFixture.DeviceOf(objView).DeviceDataVLAN.Authentication.UserCollection
        Assert.Equal(1, objUsers.Count)
        Assert.Equal("vuser", objUsers(0).AuthUserSetting.UserName)
        Assert.True(objUsers.IsEdited())
        Assert.Empty(AdminWindowFixture.DeviceOf(objView).DeviceData.Authentication.UserCollection)
        Assert.StartsWith("1 / 100", Find(Of Label)(objView, "lblUserItemCount").Text)
        Assert.True(m_Fixture.WriteEnabled)
    End Sub

    ''' <summary>
    ''' Auth Information VLAN: the user method (enabled: the VLAN side authenticates by card) changed
    ''' to device and server is taken into the VLAN authentication setting, which is edited (Write on).
    ''' </summary>
    <Fact>
    Public Sub VlanUserMethodChangeIsEdited()
        Dim objView As GUI.MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootTypeVLAN)
        Dim objCombo As ComboBox = Find(Of ComboBox)(Find(Of Control)(objView, "ctlUserMethod"), "cmbData")
        Assert.True(Find(Of Control)(objView, "ctlUserMethod").Enabled)
        objCombo.SelectedIndex = objCombo.Items.Count - 1
        Dim objAuth As Device.UserAuth.CAuthSetting = AdminWindowFixture.DeviceOf(objView).DeviceDataVLAN.Authentication.AuthSetting
        Assert.Equal("DeviceAndServer", objAuth.AuthMode.AuthType)
        Assert.True(objAuth.IsEdited())
        Assert.True(m_Fixture.WriteEnabled)
    End Sub
End Class

''' <summary>
''' The VLAN address book's screens on a device of their own (each test writes): a change goes through
''' the screen's own code, marks the node and is written by the window's own Write.
''' </summary>
Public Class ScreensVlanWriteTest
    Implements IClassFixture(Of VlanWindowFixture)

    Private ReadOnly m_Fixture As VlanWindowFixture

    Public Sub New(ByVal objFixture As VlanWindowFixture)
        m_Fixture = objFixture
    End Sub

    Private Shared Function Find(Of T As Control)(ByVal objView As Control, ByVal strName As String) As T
        Return CType(objView.Controls.Find(strName, True)(0), T)
    End Function

    ''' <summary>
    ''' Address Setting VLAN > Edit on a free dial: Select Mode (e-mail) and Single Edit put a new dial
    ''' in (NEW_ADDRESS, an entry, counted, Write on); the window's write registers it in its slot.
    ''' </summary>
    <Fact>
    Public Sub VlanDialEditAddsADialTheWriteRegisters()
        Dim objView As GUI.MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN)
        Dim objList As ListView = Find(Of ListView)(objView, "lstDial")
        objList.Items(0).Selected = False
        objList.Items(1).Selected = True
        Using objAnswers As New CDialogAnswers(CDialogAnswers.Press("OK"),
                                               Sub(f As Form)
                                                   Find(Of Control)(f, "txtName").Text = "VBob"
                                                   Find(Of Control)(Find(Of Control)(f, "ctlEmail"), "txtAddress").Text = "vbob@example.org"
                                                   CDialogAnswers.Press("OK")(f)
                                               End Sub)
            Find(Of Button)(objView, "btnEdit_AcsD").PerformClick()
        End Using
        Dim objDials As Device.Address.CAbbrCollection = AdminWindowFixture.DeviceOf(objView).DeviceDataVLAN.Address.AbbrCollection
        Assert.Equal({"2002", "VBob", "vbob@example.org"}, {objDials(1).AbbrNo, objDials(1).Name, objDials(1).SendConfiguration.AddressInfo.EmailMode.ToInfo})
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.NEW_ADDRESS, objDials(1).EditFlag)
        Assert.True(objDials(1).IsEntry)
        Assert.StartsWith("2 / 20", Find(Of Label)(objView, "lblDialItemCount").Text)
        Assert.True(m_Fixture.WriteEnabled)

        CDialogAnswers.WriteFromWindow(m_Fixture.Window)
        Dim objStored As Device.Address.CAbbrCollection = m_Fixture.WindowDevice().DeviceDataVLAN.Address.AbbrCollection
        Assert.Equal({"2001", "2002", "2020"}, {objStored(0).AbbrNo, objStored(1).AbbrNo, objStored(19).AbbrNo})
        Assert.Equal("VBob", objStored(1).Name)
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.EXIST, objStored(1).EditFlag)
        Assert.False(objStored.IsEdited())
    End Sub

    ''' <summary>
    ''' Group Setting VLAN > Edit on the free group 101 (NeedDeleted): a name and dial 2001 make it an
    ''' added group (Updated, counted, Write on); the window's write registers it (Deleted, as the VLAN
    ''' screen names a registered group); an edit of it is a change (None) and Delete marks it (Virtual),
    ''' each marking the list edited; the write frees the slot again.
    ''' </summary>
    <Fact>
    Public Sub VlanGroupAddedChangedAndDeletedAreMarkedAndWritten()
        Dim objView As GUI.MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupTypeVLAN)
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.NeedDeleted, AdminWindowFixture.DeviceOf(objView).DeviceDataVLAN.Address.GroupAbbrCollection(0).EditFlag)
        EditFirst(objView, "lstGroup", Sub(f As Form)
                                           Find(Of Control)(f, "txtName").Text = "VGroup"
                                           Find(Of ListView)(f, "lstAbbr").Items(0).Selected = True
                                           Find(Of Button)(f, "btnSelect_Acs").Enabled = True ' as the mouse-up on the row does
                                           Find(Of Button)(f, "btnSelect_Acs").PerformClick()
                                           CDialogAnswers.Press("OK")(f)
                                       End Sub)
        Dim objGroups As Device.Address.CGroupAbbrCollection = AdminWindowFixture.DeviceOf(objView).DeviceDataVLAN.Address.GroupAbbrCollection
        Assert.Equal({"101", "VGroup", "2001"}, {objGroups(0).GroupAbbrNo, objGroups(0).Name, objGroups(0).AbbrNoList(0)})
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.Updated, objGroups(0).EditFlag)
        Assert.StartsWith("1 / 5", Find(Of Label)(objView, "lblGroupItemCount").Text)
        Assert.True(m_Fixture.WriteEnabled)

        CDialogAnswers.WriteFromWindow(m_Fixture.Window)
        objGroups = m_Fixture.WindowDevice().DeviceDataVLAN.Address.GroupAbbrCollection
        Assert.Equal({"VGroup", "True"}, {objGroups(0).Name, objGroups(0).IsEntry.ToString()})
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.Deleted, objGroups(0).EditFlag)
        Assert.False(objGroups.IsEdited())

        objView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupTypeVLAN)
        EditFirst(objView, "lstGroup", Sub(f As Form)
                                           Find(Of Control)(f, "txtName").Text = "VGroupB"
                                           CDialogAnswers.Press("OK")(f)
                                       End Sub)
        objGroups = AdminWindowFixture.DeviceOf(objView).DeviceDataVLAN.Address.GroupAbbrCollection
        Assert.Equal("VGroupB", objGroups(0).Name)
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.None, objGroups(0).EditFlag)
        Assert.True(objGroups.IsEdited())
        Assert.True(m_Fixture.WriteEnabled)
        DeleteSelected(objView)
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.Virtual, objGroups(0).EditFlag)
        Assert.True(objGroups.IsEdited())

        CDialogAnswers.WriteFromWindow(m_Fixture.Window)
        objGroups = m_Fixture.WindowDevice().DeviceDataVLAN.Address.GroupAbbrCollection
        Assert.Equal({"101", "", "False"}, {objGroups(0).GroupAbbrNo, objGroups(0).Name, objGroups(0).IsEntry.ToString()})
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.NeedDeleted, objGroups(0).EditFlag)
    End Sub

    ''' <summary>
    ''' Program Key Setting VLAN > Edit on the free key 401 (Add): Select Mode (e-mail) and Single Edit
    ''' (header, address, scan setting on) make it an added key (Insert, an entry, list edited, Write on);
    ''' the window's write registers it (Change); an edit of it is a change (Nothing), Delete marks it
    ''' (Delete), and the write frees the slot (Add).
    ''' </summary>
    <Fact>
    Public Sub VlanProgramKeyAddedChangedAndDeletedAreMarkedAndWritten()
        Dim objView As GUI.MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramTypeVLAN)
        Dim objKeys As Device.Address.CProgramKeyCollection = AdminWindowFixture.DeviceOf(objView).DeviceDataVLAN.Address.ProgramKeyCollection
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.Add, objKeys(0).EditFlag)
        EditFirst(objView, "lstProgramKey", CDialogAnswers.Press("OK"),
                  Sub(f As Form)
                      Find(Of Control)(f, "txtName").Text = "VKey"
                      Find(Of Control)(Find(Of Control)(f, "ctlEmail"), "txtAddress").Text = "vkey@example.org"
                      Find(Of Button)(f, "btnScanSetting_AcsD").PerformClick()
                      CDialogAnswers.Press("OK")(f)
                  End Sub,
                  Sub(f As Form)
                      Find(Of RadioButton)(f, "rdoEntryOn_Acs").Checked = True
                      CDialogAnswers.Press("OK")(f)
                  End Sub)
        Assert.Equal({"VKey", "True"}, {objKeys(0).Name, objKeys(0).IsEntry.ToString()})
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.Insert, objKeys(0).EditFlag)
        Assert.True(objKeys.IsEdited())
        Assert.True(m_Fixture.WriteEnabled)

        CDialogAnswers.WriteFromWindow(m_Fixture.Window)
        objKeys = m_Fixture.WindowDevice().DeviceDataVLAN.Address.ProgramKeyCollection
        Assert.Equal({"VKey", "True"}, {objKeys(0).Name, objKeys(0).IsEntry.ToString()})
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.Change, objKeys(0).EditFlag)
        Assert.False(objKeys.IsEdited())

        objView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramTypeVLAN)
        EditFirst(objView, "lstProgramKey", Sub(f As Form)
                                                Find(Of Control)(f, "txtName").Text = "VKeyB"
                                                CDialogAnswers.Press("OK")(f)
                                            End Sub)
        objKeys = AdminWindowFixture.DeviceOf(objView).DeviceDataVLAN.Address.ProgramKeyCollection
        Assert.Equal("VKeyB", objKeys(0).Name)
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.Nothing, objKeys(0).EditFlag)
        Assert.True(objKeys.IsEdited())
        DeleteSelected(objView)
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.Delete, objKeys(0).EditFlag)
        Assert.True(objKeys.IsEdited())

        CDialogAnswers.WriteFromWindow(m_Fixture.Window)
        objKeys = m_Fixture.WindowDevice().DeviceDataVLAN.Address.ProgramKeyCollection
        Assert.Equal({"401", "", "False"}, {objKeys(0).KeyNo, objKeys(0).Name, objKeys(0).IsEntry.ToString()})
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.Add, objKeys(0).EditFlag)
    End Sub

    ''' <summary>
    ''' Program Key Setting VLAN > key 402 > Speed Dial > Browse lists the VLAN book's registered e-mail
    ''' entry; the key made with it is written and read back pointing at that entry.
    ''' </summary>
    <Fact>
    Public Sub VlanProgramKeySpeedDialIsMadeThroughBrowse()
        Dim objView As GUI.MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramTypeVLAN)
        Dim objList As ListView = Find(Of ListView)(objView, "lstProgramKey")
        objList.SelectedItems.Clear()
        objList.Items(1).Selected = True
        Find(Of Button)(objView, "btnEdit_AcsD").Enabled = True ' as the mouse-up on the row does
        Dim strListed As String = ""
        Using objAnswers As New CDialogAnswers(Sub(f As Form)
                                                   Find(Of RadioButton)(f, "rdoSpeedDial_Acs").Checked = True
                                                   CDialogAnswers.Press("OK")(f)
                                               End Sub,
                                               Sub(f As Form)
                                                   Find(Of Control)(f, "txtName").Text = "VDialKey"
                                                   Find(Of Button)(Find(Of Control)(f, "ctlAbbr"), "btnBrowse_AcsD").PerformClick()
                                                   If strListed = "" Then CDialogAnswers.Press("Cancel")(f) : Return ' an empty list: the test fails instead of waiting
                                                   Find(Of Button)(f, "btnScanSetting_AcsD").PerformClick()
                                                   CDialogAnswers.Press("OK")(f)
                                                   If f.Visible Then f.Close()
                                               End Sub,
                                               Sub(f As Form)
                                                   Dim objRecords As ListView = Find(Of ListView)(f, "lstRecord")
                                                   strListed = String.Join(";", objRecords.Items.Cast(Of ListViewItem)().Select(Function(x) x.SubItems(2).Text))
                                                   If objRecords.Items.Count > 0 Then objRecords.Items(0).Selected = True : CDialogAnswers.Press("OK")(f) Else f.Close()
                                               End Sub,
                                               Sub(f As Form)
                                                   Find(Of RadioButton)(f, "rdoEntryOn_Acs").Checked = True
                                                   CDialogAnswers.Press("OK")(f)
                                               End Sub)
            Find(Of Button)(objView, "btnEdit_AcsD").PerformClick()
        End Using
        Assert.Equal("VAlice", strListed)
        CDialogAnswers.WriteFromWindow(m_Fixture.Window)
        Dim objKey As Device.Address.CProgramKey = CDeviceStore.Load(VlanWindowFixture.Host).DeviceDataVLAN.Address.ProgramKeyCollection(1)
        Assert.Equal({"402", "VDialKey", "Abbr", "2001"}, {objKey.KeyNo, objKey.Name, objKey.SendConfiguration.AddressInfo.SendMode, CInt(objKey.SendConfiguration.AddressInfo.AbbrNo).ToString()})
    End Sub

    ''' <summary>Selects the list's first row and presses Edit, the dialogs answered by the given actions.</summary>
    Private Shared Sub EditFirst(ByVal objView As Control, ByVal strList As String, ByVal ParamArray answers() As Action(Of Form))
        Dim objList As ListView = Find(Of ListView)(objView, strList)
        objList.SelectedItems.Clear()
        objList.Items(0).Selected = True
        Find(Of Button)(objView, "btnEdit_AcsD").Enabled = True ' as the mouse-up on the row does
        Using objAnswers As New CDialogAnswers(answers)
            Find(Of Button)(objView, "btnEdit_AcsD").PerformClick()
            Assert.Equal(0, objAnswers.Left)
        End Using
    End Sub

    ''' <summary>Delete on the selected row, answered Yes.</summary>
    Private Shared Sub DeleteSelected(ByVal objView As Control)
        Using objAnswers As New CDialogAnswers(CDialogAnswers.Press("Yes"))
            Find(Of Button)(objView, "btnDelete_Acs").Enabled = True ' as the mouse-up on the row does
            Find(Of Button)(objView, "btnDelete_Acs").PerformClick()
            Assert.Equal(0, objAnswers.Left)
        End Using
    End Sub
End Class

''' <summary>
''' Address Setting VLAN > Delete on dial 2001, which program key 405 sends to (a device of its own): the
''' link message names Program Key Setting, and after Yes the window's write leaves key 405 free on the device.
''' </summary>
Public Class VlanLinkedDeleteTest
    Implements IClassFixture(Of VlanWindowFixture)

    Private ReadOnly m_Fixture As VlanWindowFixture

    Public Sub New(ByVal objFixture As VlanWindowFixture)
        m_Fixture = objFixture
    End Sub

    <Fact>
    Public Sub DeletingADialAKeySendsToClearsTheKeyOnTheDevice()
        Dim objView As GUI.MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN)
        CType(objView.Controls.Find("lstDial", True)(0), ListView).Items(0).Selected = True
        Dim btnDelete As Button = CType(objView.Controls.Find("btnDelete_Acs", True)(0), Button)
        btnDelete.Enabled = True ' as the mouse-up on the row does
        Dim strMessages As String
        Using objAnswers As New CDialogAnswers(CDialogAnswers.Press("Yes"), CDialogAnswers.Press("Yes"))
            btnDelete.PerformClick()
            strMessages = String.Join(" / ", objAnswers.Messages)
        End Using
        Assert.Contains(Library.CResource.GetResource("TreeItem_ProgramKeySetting", "", ""), strMessages)
        CDialogAnswers.WriteFromWindow(m_Fixture.Window)
        Dim objKey As Device.Address.CProgramKey = CDeviceStore.Load(VlanWindowFixture.Host).DeviceDataVLAN.Address.ProgramKeyCollection(4)
        Assert.Equal({"405", "", ""}, {objKey.KeyNo, objKey.Name, objKey.SendConfiguration.AddressInfo.AbbrNo})
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.Add, objKey.EditFlag) ' a free VLAN key
    End Sub

    ''' <summary>
    ''' Group Setting VLAN > Delete on group 103, which program key 403 sends to, while Program Key Setting
    ''' VLAN is open: after Yes to both questions the key list shows key 403 cleared.
    ''' </summary>
    <Fact>
    Public Sub DeletingAGroupAKeySendsToClearsTheKeyOnTheOpenKeyList()
        ' Group 103 "VTeam" and key 403 "VGroupKey" to it, both registered, as a load of the device gives them.
        With m_Fixture.WindowDevice().DeviceDataVLAN.Address
            .GroupAbbrCollection(2).Name = "VTeam"
            .GroupAbbrCollection(2).EditFlag = Device.Common.CEnumDefine.EEditFlag.Deleted
            With .ProgramKeyCollection(2)
                .Name = "VGroupKey" : .EditFlag = Device.Common.CEnumDefine.EEditFlag.Change
                .SendConfiguration.AddressInfo.SendMode = "GroupAbbr" : .SendConfiguration.AddressInfo.GroupAbbrNo = "103"
            End With
        End With
        Dim objKeyView As GUI.MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramTypeVLAN)
        CType(objKeyView, GUI.MdiChild.AddressSettingVLAN.MfpProgramKeySettingVLAN).DispListView()
        Dim objKeys As ListView = CType(objKeyView.Controls.Find("lstProgramKey", True)(0), ListView)
        Dim objKeyRow As ListViewItem = objKeys.Items.Cast(Of ListViewItem)().First(Function(i) CInt(i.Tag) = 2)
        Assert.Contains(objKeyRow.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(s) s.Text = "VGroupKey")
        Dim objView As GUI.MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupTypeVLAN)
        CType(objView, GUI.MdiChild.AddressSettingVLAN.MfpGroupSettingVLAN).DispListView()
        Dim objGroups As ListView = CType(objView.Controls.Find("lstGroup", True)(0), ListView)
        objGroups.SelectedItems.Clear()
        objGroups.Items.Cast(Of ListViewItem)().First(Function(i) CInt(i.Tag) = 2).Selected = True
        Dim btnDelete As Button = CType(objView.Controls.Find("btnDelete_Acs", True)(0), Button)
        btnDelete.Enabled = True ' as the mouse-up on the row does
        Using objAnswers As New CDialogAnswers(CDialogAnswers.Press("Yes"), CDialogAnswers.Press("Yes"))
            btnDelete.PerformClick()
            Assert.Equal(0, objAnswers.Left)
        End Using
        Assert.Equal("", AdminWindowFixture.DeviceOf(objView).DeviceDataVLAN.Address.ProgramKeyCollection(2).Name)
        Assert.DoesNotContain(objKeyRow.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(s) s.Text = "VGroupKey")
    End Sub

    ''' <summary>
    ''' Address Setting VLAN > Delete on dial 2006, the only member of group 105, while Group Setting VLAN
    ''' is open: after Yes to both questions the group list shows group 105 emptied.
    ''' </summary>
    <Fact>
    Public Sub DeletingADialTheOnlyMemberOfAGroupClearsTheGroupOnTheOpenGroupList()
        ' Dial 2006 "VCarol" and group 105 "VPair" of it alone, both registered, as a load of the device gives them.
        With m_Fixture.WindowDevice().DeviceDataVLAN.Address
            With .AbbrCollection(5)
                .Name = "VCarol" : .EditFlag = Device.Common.CEnumDefine.EEditFlag.EXIST
                .SendConfiguration.AddressInfo.SendMode = "Email" : .SendConfiguration.AddressInfo.EmailMode.ToInfo = "vcarol@example.org"
            End With
            .GroupAbbrCollection(4).Name = "VPair"
            .GroupAbbrCollection(4).EditFlag = Device.Common.CEnumDefine.EEditFlag.Deleted
            .GroupAbbrCollection(4).AbbrNoList.Add("2006")
        End With
        Dim objGroupView As GUI.MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupTypeVLAN)
        CType(objGroupView, GUI.MdiChild.AddressSettingVLAN.MfpGroupSettingVLAN).DispListView()
        Dim objGroups As ListView = CType(objGroupView.Controls.Find("lstGroup", True)(0), ListView)
        Dim objGroupRow As ListViewItem = objGroups.Items.Cast(Of ListViewItem)().First(Function(i) CInt(i.Tag) = 4)
        Assert.Contains(objGroupRow.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(s) s.Text = "VPair")
        Dim objView As GUI.MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN)
        Dim objDials As ListView = CType(objView.Controls.Find("lstDial", True)(0), ListView)
        objDials.SelectedItems.Clear()
        objDials.Items.Cast(Of ListViewItem)().First(Function(i) CInt(i.Tag) = 5).Selected = True
        Dim btnDelete As Button = CType(objView.Controls.Find("btnDelete_Acs", True)(0), Button)
        btnDelete.Enabled = True ' as the mouse-up on the row does
        Using objAnswers As New CDialogAnswers(CDialogAnswers.Press("Yes"), CDialogAnswers.Press("Yes"))
            btnDelete.PerformClick()
            Assert.Equal(0, objAnswers.Left)
        End Using
        Assert.Equal("", AdminWindowFixture.DeviceOf(objView).DeviceDataVLAN.Address.GroupAbbrCollection(4).Name)
        Assert.DoesNotContain(objGroupRow.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(s) s.Text = "VPair")
    End Sub
End Class

''' <summary>
''' Address Setting VLAN > Change No on VAlice when the move cannot be finished (the number-change
''' dialog looks a VLAN number up as a list position and hands back none; behind it, a TSI entry to a
''' box that the device reports without a speed-dial number): the failure is shown, VAlice stays at
''' 2001, the number picked stays free and key 405 still sends to 2001.
''' </summary>
Public Class VlanSpeedDialChangeNoFailureTest
    Implements IClassFixture(Of VlanWindowFixture)

    Private ReadOnly m_Fixture As VlanWindowFixture

    Public Sub New(ByVal objFixture As VlanWindowFixture)
        m_Fixture = objFixture
    End Sub

    <Fact>
    Public Sub AVlanChangeNoThatFailsIsShownAndLeavesTheEntryWhereItWas()
        Dim objView As GUI.MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN)
        Dim objDevice As CDevice = m_Fixture.WindowDevice()
        objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Add(New Device.AdminSetting.Permanent.Parameter.CTsi With {.Destination = "Box", .BoxNo = "1", .AbbrNo = Nothing})
        ' Slot 2010 free in the state the number-change dialog lists (the stand-in's free slots have another flag).
        objDevice.DeviceDataVLAN.Address.AbbrCollection(9).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL
        Dim enmFlag As Device.Common.CEnumDefine.EEditFlag = objDevice.DeviceDataVLAN.Address.AbbrCollection(0).EditFlag
        Dim objList As ListView = CType(objView.Controls.Find("lstDial", True)(0), ListView)
        objList.SelectedItems.Clear()
        objList.Items.Cast(Of ListViewItem)().First(Function(i) CInt(i.Tag) = 0).Selected = True
        Using objAnswers As New CDialogAnswers(Sub(f As Form)
                                                   CType(f.Controls.Find("lstAbbrNo", True)(0), ListView).Items(0).Selected = True
                                                   CType(f.Controls.Find("btnOK", True)(0), Button).PerformClick()
                                               End Sub, CDialogAnswers.Press("Yes"), CDialogAnswers.Press("OK"))
            CType(objView.Controls.Find("btnChangeNo_AcsD", True)(0), Button).PerformClick()
            Dim dtEnd As DateTime = DateTime.Now.AddSeconds(2)
            While DateTime.Now < dtEnd
                Application.DoEvents()
            End While
            Assert.Equal(0, objAnswers.Left)
        End Using
        Dim objBook As Device.CAddress = objDevice.DeviceDataVLAN.Address
        Assert.Equal({"VAlice", enmFlag.ToString()}, {objBook.AbbrCollection(0).Name, objBook.AbbrCollection(0).EditFlag.ToString()})
        Assert.Equal({"", Device.Common.CEnumDefine.EEditFlag.NORMAL.ToString()}, {objBook.AbbrCollection(9).Name, objBook.AbbrCollection(9).EditFlag.ToString()})
        Assert.Equal("2001", objBook.ProgramKeyCollection(4).SendConfiguration.AddressInfo.AbbrNo)
    End Sub
End Class
