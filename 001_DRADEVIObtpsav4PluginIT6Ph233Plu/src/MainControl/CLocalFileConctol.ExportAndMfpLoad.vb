' Backs up, restores and loads device settings for the plugin. ExportToFile and WriteToCacheFile
' put a management info record and a device into a backup container and save it encrypted with the
' given key; ImportLocalFile reads such a file back. CMfpLoadControl loads a device in one of two
' ways: from the MFP over the SDK sequence, or from a local backup file when the management info
' is marked for local file management. LoadDeviceSetting then fills defaults, validates the
' device, and copies the B02 data into the working slots before handing the device to the parent
' form. FirstLoadDeviceSetting only builds that form from fields, so the form sees a device only
' if a load has already filled m_Device.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device
Imports Dev = DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.BackupV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports Serialization = DRADEVIO.bt.psa.v4.BackupV751.CBackupDataFactory
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports System.Runtime.InteropServices
Imports DRADEVIO.bt.psa.v4.SdkLibV751
Imports DRADEVIO.bt.psa.v4.SdkLibV751.Target
Imports System.Windows.Forms

Namespace MainControl

Public Partial Class CLocalFileConctol

    ''' <summary>
    ''' バックアップファイルの書き込み処理
    ''' </summary>
    ''' <param name="_Device"></param>
    ''' <param name="_DeviceManagementInfo"></param>
    ''' <param name="_FileName"></param>
    ''' <param name="cryptoKey"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ExportToFile(ByVal _Device As Dev.CDevice, _
                                        ByVal _DeviceManagementInfo As DeviceManagement.CDeviceManagementInfo, _
                                        ByVal _FileName As String, _
                                        ByVal cryptoKey As String) As Boolean

        '複製する.
        Dim oCopyDevice As Dev.CDevice = _Device.Copy()

        'コピーしたデバイス情報に、デバイス手動登録情報に設定された最新情報を上書き.
        oCopyDevice.SysObjectId = _DeviceManagementInfo.SysObjectId
        ' The identity fields of the copy are overwritten from the management record, so the saved
        ' device carries the record's values and not those the device held.
        oCopyDevice.SysName = _DeviceManagementInfo.SysName
        oCopyDevice.HostAddress = _DeviceManagementInfo.HostAddress
        oCopyDevice.MacAddress = _DeviceManagementInfo.MacAddress
        oCopyDevice.ModelName = _DeviceManagementInfo.ModelName

        'Fwバージョンの更新
        oCopyDevice.FWVersion = _DeviceManagementInfo.FWVersion

        'デバイス管理情報のFwバージョンはクリアする.
        _DeviceManagementInfo.FWVersion = ""

        ' Only oCopyDevice loses these four data sets before it is wrapped in the container. By
        ' this point the record's FWVersion has already been emptied, so the converted record in
        ' the container carries an empty version while the device carries the one taken from it.
        oCopyDevice.DeviceData = Nothing
        oCopyDevice.DeviceDataB01 = Nothing
        oCopyDevice.DeviceDataVLAN = Nothing
        oCopyDevice.DeviceDataB01VLAN = Nothing

        'バックアップ用データコンテナの生成.
        Dim oBackupContainer As CCommonBackupContainer = Serialization.CreateBackupContainer(CConvertUtil.ConvertDeviceManagementInfo(_DeviceManagementInfo), oCopyDevice)

        'バックアップ用データコンテナをシリアライズ.
        Dim bResult As Boolean = Serialization.SaveWithCryptoTo(oBackupContainer, _FileName, cryptoKey)
        ' This is the SaveWithCryptoTo result; no exception handling is done here, so a throw from
        ' the copy, the conversion or the save goes to the caller.
        Return bResult

    End Function

    ''' <summary>
    ''' Reads an encrypted backup with the key and returns the Device of the first MfpDataList
    ''' entry; any later entries are ignored.
    ''' </summary>
    Public Shared Function ImportLocalFile(ByVal _FileName As String, ByVal cryptoKey As String) As Dev.CDevice
        ' Every failure path gives Nothing: a container that does not load, a missing or empty
        ' MfpDataList, or any exception while loading or reading the entry.
        Try
            Dim oBackupContainer As CCommonBackupContainer = Serialization.LoadFromFileWithCrypto(_FileName, cryptoKey)
            If oBackupContainer Is Nothing Then
                Return Nothing
            End If
            If oBackupContainer.MfpDataList Is Nothing Then
                Return Nothing
            End If
            If oBackupContainer.MfpDataList.Count = 0 Then
                Return Nothing
            End If
            Return oBackupContainer.MfpDataList(0).IntegratedMfpData.Device
        Catch

        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' 手動登録に必要な情報を出力する
    ''' </summary>
    ''' <param name="deviceManagementInfo">デバイス管理情報</param>
    ''' <param name="device">デバイス情報</param>
    ''' <param name="cacheFileName">キャッシュファイルパス</param>
    ''' <param name="cryptoKey">暗号鍵</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function WriteToCacheFile(ByVal deviceManagementInfo As DeviceManagement.CDeviceManagementInfo, _
                                            ByVal device As Dev.CDevice, _
                                            ByVal cacheFileName As String, _
                                            ByVal cryptoKey As String) As Boolean
        ' Copy is called on all four data sets here, so each must be non-Nothing or this throws
        ' before anything is saved.
        Dim deviceDataBackUp As Dev.Device.CDeviceData = device.DeviceData.Copy()
        Dim deviceDataB01BackUp As Dev.Device.CDeviceData = device.DeviceDataB01.Copy()
        Dim deviceDataVLANBackUp As Dev.Device.CDeviceData = device.DeviceDataVLAN.Copy()
        Dim deviceDataB01VLANBackUp As Dev.Device.CDeviceData = device.DeviceDataB01VLAN.Copy()

        ' When the container cannot be created, the result stays False and no file is written, but
        ' the four data sets are still put back below.
        Dim oBackupContainer As CCommonBackupContainer = Serialization.CreateCacheContainer(CConvertUtil.ConvertDeviceManagementInfo(deviceManagementInfo), device)
        Dim bResult As Boolean = False
        If (oBackupContainer Is Nothing) Then
            bResult = False
        Else
            ' 共有フォルダへ保存.
            bResult = Serialization.SaveWithCryptoTo(oBackupContainer, cacheFileName, cryptoKey)
        End If

        ' Whether the save succeeded or not, the device leaves holding fresh copies of the four
        ' data sets taken before CreateCacheContainer ran, whatever that call did to them.
        device.DeviceData = deviceDataBackUp.Copy()
        device.DeviceDataB01 = deviceDataB01BackUp.Copy()
        device.DeviceDataVLAN = deviceDataVLANBackUp.Copy()
        device.DeviceDataB01VLAN = deviceDataB01VLANBackUp.Copy()

        Return bResult
    End Function

    ''' <summary>
    ''' BOX制限設定の検証用テストデータを生成
    ''' </summary>
    ''' <param name="oDevice"></param>
    ''' <remarks></remarks>
    Private Shared Sub CreateAuthTestData_BoxLimitSetting(ByVal oDevice As Dev.CDevice)

        ' All data goes into DeviceDataB02: five tracks and five users with IDs 1 to 5, and boxes
        ' numbered from 0 with one running counter.
        Dim oTrackInfo As Dev.Device.UserAuth.CTrackInfo
        Dim oUserInfo As Dev.Device.UserAuth.CUserInfo
        Dim oBoxInfo As Dev.Device.Box.CBoxInfo
        Dim iBoxNo As Integer = 0
        ' For trackCount t each inner loop runs 0 To 2t, so 2t+1 times. Track 1 gets group boxes 0
        ' to 2 and user 1 gets private boxes 3 to 5; track 2 gets 6 to 10 and user 2 gets 11 to
        ' 15. Over t = 1 to 5 that is 35 group and 35 private boxes, IDs 0 to 69.
        For trackCount As Integer = 1 To 5
            oTrackInfo = New Dev.Device.UserAuth.CTrackInfo
            oTrackInfo.TrackSetting.TrackID = trackCount.ToString
            oTrackInfo.TrackSetting.TrackName = "bu" & trackCount.ToString
            oDevice.DeviceDataB02.Authentication.TrackCollection.Add(oTrackInfo)

            For loopCount As Integer = 0 To trackCount * 2
                oBoxInfo = New Dev.Device.Box.CBoxInfo
                oBoxInfo.BoxID = iBoxNo.ToString
                oBoxInfo.ComInf.BoxName = "box" & iBoxNo.ToString
                oBoxInfo.ComInf.BoxAttribute.Attribute = "Group"
                ' Each group box is owned by its track's name ("bu1" and so on); each private box
                ' below is owned by the user's name ("us1" and so on).
                oBoxInfo.CreateInf.UserName = oTrackInfo.TrackSetting.TrackName
                oDevice.DeviceDataB02.DeviceBox.UserBoxList.Add(oBoxInfo)
                iBoxNo += 1
            Next

            oUserInfo = New Dev.Device.UserAuth.CUserInfo
            oUserInfo.AuthUserSetting.AuthNo = trackCount.ToString
            oUserInfo.AuthUserSetting.UserName = "us" & trackCount.ToString
            oDevice.DeviceDataB02.Authentication.UserCollection.Add(oUserInfo)

            For loopCount As Integer = 0 To trackCount * 2
                oBoxInfo = New Dev.Device.Box.CBoxInfo
                oBoxInfo.BoxID = iBoxNo.ToString
                oBoxInfo.ComInf.BoxName = "box" & iBoxNo.ToString
                oBoxInfo.ComInf.BoxAttribute.Attribute = "Private"
                oBoxInfo.CreateInf.UserName = oUserInfo.AuthUserSetting.UserName
                oDevice.DeviceDataB02.DeviceBox.UserBoxList.Add(oBoxInfo)
                iBoxNo += 1
            Next

        Next

    End Sub

    ''' <summary>
    ''' ユーザーサーバー設定の検証用テストデータを生成
    ''' </summary>
    ''' <param name="oDevice"></param>
    ''' <remarks></remarks>
    Private Shared Sub CreateAuthTestData_UserServerSetting(ByVal oDevice As Dev.CDevice)

        Dim oUserInfo As Dev.Device.UserAuth.CUserInfo
        ' Auth type is set to "Server" before users are added, so the ten users below belong to
        ' server-based authentication.
        oDevice.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType = "Server"

        ' Users are added per server, so AuthNo and UserName 1 to 5 appear twice: once with
        ' ServerName "svr1" and once with "svr2".
        For svrCount As Integer = 1 To 2
            For loopCount As Integer = 1 To 5
                oUserInfo = New Dev.Device.UserAuth.CUserInfo
                oUserInfo.AuthUserSetting.AuthNo = loopCount.ToString
                oUserInfo.AuthUserSetting.UserName = "us" & loopCount.ToString
                oUserInfo.AuthUserSetting.ServerName = "svr" & svrCount.ToString
                oDevice.DeviceDataB02.Authentication.UserCollection.Add(oUserInfo)
            Next
        Next

    End Sub


