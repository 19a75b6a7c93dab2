Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template
Imports DRADEVIO.bt.psda.Core.DataContainer.BeanDefine
Imports DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin
Imports Xunit
Imports V719 = DRADEVIO.bt.psa.v4.DataObjectV719
Imports EEditFlag = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
Imports NodeType = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType

''' <summary>
''' The device window loaded once from a stand-in device that holds users, departments and
''' address slots (user + department authentication), shared by the command tests below.
''' </summary>
Public Class CCommandWindowFixture
    Implements IDisposable

    Public Const HostAddress As String = "10.0.4.9"
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "helios-cmd-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Plugin As New CHeliosRENNEVOPh21MRPlugin
    Public ReadOnly Window As GUI.Main.FDeviceView

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Folder)
        DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.Save(HostAddress, MakeDevice())

        Plugin.DataFolderPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & Path.DirectorySeparatorChar
        Plugin.LogFolderPath = Folder & Path.DirectorySeparatorChar
        Plugin.HelpFolderPath = Folder & Path.DirectorySeparatorChar
        Plugin.MessageBoxTitle = "Test"
        ' The host's template set holds a default user and department template.
        If Plugin.Template.UserTemplateListV50.Count = 0 Then
            Plugin.Template.UserTemplateList.Add(New CUserSettingTemplate With {.TemplateName = "Default", .IsDefault = True, .IsSystemTemplate = True})
            Plugin.Template.UserTemplateListV50.Add(New CUserSettingTemplateV50 With {.TemplateName = "Default", .IsDefault = True, .IsSystemTemplate = True})
        End If
        ' The host runs the window's file imports with the file import library.
        Plugin.FileImportHandler = Function(request As Object) As Object
                                       Dim controller As New DRADEVIO.bt.psa.v2.Library.FileImportLib.CFileImportController
                                       Dim objRequest As DRADEVIO.bt.psa.v2.Library.FileImportLib.Data.CRequest = CType(request, DRADEVIO.bt.psa.v2.Library.FileImportLib.Data.CRequest)
                                       objRequest.FileName = ImportFileName
                                       Return controller.Execute(objRequest)
                                   End Function
        Dim objInfo As New CDeviceManagementInfo With {.HostAddress = HostAddress, .RegisterName = "Test", .GroupName = "Group"}
        objInfo.AdminInfo.Password = "admin"
        Plugin.TargetDeviceManagementInfo = objInfo

        AddHandler Application.ThreadException, Sub(sender As Object, e As Threading.ThreadExceptionEventArgs) Errors.Add(e.Exception.ToString())
        Window = CType(Plugin.GetDeviceInfoForm(), GUI.Main.FDeviceView)
        Dim objAction As IAction = Window
        Dim objTarget As New Bean
        objTarget.SetValue("Key", HostAddress)
        objTarget.SetValue("RegistrationName", "Test")
        objAction.SetTargetDevice(objTarget)
        Dim objContext As New Bean
        objContext.SetValue("pluginid", "CHeliosRENNEVOPh21MRPlugin")
        objAction.Init(objContext, New Bean)
        Window.Show()
        objAction.Execute(Window)
        Dim objTree As TreeView = Tree()
        Dim dtEnd As DateTime = DateTime.Now.AddSeconds(150)
        While objTree.Nodes.Count = 0 AndAlso DateTime.Now < dtEnd
            Pump(20)
        End While
        LoadSeconds = (DateTime.Now - dtEnd.AddSeconds(-150)).TotalSeconds
    End Sub

    Public ReadOnly Errors As New List(Of String)
    Public LoadSeconds As Double

    ''' <summary>The file the host hands to the file import library next.</summary>
    Public Property ImportFileName As String = ""

    ''' <summary>A device in user + department authentication with two users, two departments and 20 address slots (two registered).</summary>
    Private Shared Function MakeDevice() As V719.CDevice
        ' A device with the fixed slots a real one has (six raw ports, the application list).
        Dim objDevice As New V719.CDevice
        objDevice.SysObjectId = "1.3.6.1.4.1.18334.1.1.1.2.1.121.1"
        For intPort As Integer = 1 To 6
            objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.RawPort.PortSettingList.Add(New V719.Device.AdminSetting.Network.CPortSetting With {.Index = intPort.ToString(), .PortNo = (9100 + intPort).ToString()})
        Next
        objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList.Add(New V719.Device.AdminSetting.Permanent.COpenapiApp)
        For intServer As Integer = 1 To 5
            objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList.Add(New V719.Device.AdminSetting.Network.Parameter.CLdapServer With {.Index = intServer.ToString()})
        Next
        For intProxy As Integer = 1 To 3
            objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList.Add(New V719.Device.AdminSetting.Network.Parameter.CProxySetting With {.Index = intProxy.ToString()})
        Next
        For Each objData As V719.Device.CDeviceData In {objDevice.DeviceDataB02}
            With objData.Authentication
                .AuthSetting.AuthMode.AuthType = "Device"
                .AuthSetting.TrackMode.TrackType = "Name"
                .AuthSetting.AuthMode.AssignedAuthUser = "500"
                .AuthCapability.MaxEntry = "1000"
                .AuthSetting.SimpleAuthenticateMode = V719.Device.UserAuth.CAuthSetting.EAuthModeSimple.UserAuthAndTrack
                .AuthSetting.SimpleAuthenticateMode_ZusBK = V719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack
            End With
            objData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMultiple = "False"
            For Each strName As String In {"user1", "user2"}
                Dim objUser As New V719.Device.UserAuth.CUserInfo With {.EditFlag = EEditFlag.Registered}
                SetEntry(objUser)
                objUser.AuthUserSetting.UserName = strName
                objUser.AuthUserSetting.Address = strName & "@example.com"
                objUser.AuthCounter.TotalCounterList.Add(New V719.Device.UserAuth.Parameter.CTotalCounter With {.CounterType = "Bw", .Count = "42"})
                objData.Authentication.UserCollection.Add(objUser)
            Next
            For Each strName As String In {"sales", "dev"}
                Dim objTrack As New V719.Device.UserAuth.CTrackInfo With {.EditFlag = EEditFlag.Registered}
                SetEntry(objTrack)
                objTrack.TrackSetting.TrackName = strName
                objData.Authentication.TrackCollection.Add(objTrack)
            Next
            objData.Address.AbbrCollection.Clear()
            For intNo As Integer = 1 To 20
                objData.Address.AbbrCollection.Add(New V719.Device.Address.CAbbr With {.AbbrNo = intNo.ToString(), .DispAbbrNo = intNo.ToString(), .EditFlag = EEditFlag.Empty, .WellUse = "False"})
            Next
            With objData.Address.AbbrCollection(0)
                .Name = "Dave Mail" : .SearchKey = "D" : .EditFlag = EEditFlag.Registered
                .SendConfiguration.AddressInfo.SendMode = "Email"
                .SendConfiguration.AddressInfo.EmailMode.ToInfo = "dave@example.com"
            End With
            With objData.Address.AbbrCollection(1)
                .Name = "Erin Fax" : .SearchKey = "E" : .EditFlag = EEditFlag.Registered
                .SendConfiguration.AddressInfo.SendMode = "Fax"
                .SendConfiguration.AddressInfo.FaxMode.PhoneNumber = "0399998888"
            End With
            SetEntry(objData.Address.AbbrCollection(0))
            SetEntry(objData.Address.AbbrCollection(1))
        Next
        objDevice.DeviceData = objDevice.DeviceDataB02.Copy()
        Return objDevice
    End Function

    ''' <summary>Marks an item as a registered entry (what the device reports for it).</summary>
    Public Shared Sub SetEntry(ByVal objItem As Object)
        For Each strName As String In {"IsEntry", "IsExist"}
            Dim p As MemberInfo = V719.CDataObjectUtil.ValueMembers(objItem.GetType()).FirstOrDefault(Function(m) m.Name = strName)
            If p IsNot Nothing Then V719.CDataObjectUtil.SetValueOf(p, objItem, True)
        Next
    End Sub

    ''' <summary>The users and departments as loaded again (other tests leave edits, and an edited list is not exported).</summary>
    Public Sub Unedit()
        Device().DeviceData.Authentication = Device().DeviceDataB02.Authentication.Copy()
        SelectNode(NodeType.DeviceInfoRootType)
    End Sub

    Public Function Tree() As TreeView
        Return CType(Window.Controls.Find("treFunc", True)(0), TreeView)
    End Function

    ''' <summary>The device data the window edits.</summary>
    Public Function Device() As V719.CDevice
        Return CType(GetType(GUI.Main.FDeviceView).GetField("m_DeviceInfo", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Window), V719.CDevice)
    End Function

    ''' <summary>Selects the function tree's node of that kind (its screen is shown).</summary>
    Public Sub SelectNode(ByVal enmType As NodeType)
        Dim objNode As TreeNode = Find(Tree().Nodes, enmType)
        Assert.True(objNode IsNot Nothing, enmType.ToString() & " not among " & String.Join(", ", Names(Tree().Nodes)) & " after " & LoadSeconds & " s " & String.Join(vbLf, Errors))
        Tree().SelectedNode = objNode
        Pump(300)
    End Sub

    Private Shared Function Names(ByVal objNodes As TreeNodeCollection) As List(Of String)
        Dim ret As New List(Of String)
        For Each objNode As TreeNode In objNodes
            ret.Add(objNode.Text)
            ret.AddRange(Names(objNode.Nodes))
        Next
        Return ret
    End Function

    Private Shared Function Find(ByVal objNodes As TreeNodeCollection, ByVal enmType As NodeType) As TreeNode
        For Each objNode As TreeNode In objNodes
            If TypeOf objNode.Tag Is NodeType AndAlso CType(objNode.Tag, NodeType) = enmType Then Return objNode
            Dim objFound As TreeNode = Find(objNode.Nodes, enmType)
            If objFound IsNot Nothing Then Return objFound
        Next
        Return Nothing
    End Function

    Public Function MenuItem(ByVal strName As String) As ToolStripMenuItem
        Return CType(GetType(GUI.Main.FDeviceView).GetField(strName, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Window), ToolStripMenuItem)
    End Function

    ''' <summary>Chooses the menu command as a user does (the window's own handler runs).</summary>
    Public Sub Click(ByVal strMenuItem As String)
        MenuItem(strMenuItem).PerformClick()
        Pump(200)
    End Sub

    Public Shared Sub Pump(ByVal intMilliseconds As Integer)
        Dim dtEnd As DateTime = DateTime.Now.AddMilliseconds(intMilliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While DateTime.Now < dtEnd
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Dispose()
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        File.Delete(Path.Combine(Plugin.DataFolderPath, "Clipboard.bin"))  ' the host clipboard the copy test fills
    End Sub
End Class

''' <summary>The command tests share one loaded window.</summary>
<CollectionDefinition("window commands")>
Public Class CCommandWindowCollection
    Implements ICollectionFixture(Of CCommandWindowFixture)
