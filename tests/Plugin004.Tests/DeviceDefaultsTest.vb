Imports System.IO
Imports Xunit
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin
Imports V719 = DRADEVIO.bt.psa.v4.DataObjectV719
Imports EEditFlag = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag

''' <summary>
''' The rules of 004's own code that rest on what a device reports for its address book: entries
''' brought in from a file or another device take the device's empty slots (Utility.CAbbr); a new
''' local file holds the slots a new device has.
''' </summary>
Public Class DeviceDefaultsTest

    Private Shared Function NewEntry(ByVal strName As String) As V719.Device.Address.CAbbr
        Dim objAbbr As New V719.Device.Address.CAbbr With {.Name = strName}
        objAbbr.SendConfiguration.AddressInfo.SendMode = "Email"
        Return objAbbr
    End Function

    <Fact>
    Public Sub ImportedEntriesTakeTheNextEmptySlotsAndSkipTakenOnes()
        Dim objDevice As V719.CDevice = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.NewDevice()
        Dim colSlots As V719.Device.Address.CAbbrCollection = objDevice.DeviceData.Address.AbbrCollection
        ' slot 2 holds an entry the device has; the others are empty
        colSlots(1).Name = "kept"
        colSlots(1).EditFlag = EEditFlag.EF_NoChanged
        Dim colImport As New V719.Device.Address.CAbbrCollection
        colImport.Add(NewEntry("first"))
        colImport.Add(NewEntry("second"))

        Dim intPlaced As Integer = Utility.CAbbr.AddressAbbr(colImport, colSlots, 0, False, _
            objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction, _
            objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting)

        Assert.Equal(2, intPlaced)
        Assert.Equal("first", colSlots(0).Name)
        Assert.Equal("1", colSlots(0).AbbrNo)
        Assert.Equal("kept", colSlots(1).Name)
        Assert.Equal("second", colSlots(2).Name)
        Assert.Equal("3", colSlots(2).AbbrNo)
    End Sub

    <Fact>
    Public Sub NewLocalFileHoldsTheSlotsOfANewDevice()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "helios-local-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        Try
            Dim objPlugin As New CHeliosRENNEVOPh21MRPlugin With {.DataFolderPath = strFolder & Path.DirectorySeparatorChar, .HelpFolderPath = strFolder & Path.DirectorySeparatorChar}
            objPlugin.TargetDeviceManagementInfo = New DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo With {.SysObjectId = "1.3.6.1.4.1.18334.1.1.1.2.1.121.1", .IsLocalFileManagement = True, .LocalFileName = "new.bin"}

            Assert.True(objPlugin.SaveLocalFile("", "", Path.Combine(strFolder, "new.bin"), "key1"))
            Dim objData As V719.Device.CDeviceData = MainControl.CLocalFileConctol.LoadLocalFile(objPlugin.DataFolderPath, objPlugin.TargetDeviceManagementInfo, "key1").DeviceData

            Assert.Equal(20, objData.Address.AbbrCollection.Count)
            Assert.Equal("20", objData.Address.AbbrCollection(19).AbbrNo)
            Assert.Equal(5, objData.Address.GroupAbbrCollection.Count)
            Assert.Equal(5, objData.Address.ProgramKeyCollection.Count)
            ' the admin checks read the six raw ports by position
            Assert.Equal(6, objData.DeviceAdminSetting.NetworkSetting.RawPort.PortSettingList.Count)
        Finally
            Directory.Delete(strFolder, True)
        End Try
    End Sub

End Class