End Class

''' <summary>
''' MfpLoad(Sdk通信)制御クラス
''' </summary>
''' <remarks></remarks>
Public Class CMfpLoadControl
    ''' <summary>
    ''' State of one load. The constructor fills the folders, the record, the plugin and the parent;
    ''' m_Device, m_LoadResult and the error fields are set only by the load routines.
    ''' </summary>
    Private m_IT6Ph233Plugin As CIT6Ph233Plugin

    Private m_DeviceManagementInfo As DeviceManagement.CDeviceManagementInfo
    Private m_Device As Dev.CDevice
    Private m_DataFolderPath As String
    Private m_LogFolderPath As String
    Private m_HelpFolderPath As String
    ''' <summary>
    ''' Stays False until a load routine sets it; executeLoad returns whatever value it holds when
    ''' that routine is done.
    ''' </summary>
    Private m_LoadResult As Boolean
    Private m_LastSdkError As Integer
    ''' <summary>
    ''' When True, the SDK sequence is built with no operation and no saved load file, no error
    ''' dialogs are shown, and on failure the sequence's log file name is kept for LogFile.
    ''' </summary>
    Private m_Reload As Boolean

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_DeviceManagementInfo"></param>
    ''' <param name="_DataFolderPath"></param>
    ''' <param name="_IT6Ph233Plugin"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _DeviceManagementInfo As DeviceManagement.CDeviceManagementInfo, ByVal _DataFolderPath As String, ByVal _LogFolderPath As String, ByVal _HelpFolderPath As String, ByVal _IT6Ph233Plugin As CIT6Ph233Plugin, ByVal _Parent As Form, Optional ByVal _Reload As Boolean = False)
        m_DataFolderPath = _DataFolderPath
        m_LogFolderPath = _LogFolderPath
        m_HelpFolderPath = _HelpFolderPath
        m_DeviceManagementInfo = _DeviceManagementInfo
        m_IT6Ph233Plugin = _IT6Ph233Plugin
        m_Reload = _Reload
        ' _Parent is stored in a GUI.Main.FDeviceView field, so the Form passed in must be of that
        ' type; its progress handlers and DeviceData are used later.
        m_Parent = _Parent
    End Sub

    Private m_Parent As GUI.Main.FDeviceView

    ''' <summary>
    ''' 初回取得に使われるフォームの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FirstLoadDeviceSetting() As Form

        '比較時のヘルプ機能に渡すファイル名の定義
        Library.CFormUtility.setHelpFileName(m_DeviceManagementInfo.SysObjectId)

        'スーパーリストア後の取得であれば、再度取得する
        Dim oLoadConfig As DeviceManagement.CLoadConfig = m_DeviceManagementInfo.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.AUTHORIZE)

        ' Super restore runs only when the AUTHORIZE load config exists, is set to load, and super
        ' restore is enabled in the record.
        If oLoadConfig IsNot Nothing Then
            If oLoadConfig.DoLoad AndAlso m_DeviceManagementInfo.SuperRestoreInfo.Enable Then
                Dim oControl As New GUI.Main.SuperRestore.CSuperRestoreControl(m_DeviceManagementInfo, m_IT6Ph233Plugin.LogFolderPath, m_IT6Ph233Plugin.DataFolderPath, m_IT6Ph233Plugin.HelpFolderPath)
                If oControl.Init(m_IT6Ph233Plugin.DataFolderPath, m_IT6Ph233Plugin.CryptoKey) Then
                    ' Nothing is returned, and no form is built, when Execute fails or when super
                    ' restore is still enabled in the control's record afterwards.
                    If Not oControl.Execute() Then
                        Return Nothing
                    End If
                    If oControl.DeviceManagementInfo.SuperRestoreInfo.Enable Then
                        Return Nothing
                    End If
                Else
                    'シリーズVなどでDEVMF情報がない場合、初期値でエラーになっているので、スーパーリストアをOFF
                    m_DeviceManagementInfo.SuperRestoreInfo.Enable = False
                    ' When Init fails, super restore is turned off and its file name cleared, and
                    ' the form is still built.
                    m_DeviceManagementInfo.SuperRestoreInfo.FileName = ""
                End If
                ' Both paths that go on replace the record with the control's record, so the form
                ' and later loads use that one.
                m_DeviceManagementInfo = oControl.DeviceManagementInfo
            End If

        End If

        Dim FDeviceForm As GUI.Main.FDeviceView
        FDeviceForm = New GUI.Main.FDeviceView(m_IT6Ph233Plugin)
        FDeviceForm.LogFolderPath = m_LogFolderPath

        ' m_Device is still Nothing unless a load has already run on this instance.
        FDeviceForm.TargetDevice = m_Device
        FDeviceForm.TargetDeviceManagementInfo = m_DeviceManagementInfo

        Dim oTitle As String = ""
        ' The title joins the names of loaded functions with "/" in LoadConfigList order. With
        ' ADDRESS_BOOK and ADMIN loaded it reads "<address>/<admin> - Group:Register:Host"; when
        ' nothing is loaded it starts with " - ".
        For intIndex As Integer = 0 To m_DeviceManagementInfo.LoadConfigList.Count - 1
            Dim LoadConfig As DeviceManagement.CLoadConfig = m_DeviceManagementInfo.LoadConfigList(intIndex)
            Select Case LoadConfig.FunctionKind
                Case CEnumDefine.EFunction.ADDRESS_BOOK
                    If LoadConfig.DoLoad Then
                        If oTitle <> "" Then
                            oTitle &= "/"
                        End If
                        oTitle &= Library.CResource.GetResource("Message_LastAccess_AddressSetting", "", "")
                    End If
                Case CEnumDefine.EFunction.ADMIN
                    If LoadConfig.DoLoad Then
                        If oTitle <> "" Then
                            oTitle &= "/"
                        End If
                        oTitle &= Library.CResource.GetResource("Message_LastAccess_AdminSetting", "", "")
                    End If
                Case CEnumDefine.EFunction.AUTHORIZE
                    If LoadConfig.DoLoad Then
                        If oTitle <> "" Then
                            oTitle &= "/"
                        End If
                        oTitle &= Library.CResource.GetResource("Message_LastAccess_AuthSetting", "", "")
                    End If
            End Select
        Next
        oTitle &= " - " & m_DeviceManagementInfo.GroupName & ":" & m_DeviceManagementInfo.RegisterName & ":" & m_DeviceManagementInfo.HostAddress
        FDeviceForm.Text = oTitle

        Return FDeviceForm
    End Function

    Private m_LastError As ComSequence.CSdkSequence.ESDKLIBERROR
    ''' <summary>
    ''' 処理中にエラーが発生した場合（例外は除く）はnothingを返却するのでコール元で処理すべし
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property LastError() As ComSequence.CSdkSequence.ESDKLIBERROR
        Get
            ' Set to NO_ERROR at the start of the V4 SDK load and by successful local loads, or
            ' taken from the sequence or controller when they fail.
            Return m_LastError
        End Get
    End Property

