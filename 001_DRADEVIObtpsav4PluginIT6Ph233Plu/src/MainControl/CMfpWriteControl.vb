' Writes a device's edited settings either to local files or to the device through
' CDetailInfoWriteSequence, depending on whether the device is managed by local file.
' WriteDeviceSetting is the entry point: executeWrite picks the path, and each path stores its
' outcome in m_LoadResult and may replace m_Device. On success, the B02 data is normalised,
' validated and copied into the DeviceData and B01 slots, and a copy of the device is returned.
' After a failed device write, the SDK, library and OpenAPI error details and the log file name
' are kept for the caller. On both paths, progress reaches the parent form's OnNextProgress
' handler.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.SdkLibV751.PublicInterface
Imports DRADEVIO.bt.psa.v4.SdkLibV751.ComSequence
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine

Namespace MainControl
    Public Class CMfpWriteControl

        Private m_DeviceManagementInfo As CDeviceManagementInfo
        Private m_Device As CDevice
        Private m_LogFolderPath As String
        Private m_DataFolderPath As String
        Private m_LoadResult As Boolean
        ''' <summary>
        ''' The error fields change only when the device write fails, so after a success they keep
        ''' their earlier values (the type defaults on a new instance).
        ''' </summary>
        Private m_LastSdkError As Integer
        Private m_LastError As CSdkSequence.ESDKLIBERROR
        Private m_LastOpenApiError As String
        Private m_CryptoKey As String
        Private m_CreateUserBoxAuto As Boolean
        Private m_BoxNameToUserName As Boolean
        Private m_Parent As FDeviceView

        Public ReadOnly Property LastSdkError() As Integer
            Get
                Return m_LastSdkError
            End Get
        End Property

        Public ReadOnly Property LastError() As CSdkSequence.ESDKLIBERROR
            Get
                Return m_LastError
            End Get
        End Property

        Public ReadOnly Property LastOpenApiError() As String
            Get
                Return m_LastOpenApiError
            End Get
        End Property


        Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _Device As CDevice, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _CreateUserBoxAuto As Boolean, ByVal _BoxNameToUserName As Boolean, ByVal _Parent As Form)
            m_LogFolderPath = _LogFolderPath
            m_DataFolderPath = _DataFolderPath
            m_Device = _Device
            m_DeviceManagementInfo = _DeviceManagementInfo
            m_CryptoKey = _CryptoKey
            m_CreateUserBoxAuto = _CreateUserBoxAuto
            m_BoxNameToUserName = _BoxNameToUserName
            ' The parameter is typed Form but the field is FDeviceView, so the form passed in must
            ' actually be an FDeviceView for this assignment to succeed.
            m_Parent = _Parent
        End Sub

        Public Function WriteDeviceSetting(ByRef bolResult As Boolean) As CDevice
            Dim Member As CUserInfo
            ' executeWrite both performs the write and, on success, may replace m_Device with the
            ' reloaded or written device, so the steps below work on that result.
            bolResult = executeWrite()
            If bolResult Then
                ' Walks the B02 user collection; users whose IsAdminType_NoAdmin equals Nothing
                ' (the default value of its type) are flagged through IsEditAdminType.
                For Each Member In m_Device.DeviceDataB02.Authentication.UserCollection
                    If Member.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_NoAdmin = Nothing Then
                        Member.AuthUserSetting.EmpowermentAuthority.IsEditAdminType = True
                    End If
                Next
                ' Order matters: defaults are filled in before AllValidator runs on the B02 data,
                ' and only after that are the B02 and B02 VLAN data copied, each slot getting its
                ' own Copy.
                Call CCommon.SettingDefaultCollection(m_Device, m_Device.IsA4Device, m_Device.IsSparrowDevice, m_Device.IsSparrowBKDevice)
                CCommon.AllValidator(m_Device.DeviceDataB02, m_Device)
                m_Device.DeviceData = m_Device.DeviceDataB02.Copy
                m_Device.DeviceDataB01 = m_Device.DeviceDataB02.Copy
                m_Device.DeviceDataVLAN = m_Device.DeviceDataB02VLAN.Copy
                m_Device.DeviceDataB01VLAN = m_Device.DeviceDataB02VLAN.Copy

                ' Returns a copy so the caller does not share state with m_Device; on failure the
                ' caller gets Nothing and should read LastError, LastSdkError, LastOpenApiError
                ' and LogFile.
                Return m_Device.Copy
            Else
                Return Nothing
            End If
        End Function
        ''' <summary>
        ''' ローカル保存をするかV4系でデータの取得を行うかの分岐
        ''' </summary>
        ''' <returns>判定用の値</returns>
        ''' <remarks></remarks>
        Private Function executeWrite() As Boolean
            ' The local branch skips the data conversion and the device write sequence, and it
            ' reports 100 percent after the file write whether or not that write succeeded.
            If m_DeviceManagementInfo.IsLocalFileManagement Then
                Call writeMfpToFile()
                ' コールバック関数
                AddHandler OnNextLocal, AddressOf m_Parent.OnNextProgress
                RaiseEvent OnNextLocal(100)
            Else
                Call writeMfpInfoV4()
            End If
            ' m_LoadResult is set by whichever branch ran, so it reflects only the latest write.
            Return m_LoadResult
        End Function
        ''' <summary>
        ''' ローカル保存をする
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub writeMfpToFile()
            ' The file write result becomes the outcome; the device is then reloaded from the data
            ' folder whatever that result was, so m_Device reflects the files on disk rather than
            ' the in-memory edits.
            m_LoadResult = CLocalFileConctol.WriteToLocalFile(m_Device, m_DeviceManagementInfo, m_DataFolderPath, m_CryptoKey, m_CreateUserBoxAuto, m_BoxNameToUserName)
            m_Device = CLocalFileConctol.LoadLocalFile(m_DataFolderPath, m_DeviceManagementInfo, m_CryptoKey)
        End Sub

        Private Sub writeMfpInfo()
            'V4にデータ渡す前にいくつかの値を入れ替える必要がある
            preConvertData(m_Device)

            Dim objWriteController As New CWriteController(m_LogFolderPath, m_DataFolderPath, _
                                                           m_CryptoKey, m_Device, m_DeviceManagementInfo, _
                                                           m_CreateUserBoxAuto, m_BoxNameToUserName, m_Parent)
            objWriteController.Execute()

            m_LoadResult = objWriteController.LoadResult
            If Not m_LoadResult Then
                m_LastSdkError = objWriteController.LastSdkError
                m_LastError = objWriteController.LastError
                m_LastOpenApiError = objWriteController.LastOpenApiError
            Else
                m_Device = objWriteController.Device
                m_DeviceManagementInfo = objWriteController.DeviceManagementInfo
            End If
        End Sub

        ''' <summary>
        ''' Adjusts SMB-related values in place on the device passed in, for both the main data and
        ''' the VLAN data. Address and program-key entries are touched only when their EditFlag is
        ''' Edit_Update or No_Edit, and authentication settings only when it is No_Edit; other flags
        ''' pass through unchanged.
        ''' </summary>
        Private Sub preConvertData(ByVal target As CDevice)
            ' アドレス機能（SMB/SMTP/FTP/WebDAV/ローカル）
            For intCnt As Integer = 0 To target.DeviceData.Address.AbbrCollection.Count - 1
                Select Case target.DeviceData.Address.AbbrCollection(intCnt).EditFlag
                    Case CEnumDefine.EEditFlag.Edit_Update, CEnumDefine.EEditFlag.No_Edit
                        Call CAddressSetting.UpdateSmbData(target.DeviceData.Address.AbbrCollection(intCnt).SendConfiguration.AddressInfo)
                End Select
            Next
            For intCnt As Integer = 0 To target.DeviceData.Address.ProgramKeyCollection.Count - 1
                Select Case target.DeviceData.Address.ProgramKeyCollection(intCnt).EditFlag
                    Case CEnumDefine.EEditFlag.Edit_Update, CEnumDefine.EEditFlag.No_Edit
                        Call CAddressSetting.UpdateSmbData(target.DeviceData.Address.ProgramKeyCollection(intCnt).SendConfiguration.AddressInfo)
                End Select
            Next
            Select Case target.DeviceData.Authentication.AuthSetting.EditFlag
                Case CEnumDefine.EEditFlag.No_Edit
                    Call Utility.CAuthSetting.UpdateSmbData(target.DeviceData.Authentication.AuthSetting)
            End Select

            ' Windows network settings are adjusted only when that function is loaded for this
            ' device, and only in the main data; the VLAN section below has no counterpart.
            If m_DeviceManagementInfo.IsLoadFunction(EFunction.WindowsNetwork) Then
                Call CAdmin.UpdateSmbData(target.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork)
            End If

            ' アドレス機能（SMB/SMTP/FTP/WebDAV/ローカル）
            For intCnt As Integer = 0 To target.DeviceDataVLAN.Address.AbbrCollection.Count - 1
                Select Case target.DeviceDataVLAN.Address.AbbrCollection(intCnt).EditFlag
                    Case CEnumDefine.EEditFlag.Edit_Update, CEnumDefine.EEditFlag.No_Edit
                        Call CAddressSetting.UpdateSmbData(target.DeviceDataVLAN.Address.AbbrCollection(intCnt).SendConfiguration.AddressInfo)
                End Select
            Next
            For intCnt As Integer = 0 To target.DeviceDataVLAN.Address.ProgramKeyCollection.Count - 1
                Select Case target.DeviceDataVLAN.Address.ProgramKeyCollection(intCnt).EditFlag
                    Case CEnumDefine.EEditFlag.Edit_Update, CEnumDefine.EEditFlag.No_Edit
                        Call CAddressSetting.UpdateSmbData(target.DeviceDataVLAN.Address.ProgramKeyCollection(intCnt).SendConfiguration.AddressInfo)
                End Select
            Next
            Select Case target.DeviceDataVLAN.Authentication.AuthSetting.EditFlag
                Case CEnumDefine.EEditFlag.No_Edit
                    Call Utility.CAuthSetting.UpdateSmbData(target.DeviceDataVLAN.Authentication.AuthSetting)
            End Select
        End Sub

        Private Sub writeMfpInfoV4()
            'V4にデータ渡す前にいくつかの値を入れ替える必要がある
            preConvertData(m_Device)

            ' The sequence receives the already converted m_Device; the management info, parent
            ' and handlers are all attached before Execute, which performs the whole write.
            Dim objWriteController As New CDetailInfoWriteSequence(m_Device, _
                                                                   m_LogFolderPath, _
                                                                   m_DataFolderPath, _
                                                                   m_CryptoKey, _
                                                                   m_CreateUserBoxAuto, m_BoxNameToUserName _
                                                                   )
            objWriteController.DeviceManagementInfo = m_DeviceManagementInfo

            objWriteController.Parent = m_Parent

            'デバイス情報を５秒間隔でデータ取得する際にはイベント登録を行う
            AddHandler objWriteController.NextProgress, AddressOf m_Parent.OnNextProgress
            AddHandler objWriteController.PauseProgress, AddressOf m_Parent.OnPauseProgress
            AddHandler objWriteController.NextDevice, AddressOf m_Parent.OnNextDevice

            objWriteController.Execute()

            ' On failure, the log file name and error details are copied out for the caller; on
            ' success, the sequence's device and management info replace the ones held here and
            ' the error fields stay unchanged.
            m_LoadResult = objWriteController.ExecuteResult
            If Not m_LoadResult Then
                m_LogFile = objWriteController.LogFileName
                m_LastSdkError = objWriteController.LastSdkError
                m_LastError = objWriteController.LastError
                m_LastOpenApiError = objWriteController.LastOpenAPIErrorDetail
            Else
                m_Device = objWriteController.Device
                m_DeviceManagementInfo = objWriteController.DeviceManagementInfo
            End If
        End Sub

        Private m_LogFile As String
        Public ReadOnly Property LogFile As String
            Get
                ' Turns a missing log name into an empty string so callers never receive Nothing;
                ' a name is stored only after a failed device write.
                If m_LogFile Is Nothing Then
                    m_LogFile = ""
                End If
                Return m_LogFile
            End Get
        End Property

        ''' <summary>
        ''' Carries a progress value; the local-file branch raises it once with 100 after the file
        ''' write.
        ''' </summary>
        Public Event OnNextLocal(ByVal sender As Double)
    End Class
End Namespace