End Class

''' <summary>
''' Answers the modal dialogs a command opens, in order, as a user would (file dialogs get a file
''' name, message boxes and other dialogs a button), and keeps what each message box said.
''' </summary>
Public Class CDialogAnswers
    Implements IDisposable

    Private ReadOnly m_Timer As New Timer With {.Interval = 150}
    Private ReadOnly m_Answers As New Queue(Of Action(Of Form))
    Private ReadOnly m_Seen As New List(Of Form)
    Public ReadOnly Messages As New List(Of String)

    Public Sub New(ByVal ParamArray answers() As Action(Of Form))
        For Each a As Action(Of Form) In answers
            m_Answers.Enqueue(a)
        Next
        AddHandler m_Timer.Tick, AddressOf OnTick
        m_Timer.Start()
    End Sub

    Public ReadOnly Property Left As Integer
        Get
            Return m_Answers.Count
        End Get
    End Property

    Private Sub OnTick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Modal OrElse Not f.Visible OrElse m_Seen.Contains(f) Then Continue For
            m_Seen.Add(f)
            Dim fld As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            If fld IsNot Nothing Then Messages.Add(CStr(fld.GetValue(f)))
            Dim answer As Action(Of Form) = If(m_Answers.Count > 0, m_Answers.Dequeue(), Press("Cancel", "No", "OK"))
            f.BeginInvoke(New Action(Sub() answer(f)))
            Exit For
        Next
    End Sub

    ''' <summary>
    ''' A file dialog: the file name typed, then Save / Open. Mono's file dialog can let a press go by
    ''' while it still reads its folder: while it stays open and on top, the same is done again every
    ''' two seconds, and after ten tries it is closed (the test then fails instead of waiting for ever).
    ''' Where its last folder is gone (a fixture's removed temp folder) it opens on the Desktop and
    ''' refuses every name while the user's desktop folder does not exist, as on a new machine.
    ''' </summary>
    Public Shared Function FileName(ByVal strPath As String) As Action(Of Form)
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
        Dim answer As Action(Of Form) = Sub(f As Form)
                                            For Each c As Control In f.Controls
                                                Dim cbo As ComboBox = TryCast(c, ComboBox)
                                                If cbo IsNot Nothing AndAlso cbo.DropDownStyle = ComboBoxStyle.DropDown AndAlso cbo.GetType() Is GetType(ComboBox) Then cbo.Text = strPath : Exit For
                                            Next
                                            Press("Save", "Open")(f)
                                        End Sub
        Return Sub(f As Form)
                   answer(f)
                   Dim intTries As Integer = 1
                   Dim objRetry As New Timer With {.Interval = 2000}
                   AddHandler objRetry.Tick, Sub()
                                                 If f.IsDisposed OrElse Not f.Visible Then
                                                     objRetry.Stop()
                                                     objRetry.Dispose()
                                                 ElseIf Application.OpenForms.Cast(Of Form)().Last(Function(o) o.Visible) Is f Then
                                                     intTries += 1
                                                     If intTries > 10 Then f.Close() Else answer(f)
                                                 End If
                                             End Sub
                   objRetry.Start()
               End Sub
    End Function

    ''' <summary>Presses the first button that has one of the texts.</summary>
    Public Shared Function Press(ByVal ParamArray texts() As String) As Action(Of Form)
        Return Sub(f As Form)
                   For Each strText As String In texts
                       For Each c As Control In AllControls(f)
                           Dim btn As Button = TryCast(c, Button)
                           If btn IsNot Nothing AndAlso btn.Enabled AndAlso btn.Text.Replace("&", "") = strText Then btn.PerformClick() : Return
                       Next
                   Next
                   f.Close()
               End Sub
    End Function

    ''' <summary>Types into the named text boxes, then presses OK.</summary>
    Public Shared Function Fill(ByVal ParamArray nameValues() As String) As Action(Of Form)
        Return Sub(f As Form)
                   For i As Integer = 0 To nameValues.Length - 2 Step 2
                       f.Controls.Find(nameValues(i), True)(0).Text = nameValues(i + 1)
                   Next
                   Press("OK")(f)
               End Sub
    End Function

    Public Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        Dim ret As New List(Of Control)
        For Each k As Control In c.Controls
            ret.Add(k)
            ret.AddRange(AllControls(k))
        Next
        Return ret
    End Function

    ''' <summary>
    ''' The window's Write as a user does it: Write, Write Confirm > Write, "Write Complete" > OK; returns
    ''' when the window has the device back (its Load button on again).
    ''' </summary>
    Public Shared Sub WriteFromWindow(ByVal objWindow As Form)
        Using objAnswers As New CDialogAnswers(Press("Write"), Press("OK"))
            CType(objWindow.Controls.Find("btnWrite_AcsD", True)(0), Button).PerformClick()
            Dim dtEnd As DateTime = DateTime.Now.AddSeconds(120)
            While (objAnswers.Left > 0 OrElse Not objWindow.Controls.Find("btnLoad_AcsD", True)(0).Enabled) AndAlso DateTime.Now < dtEnd
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            End While
            Dim dtPump As DateTime = DateTime.Now.AddMilliseconds(500)
            While DateTime.Now < dtPump
                Application.DoEvents()
            End While
            Assert.True(objAnswers.Messages.Contains(Library.CResource.GetResource("Message_WriteComplete", "", "")), String.Join(" / ", objAnswers.Messages))
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_Timer.Stop()
        m_Timer.Dispose()
    End Sub
End Class

''' <summary>
''' The main window's commands, each chosen from its menu on a loaded stand-in device,
''' through the window's own handlers; dialogs answered as a user would.
''' </summary>
<Collection("window commands")>
Public Class WindowCommandsTest

    Private ReadOnly m_Fixture As CCommandWindowFixture

    Public Sub New(ByVal fixture As CCommandWindowFixture)
        m_Fixture = fixture
    End Sub

    Private Function TempFile(ByVal strName As String) As String
        Return Path.Combine(m_Fixture.Folder, strName)
    End Function

    <Fact>
    Public Sub ExportedUsersImportBackAsNewUsersAndAnEmptyFileIsRefused()
        m_Fixture.Unedit()
        m_Fixture.SelectNode(NodeType.AuthUserType)
        Dim strFile As String = TempFile("users.txt")
        Using answers As New CDialogAnswers(CDialogAnswers.FileName(strFile), CDialogAnswers.Press("OK"))
            m_Fixture.Click("mnuFileExportUser")
        End Using
        Dim lines As String() = File.ReadAllLines(strFile)
        Assert.Equal(3, lines.Length)
        Assert.StartsWith("user1" & vbTab & "user1@example.com" & vbTab, lines(1))

        ' An empty file: the import says so and adds nobody.
        Dim intCount As Integer = m_Fixture.Device().DeviceData.Authentication.UserCollection.Count
        File.WriteAllText(TempFile("empty.txt"), "")
        m_Fixture.ImportFileName = TempFile("empty.txt")
        Using answers As New CDialogAnswers(CDialogAnswers.Press("OK"))
            m_Fixture.Click("mnuFileImportFromFile")
            Assert.Equal(0, answers.Left)
        End Using
        Assert.Equal(intCount, m_Fixture.Device().DeviceData.Authentication.UserCollection.Count)

        ' The export, its users renamed, read back: two more users with their mail addresses.
        File.WriteAllLines(TempFile("users2.txt"), lines.Select(Function(l) l.Replace("user", "member")))
        m_Fixture.ImportFileName = TempFile("users2.txt")
        Using answers As New CDialogAnswers(CDialogAnswers.Press("OK"))
            m_Fixture.Click("mnuFileImportFromFile")
        End Using
        Dim objUsers = m_Fixture.Device().DeviceData.Authentication.UserCollection.Cast(Of V719.Device.UserAuth.CUserInfo)()
        Assert.Equal(intCount + 2, objUsers.Count())
        Assert.Equal("member2@example.com", objUsers.Single(Function(u) u.AuthUserSetting.UserName = "member2").AuthUserSetting.Address)
    End Sub

    <Fact>
    Public Sub ExportAllThenImportAllRestoresTheAddressBookOnlyWithTheRightKey()
        m_Fixture.Unedit()
        m_Fixture.SelectNode(NodeType.AddressRootType)
        Dim strFile As String = TempFile("all.bin")
        Using answers As New CDialogAnswers(CDialogAnswers.FileName(strFile),
                                            CDialogAnswers.Fill("txtPassword", "key1", "txtPasswordConfirm", "key1"),
                                            CDialogAnswers.Press("OK"))
            m_Fixture.Click("mnuFileExportAll")
        End Using
        Assert.True(File.Exists(strFile))

        m_Fixture.Device().DeviceData.Address.AbbrCollection(0).Name = "Changed"
        ' A wrong key: the import fails and the address book stays as it is.
        Using answers As New CDialogAnswers(CDialogAnswers.FileName(strFile), CDialogAnswers.Fill("txtPassword", "wrong"), CDialogAnswers.Press("OK"))
            m_Fixture.Click("mnuFileImportFromFileAll")
            Assert.Equal(0, answers.Left)
        End Using
        Assert.Equal("Changed", m_Fixture.Device().DeviceData.Address.AbbrCollection(0).Name)

        Using answers As New CDialogAnswers(CDialogAnswers.FileName(strFile), CDialogAnswers.Fill("txtPassword", "key1"), CDialogAnswers.Press("OK"))
            m_Fixture.Click("mnuFileImportFromFileAll")
        End Using
        Assert.Equal("Dave Mail", m_Fixture.Device().DeviceData.Address.AbbrCollection(0).Name)
    End Sub

    ''' <summary>
    ''' File Export All; the device then loses one entry and another one changes, and the window loads
    ''' it again; File Import From File All of that export and Write: the device holds the exported
    ''' entries again.
    ''' </summary>
    <Fact>
    Public Sub ImportAllThenWriteRestoresTheDevicesAddressBook()
        m_Fixture.Unedit()
        m_Fixture.SelectNode(NodeType.AddressRootType)
        Dim strFile As String = TempFile("restore.bin")
        Using answers As New CDialogAnswers(CDialogAnswers.FileName(strFile), CDialogAnswers.Fill("txtPassword", "key2", "txtPasswordConfirm", "key2"), CDialogAnswers.Press("OK"))
            m_Fixture.Click("mnuFileExportAll")
        End Using
        ChangeTheDeviceAndLoad("Dave Changed")

        Using answers As New CDialogAnswers(CDialogAnswers.FileName(strFile), CDialogAnswers.Fill("txtPassword", "key2"), CDialogAnswers.Press("OK"))
            m_Fixture.Click("mnuFileImportFromFileAll")
        End Using
        CDialogAnswers.WriteFromWindow(m_Fixture.Window)
        Dim objBook As V719.Device.Address.CAbbrCollection = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.Load(CCommandWindowFixture.HostAddress).DeviceData.Address.AbbrCollection
        Assert.Equal({"Dave Mail", "Erin Fax", "0399998888", "True"}, {objBook(0).Name, objBook(1).Name, objBook(1).SendConfiguration.AddressInfo.FaxMode.PhoneNumber, objBook(1).IsEntry.ToString()})
    End Sub

    ''' <summary>The device loses its second entry and its first one is renamed; the window loads it again.</summary>
    Private Sub ChangeTheDeviceAndLoad(ByVal strName As String)
        Dim objStored As V719.CDevice = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.Load(CCommandWindowFixture.HostAddress)
        objStored.DeviceData.Address.AbbrCollection(0).Name = strName
        objStored.DeviceData.Address.AbbrCollection(1) = New V719.Device.Address.CAbbr With {.AbbrNo = "2", .EditFlag = EEditFlag.Empty}
        objStored.DeviceData.Address.AbbrCollection(1).SendConfiguration.AddressInfo.SendMode = "None"
        DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.Save(CCommandWindowFixture.HostAddress, objStored)
        Using answers As New CDialogAnswers(Sub(f As Form) CType(f.Controls.Find("btnLoad_Acs", True)(0), Button).PerformClick())
            CType(m_Fixture.Window.Controls.Find("btnLoad_AcsD", True)(0), Button).PerformClick()
            Dim dtEnd As DateTime = DateTime.Now.AddSeconds(120)
            Do
                CCommandWindowFixture.Pump(100)
            Loop While Not m_Fixture.Window.Controls.Find("btnLoad_AcsD", True)(0).Enabled AndAlso DateTime.Now < dtEnd
        End Using
        Assert.Equal(strName, m_Fixture.Device().DeviceDataB02.Address.AbbrCollection(0).Name)
    End Sub

    ''' <summary>
    ''' Two restores in a row on one device: each round File Export All, the device changes
    ''' and the window loads it again, File Import From File All of that round's export turns Write on,
    ''' and Write leaves the device holding the exported entries, its blank page names free slots.
    ''' </summary>
    <Fact>
    Public Sub ImportAllThenWriteRestoresTheSameDeviceTwice()
        m_Fixture.Unedit()
        m_Fixture.SelectNode(NodeType.AddressRootType)
        For Each strRound As String In {"round1", "round2"}
            Dim strFile As String = TempFile(strRound & ".bin")
            Using answers As New CDialogAnswers(CDialogAnswers.FileName(strFile), CDialogAnswers.Fill("txtPassword", strRound, "txtPasswordConfirm", strRound), CDialogAnswers.Press("OK"))
                m_Fixture.Click("mnuFileExportAll")
            End Using
            ChangeTheDeviceAndLoad("Dave " & strRound)
            Using answers As New CDialogAnswers(CDialogAnswers.FileName(strFile), CDialogAnswers.Fill("txtPassword", strRound), CDialogAnswers.Press("OK"))
                m_Fixture.Click("mnuFileImportFromFileAll")
            End Using
            Assert.True(m_Fixture.Window.Controls.Find("btnWrite_AcsD", True)(0).Enabled, strRound)
            CDialogAnswers.WriteFromWindow(m_Fixture.Window)
            Dim objAddress As V719.Device.CAddress = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.Load(CCommandWindowFixture.HostAddress).DeviceData.Address
            Assert.Equal({"Dave Mail", "Erin Fax"}, {objAddress.AbbrCollection(0).Name, objAddress.AbbrCollection(1).Name})
            Assert.All(objAddress.ProgramPageNameInf.ProgramPageNameList.Cast(Of V719.Device.Address.Parameter.CProgramPageName)(), Sub(p) Assert.True(p.EditFlag = EEditFlag.DELETE AndAlso Not p.IsEntry, "page " & p.Index))
        Next
    End Sub

    <Fact>
    Public Sub ClearCounterMarksEveryUserForClearing()
        m_Fixture.SelectNode(NodeType.AuthUserType)
        Dim colUsers As List(Of V719.Device.UserAuth.CUserInfo) = m_Fixture.Device().DeviceData.Authentication.UserCollection.Cast(Of V719.Device.UserAuth.CUserInfo)().Where(Function(u) u.AuthUserSetting.UserName.StartsWith("user")).ToList()
        Assert.NotEmpty(colUsers)
        Using answers As New CDialogAnswers(Sub(f As Form)
                                                For Each c As Control In CDialogAnswers.AllControls(f)
                                                    Dim rdo As RadioButton = TryCast(c, RadioButton)
                                                    If rdo IsNot Nothing AndAlso rdo.Name.Contains("All") Then rdo.Checked = True
                                                Next
                                                CDialogAnswers.Press("OK")(f)
                                            End Sub)
            m_Fixture.Click("mnuClearCounterUser")
            Assert.Equal(0, answers.Left)
        End Using
        Assert.All(m_Fixture.Device().DeviceData.Authentication.UserCollection.Cast(Of V719.Device.UserAuth.CUserInfo)().Where(Function(u) u.AuthUserSetting.UserName.StartsWith("user")), Sub(u) Assert.True(u.IsExecuteCounterClear))
    End Sub

    ''' <summary>
    ''' Edit > Address Setting Clear on the speed dials: the two entries are cleared and listed as empty
    ''' slots with the others (all 20 rows, none an entry). The address book goes back as loaded after.
    ''' </summary>
    <Fact>
    Public Sub AddressSettingClearListsTheClearedSlotsAsEmpty()
        m_Fixture.SelectNode(NodeType.AddressSpeedDialType)
        Try
            Assert.Equal("Dave Mail", m_Fixture.Device().DeviceData.Address.AbbrCollection(0).Name)
            Using answers As New CDialogAnswers(CDialogAnswers.Press("Yes"))
                m_Fixture.Click("mnuAddressSettingClear")
                Assert.Equal(0, answers.Left)
            End Using
            Dim objList As ListView = CType(m_Fixture.Window.Controls.Find("lstDial", True)(0), ListView)
            Assert.Equal(20, objList.Items.Count)
            Assert.DoesNotContain("Dave Mail", objList.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(2).Text))
            Assert.False(m_Fixture.Device().DeviceData.Address.AbbrCollection(0).IsEntry)
        Finally
            m_Fixture.Device().DeviceData.Address = m_Fixture.Device().DeviceDataB02.Address.Copy()
            m_Fixture.SelectNode(NodeType.DeviceInfoRootType)
        End Try
    End Sub

    <Fact>
    Public Sub HelpLinkAndEditMenuFollowTheSelectedScreen()
        ' Help hands the help file's path on; with no viewer here nothing throws.
        Dim lnk As LinkLabel = CType(m_Fixture.Window.Controls.Find("lnkHelp", True)(0), LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(lnk, {New LinkLabelLinkClickedEventArgs(Nothing)})

        m_Fixture.SelectNode(NodeType.DeviceInfoRootType)
        Assert.False(m_Fixture.MenuItem("mnuEditAdd").Enabled)
        Assert.False(m_Fixture.MenuItem("mnuClearCounterUser").Enabled)
        m_Fixture.SelectNode(NodeType.AuthUserType)
        Assert.True(m_Fixture.MenuItem("mnuEditAdd").Enabled)
        Assert.True(m_Fixture.MenuItem("mnuFileExportUser").Enabled)
        Assert.False(m_Fixture.MenuItem("mnuFileExportAddress").Enabled)
    End Sub

    ''' <summary>The list view of that name on the screen shown.</summary>
    Private Function ShownList(ByVal strName As String) As ListView
        Return m_Fixture.Window.Controls.Find(strName, True).Cast(Of ListView)().First(Function(l) l.Visible)
    End Function

    ''' <summary>Selects that row alone, as a click on it does (the screen sets its buttons on the mouse up).</summary>
    Private Shared Sub ClickRow(ByVal lst As ListView, ByVal intRow As Integer)
        lst.SelectedItems.Clear()
        lst.Items(intRow).Selected = True
        GetType(Control).GetMethod("OnMouseUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(lst, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        CCommandWindowFixture.Pump(200)
    End Sub

    <Fact>
    Public Sub CopiedAddressPastesIntoAFreeSlotButNotIntoTheUserList()
        m_Fixture.SelectNode(NodeType.AddressSpeedDialType)
        ClickRow(ShownList("lstDial"), 0)
        m_Fixture.Click("mnuEditCopy")
        ' Address entries on the clipboard: the user list offers no paste.
        m_Fixture.SelectNode(NodeType.AuthUserType)
        Assert.False(m_Fixture.MenuItem("mnuEditPaste").Enabled)

        m_Fixture.SelectNode(NodeType.AddressSpeedDialType)
        ClickRow(ShownList("lstDial"), 5)
        Assert.True(m_Fixture.MenuItem("mnuEditPaste").Enabled)
        m_Fixture.Click("mnuEditPaste")
        Dim objSlot As V719.Device.Address.CAbbr = m_Fixture.Device().DeviceData.Address.AbbrCollection(5)
        Assert.Equal("Dave Mail", objSlot.Name)
        Assert.Equal("dave@example.com", objSlot.SendConfiguration.AddressInfo.EmailMode.ToInfo)
    End Sub

    <Fact>
    Public Sub SettingLimitAddsToEveryUsersLimitAndAnOutOfRangeValueIsRefused()
        m_Fixture.SelectNode(NodeType.AuthUserType)
        ShownList("lstUser").SelectedItems.Clear()
        ' All users, added to the limit, total 500, limits that are off switched on; first a value
        ' longer than the limit's seven digits, which the dialog refuses with a message.
        Using answers As New CDialogAnswers(Sub(f As Form)
                                                For Each strName As String In {"rdoAllLimit_Acs", "rdoAddToLimit_Acs", "chkLimitTotal_Acs", "chkForceUpdateSetting_Acs"}
                                                    Dim objCheck As Object = f.Controls.Find(strName, True)(0)
                                                    objCheck.Checked = True
                                                Next
                                                Dim cmb As Control = f.Controls.Find("cmbLimitTotal", True)(0)
                                                cmb.Text = "99999999"
                                                CDialogAnswers.Press("OK")(f)
                                                cmb.Text = "500"
                                                CDialogAnswers.Press("OK")(f)
                                            End Sub, CDialogAnswers.Press("OK"))
            m_Fixture.Click("mnuSettingLimitUser")
            Assert.Equal(0, answers.Left)
            Assert.Single(answers.Messages)
        End Using
        For Each objUser As V719.Device.UserAuth.CUserInfo In m_Fixture.Device().DeviceData.Authentication.UserCollection
            If Not objUser.AuthUserSetting.UserName.StartsWith("user") Then Continue For
            Assert.True(objUser.AuthUserSetting.TotalPrint.IsLimitOn)
            Assert.Equal("500", objUser.AuthUserSetting.TotalPrint.Limit)
            ' Marked as changed, so the next write takes it.
            Assert.True(objUser.IsEdited())
        Next
    End Sub

End Class

''' <summary>
''' The rules the commands rest on: imported entries go only into free slots from the start row on,
''' a user name already on the device is a duplicate (a deleted one is not), imported users count as edited and a removed one stays removed, and the address list
''' export keeps every send mode's value in its own column.
''' </summary>
<Collection("window commands")>
Public Class WindowCommandsRulesTest

    Private ReadOnly m_Fixture As CCommandWindowFixture

    Public Sub New(ByVal fixture As CCommandWindowFixture)
        m_Fixture = fixture
    End Sub

    Private Shared Function Abbr(ByVal strName As String, ByVal enmFlag As EEditFlag) As V719.Device.Address.CAbbr
        Dim objAbbr As New V719.Device.Address.CAbbr With {.Name = strName, .EditFlag = enmFlag, .WellUse = "False"}
        objAbbr.SendConfiguration.AddressInfo.SendMode = "Email"
        objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo = strName & "@example.com"
        Return objAbbr
    End Function

    <Fact>
    Public Sub ImportedAddressesFillOnlyFreeSlotsFromTheStartRow()
        Dim objSlots As New V719.Device.Address.CAbbrCollection
        For Each enmFlag As EEditFlag In {EEditFlag.Registered, EEditFlag.Empty, EEditFlag.Registered, EEditFlag.Empty, EEditFlag.Empty}
            Dim objSlot As V719.Device.Address.CAbbr = Abbr(If(enmFlag = EEditFlag.Empty, "", "old"), enmFlag)
            objSlot.AbbrNo = (objSlots.Count + 1).ToString()
            objSlots.Add(objSlot)
        Next
        Dim objNew As New V719.Device.Address.CAbbrCollection
        For Each strName As String In {"a1", "a2", "a3", "a4"}
            objNew.Add(Abbr(strName, EEditFlag.Empty))
        Next
        Dim objDevice As V719.CDevice = m_Fixture.Device()
        ' From the third row on only slots 4 and 5 are free: two entries go in, in order, numbered by their slot.
        Dim intCount As Integer = Utility.CAbbr.AddressAbbr(objNew, objSlots, 2, False, objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting)
        Assert.Equal(2, intCount)
        Assert.Equal(EEditFlag.Empty, objSlots(1).EditFlag)
        Assert.Equal("a1", objSlots(3).Name)
        Assert.Equal("4", objSlots(3).AbbrNo)
        Assert.Equal("a2", objSlots(4).Name)
    End Sub

    <Fact>
    Public Sub AUserNameOnTheDeviceIsADuplicateUnlessDeletedOrServerAuthenticated()
        Dim objUsers As New V719.Device.UserAuth.CUserInfoCollection
        For Each enmFlag As EEditFlag In {EEditFlag.Registered, EEditFlag.Deleted}
            Dim objUser As New V719.Device.UserAuth.CUserInfo With {.EditFlag = enmFlag}
            objUser.AuthUserSetting.UserName = If(enmFlag = EEditFlag.Deleted, "gone", "kept")
            objUsers.Add(objUser)
        Next
        Dim objAuth As New V719.Device.UserAuth.CAuthSetting
        objAuth.AuthMode.AuthType = "Device"
        Dim objCandidate As New V719.Device.UserAuth.CUserInfo
        objCandidate.AuthUserSetting.UserName = "kept"
        Assert.True(Utility.CUser.IsDuplicate(objCandidate, -1, objUsers, objAuth))
        ' The row being edited is not compared with itself.
        Assert.False(Utility.CUser.IsDuplicate(objCandidate, 0, objUsers, objAuth))
        objCandidate.AuthUserSetting.UserName = "gone"
        Assert.False(Utility.CUser.IsDuplicate(objCandidate, -1, objUsers, objAuth))
        objCandidate.AuthUserSetting.UserName = "kept"
        objAuth.AuthMode.AuthType = "Server"
        Assert.False(Utility.CUser.IsDuplicate(objCandidate, -1, objUsers, objAuth))
    End Sub

    <Fact>
    Public Sub ImportedUsersCountAsEditedAndARemovedUserStaysRemovedThroughTheListCheck()
        Dim objData As V719.Device.CDeviceData = m_Fixture.Device().DeviceData
        Dim objImported As New V719.Device.UserAuth.CUserInfoCollection
        objImported.Add(New V719.Device.UserAuth.CUserInfo)
        objImported(0).AuthUserSetting.UserName = "imported"
        Dim objList As New V719.Device.UserAuth.CUserInfoCollection
        Utility.CUser.AuthUser(objImported, objList, False, m_Fixture.Device())
        Assert.True(Utility.CUser.IsEdited(objList))

        ' Remove flags the user Delete; the list check run right after keeps it deleted (it re-flags only the others).
        Dim objOriginal As New V719.Device.UserAuth.CUserInfoCollection
        objOriginal.Add(New V719.Device.UserAuth.CUserInfo With {.EditFlag = EEditFlag.Registered})
        objOriginal(0).AuthUserSetting.UserName = "gone"
        Dim objUsers As V719.Device.UserAuth.CUserInfoCollection = objOriginal.Copy()
        objUsers(0).EditFlag = EEditFlag.Delete
        Utility.CUser.AllValidator(objData.Authentication.AuthSetting, objData.DeviceAdminSetting.PermanentSetting.Security, objData.Authentication.TrackCollection, False,
                                   objUsers, objOriginal, objData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting, False)
        Assert.True(objUsers(0).IsDeleted())
    End Sub

    <Fact>
    Public Sub AddressExportWritesEachSendModeInItsOwnColumns()
        Dim objAddress As New V719.Device.CAddress
        objAddress.AbbrCollection.Add(Abbr("mail", EEditFlag.Registered))
        Dim objFax As V719.Device.Address.CAbbr = Abbr("fax", EEditFlag.Registered)
        objFax.SendConfiguration.AddressInfo.SendMode = "Fax"
        objFax.SendConfiguration.AddressInfo.FaxMode.PhoneNumber = "0311112222"
        objAddress.AbbrCollection.Add(objFax)
        objAddress.AbbrCollection.Add(Abbr("", EEditFlag.Empty))
        For Each objAbbr As V719.Device.Address.CAbbr In objAddress.AbbrCollection
            If objAbbr.Name <> "" Then CCommandWindowFixture.SetEntry(objAbbr)
        Next
        Dim objParameterInfo As GUI.CParameterInfo = CType(GetType(GUI.Main.FDeviceView).GetField("m_ParameterInfo", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(m_Fixture.Window), GUI.CParameterInfo)
        Dim strFile As String = Path.Combine(m_Fixture.Folder, "address.txt")
        Using answers As New CDialogAnswers(CDialogAnswers.FileName(strFile), CDialogAnswers.Press("OK"))
            GUI.Main.Controls.CFileAccess.SaveTabTextAbbr(objAddress, objParameterInfo)
            CCommandWindowFixture.Pump(300)
        End Using
        ' A header and one row per registered entry (the empty slot is left out), 29 columns each.
        Dim rows As String()() = File.ReadAllLines(strFile).Select(Function(l) l.Split(ControlChars.Tab)).ToArray()
        Assert.Equal(3, rows.Length)
        Assert.All(rows, Sub(r) Assert.Equal(29, r.Length))
        Assert.Equal("mail@example.com", rows(1)(7))
        Assert.Equal("0311112222", rows(2)(3))
        Assert.Equal("", rows(2)(7))
    End Sub

    <Fact>
    Public Sub AddressExportWritesAT38FaxEntryInTheHeadersColumns()
        Dim objAddress As New V719.Device.CAddress
        Dim objT38 As V719.Device.Address.CAbbr = Abbr("t38", EEditFlag.Registered)
        objT38.SendConfiguration.AddressInfo.SendMode = "IPFaxT38"
        objT38.SendConfiguration.AddressInfo.IPFaxT38.LineSetting = "Line1"
        objT38.SendConfiguration.AddressInfo.IPFaxT38.ConnectionMode = "Direct"
        objAddress.AbbrCollection.Add(objT38)
        CCommandWindowFixture.SetEntry(objT38)
        Dim objParameterInfo As GUI.CParameterInfo = CType(GetType(GUI.Main.FDeviceView).GetField("m_ParameterInfo", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(m_Fixture.Window), GUI.CParameterInfo)
        Dim strFile As String = Path.Combine(m_Fixture.Folder, "address-t38.txt")
        Using answers As New CDialogAnswers(CDialogAnswers.FileName(strFile), CDialogAnswers.Press("OK"))
            GUI.Main.Controls.CFileAccess.SaveTabTextAbbr(objAddress, objParameterInfo)
            CCommandWindowFixture.Pump(300)
        End Using
        ' The six T.38 columns are 23 to 28 and the box name, left empty, is the 29th and last.
        Dim rows As String()() = File.ReadAllLines(strFile).Select(Function(l) l.Split(ControlChars.Tab)).ToArray()
        Assert.Equal(2, rows.Length)
        Assert.Equal(rows(0).Length, rows(1).Length)
        Assert.Equal("Line1", rows(1)(22))
        Assert.Equal("Direct", rows(1)(27))
    End Sub

End Class
