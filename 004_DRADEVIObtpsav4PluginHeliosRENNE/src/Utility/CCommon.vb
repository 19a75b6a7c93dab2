' Prepares and checks device data held in DataObjectV719 objects. SettingDefaultCollection passes
' parts of the device's B02 data to per-area helpers: program keys, tracks, users and admin
' settings, and for its VLAN copy program keys and users. AllValidator runs track validation and
' then user validation over edited data, checking it against those B02 collections.
' CheckDefaultData compares stored entries with freshly built ones and reports any difference in a
' message box. The class keeps no state of its own.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl


Namespace Utility
    Public Class CCommon

        ''' <summary>
        ''' DefaultCollectionを生成する為の設定
        ''' </summary>
        ''' <param name="objDevice"></param>
        ''' <remarks></remarks>
        Public Shared Sub SettingDefaultCollection(ByRef objDevice As DataObjectV719.CDevice, ByVal IsA4Device As Boolean)
            ' Only the program key defaults depend on IsA4Device; the other helpers get no device
            ' type.
            CProgramKey.SettingDefaultCollection(objDevice.DeviceDataB02.Address.ProgramKeyCollection, IsA4Device)
            CTrack.SettingDefaultCollection(objDevice.DeviceDataB02.Authentication.TrackCollection)
            CUser.SettingDefaultCollection(objDevice.DeviceDataB02.Authentication.UserCollection)
            CAdmin.SettingDefaultCollection(objDevice.DeviceDataB02.DeviceAdminSetting)

            ' VLAN用デバイス情報
            CProgramKey.SettingDefaultCollection(objDevice.DeviceDataB02VLAN.Address.ProgramKeyCollection, IsA4Device)
            CUser.SettingDefaultCollection(objDevice.DeviceDataB02VLAN.Authentication.UserCollection)

        End Sub


        ''' <summary>
        ''' Track validation runs before the two user validations. The first user pass takes its
        ''' data from objDeviceData, and the second takes it from the VLAN data in objDeviceInfo.
        ''' </summary>
        Public Shared Sub AllValidator(ByRef objDeviceData As DataObjectV719.Device.CDeviceData, ByVal objDeviceInfo As DataObjectV719.CDevice)
            ''メモリーエラー検証
            CTrack.AllValidator(objDeviceData.Authentication.AuthSetting, objDeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                               objDeviceData.Authentication.TrackCollection, objDeviceInfo.DeviceDataB02.Authentication.TrackCollection, objDeviceInfo.IsMonoMachine)
            ' Track visibility is worked out from objDeviceInfo by CUser.IsVisibleTrackSetting.
            ' Auth, security and track data come from objDeviceData, and the reference users come
            ' from the B02 data.
            CUser.AllValidator(objDeviceData.Authentication.AuthSetting, objDeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                               objDeviceData.Authentication.TrackCollection, CUser.IsVisibleTrackSetting(objDeviceInfo), _
                               objDeviceData.Authentication.UserCollection, objDeviceInfo.DeviceDataB02.Authentication.UserCollection, _
                               objDeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting, objDeviceInfo.IsMonoMachine)
            ' In the VLAN pass track visibility is fixed to False, and the security setting is
            ' still taken from objDeviceData rather than from the VLAN data.
            CUser.AllValidator(objDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting, objDeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                               objDeviceInfo.DeviceDataVLAN.Authentication.TrackCollection, False, _
                               objDeviceInfo.DeviceDataVLAN.Authentication.UserCollection, objDeviceInfo.DeviceDataB02VLAN.Authentication.UserCollection, _
                               objDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting, objDeviceInfo.IsMonoMachine)
        End Sub

        ''' <summary>
        ''' デフォルトデータを確認する
        ''' </summary>
        ''' <param name="objDeviceData"></param>
        ''' <remarks></remarks>
        Public Shared Sub CheckDefaultData(ByVal objDeviceData As DataObjectV719.Device.CDeviceData)

            'SetDefaultをすればデフォルト値になるの確認
            Dim objAbbreviated As New DataObjectV719.Device.Address.CAbbr
            ' Assigning Nothing gives 0 and False here; both are set again before use.
            Dim intCount As Integer = Nothing
            Dim blnIsEqual As Boolean = Nothing


            ' Index 1999 must exist in AbbrCollection or the lookup fails. The new object copies
            ' only the number and EditFlag, so Equals is True only when every other field of the
            ' stored entry matches a freshly constructed CAbbr.
            intCount = 1999
            objAbbreviated.AbbrNo = objDeviceData.Address.AbbrCollection(intCount).AbbrNo
            objAbbreviated.EditFlag = objDeviceData.Address.AbbrCollection(intCount).EditFlag

            blnIsEqual = objAbbreviated.Equals(objDeviceData.Address.AbbrCollection(intCount))

            If blnIsEqual = False Then
                Windows.Forms.MessageBox.Show("CAbbrのNewメソッドで違います")
            End If

            ' SetDefault(False) is then checked the same way: after the call the object must still
            ' equal the stored entry.
            objAbbreviated.SetDefault(False)
            If objAbbreviated.Equals(objDeviceData.Address.AbbrCollection(intCount)) = False Then
                Windows.Forms.MessageBox.Show("CAbbrのSetDefaultメソッドで違います")
            End If

            'グループ短縮
            Dim objGroupAbbrHelp As New DataObjectV719.Device.Address.CGroupAbbr
            ' Group abbreviations, and program keys below, are checked at index 99 with the same
            ' two steps, constructor first and then SetDefault.
            intCount = 99

            objGroupAbbrHelp.GroupAbbrNo = objDeviceData.Address.GroupAbbrCollection(intCount).GroupAbbrNo
            objGroupAbbrHelp.EditFlag = objDeviceData.Address.GroupAbbrCollection(intCount).EditFlag

            If objGroupAbbrHelp.Equals(objDeviceData.Address.GroupAbbrCollection(intCount)) = False Then
                Windows.Forms.MessageBox.Show("CGroupAbbrのNewメソッドで違います")
            End If

            objGroupAbbrHelp.SetDefault(False)
            If objGroupAbbrHelp.Equals(objDeviceData.Address.GroupAbbrCollection(intCount)) = False Then
                Windows.Forms.MessageBox.Show("CGroupAbbrのSetDefaultメソッドで違います")
            End If

            'Key短縮
            Dim objProgramKey As New DataObjectV719.Device.Address.CProgramKey
            intCount = 99

            objProgramKey.KeyNo = objDeviceData.Address.ProgramKeyCollection(intCount).KeyNo
            objProgramKey.EditFlag = objDeviceData.Address.ProgramKeyCollection(intCount).EditFlag
            If objProgramKey.Equals(objDeviceData.Address.ProgramKeyCollection(intCount)) = False Then
                Windows.Forms.MessageBox.Show("CProgramKeyのNewメソッドで違います")
            End If

            objProgramKey.SetDefault(False)
            If objProgramKey.Equals(objDeviceData.Address.ProgramKeyCollection(intCount)) = False Then
                Windows.Forms.MessageBox.Show("CProgramKeyのSetDefaultメソッドで違います")
            End If

        End Sub
    End Class

End Namespace
