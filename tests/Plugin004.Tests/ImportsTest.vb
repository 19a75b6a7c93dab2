' Two devices are built and saved in a temporary folder named by the DRADEVIO_DEVICE_FOLDER
' environment variable. The plugin's device window is then opened on the first device, and the
' constructor waits until the window's function tree has nodes. xUnit's collection fixture shares
' that single window among all ImportsTest cases, so departments, addresses and edit flags left by
' one test are still there in later tests. Each test selects a tree node and chooses a menu item
' through reflection. CDialogAnswers answers the dialogs that the handler opens, and the tests
' read its Messages. Results are read from the device object in the window's private m_DeviceInfo
' field.
Imports System.IO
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
''' A device window (department + user authentication, HID card authentication) loaded from one
''' stand-in device, with a second stand-in device to import from; shared by the import tests.
''' </summary>
Public Class CImportWindowFixture
    Implements IDisposable

    Public Const HostAddress As String = "10.0.4.21"
    Public Const OtherHostAddress As String = "10.0.4.22"
    ''' <summary>
    ''' A GUID in the name makes the folder unique to each fixture instance, and Dispose deletes it
    ''' along with every file the tests write there.
    ''' </summary>
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "helios-imp-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Plugin As New CHeliosRENNEVOPh21MRPlugin
    Public ReadOnly Window As GUI.Main.FDeviceView

    Public Sub New()
        Directory.CreateDirectory(Folder)
        ' The variable is set before any device is loaded or saved and before the window is built,
        ' so all of them use this folder.
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Folder)
        ' The device to import from is made first. Its departments "qa" and "ops" are ones the
        ' window's device lacks, so the first import has something new to take.
        MakeDevice(OtherHostAddress, {"qa", "ops"}, "Bob Mail", "bob@example.org")
        MakeDevice(HostAddress, {"sales"}, "Dave Mail", "dave@example.com")
        ' TrimEnd removes any trailing slash or backslash before one separator is appended, so the
        ' path always ends in exactly one separator.
        Plugin.DataFolderPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & Path.DirectorySeparatorChar
        Plugin.LogFolderPath = Folder & Path.DirectorySeparatorChar
        Plugin.HelpFolderPath = Folder & Path.DirectorySeparatorChar
        Plugin.MessageBoxTitle = "Test"
        Dim objInfo As New CDeviceManagementInfo With {.HostAddress = HostAddress, .RegisterName = "Test", .GroupName = "Group"}
        objInfo.AdminInfo.Password = "admin"
        Plugin.TargetDeviceManagementInfo = objInfo
        ' Errors is a field initializer, so it already exists when this handler is attached. The
        ' handler is attached before the window is built so that exceptions on the UI thread
        ' during loading are kept, and SelectNode reports them.
        AddHandler Application.ThreadException, Sub(sender As Object, e As Threading.ThreadExceptionEventArgs) Errors.Add(e.Exception.ToString())
        Window = CType(Plugin.GetDeviceInfoForm(), GUI.Main.FDeviceView)
        ' Calls follow the host's order: target device, then Init with the plugin id, then Show,
        ' then Execute.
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
        ' Messages are pumped until the tree has nodes or 150 seconds pass. A timeout raises
        ' nothing here; SelectNode's assertion reports it later with the node count and the
        ' collected errors.
        Dim dtEnd As DateTime = DateTime.Now.AddSeconds(150)
        While Tree().Nodes.Count = 0 AndAlso DateTime.Now < dtEnd
            CCommandWindowFixture.Pump(20)
        End While
    End Sub

    ''' <summary>A new stand-in device given the departments, one address entry, users user1 and user2, HID card authentication.</summary>
    Private Shared Sub MakeDevice(ByVal strHost As String, ByVal tracks As String(), ByVal strAbbrName As String, ByVal strMail As String)
        Dim objDevice As V719.CDevice = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.Load(strHost)
        ' Settings are written to DeviceDataB02 and then copied into DeviceData before saving, so
        ' both hold the same values.
        With objDevice.DeviceDataB02
            .Authentication.AuthSetting.AuthMode.AuthType = "Device"
            .Authentication.AuthSetting.TrackMode.TrackType = "Name"
            .Authentication.AuthSetting.AuthMode.AssignedAuthUser = "500"
            .Authentication.AuthCapability.MaxEntry = "1000"
            ' Both simple authentication modes are set to UserAuthAndTrack, so users and
            ' departments both apply.
            .Authentication.AuthSetting.SimpleAuthenticateMode = V719.Device.UserAuth.CAuthSetting.EAuthModeSimple.UserAuthAndTrack
            .Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = V719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack
            With .DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                ' Card authentication is turned on with HID, and Hid also appears in the list of
                ' enabled card types.
                .IsCardAuth = True : .IsHid = True
                .CardAuthSetting.CardType = "Hid"
                .CardAuthSetting.EnableCardTypeList.Add(New V719.Device.AdminSetting.Permanent.Parameter.CEnableCardType With {.CardType = "Hid"})
            End With
            For Each strName As String In {"user1", "user2"}
                Dim objUser As New V719.Device.UserAuth.CUserInfo
                objUser.AuthUserSetting.UserName = strName
                .Authentication.UserCollection.Add(objUser)
            Next
            For Each strName As String In tracks
                Dim objTrack As New V719.Device.UserAuth.CTrackInfo
                objTrack.TrackSetting.TrackName = strName
                .Authentication.TrackCollection.Add(objTrack)
            Next
            ' Slot 0 is marked Registered, so it counts as taken. Imported addresses therefore go
            ' to a later slot.
            With .Address.AbbrCollection(0)
                .Name = strAbbrName : .EditFlag = EEditFlag.Registered
                .SendConfiguration.AddressInfo.SendMode = "Email"
                .SendConfiguration.AddressInfo.EmailMode.ToInfo = strMail
            End With
        End With
        objDevice.DeviceData = objDevice.DeviceDataB02.Copy()
        DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.Save(strHost, objDevice)
    End Sub

    Public ReadOnly Errors As New List(Of String)

    ''' <summary>
    ''' The tree is looked up by control name on every call, including nested controls. If no
    ''' control has that name, the index throws.
    ''' </summary>
    Public Function Tree() As TreeView
        Return CType(Window.Controls.Find("treFunc", True)(0), TreeView)
    End Function

    ''' <summary>
    ''' The device is read through reflection on each call, so callers always see the object the
    ''' window currently holds rather than a copy taken earlier.
    ''' </summary>
    Public Function Device() As V719.CDevice
        Return CType(GetType(GUI.Main.FDeviceView).GetField("m_DeviceInfo", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Window), V719.CDevice)
    End Function

    Public Sub SelectNode(ByVal enmType As NodeType)
        ' The search is depth-first, and the first node whose tag matches wins.
        Dim objNode As TreeNode = Find(Tree().Nodes, enmType)
        Assert.True(objNode IsNot Nothing, enmType.ToString() & " not among " & Tree().Nodes.Count & " nodes " & String.Join(vbLf, Errors))
        Tree().SelectedNode = objNode
        ' The pause lets the selection handler load the node's view before the test goes on.
        CCommandWindowFixture.Pump(300)
    End Sub

    Private Shared Function Find(ByVal objNodes As TreeNodeCollection, ByVal enmType As NodeType) As TreeNode
        For Each objNode As TreeNode In objNodes
            ' Tags that are not NodeType values are skipped rather than converted.
            If TypeOf objNode.Tag Is NodeType AndAlso CType(objNode.Tag, NodeType) = enmType Then Return objNode
            Dim objFound As TreeNode = Find(objNode.Nodes, enmType)
            If objFound IsNot Nothing Then Return objFound
        Next
        Return Nothing
    End Function

    ''' <summary>Chooses the menu command as a user does (the window's own handler runs).</summary>
    Public Sub Click(ByVal strMenuItem As String)
        ' The field can be public or non-public. If the name is wrong, GetField returns Nothing
        ' and GetValue throws a NullReferenceException.
        CType(GetType(GUI.Main.FDeviceView).GetField(strMenuItem, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(Window), ToolStripMenuItem).PerformClick()
        ' The pause lets the handler's dialogs and follow-up work finish before the test asserts.
        CCommandWindowFixture.Pump(200)
    End Sub

    Public Function User(ByVal strName As String) As V719.Device.UserAuth.CUserInfo
        ' First throws if no user has that name.
        Return Device().DeviceData.Authentication.UserCollection.Cast(Of V719.Device.UserAuth.CUserInfo)().First(Function(u) u.AuthUserSetting.UserName = strName)
    End Function

    Public Function TrackNames() As List(Of String)
        Return Device().DeviceData.Authentication.TrackCollection.Cast(Of V719.Device.UserAuth.CTrackInfo)().Select(Function(t) t.TrackSetting.TrackName).ToList()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The window is disposed before its folder is removed. The environment variable is cleared
        ' so later test classes do not read this folder.
        Window.Dispose()
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
        ' The existence check keeps Dispose from throwing if the folder is already gone.
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>
''' This name must match the Collection attribute on ImportsTest. Tests in one collection share one
''' fixture and do not run in parallel.
''' </summary>
<CollectionDefinition("import window")>
Public Class CImportWindowCollection
    Implements ICollectionFixture(Of CImportWindowFixture)
