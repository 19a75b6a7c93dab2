Namespace Utility
    ''' <summary>
    ''' Shared helpers that reset and validate whole device data sets after a load (as plugin 004's
    ''' Utility.CCommon). CMfpLoadControl.LoadDeviceSetting calls them on the loaded data
    ''' (DeviceDataB02 and its VLAN set) before copying it into the working sets.
    ''' </summary>
    Public Class CCommon

        ''' <summary>
        ''' DefaultCollectionを生成する為の設定: program keys, tracks, users and admin settings of the
        ''' loaded data get their default entries; the VLAN set gets program keys and users.
        ''' </summary>
        Public Shared Sub SettingDefaultCollection(ByRef objDevice As DataObjectV751.CDevice, ByVal IsA4Device As Boolean, ByVal IsSparrowDevice As Boolean, ByVal IsSparrowBKDevice As Boolean)
            CProgramKey.SettingDefaultCollection(objDevice.DeviceDataB02.Address.ProgramKeyCollection, IsA4Device, IsSparrowDevice, IsSparrowBKDevice)
            CTrack.SettingDefaultCollection(objDevice.DeviceDataB02.Authentication.TrackCollection)
            CUser.SettingDefaultCollection(objDevice.DeviceDataB02.Authentication.UserCollection)
            CAdmin.SettingDefaultCollection(objDevice.DeviceDataB02.DeviceAdminSetting)

            ' VLAN用デバイス情報
            CProgramKey.SettingDefaultCollection(objDevice.DeviceDataB02VLAN.Address.ProgramKeyCollection, IsA4Device, IsSparrowDevice, IsSparrowBKDevice)
            CUser.SettingDefaultCollection(objDevice.DeviceDataB02VLAN.Authentication.UserCollection)
        End Sub

        ''' <summary>
        ''' Validates tracks, then users, then VLAN users (the VLAN set is read from objDeviceInfo).
        ''' </summary>
        Public Shared Sub AllValidator(ByRef objDeviceData As DataObjectV751.Device.CDeviceData, ByVal objDeviceInfo As DataObjectV751.CDevice)
            ''メモリーエラー検証
            CTrack.AllValidator(objDeviceData.Authentication.AuthSetting, objDeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                               objDeviceData.Authentication.TrackCollection, objDeviceInfo.DeviceDataB02.Authentication.TrackCollection, objDeviceInfo.IsMonoMachine)
            CUser.AllValidator(objDeviceData.Authentication.AuthSetting, objDeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                               objDeviceData.Authentication.TrackCollection, CUser.IsVisibleTrackSetting(objDeviceInfo), _
                               objDeviceData.Authentication.UserCollection, objDeviceInfo.DeviceDataB02.Authentication.UserCollection, _
                               objDeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting, objDeviceInfo.IsMonoMachine)
            CUser.AllValidator(objDeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting, objDeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                               objDeviceInfo.DeviceDataB02VLAN.Authentication.TrackCollection, False, _
                               objDeviceInfo.DeviceDataB02VLAN.Authentication.UserCollection, objDeviceInfo.DeviceDataB02VLAN.Authentication.UserCollection, _
                               objDeviceInfo.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting, objDeviceInfo.IsMonoMachine)
        End Sub
    End Class
End Namespace
