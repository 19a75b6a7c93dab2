' Builds V719 device data in memory, makes the screen for one function-tree node through
' AbstractMfpView.CreateView, hosts it on a Form and reads what its list views show. Each test
' edits DeviceDataB02 first and only then copies it into DeviceData, so both hold the same values
' when CParameterInfo and the screen are built. Rows and cells are read by position, and expected
' texts are built from the same resource the screen uses, so the checks do not depend on the
' display language.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI
Imports Xunit

''' <summary>
''' A function-tree screen as the window makes it: CParameterInfo on a V719 device filled here,
''' AbstractMfpView.CreateView for the node, and the screen's own code showing the device's values.
''' </summary>
Public Class MdiScreenTest

    <Fact>
    Public Sub SystemInfoNodeShowsTheDevicesDisk()
        Dim objDevice As New DRADEVIO.bt.psa.v4.DataObjectV719.CDevice
        objDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed = "True"
        ' Two disks of 500 and 300, each with Used "50", give the three rows checked below: total
        ' 500 + 300 = 800, used 50 + 50 = 100, free 800 - 100 = 700.
        For Each intSize As Integer In New Integer() {500, 300}
            Dim objDisk As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Storage.CHardDisk
            objDisk.Name = "HardDisk"
            objDisk.Size = intSize
            objDisk.Used = "50"
            objDevice.AdminDeviceInfo.StorageInf.HardDiskList.Add(objDisk)
        Next
        ' The copy is taken after every edit, so DeviceData holds both disks; an edit made to
        ' DeviceDataB02 after this line would not reach DeviceData.
        objDevice.DeviceData = objDevice.DeviceDataB02.Copy()
        Dim objInfo As New CDeviceManagementInfo With {.HostAddress = "10.0.4.9", .RegisterName = "Test"}
        Dim objParameter As New CParameterInfo(objInfo, "Test", AppDomain.CurrentDomain.BaseDirectory, "", objDevice)

        ' The node type alone picks the screen class; the next assert fixes DeviceSystemType to
        ' MfpSystemInfo.
        Using objView As MdiChild.AbstractMfpView = MdiChild.AbstractMfpView.CreateView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceSystemType, objInfo, objDevice, objParameter)
            Assert.IsType(Of MdiChild.DeviceInfo.MfpSystemInfo)(objView)
            ' The window shows the screen in its detail area; the screen fills its lists on Load.
            Using objHost As New Form
                objHost.Controls.Add(objView)
                objHost.Show()
            ' Find searches all nested controls; indexing (0) throws when no control has that
            ' name, which fails the test.
            Dim objList As ListView = CType(objView.Controls.Find("lstDeviceOption", True)(0), ListView)
            ' Total, used and free space of the two disks, in MB.
            Assert.Equal("800" & Library.CResource.GetResource("Message_Unit_MB"), objList.Items(0).SubItems(1).Text)
            Assert.Equal("100" & Library.CResource.GetResource("Message_Unit_MB"), objList.Items(1).SubItems(1).Text)
            Assert.Equal("700" & Library.CResource.GetResource("Message_Unit_MB"), objList.Items(2).SubItems(1).Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub MailReceivePrintLimitShowsTheStoredAddressOnlyInItsSlot()
        Dim objDevice As New DRADEVIO.bt.psa.v4.DataObjectV719.CDevice
        ' One permission address is stored, at Index "1".
        objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.MailReceivePrintLimit.PermissionAddressList.Add( _
            New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPrintLimit With {.Index = "1", .Address = "mfp.example.com"})
        objDevice.DeviceData = objDevice.DeviceDataB02.Copy()
        ' Validater is shared, process-wide state; it is set up here with the test output folder
        ' and the "Japan" market area before the screen is made.
        Define.Validater.Init(AppDomain.CurrentDomain.BaseDirectory, "Japan", False, "127.0.0.1")
        Dim objInfo As New CDeviceManagementInfo With {.HostAddress = "10.0.4.11", .RegisterName = "Test"}
        Dim objParameter As New CParameterInfo(objInfo, "Test", AppDomain.CurrentDomain.BaseDirectory, "", objDevice)

        Using objView As MdiChild.AbstractMfpView = MdiChild.AbstractMfpView.CreateView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEMailPopType, objInfo, objDevice, objParameter)
            Using objHost As New Form
                objHost.Controls.Add(objView)
                objHost.Show()
                Dim objList As ListView = CType(objView.Controls.Find("lstPermissionAddress", True)(0), ListView)
                ' ten slots; only the first holds the stored address
                Assert.Equal(10, objList.Items.Count)
                Assert.Equal("mfp.example.com", objList.Items(0).SubItems(1).Text)
                ' Index "1" shows in row 0, so rows 1 to 9 are the slots with nothing stored and
                ' must show an empty address.
                For intSlot As Integer = 1 To 9
                    Assert.Equal("", objList.Items(intSlot).SubItems(1).Text)
                Next
            End Using
        End Using
    End Sub

End Class
