' Moves a device's settings between memory and encrypted backup files. ExportToFile and
' WriteToCacheFile wrap a device and its converted management info in a CCommonBackupContainer and
' save it through CBackupDataFactory.SaveWithCryptoTo with the caller's key. ImportLocalFile reads
' such a file back with the same key and returns the device from its first entry. Two private
' helpers fill a device's DeviceDataB02 authentication data with generated tracks, users and
' boxes.
Imports System
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.BackupV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace MainControl
Partial Public Class CLocalFileConctol

    ''' <summary>
    ''' Works on a copy, so the caller's device keeps its data. The copy takes its identity fields
    ''' from the management info and loses four data sets before it is packed; the result is
    ''' whatever SaveWithCryptoTo reports.
    ''' </summary>
    Public Shared Function ExportToFile(ByVal _Device As CDevice, ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _FileName As String, cryptoKey As String) As Boolean
        Dim WDevice As CDevice = _Device.Copy
        WDevice.SysObjectId = _DeviceManagementInfo.SysObjectId
        WDevice.SysName = _DeviceManagementInfo.SysName
        WDevice.HostAddress = _DeviceManagementInfo.HostAddress
        WDevice.MacAddress = _DeviceManagementInfo.MacAddress
        WDevice.ModelName = _DeviceManagementInfo.ModelName
        WDevice.FWVersion = _DeviceManagementInfo.FWVersion

        ' FWVersion is cleared on the caller's own object after it has been copied into WDevice.
        ' The saved management info therefore has an empty firmware version while the device copy
        ' keeps the real one, and the caller's object stays cleared after return.
        _DeviceManagementInfo.FWVersion = ""    '2015/03/11 旧ファームの装置のエクスポートファイルからのインポート対応

        WDevice.DeviceData = Nothing
        WDevice.DeviceDataB01 = Nothing
        WDevice.DeviceDataVLAN = Nothing
        WDevice.DeviceDataB01VLAN = Nothing


        Dim _LocalBackupContainer As CCommonBackupContainer = CBackupDataFactory.CreateBackupContainer(CConvertUtil.ConvertDeviceManagementInfo(_DeviceManagementInfo), WDevice)
        Return CBackupDataFactory.SaveWithCryptoTo(_LocalBackupContainer, _FileName, cryptoKey)
    End Function

    ''' <summary>
    ''' Returns Nothing for a missing container, for a null or empty MfpDataList, or for any
    ''' exception while loading, such as a wrong key. Only the first entry's device is returned.
    ''' </summary>
    Public Shared Function ImportLocalFile(ByVal _FileName As String, cryptoKey As String) As CDevice
        Try
            Dim _LocalContainer As CCommonBackupContainer = CBackupDataFactory.LoadFromFileWithCrypto(_FileName, cryptoKey)

            If _LocalContainer Is Nothing Then
                Return Nothing
            End If

            If _LocalContainer.MfpDataList Is Nothing Then
                Return Nothing
            End If

            If _LocalContainer.MfpDataList.Count = 0 Then
                Return Nothing
            End If

            Return _LocalContainer.MfpDataList(0).IntegratedMfpData.Device

        Catch ex As Exception

        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Snapshots the four data sets before building the cache container and puts copies back
    ''' afterwards, so the caller's device ends with its entry values whatever the build does to
    ''' them. All four must be non-null, since Copy is called on each.
    ''' </summary>
    Public Shared Function WriteToCacheFile(ByVal deviceManagementInfo As CDeviceManagementInfo, ByVal device As CDevice, ByVal cacheFileName As String, cryptoKey As String) As Boolean
        Dim DeviceData As Device.CDeviceData = device.DeviceData.Copy
        Dim DeviceDataB01 As Device.CDeviceData = device.DeviceDataB01.Copy
        Dim DeviceDataVLAN As Device.CDeviceData = device.DeviceDataVLAN.Copy
        Dim DeviceDataB01VLAN As Device.CDeviceData = device.DeviceDataB01VLAN.Copy


        Dim _LocalBackupContainer As CCommonBackupContainer = CBackupDataFactory.CreateCacheContainer(CConvertUtil.ConvertDeviceManagementInfo(deviceManagementInfo), device)
        Dim ret As Boolean = False

        If _LocalBackupContainer Is Nothing Then
            ret = False
        Else
            ret = CBackupDataFactory.SaveWithCryptoTo(_LocalBackupContainer, cacheFileName, cryptoKey)
        End If

        device.DeviceData = DeviceData.Copy
        device.DeviceDataB01 = DeviceDataB01.Copy
        device.DeviceDataVLAN = DeviceDataVLAN.Copy
        device.DeviceDataB01VLAN = DeviceDataB01VLAN.Copy

        Return ret
    End Function

    ''' <summary>
    ''' Adds tracks bu1 to bu5 and users us1 to us5; track i and user i each get 2i+1 boxes, Group
    ''' for the track and Private for the user. One counter numbers all boxes: track 1 gets 0 to 2,
    ''' us1 gets 3 to 5 and track 2 gets 6 to 10, for 70 boxes ending at ID 69.
    ''' </summary>
    Private Shared Sub CreateAuthTestData_BoxLimitSetting(ByVal oDevice As CDevice)

        Dim oTrackInfo As CTrackInfo
        Dim oUserInfo As CUserInfo
        Dim oBoxInfo As CBoxInfo

        Dim intBoxIndex As Integer = 0

        For intTrackIndex As Integer = 1 To 5
            oTrackInfo = New CTrackInfo
            oTrackInfo.TrackSetting.TrackID = intTrackIndex.ToString()
            oTrackInfo.TrackSetting.TrackName = "bu" & intTrackIndex.ToString()
            oDevice.DeviceDataB02.Authentication.TrackCollection.Add(oTrackInfo)
            For j As Integer = 0 To intTrackIndex * 2
                oBoxInfo = New CBoxInfo
                oBoxInfo.BoxID = intBoxIndex.ToString()
                oBoxInfo.ComInf.BoxName = "box" & intBoxIndex.ToString()
                oBoxInfo.ComInf.BoxAttribute.Attribute = "Group"
                oBoxInfo.CreateInf.UserName = oTrackInfo.TrackSetting.TrackName
                oDevice.DeviceDataB02.DeviceBox.UserBoxList.Add(oBoxInfo)
                intBoxIndex += 1
            Next
            oUserInfo = New CUserInfo()
            oUserInfo.AuthUserSetting.AuthNo = intTrackIndex.ToString()
            oUserInfo.AuthUserSetting.UserName = "us" & intTrackIndex.ToString()
            oDevice.DeviceDataB02.Authentication.UserCollection.Add(oUserInfo)
            For j As Integer = 0 To intTrackIndex * 2
                oBoxInfo = New CBoxInfo
                oBoxInfo.BoxID = intBoxIndex.ToString()
                oBoxInfo.ComInf.BoxName = "box" & intBoxIndex.ToString()
                oBoxInfo.ComInf.BoxAttribute.Attribute = "Private"
                oBoxInfo.CreateInf.UserName = oUserInfo.AuthUserSetting.UserName
                oDevice.DeviceDataB02.DeviceBox.UserBoxList.Add(oBoxInfo)
                intBoxIndex += 1
            Next
        Next

    End Sub

    ''' <summary>
    ''' Adds ten users in Server mode: numbers 1 to 5 named us1 to us5 for svr1, then the same
    ''' numbers and names for svr2, so only ServerName tells each pair apart.
    ''' </summary>
    Private Shared Sub CreateAuthTestData_UserServerSetting(ByVal oDevice As CDevice)

        oDevice.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType = "Server"
        Dim oUserInfo As CUserInfo

        For intSrvIndex As Integer = 1 To 2
            For intUserIndex As Integer = 1 To 5
                oUserInfo = New CUserInfo()
                oUserInfo.AuthUserSetting.AuthNo = intUserIndex.ToString()
                oUserInfo.AuthUserSetting.UserName = "us" & intUserIndex.ToString()
                oUserInfo.AuthUserSetting.ServerName = "svr" & intSrvIndex.ToString()
                oDevice.DeviceDataB02.Authentication.UserCollection.Add(oUserInfo)
            Next
        Next
    End Sub

End Class
End Namespace
