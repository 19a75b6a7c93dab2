' Runs an administrator confirmation against a device through the SDK's confirm-admin controller.
' The constructor keeps the device management info, the log folder and the plugin. Each run builds
' the controller from the plugin's data folder and crypto key. On success, the device and the
' controller's management info replace the stored ones; on failure, the SDK error codes are kept
' instead. The password overload writes the password into the management info first and skips the
' device call entirely for local-file management.
Imports DRADEVIO.bt.psa.v2.Plugin

Namespace MainControl
Public Class CConfirmAdminControl

    Private m_Phase2Plugin As CHeliosRENNEVOPh21MRPlugin
    Private m_DeviceManagementInfo As InterfaceDefine.DeviceManagement.CDeviceManagementInfo
    Private m_Device As DataObjectV719.CDevice
    Private m_LogFolderPath As String
    Private m_LoadResult As Boolean
    Private m_LastSdkError As Integer
    Private m_LastError As SdkLibV719.ComSequence.CSdkSequence.ESDKLIBERROR
    ''' <summary>
    ''' The private parameterless constructor means callers must supply the management info, log
    ''' folder and plugin.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Sub New(ByVal _DeviceManagementInfo As InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal _LogFolderPath As String, ByVal _Phase2Plugin As CHeliosRENNEVOPh21MRPlugin)
        m_LogFolderPath = _LogFolderPath
        m_DeviceManagementInfo = _DeviceManagementInfo
        m_Phase2Plugin = _Phase2Plugin
    End Sub

    ''' <summary>
    ''' 管理者アクセスを呼び出し
    ''' </summary>
    Public Function Execute(ByVal password As String) As Boolean

        '入力されたパスワードで機器へのログインを試みる
        m_DeviceManagementInfo.AdminInfo.Password = password

        '2017/4/4 ローカルファイルの時にはMFPに接続しない。
        If m_DeviceManagementInfo.IsLocalFileManagement = False Then

            ConfirmAdminExecute()

        End If

        ' When local-file management skips the call, this returns whatever an earlier run left in
        ' m_LoadResult, which is False if nothing has run yet.
        Return m_LoadResult
    End Function

    ''' <summary>
    ''' Unlike the password overload, this one never checks IsLocalFileManagement and uses whatever
    ''' password the management info already holds.
    ''' </summary>
    Public Function Execute() As Boolean
        ConfirmAdminExecute()

        Return m_LoadResult
    End Function

    Private Sub ConfirmAdminExecute()

        Dim uiDevice As New SdkLibV719.PublicInterface.CConfirmAdminController(m_LogFolderPath, m_Phase2Plugin.DataFolderPath, m_Phase2Plugin.CryptoKey, m_DeviceManagementInfo)

        uiDevice.Execute()

        ' On success the stored info is replaced by the controller's instance, so the
        ' DeviceManagementInfo property then returns that object. On failure the caller's info,
        ' with its password already set, stays in place.
        m_LoadResult = uiDevice.LoadResult
        If m_LoadResult Then
            m_Device = uiDevice.Device
            m_DeviceManagementInfo = uiDevice.DeviceManagementInfo
        Else
            ' Error fields are not cleared on success, so they can still hold codes from an
            ' earlier failed run.
            m_LastSdkError = uiDevice.LastSdkError
            m_LastError = uiDevice.LastError

        End If
    End Sub

    Public ReadOnly Property DeviceManagementInfo As InterfaceDefine.DeviceManagement.CDeviceManagementInfo
        Get
            Return m_DeviceManagementInfo
        End Get
    End Property
End Class
End Namespace
