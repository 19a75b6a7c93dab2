Namespace GUI.Setting.Authentication.User
    ''' <summary>
    ''' The user edit dialog for the VLAN user list (MfpUserSettingVLAN): the same items as FEdit,
    ''' checked against the VLAN users, tracks and authentication settings.
    ''' </summary>
    Public Class FEditVLAN
        Inherits FEdit

        Public Sub New(ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As DataObjectV719.CDevice, ByVal blnSingleEdit As Boolean)
            MyBase.New(objParameterInfo, objDeviceInfo, blnSingleEdit)
            Me.Name = "FEditVLAN"
        End Sub

        Protected Overrides ReadOnly Property Authentication() As DataObjectV719.Device.CAuthentication
            Get
                Return myDeviceInfo.DeviceDataVLAN.Authentication
            End Get
        End Property

        Protected Overrides ReadOnly Property AuthDeviceSetting() As DataObjectV719.Device.AdminSetting.Permanent.CAuthDeviceSetting
            Get
                Return myDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
            End Get
        End Property
    End Class
End Namespace
