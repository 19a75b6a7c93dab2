Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace GUI.MdiChild
    ''' <summary>
    ''' Base of the device window's MDI screens (one per function tree node, kept by
    ''' CParameterInfo.myAbstractMfpView at the node's TreeItem index). It holds what every screen
    ''' reads: the device's management info, its V751 data and the shared CParameterInfo. A screen
    ''' fills itself from m_DeviceInfo and writes its edits back into it.
    ''' </summary>
    Public Class AbstractMfpView
        Inherits System.Windows.Forms.Form

        Protected m_DeviceManagementInfo As CDeviceManagementInfo
        Protected m_DeviceInfo As DataObjectV751.CDevice
        Protected m_ParameterInfo As CParameterInfo

        ''' <summary>For the forms designer only.</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
            MyBase.New()
            m_DeviceManagementInfo = _DeviceManagementInfo
            m_DeviceInfo = _DeviceInfo
            m_ParameterInfo = _ParameterInfo
        End Sub

    End Class
End Namespace
