' Stand-in for the host application's library DRADEVIO.bt.psda.pluginAction: PluginImpl.pluginAction,
' what the host asks of a device plugin's window besides IAction (menus, clipboard), and AccessEnum.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psda.Core.PluginAppInterface

Namespace DRADEVIO.bt.psda.pluginAction.PluginImpl

    Public Interface pluginAction
        Sub SetMenuEnabled()
        Sub SetButtonsEnabled()
        Sub ClipBoardCopyTrack(ByVal objTrackCopyCollection As CTrackInfoCollection)
        Sub ClipBoardCopyUser(ByVal objUserCopyCollection As CUserInfoCollection)
        Function IsClipBoardDataMyDevice(ByVal objDeviceManagementInfo As CDeviceManagementInfo) As Boolean
        Event OnAccess As EventHandler(Of pluginEvent.DeviceAccessEventArgs)
        Event OnExit As EventHandler(Of pluginEvent.DeviceAccessEventArgs)
        Event OnDeviceInfoEditLock As EventHandler(Of pluginEvent.EditLockEventArgs)
    End Interface

    Public Class AccessEnum
        Public Enum AccessType
            AccessRead
            AccessWrite
        End Enum

        Public Enum AccessStatus
            Success
            Failure
            Cancel
        End Enum
    End Class
End Namespace
