' Drives the plugin class through the calls a host makes: admin password checks against the device
' store, the market-area combo, the last-access notice for local files, making, re-saving and
' converting an encrypted local file, and opening the device window. NewFolder gives a test its
' own temporary folder and points the DRADEVIO_DEVICE_FOLDER environment variable at it;
' DropFolder clears that variable and deletes the folder in a Finally, so a failed assert still
' cleans up. NewPlugin sets the folders, crypto key and target device info the later calls read.
' Opening the window follows one fixed order: SetTargetDevice, Init, Show, Execute, then waiting
' until the function tree has nodes.
Imports System.IO
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin
Imports Xunit

''' <summary>
''' The plugin class called the way the host calls it, on the stand-in device (kept in a temp folder):
''' admin confirmation, the market-area combo, a local file made, re-saved under a new key and
''' converted, and the device window the host opens.
''' </summary>
Public Class PluginJobsTest

    ''' <summary>
    ''' The SysObjectId given to the target device info of every plugin NewPlugin makes.
    ''' </summary>
    Private Const COLOR_OID As String = "1.3.6.1.4.1.18334.1.1.1.2.1.121.1"

    ''' <summary>
    ''' TrimEnd drops any trailing slash or backslash before one separator is appended, so the data
    ''' folder path ends in exactly one separator whether or not the base directory had one. Log and
    ''' help files go to the folder given; the admin password "admin" is stored on the target info.
    ''' </summary>
    Private Shared Function NewPlugin(ByVal strHost As String, ByVal strFolder As String) As CHeliosRENNEVOPh21MRPlugin
        Dim objPlugin As New CHeliosRENNEVOPh21MRPlugin
        objPlugin.DataFolderPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & Path.DirectorySeparatorChar
        objPlugin.LogFolderPath = strFolder & Path.DirectorySeparatorChar
        objPlugin.HelpFolderPath = strFolder & Path.DirectorySeparatorChar
        objPlugin.CryptoKey = "device-key"
        objPlugin.MessageBoxTitle = "Test"
        Dim objInfo As New CDeviceManagementInfo With {.HostAddress = strHost, .SysObjectId = COLOR_OID, .RegisterName = "Test", .GroupName = "Group"}
        objInfo.AdminInfo.Password = "admin"
        objPlugin.TargetDeviceManagementInfo = objInfo
        Return objPlugin
    End Function

    ''' <summary>
    ''' A fresh GUID in the name keeps folders of separate tests or runs apart. The environment
    ''' variable is process-wide: it stays pointed at this folder until DropFolder clears it.
    ''' </summary>
    Private Shared Function NewFolder(ByVal strName As String) As String
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "helios-" & strName & "-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Return strFolder
    End Function

    ''' <summary>
    ''' Clears the variable before deleting, and deletes recursively only when the folder still
    ''' exists, so calling it twice does no harm.
    ''' </summary>
    Private Shared Sub DropFolder(ByVal strFolder As String)
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
        If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
    End Sub

    <Fact>
    Public Sub ConfirmAdminChecksThePasswordOfTheDevice()
        Dim strFolder As String = NewFolder("confirm")
        Try
            Dim objPlugin = NewPlugin("10.0.4.1", strFolder)
            ' Before any password is stored for this host, "wrong" is refused and "admin"
            ' accepted.
            Assert.False(objPlugin.ConfirmAdmin("wrong", Nothing))
            Assert.True(objPlugin.ConfirmAdmin("admin", Nothing))
            ' Once a password is stored for the host, it takes over: the old "admin" is refused
            ' and the stored one accepted.
            DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.SetAdminPassword("10.0.4.1", "s3cret")
            Assert.False(objPlugin.ConfirmAdmin("admin", Nothing))
            Assert.True(objPlugin.ConfirmAdmin("s3cret", Nothing))
        Finally
            DropFolder(strFolder)
        End Try
    End Sub

    <Fact>
    Public Sub MarketAreasAreBoundToTheCombo()
        Using objCombo As New ComboBox
            Dim objPlugin = NewPlugin("127.0.0.1", Path.GetTempPath())
            ' The system temp path stands in for the log and help folder here, since nothing is
            ' written. SetMarketAreaDataSource returns Nothing on success and binds an ArrayList
            ' of CComboBoxListItem: three areas, "Japan" first and "Europe" last.
            Assert.Null(objPlugin.SetMarketAreaDataSource(objCombo))
            Dim objList As ArrayList = CType(objCombo.DataSource, ArrayList)
            Assert.Equal(3, objList.Count)
            Assert.Equal("Japan", CType(objList(0), DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem).ValueMember)
            Assert.Equal("Europe", CType(objList(2), DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem).ValueMember)
        End Using
    End Sub

    <Fact>
    Public Sub LastAccessOfALocalFileLoadingRate2OrPageControlIsHandedToTheHost()
        ' Each pass builds a new plugin, so the handler added in one pass cannot record the notice
        ' of the other.
        For Each enmFunction As CEnumDefine.EFunction In {CEnumDefine.EFunction.Rate2, CEnumDefine.EFunction.PageControl}
            Dim objPlugin = NewPlugin("127.0.0.1", Path.GetTempPath())
            ' A local-file device info with only this one function flagged for loading.
            Dim objLocal As New CDeviceManagementInfo With {.IsLocalFileManagement = True, .LocalFileName = "helios.bin"}
            objLocal.LoadConfigList.ItemByFunction(enmFunction).DoLoad = True
            Dim objNotified As CDeviceManagementInfo = Nothing
            ' The lambda keeps the info the event carries; objNotified stays Nothing when the
            ' event is not raised.
            AddHandler objPlugin.DeviceManagementChanged, Sub(sender, info) objNotified = info
            objPlugin.NotifyLastAccessDate(objLocal)
            Assert.NotNull(objNotified)
            ' A LastAccessDate moved off DateTime.MinValue shows that the date was stamped on the
            ' info handed to the host.
            Assert.NotEqual(DateTime.MinValue, objNotified.LoadConfigList.ItemByFunction(enmFunction).LastAccessDate)
        Next
    End Sub

    <Fact>
    Public Sub LocalFileIsMadeReSavedUnderANewKeyAndConverted()
        Dim strFolder As String = NewFolder("local")
        Try
            Dim objPlugin = NewPlugin("10.0.4.2", strFolder)
            Dim strFirst As String = Path.Combine(strFolder, "first.bin")
            Dim strSecond As String = Path.Combine(strFolder, "second.bin")
            ' No file to load from: a new local file with the model's defaults, under the key given.
            Assert.True(objPlugin.SaveLocalFile("", "", strFirst, "key-1"))
            ' A key Program Key Setting puts into a free slot of the local file (flagged eEditFlagNew) is kept by
            ' the local-file Write and read back with its target when the file is opened again.
            Dim objInfo As CDeviceManagementInfo = objPlugin.TargetDeviceManagementInfo
            ' Only the file name goes on the info; the folder is passed on its own to
            ' WriteToLocalFile and LoadLocalFile.
            objInfo.IsLocalFileManagement = True
            objInfo.LocalFileName = "first.bin"
            ' Opened with "key-1", the key the file was just made with.
            Dim objDevice As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice = MainControl.CLocalFileConctol.GetDeviceData(strFirst, "key-1")
            ' Index 0 of ProgramKeyCollection is the first program key slot.
            With objDevice.DeviceData.Address.ProgramKeyCollection(0)
                .Name = "MailKey"
                .SendConfiguration.AddressInfo.SendMode = "Email"
                .SendConfiguration.AddressInfo.EmailMode.ToInfo = "carol@example.org"
                .EditFlag = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagNew
            End With
            ' The folder is passed with a trailing separator, the same form NewPlugin gives the
            ' data and log folders.
            Assert.True(MainControl.CLocalFileConctol.WriteToLocalFile(objDevice, objInfo, strFolder & Path.DirectorySeparatorChar, "key-1", False, False))
            ' Read back from the folder plus the info's LocalFileName with the same key, into a
            ' new device object.
            objDevice = MainControl.CLocalFileConctol.LoadLocalFile(strFolder & Path.DirectorySeparatorChar, objInfo, "key-1")
            Dim objKey As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CProgramKey = objDevice.DeviceData.Address.ProgramKeyCollection(0)
            ' The three fields are compared as one array, so a failure shows all three values
            ' together.
            Assert.Equal({"MailKey", "Email", "carol@example.org"}, {objKey.Name, objKey.SendConfiguration.AddressInfo.SendMode, objKey.SendConfiguration.AddressInfo.EmailMode.ToInfo})
            ' Read back (flagged CHANGE) it is taken as a key; in the window on the file, Program Key Setting's Delete frees its slot.
            Assert.True(objKey.IsEntry)
            ' Set before GetDeviceInfoForm, so the window is made with the temp folder and the
            ' file's key.
            objPlugin.DataFolderPath = strFolder & Path.DirectorySeparatorChar
            objPlugin.CryptoKey = "key-1"
            Using objWindow As Form = objPlugin.GetDeviceInfoForm()
                ' The window is driven through IAction in the host's order: target device (Key =
                ' host address), Init with the plugin id, Show, Execute.
                Dim objAction As DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface.IAction = CType(objWindow, GUI.Main.FDeviceView)
                Dim objTarget As New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean
                objTarget.SetValue("Key", "10.0.4.2")
                objAction.SetTargetDevice(objTarget)
                Dim objContext As New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean
                objContext.SetValue("pluginid", "CHeliosRENNEVOPh21MRPlugin")
                objAction.Init(objContext, New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean)
                objWindow.Show()
                Assert.True(objAction.Execute(objWindow))
                Dim objTree As TreeView = CType(objWindow.Controls.Find("treFunc", True)(0), TreeView)
                ' The tree can still be empty when Execute returns; messages are pumped until it
                ' has nodes or 90 seconds pass, after which FindNode finds nothing and the test
                ' fails further on.
                Dim dtEnd As DateTime = DateTime.Now.AddSeconds(90)
                While objTree.Nodes.Count = 0 AndAlso DateTime.Now < dtEnd
                    Application.DoEvents()
                    Threading.Thread.Sleep(20)
                End While
                objTree.SelectedNode = AdminWindowFixture.FindNode(objTree.Nodes, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramType)
                Application.DoEvents()
                ' pnlView can hold more than one screen; the visible one is the screen of the
                ' selected node.
                Dim objView As GUI.MdiChild.AbstractMfpView = objWindow.Controls.Find("pnlView", True)(0).Controls.OfType(Of GUI.MdiChild.AbstractMfpView)().First(Function(v) v.Visible)
                ' DeviceOf reads the screen's own device data, not objDevice loaded above, so this
                ' checks what the window read from the file.
                objKey = AdminWindowFixture.DeviceOf(objView).DeviceData.Address.ProgramKeyCollection(0)
                Assert.True(objKey.IsExist)
                ' Selecting a row in code raises no mouse event, so the button state is updated by
                ' calling SetButtonsEnabled directly; the call goes late-bound through CObj and
                ' fails at run time if the screen has no such method.
                CType(objView.Controls.Find("lstProgramKey", True)(0), ListView).Items(0).Selected = True
                CObj(objView).SetButtonsEnabled() ' as the mouse-up on the row does
                Assert.True(objView.Controls.Find("btnDelete_Acs", True)(0).Enabled)
                ' The Yes answer is given to the confirmation that Delete shows; the Using scope
                ' ends right after the click.
                Using objAnswers As New CDialogAnswers(CDialogAnswers.Press("Yes"))
                    CType(objView.Controls.Find("btnDelete_Acs", True)(0), Button).PerformClick()
                End Using
            End Using
            ' objKey still refers to the slot object of the disposed window's data, so IsExist can
            ' be read after the window is gone; the message shows the SendMode left in the slot.
            Assert.False(objKey.IsExist, "key 1 still holds a key: " & objKey.SendConfiguration.AddressInfo.SendMode)
            ' Re-saved under a new key; a wrong key for the source is refused and writes nothing.
            Assert.False(objPlugin.SaveLocalFile(strFirst, "wrong", strSecond, "key-2"))
            Assert.False(File.Exists(strSecond))
            ' The same source with its right key is re-saved under "key-2".
            Assert.True(objPlugin.SaveLocalFile(strFirst, "key-1", strSecond, "key-2"))
            ' The second file opens with the new key and converts to the older formats.
            Assert.NotNull(objPlugin.ConvertToV2DataFormat(strSecond, "key-2"))
            ' Element 0 is expected to be the V719 device itself, and some element a v2 CDevice.
            Dim objAll As DRADEVIO.bt.psa.v2.DataObject.IDevice() = objPlugin.ConvertToAllDataFormat(strSecond, "key-2")
            Assert.IsType(Of DRADEVIO.bt.psa.v4.DataObjectV719.CDevice)(objAll(0))
            Assert.Contains(objAll, Function(o) TypeOf o Is DRADEVIO.bt.psa.v2.DataObject.CDevice)
        Finally
            DropFolder(strFolder)
        End Try
    End Sub

    <Fact>
    Public Sub TheHostOpensTheDeviceWindowTitledWithTheDevice()
        Dim strFolder As String = NewFolder("window")
        Try
            Dim objPlugin = NewPlugin("10.0.4.3", strFolder)
            Using objWindow As Form = objPlugin.GetDeviceInfoForm()
                Assert.IsType(Of GUI.Main.FDeviceView)(objWindow)
                ' The title ends with group name, register name and host address joined by colons.
                Assert.EndsWith("Group:Test:10.0.4.3", objWindow.Text)
            End Using
        Finally
            DropFolder(strFolder)
        End Try
    End Sub

    ''' <summary>
    ''' Started twice on a new, empty data folder (the first start's device load makes the folder's
    ''' definition folder, with no definitions in it): the second start still has the limits shipped
    ''' beside the plugin, so a 40-character speed-dial name is refused.
    ''' </summary>
    <Fact>
    Public Sub ASecondStartOnANewDataFolderKeepsTheLimits()
        ' The plugin's data folder is then moved to this new, empty folder, unlike NewPlugin's
        ' default of the test output folder.
        Dim strFolder As String = NewFolder("data")
        Try
            Dim objPlugin = NewPlugin("10.0.4.4", strFolder)
            objPlugin.DataFolderPath = strFolder & Path.DirectorySeparatorChar
            ' Two starts on the same plugin; each window is disposed before the next is made.
            For intStart As Integer = 1 To 2
                Using objWindow As Form = objPlugin.GetDeviceInfoForm()
                    Dim objAction As DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface.IAction = CType(objWindow, GUI.Main.FDeviceView)
                    Dim objTarget As New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean
                    objTarget.SetValue("Key", "10.0.4.4")
                    objAction.SetTargetDevice(objTarget)
                    Dim objContext As New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean
                    objContext.SetValue("pluginid", "CHeliosRENNEVOPh21MRPlugin")
                    objAction.Init(objContext, New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean)
                    objWindow.Show()
                    Assert.True(objAction.Execute(objWindow))
                    Dim objTree As TreeView = CType(objWindow.Controls.Find("treFunc", True)(0), TreeView)
                    Dim dtEnd As DateTime = DateTime.Now.AddSeconds(90)
                    While objTree.Nodes.Count = 0 AndAlso DateTime.Now < dtEnd
                        Application.DoEvents()
                        Threading.Thread.Sleep(20)
                    End While
                End Using
            Next
            ' The first start leaves the definition folder under the data folder.
            Assert.True(Directory.Exists(Path.Combine(strFolder, "Define", "HeliosRENNEVOPh21MRPlugin", "WSDL")))
            ' The speed-dial name limit is read again after both starts, then a 40-character name
            ' is expected to fail chkDefineItem.
            Define.Validater.InitAddress_Abbr(False)
            Assert.False(Define.Validater.chkDefineItem(New String("x"c, 40), Define.Validater.DefAddress_Abbr.Name))
        Finally
            ' Back to the definitions shipped beside the plugin.
            Define.Validater.Init(Path.GetDirectoryName(New Uri(GetType(Define.Validater).Assembly.CodeBase).LocalPath), "", True, "")
            DropFolder(strFolder)
        End Try
    End Sub

End Class
