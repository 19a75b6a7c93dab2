' Checks the administrator login for one device by running a CConfirmAdminController and keeping
' what it returns. The controller is built on each run from the log folder, the plugin's data
' folder and crypto key, and the current device management info. Execute(password) first writes
' the password into AdminInfo and runs the controller only for devices that are not managed
' through a local file. A successful run replaces the held device and management info with the
' controller's. A failed run keeps the SDK and library error codes instead, and the
' DeviceManagementInfo property exposes whichever info is current.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Device
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.SdkLibV751.PublicInterface
Imports DRADEVIO.bt.psa.v4.SdkLibV751.ComSequence.CSdkSequence

Namespace MainControl


    Public Class CConfirmAdminControl

        'private member variable
        Private m_Phase2Plugin As CIT6Ph233Plugin
        ''' <summary>
        ''' Passed in by the caller and replaced by the controller's instance after a successful
        ''' run, so callers should read it back through the DeviceManagementInfo property.
        ''' </summary>
        Private m_DeviceManagementInfo As CDeviceManagementInfo
        Private m_Device As v4.DataObjectV751.CDevice

        Private m_LogFolderPath As String
        Private m_LoadResult As Boolean
        Private m_LastSdkError As Integer
        Private m_LastError As ESDKLIBERROR

        'constructor
        Private Sub New()
        End Sub

        Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _LogFolderPath As String, ByVal _Phase2Plugin As CIT6Ph233Plugin)
            m_LogFolderPath = _LogFolderPath
            m_DeviceManagementInfo = _DeviceManagementInfo
            m_Phase2Plugin = _Phase2Plugin
        End Sub

        Public Function Execute(ByVal password As String) As Boolean
            m_DeviceManagementInfo.AdminInfo.Password = password
            If Not m_DeviceManagementInfo.IsLocalFileManagement Then
                'Web Connection Login
                ConfirmAdminExecute()
            End If
            ' For local-file devices nothing runs here, so this returns the result of an earlier
            ' run, or False if none has run yet.
            Return _
                m_LoadResult
        End Function

        Public Function Execute() As Boolean
            ConfirmAdminExecute()
            Return _
                m_LoadResult
        End Function

        Private Sub ConfirmAdminExecute()
            ' A new controller is built on every call, so no SDK state carries over between runs
            ' except what is copied into these fields.
            Dim _sdkCnfAdmin As New CConfirmAdminController(m_LogFolderPath, m_Phase2Plugin.DataFolderPath, m_Phase2Plugin.CryptoKey, m_DeviceManagementInfo)

            _sdkCnfAdmin.Execute()

            m_LoadResult = _sdkCnfAdmin.LoadResult
            If m_LoadResult Then
                m_Device = _sdkCnfAdmin.Device
                m_DeviceManagementInfo = _sdkCnfAdmin.DeviceManagementInfo
            Else
                ' The error codes are written only on failure, and a later success does not clear
                ' them.
                m_LastSdkError = _sdkCnfAdmin.LastSdkError
                m_LastError = _sdkCnfAdmin.LastError

            End If

        End Sub

        'Public property

        Public ReadOnly Property DeviceManagementInfo() As CDeviceManagementInfo
            Get
                Return m_DeviceManagementInfo
            End Get
        End Property

    End Class

End Namespace