#Region "MFP情報取得メイン処理"

    ''' <summary>
    ''' Returns Nothing when executeLoad reports failure; callers can then read LastError and
    ''' LogFile.
    ''' </summary>
    Public Function LoadDeviceSetting() As Dev.CDevice

        If Not executeLoad() Then
            Return Nothing
        End If

        ' ある程度保存できる値を設定
        CCommon.SettingDefaultCollection(m_Device, m_Device.IsA4Device(), m_Device.IsSparrowDevice(), m_Device.IsSparrowBKDevice())
        'デバイス情報を検証する.
        CCommon.AllValidator(m_Device.DeviceDataB02, m_Device)

        '管理者権限を持つユーザーは管理者種別を編集済みとする.
        For Each userinfo As DataObjectV751.Device.UserAuth.CUserInfo In m_Device.DeviceDataB02.Authentication.UserCollection
            ' Users whose admin setting is anything other than NoAdmin get IsEditAdminType set, so
            ' their admin type counts as edited.
            If Not userinfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_NoAdmin Then
                userinfo.AuthUserSetting.EmpowermentAuthority.IsEditAdminType = True
            End If
        Next

        'デバイス情報をコピー.
        m_Device.DeviceData = m_Device.DeviceDataB02.Copy()
        ' DeviceData and DeviceDataB01 each get their own Copy of the validated B02 data, and both
        ' VLAN slots get copies of B02VLAN, so all four working slots start from the loaded state.
        m_Device.DeviceDataB01 = m_Device.DeviceDataB02.Copy()
        m_Device.DeviceDataVLAN = m_Device.DeviceDataB02VLAN.Copy()
        m_Device.DeviceDataB01VLAN = m_Device.DeviceDataB02VLAN.Copy()

        ' The parent form receives the same device object that is returned.
        m_Parent.DeviceData = m_Device

        Return m_Device
    End Function

    Private Function executeLoad() As Boolean
        ' The local-file path reports progress 100 once, by attaching the parent's OnNextProgress
        ' to OnNextLocal and raising it; the SDK path reports progress through the sequence's own
        ' events.
        If m_DeviceManagementInfo.IsLocalFileManagement Then
            'バックアップファイルから読み込む.
            loadLocalMfpInfoV4()
            AddHandler OnNextLocal, AddressOf m_Parent.OnNextProgress
            RaiseEvent OnNextLocal(100)

        Else
            ' MFPから設定情報を取得する.
            loadMfpInfoV4()

        End If
        ' m_LoadResult is also left False when the local device could not be read.
        Return m_LoadResult
    End Function

    ''' <summary>
    ''' 取り出した情報を保存する.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub loadMfpInfo()
        '情報取得.
        ' 暗号化鍵を渡してコントロール生成.
        Dim oLoadController As SdkLibV751.PublicInterface.CLoadController
        ' CreateOperation and SaveLoadFile are both the inverse of m_Reload: a first load creates
        ' the operation and saves the load file, a reload does neither.
        Try
            Dim CreateOperation As Boolean = Not m_Reload
            Dim SaveLoadFile As Boolean = Not m_Reload
            oLoadController = New SdkLibV751.PublicInterface.CLoadController(m_LogFolderPath, m_DataFolderPath, m_IT6Ph233Plugin.CryptoKey,  _
                                                                  m_DeviceManagementInfo, m_Parent, CreateOperation, SaveLoadFile, m_Reload)

            ' CIT6Ph233Pluginの監視用配列を退避.
            oLoadController.SysOID_Collection = m_IT6Ph233Plugin.TargetDeviceKeyCollection

            oLoadController.Execute()

            ' On success the device and the record come from the controller; on failure only the
            ' error codes are taken.
            m_LoadResult = oLoadController.LoadResult
            If m_LoadResult Then
                m_Device = oLoadController.Device
                m_DeviceManagementInfo = oLoadController.DeviceManagementInfo
            Else
                m_LastSdkError = oLoadController.LastSdkError
                m_LastError = oLoadController.LastError
                If Not m_Reload Then
                    ' NO_ERROR and AddCopy_SelectNothing show no dialog; any other error shows the
                    ' inspect-log-limit message when the OpenAPI error matches that name, and the
                    ' general load error otherwise.
                    Select Case m_LastError
                        Case ComSequence.CSdkSequence.ESDKLIBERROR.NO_ERROR
                        Case ComSequence.CSdkSequence.ESDKLIBERROR.AddCopy_SelectNothing
                        Case Else
                            Dim MessageBox As New Library.CMessageBox(m_IT6Ph233Plugin.MessageBoxTitle)
                            If oLoadController.LastOpenApiError = "GeneralOverInspectLogLimit" Then
                                MessageBox.ShowErrorMsg("Message_OverInspectLogLimit", "")
                            Else
                                MessageBox.ShowErrorMsg("Message_LoadError", "")
                            End If
                    End Select
                End If
            End If

        Catch ex As Exception

        Finally
            ' The controller is released and a collection is forced whether or not the load
            ' worked. An exception caught above leaves m_LoadResult as it was.
            oLoadController = Nothing
            System.GC.Collect()
        End Try

    End Sub

    Private Sub loadLocalMfpInfo()
        '情報取得.
        ' 暗号化鍵を渡してコントロール生成.
        m_Device = CLocalFileConctol.LoadLocalFile(m_DataFolderPath, m_DeviceManagementInfo, m_IT6Ph233Plugin.CryptoKey)
        ' When the file gives no device, m_LoadResult and m_LastError are left unchanged.
        If m_Device IsNot Nothing Then
            m_LoadResult = True
            m_LastError = ComSequence.CSdkSequence.ESDKLIBERROR.NO_ERROR
        End If
    End Sub

