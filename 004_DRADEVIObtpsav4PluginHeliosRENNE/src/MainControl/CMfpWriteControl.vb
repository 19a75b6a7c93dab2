' CMfpWriteControl writes an edited device configuration either to a local file or to the device
' through an SDK write sequence, depending on the device management info. WriteDeviceSetting runs
' ExecuteWrite, which picks a path and reports the outcome through m_LoadResult. On success,
' m_Device is replaced by the result from the file or the sequence, its user and default settings
' are adjusted, and its DeviceDataB02 data is copied into the other data sets before a copy of the
' device is returned. On failure, the SDK path stores error codes and a log file name for the
' LastSdkError, LastError, LastOpenApiError and LogFile properties.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine

Namespace MainControl
	Public Class CMfpWriteControl
		''' <summary>デバイス管理情報</summary>
		Private m_DeviceManagementInfo As DeviceManagement.CDeviceManagementInfo

		''' <summary>デバイス</summary>
		Private m_Device As DataObjectV719.CDevice
		''' <summary>ログフォルダパス</summary>
		Private m_LogFolderPath As String
		''' <summary>データフォルダパス</summary>
		Private m_DataFolderPath As String
		''' <summary>読み込み結果</summary>
		Private m_LoadResult As Boolean
		''' <summary>最後に発生したSDKのエラー</summary>
		Private m_LastSdkError As Integer
		''' <summary>最後に発生した自クラス内で生成するエラー</summary>
		Private m_LastError As SdkLibV719.ComSequence.CSdkSequence.ESDKLIBERROR
		''' <summary>OpenAPIのエラーリプライ</summary>
		Private m_LastOpenApiError As String

		''' <summary>暗号化キー</summary>
		Private m_CryptoKey As String
		''' <summary>ユーザーボックス自動作成</summary>
		Private m_CreateUserBoxAuto As Boolean
		''' <summary>ユーザーボックス名にユーザー名を使用する</summary>
		Private m_BoxNameToUserName As Boolean
		''' <summary>GUI表示用のParent</summary>
		Private m_Parent As GUI.Main.FDeviceView
		''' <summary>最後に発生したSDK以外で発生したエラーのログファイル</summary>
		Private m_LogFile As String

		''' <summary>最後に発生したSDKのエラー</summary>
		Public ReadOnly Property LastSdkError As Integer
			Get
				Return m_LastSdkError
			End Get
		End Property

		''' <summary>最後に発生した自クラス内で生成するエラー</summary>
		Public ReadOnly Property LastError As SdkLibV719.ComSequence.CSdkSequence.ESDKLIBERROR
			Get
				Return m_LastError
			End Get
		End Property
		''' <summary>OpenAPIのエラーリプライ</summary>
		Public ReadOnly Property LastOpenApiError As String
			Get
				Return m_LastOpenApiError
			End Get
		End Property

		''' <summary>
		''' コンストラクタ
		''' </summary>
		''' <param name="_DeviceManagementInfo">デバイス管理情報</param>
		''' <param name="_CreateUserBoxAuto">ユーザーボックス自動作成</param>
		''' <param name="_BoxNameToUserName">ユーザーボックス名にユーザー名を使用する</param>
		Public Sub New(_DeviceManagementInfo As DeviceManagement.CDeviceManagementInfo, _Device As DataObjectV719.CDevice, _LogFolderPath As String, _DataFolderPath As String, _CryptoKey As String, _CreateUserBoxAuto As Boolean, _BoxNameToUserName As Boolean, _Parent As System.Windows.Forms.Form)
			m_LogFolderPath = _LogFolderPath
			m_DataFolderPath = _DataFolderPath
			m_Device = _Device
			m_DeviceManagementInfo = _DeviceManagementInfo
			m_CryptoKey = _CryptoKey
			m_CreateUserBoxAuto = _CreateUserBoxAuto
			m_BoxNameToUserName = _BoxNameToUserName
			' DirectCast requires the form to be an FDeviceView and throws InvalidCastException
			' for any other form type.
			m_Parent = DirectCast(_Parent, GUI.Main.FDeviceView)
		End Sub

		''' <summary>
		''' MFP書き込み処理
		''' </summary>
		Public Function WriteDeviceSetting(ByRef bolResult As Boolean) As DataObjectV719.CDevice
			' The write result comes back through bolResult, and the return value is Nothing on
			' failure, so callers must read the error properties in that case.
			bolResult = ExecuteWrite()
			If bolResult = True Then
				' 管理者設定（電源ON時には保存しない）
				' 管理者設定のIsEditAdminTypeを加工（GUI側でadmintype=0以外にした場合Node表示を許可）
				' この加工をしないとFDeviceView上でユーザ権限がAdministrator以外に設定できない
				For Each user As DataObjectV719.Device.UserAuth.CUserInfo In m_Device.DeviceDataB02.Authentication.UserCollection
					' Only users whose admin type is not the NoAdmin type are marked as editable.
					If Not user.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_NoAdmin Then
						user.AuthUserSetting.EmpowermentAuthority.IsEditAdminType = True
					End If
				Next
				Utility.CCommon.SettingDefaultCollection(m_Device, m_Device.IsA4Device())

				' 3種類のチェックを行う
				Utility.CCommon.AllValidator(m_Device.DeviceDataB02, m_Device)
				' DeviceDataB02 is the source for DeviceData and DeviceDataB01, each of which gets
				' its own Copy() result; the VLAN data follows the same pattern.
				m_Device.DeviceData = m_Device.DeviceDataB02.Copy()
				m_Device.DeviceDataB01 = m_Device.DeviceDataB02.Copy()

				m_Device.DeviceDataVLAN = m_Device.DeviceDataB02VLAN.Copy()
				m_Device.DeviceDataB01VLAN = m_Device.DeviceDataB02VLAN.Copy()

				' A copy is returned, not the internal m_Device instance.
				Return m_Device.Copy()
			End If
			Return Nothing
		End Function

		''' <summary>MFPに書き込む</summary>
		Private Function ExecuteWrite() As Boolean
			' The local-file path sets only m_LoadResult; it records no SDK error codes or log
			' file.
			If m_DeviceManagementInfo.IsLocalFileManagement Then
				WriteMfpToFile()
				AddHandler OnNextLocal, AddressOf m_Parent.OnNextProgress
				' The progress value 100 tells the parent form that the local write has finished.
				RaiseEvent OnNextLocal(100)
			Else
				WriteMfpInfoV4()
			End If
			Return m_LoadResult
		End Function
		Private Sub WriteMfpToFile()
			m_LoadResult = CLocalFileConctol.WriteToLocalFile(m_Device, m_DeviceManagementInfo, m_DataFolderPath, m_CryptoKey, m_CreateUserBoxAuto, m_BoxNameToUserName)
			' The device is reloaded from the data folder after the write, whatever its result, so
			' m_Device reflects what was stored.
			m_Device = CLocalFileConctol.LoadLocalFile(m_DataFolderPath, m_DeviceManagementInfo, m_CryptoKey)
		End Sub
		Public Event OnNextLocal(sender As Double)

		''' <summary>MFPに書き込む（v2系ではDeviceをEventで通しているためDeviceのみ使用）</summary>
		Private Sub WriteMfpInfo()
			PreConvertData(m_Device)
			Dim writeController As New SdkLibV719.PublicInterface.CWriteController(m_LogFolderPath, m_DataFolderPath, m_CryptoKey, m_Device, m_DeviceManagementInfo, m_CreateUserBoxAuto, m_BoxNameToUserName, m_Parent)
			writeController.Execute()
			m_LoadResult = writeController.LoadResult
			If m_LoadResult = True Then
				m_Device = writeController.Device
				m_DeviceManagementInfo = writeController.DeviceManagementInfo
			Else
				m_LastSdkError = writeController.LastSdkError
				m_LastError = writeController.LastError
				m_LastOpenApiError = writeController.LastOpenApiError
			End If
		End Sub

		''' <summary>変換前の事前処理</summary>
		Private Sub PreConvertData(target As DataObjectV719.CDevice)
			'宛先のSMBパスについて,正しくない設定のデータがあった場合設定しなおす。
			For i = 0 To target.DeviceData.Address.AbbrCollection.Count - 1

				' Only entries flagged EDIT or BASE have their SMB destination data rewritten;
				' entries with any other flag are left as they are.
				Select Case target.DeviceData.Address.AbbrCollection(i).EditFlag
					Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.EDIT, DataObjectV719.Device.Common.CEnumDefine.EEditFlag.BASE
						Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CAddressSetting.UpdateSmbData(target.DeviceData.Address.AbbrCollection(i).SendConfiguration.AddressInfo)
				End Select

			Next
			For i = 0 To target.DeviceData.Address.ProgramKeyCollection.Count - 1
				Select Case target.DeviceData.Address.ProgramKeyCollection(i).EditFlag
					Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.EDIT, DataObjectV719.Device.Common.CEnumDefine.EEditFlag.BASE
						Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CAddressSetting.UpdateSmbData(target.DeviceData.Address.ProgramKeyCollection(i).SendConfiguration.AddressInfo)
				End Select
			Next

			' The authentication setting is updated only when its flag is BASE, unlike the address
			' entries, which also accept EDIT.
			If target.DeviceData.Authentication.AuthSetting.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.BASE Then
				Utility.CAuthSetting.UpdateSmbData(target.DeviceData.Authentication.AuthSetting)
			End If

			' Network admin data is updated only when the INFO function is part of the load.
			If m_DeviceManagementInfo.IsLoadFunction(CEnumDefine.EFunction.INFO) Then
				Utility.CAdmin.UpdateSmbData(target.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork)
			End If

			' The same rules are applied again to the VLAN data set.
			For i = 0 To target.DeviceDataVLAN.Address.AbbrCollection.Count - 1
				Select Case target.DeviceDataVLAN.Address.AbbrCollection(i).EditFlag
					Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.EDIT, DataObjectV719.Device.Common.CEnumDefine.EEditFlag.BASE
						Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CAddressSetting.UpdateSmbData(target.DeviceDataVLAN.Address.AbbrCollection(i).SendConfiguration.AddressInfo)
				End Select
			Next
			For i = 0 To target.DeviceDataVLAN.Address.ProgramKeyCollection.Count - 1
				Select Case target.DeviceDataVLAN.Address.ProgramKeyCollection(i).EditFlag
					Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.EDIT, DataObjectV719.Device.Common.CEnumDefine.EEditFlag.BASE
						Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CAddressSetting.UpdateSmbData(target.DeviceDataVLAN.Address.ProgramKeyCollection(i).SendConfiguration.AddressInfo)
				End Select
			Next

			If target.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.BASE Then
				Utility.CAuthSetting.UpdateSmbData(target.DeviceDataVLAN.Authentication.AuthSetting)
			End If
		End Sub


		''' <summary>MFPに書き込む</summary>
		Private Sub WriteMfpInfoV4()
			PreConvertData(m_Device)
			Dim sequence As New SdkLibV719.ComSequence.CDetailInfoWriteSequence(m_Device, m_LogFolderPath, m_DataFolderPath, m_CryptoKey, m_CreateUserBoxAuto, m_BoxNameToUserName)
			sequence.DeviceManagementInfo = m_DeviceManagementInfo
			sequence.Parent = m_Parent
			' The handlers are attached before Execute so that progress, pause and device-change
			' events reach the parent form while the write runs.
			AddHandler sequence.NextProgress, AddressOf m_Parent.OnNextProgress
			AddHandler sequence.PauseProgress, AddressOf m_Parent.OnPauseProgress
			AddHandler sequence.NextDevice, AddressOf m_Parent.OnNextDevice
			sequence.Execute()
			m_LoadResult = sequence.ExecuteResult
			' On success, the device and management info are taken from the sequence. On failure,
			' the error fields are filled in instead, and earlier values stay in place after a
			' later success.
			If m_LoadResult = True Then
				m_Device = sequence.Device
				m_DeviceManagementInfo = sequence.DeviceManagementInfo
			Else
				m_LogFile = sequence.LogFileName
				m_LastSdkError = sequence.LastSdkError
				m_LastError = sequence.LastError
				m_LastOpenApiError = sequence.LastOpenAPIErrorDetail
			End If
		End Sub
		Public ReadOnly Property LogFile As String
			Get
				' Nothing is turned into an empty string, so callers get "" until a failed SDK
				' write records a log file name.
				If m_LogFile Is Nothing Then
					m_LogFile = ""
				End If
				Return m_LogFile
			End Get
		End Property
	End Class
End Namespace
