' Defines many views that derive from AbstractMfpView and add only a constructor and one or two
' small members each. Every constructor passes its three arguments straight to the base view and
' adds no setup of its own. ReviewSubItem, where present, returns the fixed flag EEditContent
' without reading any state. The display methods only ask the view to redraw through Refresh, and
' the enable methods tie Enabled to whether the base view's m_ParameterInfo is set. No type here
' declares fields or shares state with another.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

' MDI screens that CParameterInfo names but this plugin does not hold (see the README): each is a
' view of the device window that shows nothing of its own, with only the members CParameterInfo
' calls. The device window opens none of them, so CParameterInfo takes their nodes' state from the
' error list and the device data instead.

Namespace GUI.MdiChild.AddressSetting
        ''' <summary>
        ''' Adds to AbstractMfpView only its constructor and DispData. It declares no controls or
        ''' fields, so what it looks like comes from the base view.
        ''' </summary>
        Public Class MfpAddressInfo
            Inherits GUI.MdiChild.AbstractMfpView

            ''' <summary>
            ''' Forwards the management info, device and parameter info to the base constructor in
            ''' that order and does nothing more; a Nothing argument is passed on without a check
            ''' here.
            ''' </summary>
            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Shows the device data again (the screen holds no controls of its own).</summary>
            Public Sub DispData()
                ' Only asks the view to redraw. No device data is read or copied here, so the
                ' redraw shows whatever the base view already holds.
                Me.Refresh()
            End Sub

        End Class
End Namespace

Namespace GUI.MdiChild.AddressSettingVLAN
        ''' <summary>
        ''' Same shape as MfpAddressInfo: a forwarding constructor and a DispData that redraws, with
        ''' no state of its own.
        ''' </summary>
        Public Class MfpAddressInfoVLAN
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Shows the device data again (the screen holds no controls of its own).</summary>
            Public Sub DispData()
                ' Redraw only; calling it twice in a row does nothing beyond a second redraw.
                Me.Refresh()
            End Sub

        End Class
End Namespace

Namespace GUI.MdiChild.AdminSetting
        ''' <summary>
        ''' Declares no fields or controls. Beyond the base view it offers only ReviewSubItem, whose
        ''' answer is fixed.
        ''' </summary>
        Public Class MfpAdminSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                ' Passes the three arguments to AbstractMfpView unchanged; the constructor itself
                ' keeps no copy of them.
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                ' The result is a constant. Nothing of the device or of m_ParameterInfo is read,
                ' so a caller gets EEditContent both before and after any data change.
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Built the same way as MfpAdminSetting: a pass-through constructor and a ReviewSubItem
        ''' that always yields EEditContent.
        ''' </summary>
        Public Class MfpAppGroupSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Holds no state. The constructor only reaches the base view, and ReviewSubItem returns
        ''' the same flag on every call.
        ''' </summary>
        Public Class MfpAppKeySetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Adds nothing to AbstractMfpView except its constructor and the fixed-result
        ''' ReviewSubItem. To change what this view does, change the base class or add members here.
        ''' </summary>
        Public Class MfpAppSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Has no members of its own besides the constructor and ReviewSubItem, and reads no device
        ''' data.
        ''' </summary>
        Public Class MfpBoxSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' ReviewSubItem here does not look at the device passed to the constructor, so the flag it
        ''' returns does not vary with that data.
        ''' </summary>
        Public Class MfpCommonPaperHandlingSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Same pattern: the constructor forwards to AbstractMfpView, and ReviewSubItem returns
        ''' EEditContent without side effects.
        ''' </summary>
        Public Class MfpNetworkInfo
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Carries no fields, so two instances built from the same arguments differ only in what
        ''' the base view stores.
        ''' </summary>
        Public Class MfpOnlineSupportSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Has only a forwarding constructor and a constant ReviewSubItem, and declares no event
        ''' handlers.
        ''' </summary>
        Public Class MfpPanelInfo
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Adds only the forwarding constructor and a ReviewSubItem with a fixed result; no state
        ''' is kept.
        ''' </summary>
        Public Class MfpPawerManageInfo
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Has no fields or controls. ReviewSubItem can be called at any time after construction,
        ''' because it reads nothing.
        ''' </summary>
        Public Class MfpReferGroupSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Keeps no list or data of its own; its only added behaviour is the constant flag from
        ''' ReviewSubItem.
        ''' </summary>
        Public Class MfpRegAppListSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' A pass-through constructor plus ReviewSubItem. The returned flag does not depend on
        ''' which device this view was built for.
        ''' </summary>
        Public Class MfpScannerSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Declares nothing beyond the constructor and ReviewSubItem. ReviewSubItem leaves the
        ''' view's state untouched, and the constructor sets nothing beyond what the base
        ''' constructor does.
        ''' </summary>
        Public Class MfpSecurityInfo
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Has the same two members as the other views in the AdminSetting namespace, with the same
        ''' constant EEditContent result.
        ''' </summary>
        Public Class MfpSoftKeySetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