#End Region

#Region "v4版MFPの取得"

    Private Sub loadMfpInfoV4()
        Dim oSequence As ComSequence.CDetailInfoLoadSequence
        ' Exceptions are swallowed here and end as a failed load.
        Try
            Dim CreateOperation As Boolean = Not m_Reload
            Dim SaveLoadFile As Boolean = Not m_Reload
            ' Cleared first, so a failure that throws keeps NO_ERROR while m_LoadResult is set to
            ' False.
            m_LastError = ComSequence.CSdkSequence.ESDKLIBERROR.NO_ERROR

            oSequence = New ComSequence.CDetailInfoLoadSequence(m_LogFolderPath, m_DataFolderPath, m_IT6Ph233Plugin.CryptoKey, CreateOperation, SaveLoadFile, m_Reload)
            oSequence.SysOID_Collection = m_IT6Ph233Plugin.TargetDeviceKeyCollection

            oSequence.DeviceManagementInfo = m_DeviceManagementInfo
            oSequence.Parent = m_Parent
            ' The sequence's progress, pause and next-device events go straight to the parent
            ' form's handlers.
            AddHandler oSequence.NextProgress, AddressOf m_Parent.OnNextProgress
            AddHandler oSequence.PauseProgress, AddressOf m_Parent.OnPauseProgress
            AddHandler oSequence.NextDevice, AddressOf m_Parent.OnNextDevice

            oSequence.Execute()

            m_LoadResult = oSequence.ExecuteResult
            If m_LoadResult Then
                m_Device = oSequence.Device
                ' After a successful load the WSDL file location is set from the host address of
                ' the record the sequence returns.
                m_DeviceManagementInfo = oSequence.DeviceManagementInfo

                'wsdlファイルパスの設定
                Define.Utilitys.DefineFileController.SetWSDLFile(m_DeviceManagementInfo.HostAddress)

            Else
                m_LastSdkError = oSequence.LastSdkError
                m_LastError = oSequence.LastError
                If Not m_Reload Then
                    ' Only AddCopy_SelectNothing shows no message here; unlike loadMfpInfo, a
                    ' failure reported as NO_ERROR still shows the load error.
                    If m_LastError <> ComSequence.CSdkSequence.ESDKLIBERROR.AddCopy_SelectNothing Then
                        Dim MessageBox As New Library.CMessageBox(m_IT6Ph233Plugin.MessageBoxTitle, oSequence.LogFileName)
                        If oSequence.LastOpenAPIErrorDetail = "GeneralOverInspectLogLimit" Then
                            MessageBox.ShowErrorMsg(m_Parent, "Message_OverInspectLogLimit", "")
                        Else
                            MessageBox.ShowErrorMsg(m_Parent, "Message_LoadError", "")
                        End If
                    End If
                Else
                    ' In reload mode the sequence's log file name is kept so the caller can read
                    ' it through LogFile.
                    m_LogFile = oSequence.LogFileName
                End If
            End If

        Catch ex As Exception
            m_LoadResult = False
            If Not m_Reload Then
                Dim MessageBox As New Library.CMessageBox(m_IT6Ph233Plugin.MessageBoxTitle)
                MessageBox.ShowErrorMsg(m_Parent, "Message_LoadError", "")
            End If

        Finally
            oSequence = Nothing
            System.GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Set only by a failed reload in loadMfpInfoV4.
    ''' </summary>
    Private m_LogFile As String
    ''' <summary>
    ''' ログファイル名
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property LogFile() As String
        Get
            ' Returns "" rather than Nothing when no log file name was recorded.
            If m_LogFile Is Nothing Then
                m_LogFile = ""
            End If
            Return m_LogFile
        End Get
    End Property

    ''' <summary>
    ''' The parameter holds a progress value; executeLoad raises it only with 100.
    ''' </summary>
    Public Event OnNextLocal(ByVal sender As Double)
    ''' <summary>
    ''' ローカルファイル選択の場合のwebservice存在チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function chkwsdl() As Boolean

        ' The names to check are the public static members of SDKWSDLFileName, found by
        ' reflection; each must match a file name without its extension.
        Dim webserivcename() As System.Reflection.MemberInfo = GetType(psa.v4.Plugin.IT6Ph233Plugin.Define.Schema.Constant.Parameter.SDKWSDLFileName).GetMembers(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static)
        ' m_DataFolderPath is joined without a separator, so it must end with one. If
        ' getWSDLFolderPath finds no entry, the WSDL root folder is read; a folder that does not
        ' exist throws to the caller.
        Dim wsdlfiles() As String = System.IO.Directory.GetFiles(m_DataFolderPath & "Define\IT6Ph233Plugin\WSDL\" & getWSDLFolderPath(m_Device.SysObjectId))
        Dim index As Integer = 0
        ' With no files this declares an empty array (upper bound -1), so every lookup gives -1.
        Dim wsdlnames(wsdlfiles.Length - 1) As String
        For i As Integer = 0 To wsdlfiles.Length - 1
            wsdlnames(i) = System.IO.Path.GetFileNameWithoutExtension(wsdlfiles(i))
        Next

        ' 存在しないファイルを探す。
        For Each file In webserivcename
            ' Array.IndexOf compares whole entries, so names without folder and extension are used.
            index = Array.IndexOf(wsdlnames, file.Name)
            If index < 0 Then
                Exit For
            End If
        Next

        ' True when every name checked was found. A miss stops the loop with -1 and gives False;
        ' an empty member list leaves index at 0.
        If index >= 0 Then
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' ローカルファイルからMFP情報を取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub loadLocalMfpInfoV4()
        '情報取得.
        ' 暗号化鍵を渡してコントロール生成.
        m_Device = CLocalFileConctol.LoadLocalFile(m_DataFolderPath, m_DeviceManagementInfo, m_IT6Ph233Plugin.CryptoKey)
        ' Device values are converted to the current culture before anything else; if the file
        ' gives no device the load fails with no dialog.
        If m_Device IsNot Nothing Then

            '小数値の表記を現在のカルチャに合わせて書き換える。
            ChgDecimalpoint(m_Device)

            Try
                m_LastError = ComSequence.CSdkSequence.ESDKLIBERROR.NO_ERROR

                Dim oSequence As New ComSequence.CDetailInfoLoadSequence(m_LogFolderPath, m_DataFolderPath, m_IT6Ph233Plugin.CryptoKey, Not m_Reload, Not m_Reload, m_Reload)
                oSequence.DeviceManagementInfo = m_DeviceManagementInfo
                oSequence.Parent = m_Parent

                Dim Number As Integer = 0

                ' At most three tries: each failure waits 10 seconds and then stops early when
                ' chkwsdl finds every needed WSDL file. With three failures and files still
                ' missing, the loop ends with Number at 3 after about 30 seconds of waiting.
                Do
                    Try
                        oSequence.ExtractforLacal()
                        Exit Do
                    Catch
                        System.Threading.Thread.Sleep(10000)
                        ' An exception from chkwsdl here leaves this loop and goes to the outer
                        ' Catch, which skips the WSDL cleanup.
                        If chkwsdl() Then
                            Exit Do
                        End If

                    End Try
                    Number += 1

                Loop While Number <= 2

                '不要なWSDLファイルを削除する
                Dim wsdlfiles() As String = System.IO.Directory.GetFiles(m_DataFolderPath & "Define\IT6Ph233Plugin\WSDL\" & getWSDLFolderPath(m_Device.SysObjectId))

                For background As Integer = 0 To wsdlfiles.Length - 1
                    ' Deletes files with a .wsdl extension in any case whose base name does not
                    ' begin with "Change", "Create" or "Set" (case-sensitive). For example
                    ' "GetUser.wsdl" is removed while "SetUser.wsdl" and "readme.txt" stay.
                    If System.IO.Path.GetExtension(wsdlfiles(background)).ToUpper.Equals(".WSDL") AndAlso System.IO.Path.GetFileNameWithoutExtension(wsdlfiles(background)).StartsWith("Change") = False AndAlso System.IO.Path.GetFileNameWithoutExtension(wsdlfiles(background)).StartsWith("Create") = False AndAlso System.IO.Path.GetFileNameWithoutExtension(wsdlfiles(background)).StartsWith("Set") = False Then
                        System.IO.File.Delete(wsdlfiles(background))
                    End If
                Next

            Catch ex As Exception

            End Try

            ' Once a device was read, the load counts as successful even if extraction or cleanup
            ' threw above.
            m_LoadResult = True
            m_LastError = ComSequence.CSdkSequence.ESDKLIBERROR.NO_ERROR
        Else
            m_LoadResult = False
        End If

    End Sub

    Public ReadOnly Property DeviceManagementInfo() As DeviceManagement.CDeviceManagementInfo
        Get
            ' Returns the record in its latest state, which a super restore or a successful SDK
            ' load may have replaced with another object.
            Return m_DeviceManagementInfo
        End Get
    End Property

#End Region

#Region "関数移動"
    ''' <summary>
    ''' ローカルファイル対策
    ''' </summary>
    ''' <param name="source"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ChgDecimalpoint(ByRef source As Dev.CDevice) As Boolean
        ' Only the program keys of DeviceData, DeviceDataB01 and DeviceDataB02 are converted; the
        ' VLAN data sets are not touched.
        ChgDecimalpoint(source.DeviceData.Address.ProgramKeyCollection)
        ChgDecimalpoint(source.DeviceDataB01.Address.ProgramKeyCollection)
        ChgDecimalpoint(source.DeviceDataB02.Address.ProgramKeyCollection)
        Return True
    End Function


    ''' <summary>
    ''' ローカルファイル対策
    ''' </summary>
    ''' <param name="source"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ChgDecimalpoint(ByRef source As Dev.Device.Address.CProgramKeyCollection) As Boolean

        ' The Boolean each key returns is ignored, so one key that fails to convert does not stop
        ' the others.
        For index As Integer = 0 To source.Count - 1
            Dim subvalue As Dev.Device.Address.CProgramKey = source(index)
            ChgDecimalpoint(subvalue)
        Next

        Return True
    End Function


    ''' <summary>
    ''' ローカルファイル対策
    ''' </summary>
    ''' <param name="source"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ChgDecimalpoint(ByRef source As String) As String
        ' The ByRef argument is never changed; the caller gets the converted text from the return
        ' value.
        Dim TestBack As String = source
        If String.IsNullOrEmpty(TestBack) Then
            Return source
        End If

        Try
            ' First tries French number format (comma as decimal mark), then US format, and writes
            ' the number in the current culture. Under an en-US culture "12,50" becomes "12.5";
            ' "12.5" fails the French parse and then gives "12.5" from the US one.
            TestBack = Convert.ToString(Convert.ToDouble(TestBack, System.Globalization.CultureInfo.GetCultureInfo("fr-FR")), System.Globalization.CultureInfo.CurrentCulture())
        Catch
            Try
                TestBack = Convert.ToString(Convert.ToDouble(TestBack, System.Globalization.CultureInfo.GetCultureInfo("en-US")), System.Globalization.CultureInfo.CurrentCulture())
            Catch

            End Try
        End Try

        ' When neither parse works the text is returned unchanged; null or empty text is returned
        ' as it came in.
        Return TestBack

    End Function

    ''' <summary>
    ''' ローカルファイル対策
    ''' </summary>
    ''' <param name="source"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ChgDecimalpoint(ByRef source As Dev.Device.Address.CProgramKey) As Boolean
        Try
            ' Fields are rewritten one at a time, so an exception keeps the fields already done
            ' and returns False for the rest.
            source.ScanConfiguration.OriginalSize.Dimension.X = ChgDecimalpoint(source.ScanConfiguration.OriginalSize.Dimension.X)
            source.ScanConfiguration.OriginalSize.Dimension.Y = ChgDecimalpoint(source.ScanConfiguration.OriginalSize.Dimension.Y)

            source.ScanConfiguration.OriginalErase.Center = ChgDecimalpoint(source.ScanConfiguration.OriginalErase.Center)
            source.ScanConfiguration.OriginalErase.Top = ChgDecimalpoint(source.ScanConfiguration.OriginalErase.Top)
            source.ScanConfiguration.OriginalErase.Bottom = ChgDecimalpoint(source.ScanConfiguration.OriginalErase.Bottom)
            source.ScanConfiguration.OriginalErase.Left = ChgDecimalpoint(source.ScanConfiguration.OriginalErase.Left)
            source.ScanConfiguration.OriginalErase.Right = ChgDecimalpoint(source.ScanConfiguration.OriginalErase.Right)
            source.ScanConfiguration.Bind.Value = ChgDecimalpoint(source.ScanConfiguration.Bind.Value)

            source.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value = ChgDecimalpoint(source.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value)
            source.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value = ChgDecimalpoint(source.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value)
            source.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value = ChgDecimalpoint(source.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value)
            source.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value = ChgDecimalpoint(source.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value)
            source.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value = ChgDecimalpoint(source.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value)
            source.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value = ChgDecimalpoint(source.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value)


        Catch


            Return False
        End Try


        Return True
    End Function

    ''' <summary>
    ''' Looks up the SysObjectId element whose Id equals sysOID in DefineFiles.xml and returns its
    ''' File//WSDL text up to the first backslash; "abc\x.wsdl" gives "abc".
    ''' </summary>
    Private Function getWSDLFolderPath(ByVal sysOID As String) As String
        Dim oWSDLFolderPath As String = String.Empty

        Dim oXmlDocument As New System.Xml.XmlDocument
        Dim oSysObjectId As System.Xml.XmlElement

        ' A missing file, a bad XPath, or no WSDL node under a matching entry each end in the
        ' empty string.
        Try
            'ファイル読み込み
            oXmlDocument.Load(Define.Utilitys.DefineFileController.DefineFolderPath & "\DefineFiles.xml")
            oSysObjectId = TryCast(oXmlDocument.SelectSingleNode(String.Format("//SysObjectId[@Id='{0}']", sysOID)), System.Xml.XmlElement)

            If (oSysObjectId IsNot Nothing) Then
                oWSDLFolderPath = oSysObjectId.SelectSingleNode("File//WSDL").InnerXml.Split("\"c)(0)
            End If

        Catch
        Finally

            oXmlDocument = Nothing
            oSysObjectId = Nothing
            System.GC.Collect()
        End Try

        Return oWSDLFolderPath
    End Function
#End Region

End Class
End Namespace
