Imports Xunit
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin
Imports V719 = DRADEVIO.bt.psa.v4.DataObjectV719
Imports EEditFlag = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag

''' <summary>
''' The rules of 004's own code that rest on what a device reports for its address book: entries
''' brought in from a file or another device take the device's empty slots (Utility.CAbbr).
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

End Class