End Class

''' <summary>
''' The main window's imports other than the list-file and LDAP ones, each
''' chosen from its menu through the window's own handler, its dialogs answered as a user would.
''' </summary>
<Collection("import window")>
Public Class ImportsTest

    Private ReadOnly m_Fixture As CImportWindowFixture

    Public Sub New(ByVal fixture As CImportWindowFixture)
        m_Fixture = fixture
    End Sub

    Private Function TempFile(ByVal strName As String, ByVal ParamArray lines() As String) As String
        ' Files go in the fixture's folder, and WriteAllLines overwrites any file with the same
        ' name.
        Dim strPath As String = Path.Combine(m_Fixture.Folder, strName)
        File.WriteAllLines(strPath, lines)
        Return strPath
    End Function

    ''' <summary>The device-import library asks for the device's address: it is typed in, then OK.</summary>
    Private Shared Function Address(ByVal strAddress As String) As Action(Of Form)
        Return Sub(f As Form)
                   ' The first text box in the dialog receives the address, and then its OK button
                   ' is pressed.
                   CDialogAnswers.AllControls(f).OfType(Of TextBox)().First().Text = strAddress
                   CDialogAnswers.Press("OK")(f)
               End Sub
    End Function

    <Fact>
    Public Sub DepartmentsAndAddressesOfAnotherDeviceComeInAndAnUnknownDeviceIsRefused()
        ' With the departments node selected, the import brings in departments. Later the same
        ' menu item, with the speed dial node selected, brings in addresses.
        m_Fixture.SelectNode(NodeType.AuthAccountType)
        Using answers As New CDialogAnswers(Address(CImportWindowFixture.OtherHostAddress))
            m_Fixture.Click("mnuFileImportFromDevice")
        End Using
        Assert.Contains("qa", m_Fixture.TrackNames())
        Assert.Contains("ops", m_Fixture.TrackNames())
        ' The department at the end of the collection is the imported one, and it must count as
        ' edited.
        Assert.True(m_Fixture.Device().DeviceData.Authentication.TrackCollection.Cast(Of V719.Device.UserAuth.CTrackInfo)().Last().IsEdited(), "an imported department is an edit")
        ' Departments the window already holds are not taken again: nothing new is a failed load.
        Using answers As New CDialogAnswers(Address(CImportWindowFixture.OtherHostAddress), CDialogAnswers.Press("OK"))
            m_Fixture.Click("mnuFileImportFromDevice")
            Assert.Equal("Failed Data Load", answers.Messages.Single())
        End Using
        ' "qa" still appears only once, so the second attempt added nothing.
        Assert.Equal(1, m_Fixture.TrackNames().Where(Function(n) n = "qa").Count())

        m_Fixture.SelectNode(NodeType.AddressSpeedDialType)
        Using answers As New CDialogAnswers(Address(CImportWindowFixture.OtherHostAddress))
            m_Fixture.Click("mnuFileImportFromDevice")
        End Using
        With m_Fixture.Device().DeviceData.Address.AbbrCollection(1)
            Assert.Equal("Bob Mail", .Name)
            Assert.Equal("bob@example.org", .SendConfiguration.AddressInfo.EmailMode.ToInfo)
            ' Slot 0 holds the window device's own Registered entry. The imported entry therefore
            ' lands at index 1, and its number is "2".
            Assert.Equal("2", .AbbrNo)
        End With

        m_Fixture.SelectNode(NodeType.AuthAccountType)
        Dim intCount As Integer = m_Fixture.TrackNames().Count
        ' No device was saved under this address, so loading fails and the department count must
        ' not change.
        Using answers As New CDialogAnswers(Address("10.0.4.99"), CDialogAnswers.Press("OK"))
            m_Fixture.Click("mnuFileImportFromDevice")
            Assert.Equal("Failed Data Load", answers.Messages.Single())
        End Using
        Assert.Equal(intCount, m_Fixture.TrackNames().Count)
    End Sub

    <Fact>
    Public Sub OldDeviceFileDepartmentsComeInAndAFileOfOtherColumnsIsRefused()
        m_Fixture.SelectNode(NodeType.AuthAccountType)
        ' The first line is the header naming the department column, and each following line is
        ' one department name.
        Using answers As New CDialogAnswers(CDialogAnswers.FileName(TempFile("old.csv", "TrackSetting.TrackName|TrackName", "hr", "legal")))
            m_Fixture.Click("mnuFileImportFromOldDeviceFile")
        End Using
        Assert.Contains("hr", m_Fixture.TrackNames())
        Assert.Contains("legal", m_Fixture.TrackNames())

        Dim intCount As Integer = m_Fixture.TrackNames().Count
        ' Neither header column is a known one, so the file is refused with one message.
        Using answers As New CDialogAnswers(CDialogAnswers.FileName(TempFile("other.csv", "Colour,Shape", "red,round")), CDialogAnswers.Press("OK"))
            m_Fixture.Click("mnuFileImportFromOldDeviceFile")
            Assert.Equal("Failed Data Load", answers.Messages.Single())
        End Using
        Assert.Equal(intCount, m_Fixture.TrackNames().Count)
    End Sub

    <Fact>
    Public Sub H10302FileGivesANewUserItsCardData()
        m_Fixture.SelectNode(NodeType.AuthUserType)
        ' Marking user2 as Add before the import shows that the import keeps that flag unchanged.
        m_Fixture.User("user2").EditFlag = EEditFlag.Add
        Using answers As New CDialogAnswers(CDialogAnswers.FileName(TempFile("hid.csv", "UserName,FacilityCode,CardNumber", "user2,0,123456")), CDialogAnswers.Press("OK"))
            m_Fixture.Click("mnuFileImportFromH10302File")
        End Using
        ' 123456 in 35 bits between an even and an odd parity bit.
        Assert.Equal("000003C481", m_Fixture.User("user2").UserAuthData.AuthData)
        Assert.Equal("Hid", m_Fixture.User("user2").UserAuthData.CardType)
        Assert.Equal(EEditFlag.Add, m_Fixture.User("user2").EditFlag)
    End Sub

    <Fact>
    Public Sub H10302FileNamingAUserFlaggedForDeletionLeavesItDeleted()
        m_Fixture.SelectNode(NodeType.AuthUserType)
        ' The flag is saved beforehand and restored in Finally because the fixture's users are
        ' shared with later tests.
        Dim enmBefore As EEditFlag = m_Fixture.User("user2").EditFlag
        m_Fixture.User("user2").EditFlag = EEditFlag.Delete
        Try
            Using answers As New CDialogAnswers(CDialogAnswers.FileName(TempFile("hid-deleted.csv", "UserName,FacilityCode,CardNumber", "user2,0,123456")), CDialogAnswers.Press("OK"))
                m_Fixture.Click("mnuFileImportFromH10302File")
            End Using
            Assert.Equal("000003C481", m_Fixture.User("user2").UserAuthData.AuthData)
            ' The card data is written, but the user's Delete flag is left in place.
            Assert.Equal(EEditFlag.Delete, m_Fixture.User("user2").EditFlag)
        Finally
            m_Fixture.User("user2").EditFlag = enmBefore
        End Try
    End Sub

    <Fact>
    Public Sub ICCardFileGivesAUserItsCardId()
        m_Fixture.SelectNode(NodeType.AuthUserType)
        ' As loaded: the load's validator flags a user equal to the device's copy Nop (= NoChange).
        m_Fixture.User("user1").EditFlag = EEditFlag.Nop
        ' This file has no header row. The "nobody" line matches no user, and only user1 takes a
        ' card ID, which is stored upper-cased.
        Using answers As New CDialogAnswers(CDialogAnswers.FileName(TempFile("ic.csv", "user1,0a1b2c3d", "nobody,99")), CDialogAnswers.Press("OK"))
            m_Fixture.Click("mnuFileImportFromICCardFile")
        End Using
        Assert.Equal("0A1B2C3D", m_Fixture.User("user1").UserAuthData.AuthData)
        Assert.Equal("Hid", m_Fixture.User("user1").UserAuthData.CardType)
    End Sub

    <Fact>
    Public Sub RtuaExportReadsBackThroughRtuaImport()
        ' The export is offered while no user is edited: the users as loaded, the menu set anew.
        For Each objUser As V719.Device.UserAuth.CUserInfo In m_Fixture.Device().DeviceData.Authentication.UserCollection
            ' Every user is set to NORMAL, so no user counts as edited and the export can be
            ' offered.
            objUser.EditFlag = EEditFlag.NORMAL
        Next
        ' Selecting another node and then the users node again sets the menu anew for the users'
        ' current flags.
        m_Fixture.SelectNode(NodeType.AuthAccountType)
        m_Fixture.SelectNode(NodeType.AuthUserType)
        m_Fixture.User("user1").UserAuthData.AuthData = "AB12CD34"
        m_Fixture.User("user1").UserAuthData.CardType = "Hid"
        Dim strFile As String = Path.Combine(m_Fixture.Folder, "rtua.csv")
        Using answers As New CDialogAnswers(CDialogAnswers.FileName(strFile))
            m_Fixture.Click("mnuFileExportRtua")
        End Using
        ' The export is checked only by the file existing; its contents are checked by reading
        ' them back below.
        Assert.True(File.Exists(strFile))

        ' The import offers users flagged as the RTUA code selects them.
        m_Fixture.User("user1").UserAuthData.AuthData = ""
        ' The card data is cleared so that the value found afterwards can only come from the
        ' import.
        m_Fixture.User("user1").EditFlag = EEditFlag.NoChange
        Using answers As New CDialogAnswers(CDialogAnswers.FileName(strFile))
            m_Fixture.Click("mnuFileImportRtua")
        End Using
        Assert.Equal("AB12CD34", m_Fixture.User("user1").UserAuthData.AuthData)
        ' Along with the card data, the import sets the user's authentication method to card.
        Assert.Equal("CardAuth", m_Fixture.User("user1").UserAuthData.DeviceAuthMethod)
    End Sub

    <Fact>
    Public Sub H10301FileGivesALoadedUserItsCardDataAndAFileOfNoUserIsRefused()
        m_Fixture.SelectNode(NodeType.AuthUserType)
        m_Fixture.User("user1").EditFlag = EEditFlag.Nop
        Using answers As New CDialogAnswers(CDialogAnswers.FileName(TempFile("h10301.csv", "UserName,FacilityCode,CardNumber", "user1,12,345")), CDialogAnswers.Press("OK"))
            m_Fixture.Click("mnuFileImportFromH10301File")
            ' The import reports one message with the count of users it updated, here 1.
            Assert.Equal("IC card data imported for 1 user(s).", answers.Messages.Single())
        End Using
        ' Facility 12 and card 345 in 26 bits between an even and an odd parity bit.
        Assert.Equal("01802B2", m_Fixture.User("user1").UserAuthData.AuthData)
        Assert.Equal("CardAuth", m_Fixture.User("user1").UserAuthData.DeviceAuthMethod)

        ' This file names only an unknown user, so the not-match message appears and user1 keeps
        ' the data it got above.
        Using answers As New CDialogAnswers(CDialogAnswers.FileName(TempFile("h10301-none.csv", "UserName,FacilityCode,CardNumber", "nobody,1,2")), CDialogAnswers.Press("OK"))
            m_Fixture.Click("mnuFileImportFromH10301File")
            Assert.Equal("IC Card File Import Not Match", answers.Messages.Single())
        End Using
        Assert.Equal("01802B2", m_Fixture.User("user1").UserAuthData.AuthData)
    End Sub
End Class
