' Shows the same count screen for the VLAN address data. Only the resource key prefix and the data
' source are overridden. Both overrides are read while the base constructor runs, so they use only
' a constant and the inherited device field.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace GUI.MdiChild.AddressSettingVLAN
    ''' <summary>Root screen of the VLAN address book (AddressRootTypeVLAN): MfpAddressInfo on the VLAN data.</summary>
    Public Class MfpAddressInfoVLAN
        Inherits GUI.MdiChild.AddressSetting.MfpAddressInfo

        Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        End Sub

        Protected Overrides ReadOnly Property ResourcePrefix() As String
            Get
                ' Texts come from this screen's own keys, e.g. the key ending in
                ' "MfpAddressInfoVLAN.grpMain".
                Return "GUI.MdiChild.AddressSettingVLAN.MfpAddressInfoVLAN."
            End Get
        End Property

        Protected Overrides ReadOnly Property Address() As DataObjectV719.Device.CAddress
            Get
                Return m_DeviceInfo.DeviceDataVLAN.Address
            End Get
        End Property
    End Class
End Namespace