End Namespace

Namespace GUI.MdiChild.AdminSetting.Fax
        ''' <summary>
        ''' Adds only the forwarding constructor and a ReviewSubItem that returns EEditContent.
        ''' </summary>
        Public Class MfpMultiLineSetting3
            Inherits GUI.MdiChild.AbstractMfpView

            ''' <summary>
            ''' All three arguments go to AbstractMfpView in the order received, and nothing is
            ''' stored in this class.
            ''' </summary>
            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Identical in shape to MfpMultiLineSetting3. Neither class shares state with the other,
        ''' so each instance stands alone.
        ''' </summary>
        Public Class MfpMultiLineSetting4
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
End Namespace

Namespace GUI.MdiChild.AdminSetting.Network
        ''' <summary>
        ''' A constructor that hands all three arguments to AbstractMfpView, plus a ReviewSubItem
        ''' with a fixed answer.
        ''' </summary>
        Public Class MfpAndroidPanelSetting
            Inherits GUI.MdiChild.AbstractMfpView

            ''' <summary>
            ''' Nothing after the base call, so any setup this view gets comes from AbstractMfpView.
            ''' </summary>
            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Has no fields of its own; ReviewSubItem returns the same enum value whatever the device
        ''' holds.
        ''' </summary>
        Public Class MfpBonjourSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Unlike most Network views in this file, it also has SetControlEnable, which ties the
        ''' view's Enabled state to the base view's m_ParameterInfo.
        ''' </summary>
        Public Class MfpDistributedScanSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            Public Sub SetControlEnable()
                ' Example: with m_ParameterInfo set to Nothing, Enabled becomes False, and once
                ' the field refers to an object, the next call sets it to True. The method does
                ' not watch the field, so a later change shows only after another call.
                Me.Enabled = (m_ParameterInfo IsNot Nothing)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Has only a forwarding constructor and a constant ReviewSubItem. There is no enable
        ''' method here, so its Enabled state is left to the base view or its callers.
        ''' </summary>
        Public Class MfpDnsSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Like MfpDistributedScanSetting, it pairs the fixed ReviewSubItem with SetControlEnable.
        ''' </summary>
        Public Class MfpDpwsExtensionSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            Public Sub SetControlEnable()
                ' Enabled is True exactly when m_ParameterInfo refers to an object. Call this
                ' again after that field changes to bring the view in line.
                Me.Enabled = (m_ParameterInfo IsNot Nothing)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Adds only the constructor and ReviewSubItem; nothing here reads or writes the device.
        ''' </summary>
        Public Class MfpEmailPopSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Holds no state beyond the base view. ReviewSubItem's EEditContent result is the same for
        ''' every instance.
        ''' </summary>
        Public Class MfpFtpSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Has the same pair of members. The views in the IPFiltering namespace further down add
        ''' ResetObjectToGUI as well.
        ''' </summary>
        Public Class MfpIPFilteringInfo
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' The constructor forwards to AbstractMfpView, and ReviewSubItem gives a constant with no
        ''' side effects.
        ''' </summary>
        Public Class MfpIPFilteringMain
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Mirrors MfpIPFilteringInfo: no fields, a pass-through constructor and the fixed
        ''' ReviewSubItem.
        ''' </summary>
        Public Class MfpIPv6FilteringInfo
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Holds no controls or data. Its ReviewSubItem result does not depend on the device given
        ''' at construction.
        ''' </summary>
        Public Class MfpIpSecSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Unlike MfpAddressInfo, it has no DispData; besides the constructor it exposes only
        ''' ReviewSubItem.
        ''' </summary>
        Public Class MfpIpV6AddressInfo
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Has no state of its own, so ReviewSubItem gives the same result however many times it is
        ''' called.
        ''' </summary>
        Public Class MfpIppSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' A pass-through constructor and a constant ReviewSubItem. MfpServerSetting in the LDAP
        ''' namespace has the same shape.
        ''' </summary>
        Public Class MfpLdapSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Adds only the forwarding constructor and ReviewSubItem, which reads nothing and returns
        ''' EEditContent.
        ''' </summary>
        Public Class MfpMailReseiveSmtpSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Has no fields or handlers, and ReviewSubItem's answer never changes over the view's
        ''' life.
        ''' </summary>
        Public Class MfpPacketFilteringSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Has only a constructor and a fixed-result ReviewSubItem, and keeps no reference of its
        ''' own to the device.
        ''' </summary>
        Public Class MfpPrintServiceSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Has the same two members. Neither stores anything, so building this view does nothing
        ''' beyond the base constructor.
        ''' </summary>
        Public Class MfpRawSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' A forwarding constructor and a ReviewSubItem that returns EEditContent, with no other
        ''' members.
        ''' </summary>
        Public Class MfpScanServiceSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Holds nothing of its own, and ReviewSubItem returns the same flag whether or not
        ''' m_ParameterInfo is set.
        ''' </summary>
        Public Class MfpSingleSignOnSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' A pass-through constructor and a constant ReviewSubItem; no enable or redraw method is
        ''' declared here.
        ''' </summary>
        Public Class MfpSmbSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Has only the two shared members. The flag from ReviewSubItem does not depend on any edit
        ''' made elsewhere.
        ''' </summary>
        Public Class MfpSmimeSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Adds no state. ReviewSubItem returns EEditContent on every call without reading the
        ''' device.
        ''' </summary>
        Public Class MfpSnmpSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Same shape as the other Network views: a forwarding constructor and a fixed
        ''' ReviewSubItem.
        ''' </summary>
        Public Class MfpTcpSocketSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Has no fields, controls or handlers; its one added method returns a constant flag.
        ''' </summary>
        Public Class MfpTimeCompensationSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' The constructor passes its arguments through, and ReviewSubItem answers with
        ''' EEditContent whatever the device holds.
        ''' </summary>
        Public Class MfpWebDavServerSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Shares no state with MfpWebDavServerSetting; each adds only the same two members.
        ''' </summary>
        Public Class MfpWebDavSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' A forwarding constructor and the constant ReviewSubItem make up the whole class.
        ''' </summary>
        Public Class MfpWebServiceSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
End Namespace

Namespace GUI.MdiChild.AdminSetting.Network.IPFiltering
        ''' <summary>
        ''' Besides the fixed ReviewSubItem, it has ResetObjectToGUI, which takes an admin-setting
        ''' object and answers by redrawing the view.
        ''' </summary>
        Public Class MfpAdmissionSetting
            Inherits GUI.MdiChild.AbstractMfpView

            ''' <summary>
            ''' Forwards to AbstractMfpView and adds no setup, so ResetObjectToGUI can be called on
            ''' a freshly built instance.
            ''' </summary>
            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

            ''' <summary>Shows the given admin settings again (the screen holds no controls of its own).</summary>
            Public Sub ResetObjectToGUI(ByVal objDeviceAdminSetting As DataObjectV751.Device.CDeviceAdminSetting)
                ' Redraw only. This class has no fields, so repeated calls leave the view's data
                ' as it was.
                Me.Refresh()
            End Sub

        End Class
        ''' <summary>
        ''' Has the same members as MfpAdmissionSetting: a constant ReviewSubItem and a
        ''' ResetObjectToGUI that redraws.
        ''' </summary>
        Public Class MfpIPv6AdmissionSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

            ''' <summary>Shows the given admin settings again (the screen holds no controls of its own).</summary>
            Public Sub ResetObjectToGUI(ByVal objDeviceAdminSetting As DataObjectV751.Device.CDeviceAdminSetting)
                ' Repeated calls only redraw again; no field of this class changes.
                Me.Refresh()
            End Sub

        End Class
        ''' <summary>
        ''' Pairs the fixed ReviewSubItem with a redraw-only ResetObjectToGUI, like the other
        ''' IPFiltering views in this file.
        ''' </summary>
        Public Class MfpIPv6RejectionSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

            ''' <summary>Shows the given admin settings again (the screen holds no controls of its own).</summary>
            Public Sub ResetObjectToGUI(ByVal objDeviceAdminSetting As DataObjectV751.Device.CDeviceAdminSetting)
                ' Only Refresh runs here, whichever admin-setting object is passed.
                Me.Refresh()
            End Sub

        End Class
        ''' <summary>
        ''' Same shape as MfpIPv6RejectionSetting. The IPFiltering views in this file share no state
        ''' with each other.
        ''' </summary>
        Public Class MfpRejectionSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

            ''' <summary>Shows the given admin settings again (the screen holds no controls of its own).</summary>
            Public Sub ResetObjectToGUI(ByVal objDeviceAdminSetting As DataObjectV751.Device.CDeviceAdminSetting)
                ' A request to redraw and nothing more.
                Me.Refresh()
            End Sub

        End Class
End Namespace

Namespace GUI.MdiChild.AdminSetting.Network.LDAP
        ''' <summary>
        ''' A forwarding constructor and a ReviewSubItem that returns EEditContent.
        ''' </summary>
        Public Class MfpServerSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
