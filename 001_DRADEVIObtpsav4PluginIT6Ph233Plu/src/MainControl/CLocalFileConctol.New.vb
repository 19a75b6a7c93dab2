Namespace MainControl
    Partial Public Class CLocalFileConctol

        ''' <summary>
        ''' 新規のオブジェクト作成: the device data of a new local file for the managed device: what a
        ''' new device of its model holds (the slots of its address book, scan titles and texts,
        ''' authentication servers and server groups, also in the VLAN data), named by the management
        ''' info's model, with the default entries a load would add (CCommon.SettingDefaultCollection).
        ''' </summary>
        Private Shared Function createNewDeviceData(ByVal _DeviceManagementInfo As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal helpFolderPath As String) As DataObjectV751.CDevice
            Dim objDevice As DataObjectV751.CDevice = SdkLibV751.CDeviceStore.NewDevice()
            SdkLibV751.CDeviceStore.SetSpeedDialSlots(objDevice.DeviceData)
            objDevice.SysObjectId = _DeviceManagementInfo.SysObjectId
            objDevice.ModelName = _DeviceManagementInfo.ModelName
            objDevice.DeviceDataB02 = objDevice.DeviceData.Copy()
            objDevice.DeviceDataB02VLAN = objDevice.DeviceDataVLAN.Copy()
            Utility.CCommon.SettingDefaultCollection(objDevice, objDevice.IsA4Device(), objDevice.IsSparrowDevice(), objDevice.IsSparrowBKDevice())
            objDevice.DeviceData = objDevice.DeviceDataB02.Copy()
            objDevice.DeviceDataB01 = objDevice.DeviceDataB02.Copy()
            objDevice.DeviceDataVLAN = objDevice.DeviceDataB02VLAN.Copy()
            objDevice.DeviceDataB01VLAN = objDevice.DeviceDataB02VLAN.Copy()
            Return objDevice
        End Function

    End Class
End Namespace