End Namespace

Namespace GUI.MdiChild.AdminSetting.Network.Proxy
        ''' <summary>
        ''' Built the same way: a pass-through constructor and a constant flag.
        ''' </summary>
        Public Class MfpProxySetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
End Namespace

Namespace GUI.MdiChild.AdminSetting.PowerManage
        ''' <summary>
        ''' Keeps no data of its own and adds only the constant ReviewSubItem.
        ''' </summary>
        Public Class MfpLearningTimerInfo
            Inherits GUI.MdiChild.AbstractMfpView

            ''' <summary>
            ''' The arguments go to the base view unchanged; this class stores none of them.
            ''' </summary>
            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Has no fields. The constructor reaches the base view, and ReviewSubItem returns
        ''' EEditContent.
        ''' </summary>
        Public Class MfpRunSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
        ''' <summary>
        ''' Has the same two members as the other PowerManage views, with no state kept between
        ''' calls.
        ''' </summary>
        Public Class MfpWeeklyTimerSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Nothing of the device is edited on this screen.</summary>
            Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
                Return DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent
            End Function

        End Class
End Namespace

Namespace GUI.MdiChild.AuthSetting
        ''' <summary>
        ''' Has no ReviewSubItem; its only added method is Refrash, which redraws the view.
        ''' </summary>
        Public Class MfpAuthLdapCardInformationWriteSetting
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            Public Sub Refrash()
                ' Because this method is named Refrash, Me.Refresh resolves to the inherited
                ' Refresh. A method named Refresh here would call itself instead.
                Me.Refresh()
            End Sub

        End Class
        ''' <summary>
        ''' Adds SetEnabled, which ties Enabled to m_ParameterInfo, and Refresh2Temp, which redraws.
        ''' There is no ReviewSubItem.
        ''' </summary>
        Public Class MfpAuthLdapServerSetting
            Inherits GUI.MdiChild.AbstractMfpView

            ''' <summary>
            ''' Forwards all three arguments to the base view; whatever m_ParameterInfo holds
            ''' afterwards is up to AbstractMfpView.
            ''' </summary>
            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>The screen is usable only while its node is shown in the tree.</summary>
            Public Sub SetEnabled()
                ' Example: m_ParameterInfo set to Nothing gives Enabled False. The field is read
                ' only at this call, so call it again after the field changes.
                Me.Enabled = (m_ParameterInfo IsNot Nothing)
            End Sub

            ''' <summary>Shows the device data again (the screen holds no controls of its own).</summary>
            Public Sub Refresh2Temp()
                ' Nothing is copied to or from the device here; only a redraw is requested.
                Me.Refresh()
            End Sub

        End Class
        ''' <summary>
        ''' Has the same members as MfpAuthLdapServerSetting: SetEnabled and Refresh2Temp, with no
        ''' ReviewSubItem.
        ''' </summary>
        Public Class MfpPrintEasyAuthentication
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>The screen is usable only while its node is shown in the tree.</summary>
            Public Sub SetEnabled()
                ' Recomputed only on each call; nothing here keeps Enabled in step with the field
                ' between calls.
                Me.Enabled = (m_ParameterInfo IsNot Nothing)
            End Sub

            ''' <summary>Shows the device data again (the screen holds no controls of its own).</summary>
            Public Sub Refresh2Temp()
                ' Redraw only. Calling it before or after SetEnabled makes no difference to the
                ' Enabled state.
                Me.Refresh()
            End Sub

        End Class
        ''' <summary>
        ''' Its only added method is DispListView, which redraws the view. It declares no fields and
        ''' no ReviewSubItem.
        ''' </summary>
        Public Class MfpUserSetting
            Inherits GUI.MdiChild.AbstractMfpView

            ''' <summary>
            ''' Passes its arguments to AbstractMfpView and does nothing further.
            ''' </summary>
            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Shows the list again (the screen holds no list of its own).</summary>
            Public Sub DispListView()
                ' Only Refresh runs, so this call loads nothing into the view.
                Me.Refresh()
            End Sub

        End Class
End Namespace

Namespace GUI.MdiChild.AuthSettingVLAN
        ''' <summary>
        ''' Same shape as MfpUserSetting in the AuthSetting namespace; the two share no state.
        ''' </summary>
        Public Class MfpUserSettingVLAN
            Inherits GUI.MdiChild.AbstractMfpView

            Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
                MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            End Sub

            ''' <summary>Shows the list again (the screen holds no list of its own).</summary>
            Public Sub DispListView()
                ' Redraw only; no data is read or stored.
                Me.Refresh()
            End Sub

        End Class
End Namespace
