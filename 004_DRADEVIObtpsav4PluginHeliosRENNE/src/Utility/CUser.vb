' Shared helpers behind the device user list: they validate user entries, count list capacity,
' move users between collections, and build list columns and combo items. Validation runs from
' AllValidator or ImportDataValidator. These first normalise limits through InitLimitValue and
' then call Validator for the entries they select. Validator in turn uses SecurityValidator and
' PasswordAgreementOk, and reports through the shared Validater error properties, a ByRef message
' key and the user's EditFlag. Pasting runs through GetPasteEnableData, which filters clipboard
' users with IsDuplicate and IsDuplicate_IcCard, rebuilds them with PasteItem, resolves track
' names with GetTrackName and clears card data the target device does not accept.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define

Namespace Utility

	''' <summary>
	''' Every member is Shared and the class keeps no fields of its own, so all state lives in the
	''' collections and settings objects passed in, plus the shared Validater properties that
	''' Validator reads and writes.
	''' </summary>
	Public Class CUser

		''' <summary>
		''' Column ids handed to CListColumn as its first argument. The builders skip some ids (the
		''' colour and BW columns on monochrome devices, several others in the VLAN list), so an id
		''' is not the position of the column in the ListView.
		''' </summary>
		Public Const SUBITEM_EDIT_MODE As Integer = 0
		Public Const SUBITEM_NAME As Integer = 1
		Public Const SUBITEM_ADDRESS As Integer = 2
		Public Const SUBITEM_PRINT_ENABLED As Integer = 3
		Public Const SUBITEM_ENABLED_COPY As Integer = 4
		Public Const SUBITEM_ENABLED_SCAN As Integer = 5
		Public Const SUBITEM_ENABLED_FAX As Integer = 6
		Public Const SUBITEM_ENABLED_BOX As Integer = 7
		Public Const SUBITEM_ENABLED_PRINT As Integer = 8
		Public Const SUBITEM_ENABLED_PRINT_SEND As Integer = 9
		Public Const SUBITEM_TOTAL_LIMIT As Integer = 10
		Public Const SUBITEM_COLOR_LIMIT_MANAGE As Integer = 11
		Public Const SUBITEM_BW_LIMIT_MANAGE As Integer = 12
		Public Const SUBITEM_BOX_OWNERNUMBER As Integer = 13
		Public Const SUBITEM_BOX_LIMIT_MANAGE As Integer = 14
		Public Const SUBITEM_SCANTOUSB_LIMIT_MANAGE As Integer = 15
		Public Const SUBITEM_ADDRESSMANUALINPUT_MANAGE As Integer = 16
		Public Const SUBITEM_ENABLE_AUTHDEVICE As Integer = 17
		Public Const SUBITEM_MOBILE_PRINT As Integer = 18
		Public Const SUBITEM_ENABLE_WEBBROWSER As Integer = 19
		Public Const SUBITEM_ENABLE_FILEUPLOAD As Integer = 20
		Public Const SUBITEM_ENABLE_FILEDOWNLOAD As Integer = 21
		Public Const SUBITEM_ENABLE_USBTOBOX As Integer = 22
		Public Const SUBITEM_ACCOUNT_STOP As Integer = 23

		'-------------------------------------------------------------------------------
		'	機能	:	ユーザの妥当性をチェックする
		'	返り値	:	True: 正常、False: 異常
		'	機能説明	:	引数objItemに不正あればFalse
		'	備考	:	
		'-------------------------------------------------------------------------------

		Public Shared Function Validator(ByRef objUserInfo As CUserInfo, _
											ByVal objSecurity As CSecurity, _
											ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting, _
											ByVal intListIndex As Integer, _
											ByVal objUserCollection As CUserInfoCollection, _
											ByVal objTrackCollection As CTrackInfoCollection, _
											ByVal blnDoTrackSetting As Boolean, _
											ByRef strErrorResource As String, _
											ByVal objDeviceInfo As CAuthDeviceSetting) As Boolean

			' Cleared first, so a True return leaves an empty string here and a False return
			' leaves exactly one resource key, from the first stage that failed.
			strErrorResource = ""

			Dim iPin As Integer = 0
			' Stage order is field rules, PIN, password policy, track name, duplicate user name,
			' then card data. Each stage returns at its first failure, so only one error is
			' reported per call and later stages never run for a user that failed an earlier one.
			If Not Validater.Execute(objUserInfo.AuthUserSetting) Then
				' The value of Validater.ErrorFormatPatternValue is handed to
				' CValidateError.ToResource and then stored back into the same property. The same
				' read, convert and write-back sequence is repeated in each PIN failure below.
				Dim str As String = Validater.ErrorFormatPatternValue
				' Error marks the row as failed. The caller reads this flag rather than the return
				' value when it discards the result, as ImportDataValidator and the first
				' AllValidator do.
				objUserInfo.EditFlag = EEditFlag.Error
				strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, str)
				Validater.ErrorFormatPatternValue = str
				Return False
			End If

			'PINCode check
			If "CardAuth".Equals(objDeviceInfo.DeviceAuthMethod) Then
				' The three checks run in order: required, numeric, then exact length. Each sets
				' ErrorStatus and the PINCode error item itself, because Validater.Execute is not
				' involved in these cases.
				If "ICCardAuthPINCodeAuth".Equals(objDeviceInfo.CardAuthSetting.CardActionSetting) Then
					'空文字の場合
					If objUserInfo.AuthUserSetting.PINCode.Equals("") OrElse objUserInfo.AuthUserSetting.PINCode.Equals(String.Empty) OrElse objUserInfo.AuthUserSetting.PINCode Is Nothing Then
						Dim str As String = Validater.ErrorFormatPatternValue
						objUserInfo.EditFlag = EEditFlag.Error
						Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.Necessary
						Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.PINCode
						strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, str)
						Validater.ErrorFormatPatternValue = str
						Return False
					End If
					'数値変換
					If Not Integer.TryParse(objUserInfo.AuthUserSetting.PINCode, iPin) Then
						Dim str As String = Validater.ErrorFormatPatternValue
						objUserInfo.EditFlag = EEditFlag.Error
						Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.Numeric
						Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.PINCode
						strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, str)
						Validater.ErrorFormatPatternValue = str
						Return False
					End If
					'相違した場合
					If Not objDeviceInfo.CardAuthSetting.PinCodeDigit.Equals(objUserInfo.AuthUserSetting.PINCode.Length.ToString) Then
						Dim str As String = Validater.ErrorFormatPatternValue
						objUserInfo.EditFlag = EEditFlag.Error
						Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.StrFixLength
						Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.PINCode
						strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, str)
						Validater.ErrorFormatPatternValue = str
						Return False
					End If
				End If
			ElseIf "BiometricAuth".Equals(objDeviceInfo.DeviceAuthMethod) Then
				' Mirrors the card branch step for step, but reads the required digit count from
				' BiometricAuthSetting instead of CardAuthSetting.
				If "OneOnMultiPINCodeAuth".Equals(objDeviceInfo.BiometricAuthSetting.BioActionSetting) Then
					'空文字の場合
					If objUserInfo.AuthUserSetting.PINCode.Equals("") OrElse objUserInfo.AuthUserSetting.PINCode.Equals(String.Empty) OrElse objUserInfo.AuthUserSetting.PINCode Is Nothing Then
						Dim str As String = Validater.ErrorFormatPatternValue
						objUserInfo.EditFlag = EEditFlag.Error
						Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.Necessary
						Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.PINCode
						strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, str)
						Validater.ErrorFormatPatternValue = str
						Return False
					End If
					'数値変換
					If Not Integer.TryParse(objUserInfo.AuthUserSetting.PINCode, iPin) Then
						Dim str As String = Validater.ErrorFormatPatternValue
						objUserInfo.EditFlag = EEditFlag.Error
						Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.Numeric
						Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.PINCode
						strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, str)
						Validater.ErrorFormatPatternValue = str
						Return False
					End If
					'相違した場合
					If Not objDeviceInfo.BiometricAuthSetting.PinCodeDigit.Equals(objUserInfo.AuthUserSetting.PINCode.Length.ToString) Then
						Dim str As String = Validater.ErrorFormatPatternValue
						objUserInfo.EditFlag = EEditFlag.Error
						Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.StrFixLength
						Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.PINCode
						strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, str)
						Validater.ErrorFormatPatternValue = str
						Return False
					End If
				End If
			End If

			' The local password policy is checked only when the authentication type is not
			' server-based; server users skip it entirely, whatever their Password holds.
			If Not objAuthSetting.AuthMode.IsAuthTypeServer Then

				' SecurityValidator returns only a Boolean, so the error item and the fixed key
				' "Error_PasswordAgreement_Variable" are set here rather than through
				' Validater.ErrorStatus.
				If SecurityValidator(objUserInfo, objSecurity) = False Then

					Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.Password
					objUserInfo.EditFlag = EEditFlag.Error
					strErrorResource = "Error_PasswordAgreement_Variable"
					Return False
				End If

			End If

			'AutoTracking
			If blnDoTrackSetting Then
				' When track setting is on, a non-empty TrackName must equal the name of some
				' entry in objTrackCollection. An empty name is accepted, and with
				' blnDoTrackSetting False any name passes. The flag below means "found", not a
				' duplicate.
				If objUserInfo.AuthUserSetting.TrackName <> "" Then
					Dim blnIsDuplicate As Boolean = False
					For Each objTrackInfo As CTrackInfo In objTrackCollection
						If objUserInfo.AuthUserSetting.TrackName = objTrackInfo.TrackSetting.TrackName Then
							blnIsDuplicate = True
							Exit For
						End If
					Next
					If Not blnIsDuplicate Then
						objUserInfo.EditFlag = EEditFlag.Error
						strErrorResource = "ValidateError_TrackNameNoEntry"
						Return False
					End If
				End If
			End If

			'UserName
			Dim strUserList(objUserCollection.Count - 1) As String
			' Card numbers are gathered under the same conditions as names, so only local, named,
			' non-deleted users other than the one being checked take part. They are stored
			' upper-cased for the comparison further down.
			Dim strIcCardList(objUserCollection.Count - 1) As String
			Dim intIdx As Integer
			For intIdx = 0 To objUserCollection.Count - 1
				If objUserCollection.Item(intIdx).IsDeleted Then
					Continue For
				End If

				' Skipping intListIndex keeps a user from matching itself. Callers pass the user's
				' position in objUserCollection; an index outside the range, such as -1, excludes
				' nobody.
				If intListIndex = intIdx Then
					Continue For
				End If

				' Entries with an empty UserName and entries with a non-empty ServerName are left
				' out. Server users therefore never count as name or card duplicates of local
				' users.
				If objUserCollection.Item(intIdx).AuthUserSetting.UserName = "" Then
					'Nop
				Else
					'User config is local
					If Not objUserCollection.Item(intIdx).AuthUserSetting.ServerName.Equals("") Then
						'Nop
					Else
						strUserList(intIdx) = objUserCollection.Item(intIdx).AuthUserSetting.UserName
						strIcCardList(intIdx) = objUserCollection.Item(intIdx).UserAuthData.AuthData.ToUpper
					End If
				End If
			Next
			' BinarySearch needs a sorted array. It returns a non-negative index when the name is
			' found and a negative value otherwise, which is why the test below is > -1.
			Array.Sort(strUserList)

			' Only a local user (empty ServerName) is checked for a repeated name. A hit uses
			' ErrorWithIndicator rather than Error, so the row is flagged differently from the
			' other failures.
			If objUserInfo.AuthUserSetting.ServerName.Equals("") Then
				If Array.BinarySearch(strUserList, objUserInfo.AuthUserSetting.UserName) > -1 Then
					objUserInfo.EditFlag = EEditFlag.ErrorWithIndicator
					strErrorResource = "ValidateError_UserNameDuplicated"
					Return False
				End If
			End If

			'IC Card.
			If objDeviceInfo.DeviceAuthMethod = "CardAuth" Then
				If objUserInfo.UserAuthData.AuthData.Length > 0 Then
					' The first matching type in this If/ElseIf chain decides the required length,
					' so a user whose data reports more than one type is checked only against the
					' earliest one listed.
					If objUserInfo.UserAuthData.IsHid Then
						If Not objUserInfo.UserAuthData.AuthData.Length = 32 Then
							Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
							strErrorResource = "ValidateError_Format"
							Return False
						End If
					ElseIf objUserInfo.UserAuthData.IsFcfCampus() OrElse objUserInfo.UserAuthData.IsFcfGeneral() Then
						If Not objUserInfo.UserAuthData.AuthData.Length = 544 Then
							Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
							strErrorResource = "ValidateError_Format"
							Return False
						End If
					ElseIf objUserInfo.UserAuthData.IsSsfc Then
						If Not objUserInfo.UserAuthData.AuthData.Length = 544 Then
							Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
							strErrorResource = "ValidateError_Format"
							Return False
						End If
					ElseIf objUserInfo.UserAuthData.IsLegicPid Then
						If Not objUserInfo.UserAuthData.AuthData.Length = 32 Then
							Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
							strErrorResource = "ValidateError_Format"
							Return False
						End If
					ElseIf objUserInfo.UserAuthData.IsMifarePid Then
						If Not objUserInfo.UserAuthData.AuthData.Length = 32 Then
							Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
							strErrorResource = "ValidateError_Format"
							Return False
						End If
					ElseIf objUserInfo.UserAuthData.IsHidiClass Then
						If Not objUserInfo.UserAuthData.AuthData.Length = 32 Then
							Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
							strErrorResource = "ValidateError_Format"
							Return False
						End If
					ElseIf objUserInfo.UserAuthData.IsFelicaPrivate Then
						If Not objUserInfo.UserAuthData.AuthData.Length = 32 Then
							Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
							strErrorResource = "ValidateError_Format"
							Return False
						End If
					ElseIf objUserInfo.UserAuthData.IsMultiple Then
						If objUserInfo.UserAuthData.AuthData.Length = 0 Then
							Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
							strErrorResource = "ValidateError_Format"
							Return False
						End If
					ElseIf objUserInfo.UserAuthData.IsAndroid Then
						If Not objUserInfo.UserAuthData.AuthData.Length = 32 Then
							Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
							strErrorResource = "ValidateError_Format"
							Return False
						End If
					ElseIf objUserInfo.UserAuthData.IsExtraCardType Then
						If objUserInfo.UserAuthData.CardType = "ExtraCardType_117" Then
							If (objUserInfo.UserAuthData.AuthData.Length > 256) Then
								Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
								strErrorResource = "ValidateError_Format"
								Return False
							End If
						End If
					ElseIf objUserInfo.UserAuthData.CardType = "Felica" Then
						If Not objUserInfo.UserAuthData.AuthData.Length = 16 Then
							Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
							strErrorResource = "ValidateError_Format"
							Return False
						End If
					Else
						If Not objUserInfo.UserAuthData.AuthData.Length = 8 Then
							Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
							strErrorResource = "ValidateError_Format"
							Return False
						End If
					End If

					' Every fixed length above is even, so the odd-length test can only fail for
					' the multiple type or for extra types other than "ExtraCardType_117". An odd
					' length is reported as a hex error before any pair is parsed.
					If objUserInfo.UserAuthData.CardType <> "ExtraCardType_117" Then
						If objUserInfo.UserAuthData.AuthData.Length > 0 Then
							If Not objUserInfo.UserAuthData.AuthData.Length Mod 2 = 0 Then
								Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
								strErrorResource = "ValidateError_HexFormat"
								Return False
							End If
							Dim targetValue As String = objUserInfo.UserAuthData.AuthData
							Dim tmpValue As Byte
							' The string is read in two-character pairs, each parsed as one hex
							' byte. "0A1B" becomes "0A" and "1B", both accepted, while "0G12"
							' fails at "0G" with ValidateError_HexFormat. A 32-character value
							' gives 16 pairs, i = 0 to 15.
							For i As Integer = 0 To targetValue.Length \ 2 - 1
								If Byte.TryParse(targetValue.Substring(i * 2, 1) + targetValue.Substring(i * 2 + 1, 1), Globalization.NumberStyles.HexNumber, Nothing, tmpValue) = False Then
									Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
									strErrorResource = "ValidateError_HexFormat"
									Return False
								End If
							Next
						End If
					End If

					' The card list is sorted only here, when it is needed. The comparison is on
					' upper-cased text, so "0a1b…" and "0A1B…" count as the same card. Card type
					' is not compared, so equal data under different types is still a repeat.
					Array.Sort(strIcCardList)
					If Array.BinarySearch(strIcCardList, objUserInfo.UserAuthData.AuthData.ToUpper) > -1 Then
						Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
						strErrorResource = "Message_IcCard_Repeat_Error"
						Return False
					End If
				Else
					'Nop
				End If
			End If

			' Success does not touch EditFlag. The second AllValidator overload decides Plus, Nop
			' or Modify after a True result.
			Return True

		End Function

		'-------------------------------------------------------------------------------
		'	機能	:	部門設定を表示するかを返す
		'	返り値	:	True: 表示、False: 非表示
		'	機能説明	:	認証連動の部門管理が有効で部門一覧がある場合Trueを返す
		'	備考	:	
		'-------------------------------------------------------------------------------

		Public Shared Function IsVisibleTrackSetting(ByVal objDeviceInfo As CDevice) As Boolean

			' Track setting is shown only when tracking is tied to authentication and a track
			' collection exists. An existing but empty collection still returns True.
			If objDeviceInfo.DeviceData.Authentication.AuthSetting.IsTrackWithAuthentication = True Then
				If objDeviceInfo.DeviceData.Authentication.TrackCollection Is Nothing Then
					Return False
				Else
					Return True
				End If
			Else
				Return False
			End If

		End Function

		'-------------------------------------------------------------------------------
		'	機能	:	ユーザリスト全てのユーザの妥当性をチェックする
		'	返り値	:	なし
		'	機能説明	:	追加、または編集中のユーザの妥当性をチェックし、異常な場合は編集中フラグをエラーにする
		'	備考	:	CImportData.csを参考に
		'-------------------------------------------------------------------------------

		Public Shared Sub ImportDataValidator(ByVal objUserCollection As CUserInfoCollection, _
												  ByVal objSecurity As CSecurity, _
												  ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting, _
												  ByVal objTrackCollection As CTrackInfoCollection, _
												  ByVal blnDoTrackSetting As Boolean, _
												  ByVal objDeviceInfo As CAuthDeviceSetting, _
												  ByVal IsMonochrome As Boolean)

			' strErrorResource is shared by all Validator calls and overwritten by each, so after
			' the loop it holds nothing meaningful. Results are left in each user's EditFlag
			' instead.
			Dim strErrorResource As String = ""
			Dim intListIndex As Integer = 0

			'Validate Limit Value
			Dim objOriginalInfo As CUserInfo
			' Only users flagged Plus are normalised and validated. intListIndex still advances
			' for every entry, so it stays equal to the user's position and Validator can exclude
			' the user from its own duplicate lists.
			For Each objUserInfo As CUserInfo In objUserCollection
				If objUserInfo.EditFlag = EEditFlag.Plus Then
					' objOriginalInfo refers to the same user object as objUserInfo; the limits
					' reset on the line below are what Validator then checks.
					objOriginalInfo = objUserInfo
					If Not (objUserInfo Is Nothing) Then
						InitLimitValue(objUserInfo.AuthUserSetting, IsMonochrome)
					End If
					Validator(objOriginalInfo, objSecurity, objAuthSetting, intListIndex, objUserCollection, objTrackCollection, blnDoTrackSetting, strErrorResource, objDeviceInfo)

				End If
				intListIndex = intListIndex + 1
			Next
		End Sub

		''' <summary>
		''' Normalises limits and validates every entry, deleted ones included, using the loop
		''' position as the self-exclusion index. Return values are discarded, so only failures
		''' leave a trace, through EditFlag set by Validator.
		''' </summary>
		Public Shared Sub AllValidator(ByVal objUserCollection As CUserInfoCollection, _
												  ByVal objSecurity As CSecurity, _
												  ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting, _
												  ByVal objTrackCollection As CTrackInfoCollection, _
												  ByVal blnDoTrackSetting As Boolean, _
												  ByVal objDeviceInfo As CAuthDeviceSetting, _
												  ByVal IsMonochrome As Boolean)

			Dim strErrorResource As String = ""
			Dim intListIndex As Integer = 0

			'Validate Limit Value
			For Each objUserInfo As CUserInfo In objUserCollection

				If Not (objUserInfo Is Nothing) Then
					InitLimitValue(objUserInfo.AuthUserSetting, IsMonochrome)
				End If
				Validator(objUserInfo, objSecurity, objAuthSetting, intListIndex, objUserCollection, objTrackCollection, blnDoTrackSetting, strErrorResource, objDeviceInfo)
				intListIndex = intListIndex + 1
			Next
		End Sub

		''' <summary>
		''' 
		''' </summary>
		''' <param name="objAuthSetting"></param>
		''' <param name="objSecurity"></param>
		''' <param name="objTrackCollection"></param>
		''' <param name="blnDoTrackSetting"></param>
		''' <param name="objUserCollection"></param>
		''' <param name="objOriginalUserCollection"></param>
		''' <param name="objDeviceInfo"></param>
		''' <param name="IsMonochrome"></param>
		''' <remarks></remarks>
		Public Shared Sub AllValidator(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting, _
										  ByVal objSecurity As CSecurity, _
										  ByVal objTrackCollection As CTrackInfoCollection, _
										  ByVal blnDoTrackSetting As Boolean, _
										  ByVal objUserCollection As CUserInfoCollection, _
										  ByVal objOriginalUserCollection As CUserInfoCollection, _
										  ByVal objDeviceInfo As CAuthDeviceSetting, _
											  ByVal IsMonochrome As Boolean)
			' Validates every entry not flagged Minus and, on success, reclassifies it by
			' comparing it with objOriginalUserCollection at the same position. Failed entries
			' keep the Error or ErrorWithIndicator flag set by Validator.
			Dim strErrorResource As String = ""

			Dim intIdx As Integer
			For intIdx = 0 To objUserCollection.Count - 1

				'Validate Limit Value
				If Not (objUserCollection(intIdx) Is Nothing) Then
					' Limits are normalised before the Minus test, so removed entries are
					' normalised too, even though they are not validated.
					InitLimitValue(objUserCollection(intIdx).AuthUserSetting, IsMonochrome)
				End If

				'Change Edit Flag
				If Not (objUserCollection(intIdx).EditFlag = EEditFlag.Minus) Then
					Dim objCurrentUserInfo As CUserInfo = objUserCollection(intIdx)
					If Validator(objCurrentUserInfo, objSecurity, objAuthSetting, intIdx, objUserCollection, objTrackCollection, blnDoTrackSetting, strErrorResource, objDeviceInfo) Then
						' Positions past the end of the original list are new users, and the rest
						' are compared through CUserInfo.Equals. With 3 original entries and 4
						' current ones, index 3 becomes Plus, while indexes 0 to 2 become Nop when
						' equal and Modify when not.
						If intIdx > objOriginalUserCollection.Count - 1 Then
							objUserCollection.Item(intIdx).EditFlag = EEditFlag.Plus
						ElseIf objUserCollection.Item(intIdx).Equals(objOriginalUserCollection.Item(intIdx)) Then
							objUserCollection.Item(intIdx).EditFlag = EEditFlag.Nop
						Else
							objUserCollection.Item(intIdx).EditFlag = EEditFlag.Modify
						End If
					End If
				End If
			Next intIdx
		End Sub

		'-------------------------------------------------------------------------------
		'	機能	:	ユーザが重複するかチェックする
		'	返り値	:	True: 重複、False: 正常
		'	機能説明	:	ユーザ名、またはIC Card Noが一致する場合、重複フラグをTrueにする
		'	備考	:	オブジェクトが削除状態の場合Falseにする
		'-------------------------------------------------------------------------------

		Public Shared Function IsDuplicate(ByVal objUserInfo As CUserInfo, ByVal intListIndex As Integer, ByVal objUserDataCollection As CUserInfoCollection, ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean

			'Server利用時チェックしない
			If objAuthSetting.AuthMode.AuthType = "Server" Then Return False
			' Under server authentication the scan never runs and nothing counts as a duplicate.
			' Otherwise only UserName is compared, skipping deleted entries and intListIndex.
			' Passing -1 compares against every entry, and an empty candidate name matches nothing
			' because empty names are skipped.
			Dim blnIsDuplicate As Boolean = False

			For intIdx As Integer = 0 To objUserDataCollection.Count - 1
				If intIdx <> intListIndex Then
					If objUserDataCollection.Item(intIdx).IsDeleted = True Then
						Continue For
					End If

					'UserName
					If objUserDataCollection.Item(intIdx).AuthUserSetting.UserName <> "" Then
						If _
							objUserDataCollection.Item(intIdx).AuthUserSetting.UserName = _
							objUserInfo.AuthUserSetting.UserName Then
							blnIsDuplicate = True
							Exit For
						End If
					End If

				End If
			Next
			Return blnIsDuplicate

		End Function

		'-------------------------------------------------------------------------------
		'	機能	:	登録数、最大数、空き数を算出する
		'	返り値	:	なし
		'	機能説明	:	引数に格納された数値オブジェクトに登録数、最大数、空き数を格納して返す
		'	備考	:	
		'-------------------------------------------------------------------------------

		Public Shared Sub DataCount(ByVal objAuthentication As CAuthentication, ByRef intMaxCount As Integer, ByRef intEntryCount As Integer, ByRef intEmptyCount As Integer, ByRef intErrorCount As Integer)

			' The maximum is taken from GetMaxCount, then replaced by AssignedAuthUser when device
			' and external server are combined. Convert.ToInt32 gives 0 for a Nothing string and
			' throws for non-numeric text.
			intMaxCount = GetMaxCount(objAuthentication)

			'Server利用時、ListのMax値は最大認証ユーザ数-1になる
			If objAuthentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer" Then
				intMaxCount = Convert.ToInt32(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser)
			End If

			intEntryCount = 0
			intEmptyCount = 0
			intErrorCount = 0

			' Entry and error users are counted separately and both use up slots. With a maximum
			' of 100, 60 entries and 2 errors, the free count is 100 - 62 = 38. The result goes
			' negative when the counts exceed the maximum.
			For Each objUserInfo As CUserInfo In objAuthentication.UserCollection
				If objUserInfo.IsEntry Then intEntryCount = intEntryCount + 1
				If objUserInfo.IsError Then intErrorCount = intErrorCount + 1
			Next
			intEmptyCount = intMaxCount - (intEntryCount + intErrorCount)

		End Sub
		'Add for VLAN
		Public Shared Sub DataCountVLAN(ByVal objAuthentication As CAuthentication, ByRef intMaxCount As Integer, ByRef intEntryCount As Integer, ByRef intEmptyCount As Integer, ByRef intErrorCount As Integer)

			' Same counting as DataCount; only the source of the maximum differs, taken from
			' GetMaxCountVLAN.
			intMaxCount = GetMaxCountVLAN(objAuthentication)

			'Server利用時、ListのMax値は最大認証ユーザ数-1になる
			If objAuthentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer" Then
				intMaxCount = Convert.ToInt32(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser)
			End If

			intEntryCount = 0
			intEmptyCount = 0
			intErrorCount = 0

			For Each objUserInfo As CUserInfo In objAuthentication.UserCollection
				If objUserInfo.IsEntry Then intEntryCount = intEntryCount + 1
				If objUserInfo.IsError Then intErrorCount = intErrorCount + 1
			Next
			intEmptyCount = intMaxCount - (intEntryCount + intErrorCount)

		End Sub

		Public Shared Function GetMaxCountVLAN(ByVal objAuthentication As CAuthentication) As Integer

			' Ignores the track mode, unlike GetMaxCount. The result is 0 when authentication is
			' off and AssignedAuthUser otherwise.
			Dim intMaxCount As Integer = 0

			If objAuthentication.AuthSetting.AuthMode.AuthType = "None" Then
				intMaxCount = 0
			Else
				intMaxCount = Convert.ToInt32(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser)
			End If
			Return intMaxCount

		End Function
		'-------------------------------------------------------------------------------
		'	機能	:	登録されているユーザの数を返す
		'	返り値	:	なし
		'	機能説明	:	登録されているユーザの数をintOKCountに格納して返す
		'	備考	:	
		'-------------------------------------------------------------------------------

		Public Shared Sub OKDataCount(ByVal objAuthentication As CAuthentication, ByRef intOKCount As Integer)

			' Adds to the value passed in instead of resetting it, so the caller must start
			' intOKCount at 0 or get a running total. A user counts only when it is an entry, not
			' in error and not deleted; the And operators evaluate all three properties.
			For Each objUserInfo As CUserInfo In objAuthentication.UserCollection

				If objUserInfo.IsEntry And Not objUserInfo.IsError And Not objUserInfo.IsDeleted Then
					intOKCount = intOKCount + 1
				End If

			Next

		End Sub

		'-------------------------------------------------------------------------------
		'	機能	:	登録可能数を返す関数
		'	返り値	:	なし
		'	機能説明	:	引数に渡されたオブジェクトから、登録可能数を返す関数
		'	備考	:	
		'-------------------------------------------------------------------------------

		Public Shared Function GetMaxCount(ByVal objAuthentication As CAuthentication) As Integer

			' With authentication off the result is 0 whatever the track mode. With authentication
			' on and tracking off it is the device capability MaxEntry. With both on it is
			' AssignedAuthUser.
			Dim intMaxCount As Integer = 0

			If objAuthentication.AuthSetting.AuthMode.AuthType = "None" AndAlso _
				objAuthentication.AuthSetting.TrackMode.TrackType = "None" Then
				intMaxCount = 0

			ElseIf objAuthentication.AuthSetting.AuthMode.AuthType = "None" Then
				intMaxCount = 0

			ElseIf objAuthentication.AuthSetting.TrackMode.TrackType = "None" Then
				intMaxCount = Convert.ToInt32(objAuthentication.AuthCapability.MaxEntry)

			Else
				intMaxCount = Convert.ToInt32(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser)

			End If

			Return intMaxCount

		End Function
		'-------------------------------------------------------------------------------
		'	機能	:	編集されているかを返す関数
		'	返り値	:	なし
		'	機能説明	:	編集されているかをblnEditedに格納して返す
		'	備考	:	
		'-------------------------------------------------------------------------------

		Public Shared Function IsEdited(ByVal objUserCollection As CUserInfoCollection) As Boolean
			' Delegates to the collection's own IsEdited; nothing is computed here.
			Return objUserCollection.IsEdited
		End Function
		'-------------------------------------------------------------------------------
		'	機能	：	ユーザーエラーがあるかどうかを返す
		'	返り値	：	True：ユーザーエラーがある、False：ユーザーエラーがない
		'	機能説明	：	ユーザーエラーがあるかどうかを返す
		'	備考	：	
		'-------------------------------------------------------------------------------

		Public Shared Function IsError(ByVal objUserCollection As CUserInfoCollection) As Boolean
			' Delegates to the collection's own IsError.
			Return objUserCollection.IsError
		End Function

		'-------------------------------------------------------------------------------
		'	機能	:	ユーザを認証登録する
		'	返り値	:	なし
		'	機能説明	:	ユーザを認証登録する
		'	備考	:	
		'-------------------------------------------------------------------------------

		Public Shared Function AuthUser(ByVal objFromData As CUserInfoCollection, ByVal objToData As CUserInfoCollection, ByVal blnDoEnableInit As Boolean, _
										ByVal objDeviceInfo As CDevice) As Integer

			' Registers each source user into objToData after resetting it. The returned count
			' rises once per loop pass, so it always equals objFromData.Count. Source items are
			' changed in place before being added.
			Dim intEntryCount As Integer = 0
			For intIdx As Integer = 0 To objFromData.Count - 1

				'ListView用の編集フラグをセット
				objFromData.Item(intIdx).EditFlag = EEditFlag.Plus

				'Reset ReferGroup
				InitReferGroupList(objFromData.Item(intIdx))

				' With blnDoEnableInit set, the user gets print, colour send, box, copy, fax,
				' print-send and scan rights switched on, and the copy counters are not cleared.
				' Otherwise permissions are kept and only the copy counters are zeroed.
				If blnDoEnableInit Then '多数決、チェックマークあり
					objFromData.Item(intIdx).AuthUserSetting.BwPrint.IsPrint = True
					objFromData.Item(intIdx).AuthUserSetting.ColorPrint.IsPrint = True
					objFromData.Item(intIdx).AuthUserSetting.ColorSend.IsSend = True
					objFromData.Item(intIdx).AuthUserSetting.FunctionLimit.IsEnableBox = True
					objFromData.Item(intIdx).AuthUserSetting.FunctionLimit.IsEnableCopy = True
					objFromData.Item(intIdx).AuthUserSetting.FunctionLimit.IsEnableFaxSend = True
					objFromData.Item(intIdx).AuthUserSetting.FunctionLimit.IsEnablePrint = True
					objFromData.Item(intIdx).AuthUserSetting.FunctionLimit.IsEnablePrintSend = True
					objFromData.Item(intIdx).AuthUserSetting.FunctionLimit.IsEnableScan = True
				Else 'Regis
					For Each objCounter As DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTypeCounter In _
						objFromData.Item(intIdx).AuthCounter.CopyCounterList
						objCounter.Count = "0"
					Next
				End If
				' Print, scan/fax, total and total-size counters are zeroed in both modes. Counts
				' are stored as text, hence "0".
				For Each objCounter As DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTypeCounter In _
					objFromData.Item(intIdx).AuthCounter.PrintCounterList
					objCounter.Count = "0"
				Next
				For Each objCounter As DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTypeCounter In _
					objFromData.Item(intIdx).AuthCounter.ScanFaxCounterList
					objCounter.Count = "0"
				Next
				For Each objCounter As DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTypeCounter In _
					objFromData.Item(intIdx).AuthCounter.TotalCounterList
					objCounter.Count = "0"
				Next
				For Each objCounter As DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTypeCounter In _
					objFromData.Item(intIdx).AuthCounter.TotalSizeCounterList
					objCounter.Count = "0"
				Next

				'AutoTracking
				If IsVisibleTrackSetting(objDeviceInfo) = True Then
					objFromData.Item(intIdx).AuthUserSetting.TrackID = ""
					objFromData.Item(intIdx).AuthUserSetting.TrackName = GetTrackName(objFromData.Item(intIdx).AuthUserSetting.TrackName, objDeviceInfo.DeviceData.Authentication.TrackCollection)
				Else
					objFromData.Item(intIdx).AuthUserSetting.TrackID = ""
					objFromData.Item(intIdx).AuthUserSetting.TrackName = ""
				End If

				' Biometric data is never carried over. A missing AuthData is replaced by "" with
				' size "0", so the length checks in Validator can read it.
				objFromData.Item(intIdx).AuthUserSetting.BiometricAuthData = ""
				If objFromData.Item(intIdx).UserAuthData.AuthData Is Nothing Then
					objFromData.Item(intIdx).UserAuthData.AuthData = ""
					objFromData.Item(intIdx).UserAuthData.AuthDataSize = "0"
				End If

				objToData.Add(objFromData.Item(intIdx))
				intEntryCount += 1

			Next

			Return intEntryCount
		End Function

		'-------------------------------------------------------------------------------
		'	機能	:	空き数を返す関数
		'	返り値	:	なし
		'	機能説明	:	引数に渡されたオブジェクトから空き数を返す
		'	備考	:	
		'-------------------------------------------------------------------------------

		Public Shared Function GetEmptyCount(ByVal objAuthentication As CAuthentication) As Integer

			' Wraps DataCount and keeps only the free count; the other three outputs are
			' discarded.
			Dim intMaxCount As Integer = 0
			Dim intEntryCount As Integer = 0
			Dim intEmptyCount As Integer = 0
			Dim intErrorCount As Integer = 0

			DataCount(objAuthentication, intMaxCount, intEntryCount, intEmptyCount, intErrorCount)
			Return intEmptyCount

		End Function

		'-------------------------------------------------------------------------------
		'	機能	:	ユーザのリストコラムの定義を作成する
		'	返り値	:	なし
		'	機能説明	:	引数に渡されたオブジェクトにユーザのリストコラムの定義を作成する
		'	備考	:	
		'-------------------------------------------------------------------------------

		Public Shared Function CreateListColumns(ByVal IsMonochrom As Boolean) As MainControl.CListView.CListColumnCollection
			' Columns are added in display order: an id, the header text looked up by resource
			' key, a width, an alignment and a flag. Copy, scan, fax and the other on/off columns
			' are centred, while text columns are left-aligned.
			Dim objListColumnCollection As New MainControl.CListView.CListColumnCollection()
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_EDIT_MODE, Library.CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NAME, Library.CResource.GetResource("ListColumn_UserName", "", ""), 100, HorizontalAlignment.Left, True))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ADDRESS, Library.CResource.GetResource("ListColumn_UserAddress", "", ""), 90, HorizontalAlignment.Left, True))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_PRINT_ENABLED, Library.CResource.GetResource("ListColumn_FunctionLimit", "", ""), -2, HorizontalAlignment.Left, True))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_COPY, Library.CResource.GetResource("EnableCopy", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_SCAN, Library.CResource.GetResource("EnableScan", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_FAX, Library.CResource.GetResource("EnableFaxSend", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_BOX, Library.CResource.GetResource("EnableBox", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_PRINT, Library.CResource.GetResource("EnablePrint", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_PRINT_SEND, Library.CResource.GetResource("EnablePrintSend", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_TOTAL_LIMIT, Library.CResource.GetResource("ListColumn_TotalLimit", "", ""), 90, HorizontalAlignment.Left, True))


			' Monochrome devices get no colour or BW limit columns, so every later column sits two
			' places further left.
			If Not IsMonochrom Then
				objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_COLOR_LIMIT_MANAGE, Library.CResource.GetResource("ListColumn_ColorLimit", "", ""), 90, HorizontalAlignment.Left, True))
				objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_BW_LIMIT_MANAGE, Library.CResource.GetResource("ListColumn_BwLimit", "", ""), 90, HorizontalAlignment.Left, True))
			End If
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_BOX_OWNERNUMBER, Library.CResource.GetResource("ListColumn_BoxNumber", "", ""), 90, HorizontalAlignment.Left, True))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_BOX_LIMIT_MANAGE, Library.CResource.GetResource("ListColumn_BoxLimit", "", ""), 90, HorizontalAlignment.Left, True))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_SCANTOUSB_LIMIT_MANAGE, Library.CResource.GetResource("ListColumn_ScanToUSBSend", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ADDRESSMANUALINPUT_MANAGE, Library.CResource.GetResource("EnableAddressManualInput", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLE_AUTHDEVICE, Library.CResource.GetResource("ListColumn_EnableAuthDevice", "", ""), 250, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLE_WEBBROWSER, Library.CResource.GetResource("ListColumn_EnableWebBrowser", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLE_FILEUPLOAD, Library.CResource.GetResource("ListColumn_EnableFileUpload", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLE_FILEDOWNLOAD, Library.CResource.GetResource("ListColumn_EnableFileDownload", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLE_USBTOBOX, Library.CResource.GetResource("EnableUSBtoBox", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ACCOUNT_STOP, Library.CResource.GetResource("AccountStop", "", ""), 90, HorizontalAlignment.Center, False))
			Return objListColumnCollection
		End Function
		'Add for VLAN
		Public Shared Function CreateVLANListColumns(ByVal IsMonochrom As Boolean) As MainControl.CListView.CListColumnCollection
			' Same columns as CreateListColumns up to the authentication device column, then only
			' USB-to-box and account stop. The web browser and file upload/download columns are
			' left out.
			Dim objListColumnCollection As New MainControl.CListView.CListColumnCollection()
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_EDIT_MODE, Library.CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NAME, Library.CResource.GetResource("ListColumn_UserName", "", ""), 100, HorizontalAlignment.Left, True))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ADDRESS, Library.CResource.GetResource("ListColumn_UserAddress", "", ""), 90, HorizontalAlignment.Left, True))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_PRINT_ENABLED, Library.CResource.GetResource("ListColumn_FunctionLimit", "", ""), -2, HorizontalAlignment.Left, True))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_COPY, Library.CResource.GetResource("EnableCopy", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_SCAN, Library.CResource.GetResource("EnableScan", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_FAX, Library.CResource.GetResource("EnableFaxSend", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_BOX, Library.CResource.GetResource("EnableBox", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_PRINT, Library.CResource.GetResource("EnablePrint", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_PRINT_SEND, Library.CResource.GetResource("EnablePrintSend", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_TOTAL_LIMIT, Library.CResource.GetResource("ListColumn_TotalLimit", "", ""), 90, HorizontalAlignment.Left, True))


			If Not IsMonochrom Then
				objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_COLOR_LIMIT_MANAGE, Library.CResource.GetResource("ListColumn_ColorLimit", "", ""), 90, HorizontalAlignment.Left, True))
				objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_BW_LIMIT_MANAGE, Library.CResource.GetResource("ListColumn_BwLimit", "", ""), 90, HorizontalAlignment.Left, True))
			End If
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_BOX_OWNERNUMBER, Library.CResource.GetResource("ListColumn_BoxNumber", "", ""), 90, HorizontalAlignment.Left, True))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_BOX_LIMIT_MANAGE, Library.CResource.GetResource("ListColumn_BoxLimit", "", ""), 90, HorizontalAlignment.Left, True))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_SCANTOUSB_LIMIT_MANAGE, Library.CResource.GetResource("ListColumn_ScanToUSBSend", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ADDRESSMANUALINPUT_MANAGE, Library.CResource.GetResource("EnableAddressManualInput", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLE_AUTHDEVICE, Library.CResource.GetResource("ListColumn_EnableAuthDevice", "", ""), 250, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLE_USBTOBOX, Library.CResource.GetResource("EnableUSBtoBox", "", ""), 90, HorizontalAlignment.Center, False))
			objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ACCOUNT_STOP, Library.CResource.GetResource("AccountStop", "", ""), 90, HorizontalAlignment.Center, False))
			Return objListColumnCollection
		End Function
		'-------------------------------------------------------------------------------
		'	機能	:	リストビューのコラムを再構成する
		'	返り値	:	なし
		'	機能説明	:	引数で渡されたCListColumnCollectionを元にリストビューのコラムを再構成する
		'	備考	:	
		'-------------------------------------------------------------------------------

		Public Shared Sub ResetListColumns(ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection, ByVal lstView As System.Windows.Forms.ListView)

			' ListView.Clear removes both items and columns, so callers must refill the rows after
			' rebuilding the columns.
			lstView.Clear()

			Dim lstColumns As System.Windows.Forms.ListView.ColumnHeaderCollection = lstView.Columns
			' Each CListColumn adds its own header to the ListView column collection, in the order
			' of objListColumnCollection.
			For Each objListColumn As MainControl.CListView.CListColumn In objListColumnCollection
				objListColumn.AddColumn(lstColumns)
			Next

		End Sub

		''' <summary>
		''' The password rules apply only when the security level is high or password agreement is
		''' on; in any other case every password, empty included, passes.
		''' </summary>
		Public Shared Function SecurityValidator(ByVal objUserInfo As CUserInfo, _
											ByVal objSecurity As CSecurity) As Boolean

			'パスワード

			'Securityがパスワード一致の場合の処理
			If objSecurity.IsSerurityLevelHigh = True _
			OrElse objSecurity.IsPasswordAgreement = True Then
				If PasswordAgreementOk(objUserInfo.AuthUserSetting.Password, objSecurity.MinPasswordLength) = False Then
					Return False
				End If
			End If
			Return True
		End Function

		Public Shared Function PasswordAgreementOk(ByVal _Password As String, _
		ByVal sMinPasswordLength As String) As Boolean

			' If sMinPasswordLength is not a number, TryParse leaves 0, so the length rule accepts
			' any non-empty password.
			Dim iMinPasswordLength As Integer
			' Minimum Poassword Length 数値変換
			Integer.TryParse(sMinPasswordLength, iMinPasswordLength)

			' Nothing and "" are rejected before any indexing, which keeps _Password(0) below from
			' failing.
			If String.IsNullOrEmpty(_Password) Then
				Return False
			End If

			'最小Lengthより、短い文字列か？
			If _Password.Length < iMinPasswordLength Then
				Return False
			End If

			'同じ文字列か？
			Dim chrFirst As Char = _Password(0)
			If _Password.Equals(New String(chrFirst, _Password.Length)) Then

				Return False
			End If

			' OK
			Return True

		End Function

		'---------------------------------------------------------------------------
		'　機能：コピー元の情報をもとにペーストできる情報をリストアップする
		'　戻り値：なし 
		'	機能説明：コピー元の情報をもとにペーストできる情報をリストアップする
		'　備考：　なし
		'	Name				I/O		Type					Meaning
		'	objClipDeviceManagementInfo		I		CDeviceManagementInfo		copy元のデバイス情報
		'	objClipUserCollection			I		CUserInfoCollection		copy元のユーザー情報一覧
		'	objMyDeviceInfo				I		CDevice				device情報
		'	objMyDeviceManagementInfo		I		CDeviceManagementInfo		MFP側のデバイス情報
		'---------------------------------------------------------------------------


		Public Shared Function GetPasteEnableData( _
			ByVal objClipDeviceManagementInfo As CDeviceManagementInfo, _
			ByVal objClipUserCollection As CUserInfoCollection, _
			ByVal objMyDeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice, _
			ByVal objMyDeviceManagementInfo As CDeviceManagementInfo) As CUserInfoCollection

			'Array copy() 関数が使えないため　不本意であるがこのクラスないにてio


			Dim objNewCollection As CUserInfoCollection = New CUserInfoCollection()

			' A clipboard user is pasted only when neither its name nor its card data is already
			' present among the device's users. Passing -1 as the index compares against every
			' entry. Users that fail either test are dropped without a message.
			For Each objUserInfo As CUserInfo In objClipUserCollection

				'重複判定、icCard番号が重複も含める
				If Not IsDuplicate(objUserInfo, -1, objMyDeviceInfo.DeviceData.Authentication.UserCollection, objMyDeviceInfo.DeviceData.Authentication.AuthSetting) _
				AndAlso Not IsDuplicate_IcCard(objUserInfo, -1, objMyDeviceInfo.DeviceData.Authentication.UserCollection, objMyDeviceInfo.DeviceData.Authentication.AuthSetting) Then

					' PasteItem builds a new CUserInfo, so the changes below do not reach the
					' clipboard collection.
					Dim objPasteinfo As CUserInfo = PasteItem(objUserInfo)
					If objPasteinfo IsNot Nothing Then
						'アカウント追加時にパスワードコピーをしない。パスワードは空値をセットする。
						If objMyDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then
							objPasteinfo.AuthUserSetting.Password = ""
						End If

						'AutoTracking
						If IsVisibleTrackSetting(objMyDeviceInfo) = True Then
							' The track name is kept only when the device has a track with that
							' exact name; otherwise it becomes "".
							objPasteinfo.AuthUserSetting.TrackName = GetTrackName(objPasteinfo.AuthUserSetting.TrackName, objMyDeviceInfo.DeviceData.Authentication.TrackCollection)
						Else
							objPasteinfo.AuthUserSetting.TrackName = ""
						End If

						'Check Card Type
						If objMyDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMultiCardTypeSelectEnable = True Then
							If objMyDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod() = "CardAuth" AndAlso objUserInfo.UserAuthData.DeviceAuthMethod() = "CardAuth" Then
								'check match card type
								Dim bIsMatchCardType As Boolean = False
								For idx As Integer = 0 To objMyDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count - 1
									If objUserInfo.UserAuthData.CardType = objMyDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList(idx).CardType Then
										bIsMatchCardType = True
										Exit For
									End If
								Next
								If bIsMatchCardType = False Then
									objPasteinfo.UserAuthData.AuthData = ""
									objPasteinfo.UserAuthData.AuthData2 = ""
									objPasteinfo.UserAuthData.CardType = ""
									objPasteinfo.UserAuthData.AuthDataSize = "0"
									objPasteinfo.UserAuthData.DeviceAuthMethod = ""
								End If
							Else
								objPasteinfo.UserAuthData.AuthData = ""
								objPasteinfo.UserAuthData.AuthData2 = ""
								objPasteinfo.UserAuthData.CardType = ""
								objPasteinfo.UserAuthData.AuthDataSize = "0"
								objPasteinfo.UserAuthData.DeviceAuthMethod = ""
							End If
						Else
							'Check Group Device Card Type
							If objMyDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod() = "CardAuth" AndAlso objUserInfo.UserAuthData.DeviceAuthMethod() = "CardAuth" AndAlso _
								   (objMyDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = objUserInfo.UserAuthData.CardType OrElse objMyDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = objUserInfo.UserAuthData.CardType) Then
								'Nop. Copy IcCard
							Else
								objPasteinfo.UserAuthData.AuthData = ""
								objPasteinfo.UserAuthData.AuthData2 = ""
								objPasteinfo.UserAuthData.CardType = ""
								objPasteinfo.UserAuthData.AuthDataSize = "0"
								objPasteinfo.UserAuthData.DeviceAuthMethod = ""
							End If
						End If

						' Init Limit if IsEnableLimit = False
						InitLimitValue(objPasteinfo.AuthUserSetting, objMyDeviceInfo.IsMonoMachine)

						' The result holds only users that passed both duplicate tests, with
						' limits already normalised for a monochrome device.
						objNewCollection.Add(objPasteinfo)
					End If
				End If

			Next

			Return objNewCollection

		End Function
		'Add for VLAN
		Public Shared Function GetPasteEnableDataVLAN( _
			ByVal objClipDeviceManagementInfo As CDeviceManagementInfo, _
			ByVal objClipUserCollection As CUserInfoCollection, _
			ByVal objMyDeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice, _
			ByVal objMyDeviceManagementInfo As CDeviceManagementInfo) As CUserInfoCollection

			'Array copy() 関数が使えないため　不本意であるがこのクラスないにてio


			Dim objNewCollection As CUserInfoCollection = New CUserInfoCollection()

			' Same filtering and card handling as GetPasteEnableData, but against DeviceDataVLAN.
			' Track names are never carried over here.
			For Each objUserInfo As CUserInfo In objClipUserCollection

				'重複判定、icCard番号が重複も含める
				If Not IsDuplicate(objUserInfo, -1, objMyDeviceInfo.DeviceDataVLAN.Authentication.UserCollection, objMyDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting) _
				AndAlso Not IsDuplicate_IcCard(objUserInfo, -1, objMyDeviceInfo.DeviceDataVLAN.Authentication.UserCollection, objMyDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting) Then

					Dim objPasteinfo As CUserInfo = PasteItem(objUserInfo)
					If objPasteinfo IsNot Nothing Then
						'アカウント追加時にパスワードコピーをしない。パスワードは空値をセットする。
						If objMyDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then
							objPasteinfo.AuthUserSetting.Password = ""
						End If
						' The track name is cleared unconditionally; IsVisibleTrackSetting is not
						' consulted for this data set.
						objPasteinfo.AuthUserSetting.TrackName = ""

						'Check Card Type
						If objMyDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMultiCardTypeSelectEnable = True Then
							If objMyDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod() = "CardAuth" AndAlso objUserInfo.UserAuthData.DeviceAuthMethod() = "CardAuth" Then
								'check match card type
								Dim bIsMatchCardType As Boolean = False
								For idx As Integer = 0 To objMyDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count - 1
									If objUserInfo.UserAuthData.CardType = objMyDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList(idx).CardType Then
										bIsMatchCardType = True
										Exit For
									End If
								Next
								If bIsMatchCardType = False Then
									objPasteinfo.UserAuthData.AuthData = ""
									objPasteinfo.UserAuthData.AuthData2 = ""
									objPasteinfo.UserAuthData.CardType = ""
									objPasteinfo.UserAuthData.AuthDataSize = "0"
									objPasteinfo.UserAuthData.DeviceAuthMethod = ""
								End If
							Else
								objPasteinfo.UserAuthData.AuthData = ""
								objPasteinfo.UserAuthData.AuthData2 = ""
								objPasteinfo.UserAuthData.CardType = ""
								objPasteinfo.UserAuthData.AuthDataSize = "0"
								objPasteinfo.UserAuthData.DeviceAuthMethod = ""
							End If
						Else
							'Check Group Device Card Type
							If objMyDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod() = "CardAuth" AndAlso objUserInfo.UserAuthData.DeviceAuthMethod() = "CardAuth" AndAlso _
								   (objMyDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = objUserInfo.UserAuthData.CardType OrElse objMyDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = objUserInfo.UserAuthData.CardType) Then
								'Nop. Copy IcCard
							Else
								objPasteinfo.UserAuthData.AuthData = ""
								objPasteinfo.UserAuthData.AuthData2 = ""
								objPasteinfo.UserAuthData.CardType = ""
								objPasteinfo.UserAuthData.AuthDataSize = "0"
								objPasteinfo.UserAuthData.DeviceAuthMethod = ""
							End If
						End If
					End If

					' Limits are normalised with the device's monochrome flag before the user is
					' added to the result.
					InitLimitValue(objPasteinfo.AuthUserSetting, objMyDeviceInfo.IsMonoMachine)

					objNewCollection.Add(objPasteinfo)

				End If

			Next

			Return objNewCollection

		End Function

		Private Shared Function GetTrackName(ByVal strClipTrackName As String, ByVal objMyTrackCollection As CTrackInfoCollection) As String
			' Returns the given name when some track in objMyTrackCollection has exactly that
			' name, and "" when none does or the collection is empty. An empty input matches only
			' a track whose name is also empty.
			Dim strTrackName As String = ""
			For Each objTrackInfo As CTrackInfo In objMyTrackCollection
				If objTrackInfo.TrackSetting.TrackName = strClipTrackName Then
					strTrackName = strClipTrackName
					Exit For
				End If
			Next
			Return strTrackName
		End Function

		Private Shared Function PasteItem(ByVal objClipUserInfo As CUserInfo) As CUserInfo

			' Only the listed fields are carried. Other counter values are those of a new
			' CUserInfo, and AuthUserSetting and the card data are taken through Copy.
			Dim objPasteInfo As New CUserInfo
			objPasteInfo.AuthUserSetting = objClipUserInfo.AuthUserSetting.Copy
			objPasteInfo.AuthCounter.AuthNo = objClipUserInfo.AuthCounter.AuthNo
			objPasteInfo.AuthCounter.UserType = objClipUserInfo.AuthCounter.UserType
			' EditFlag and ExecuteCounterClear come from the clipboard user unchanged.
			objPasteInfo.EditFlag = objClipUserInfo.EditFlag
			objPasteInfo.ExecuteCounterClear = objClipUserInfo.ExecuteCounterClear
			objPasteInfo.UserAuthData = objClipUserInfo.UserAuthData.Copy
			Return objPasteInfo

		End Function

		'-------------------------------------------------------------------------------
		'	機能	:	枚数限定ON/OFF設定がOFFの場合枚数制限を0にする
		'	返り値	:	なし
		'	機能説明	:	枚数限定ON/OFF設定がOFFの場合枚数制限を0にする
		'	備考	:	
		'-------------------------------------------------------------------------------

		Private Shared Sub InitLimitValue(ByRef objAuthUserSetting As Parameter.CAuthUserSetting, ByVal IsMonochrome As Boolean)

			' A limit that is switched off is stored as "0". Total print and box number limits are
			' affected only by their own switch.
			If objAuthUserSetting.TotalPrint.IsLimitOn = False Then
				objAuthUserSetting.TotalPrint.Limit = "0"
			End If

			' On a monochrome device the colour limit is forced off and set to "0" even when it
			' was on. A colour limit of "500" with IsLimitOn True ends as False and "0".
			If objAuthUserSetting.ColorPrint.IsLimitOn = False Then
				objAuthUserSetting.ColorPrint.Limit = "0"
			Else
				If IsMonochrome Then
					objAuthUserSetting.ColorPrint.IsLimitOn = False
					objAuthUserSetting.ColorPrint.Limit = "0"
				End If
			End If

			' The BW limit follows the same rule as the colour one, so on a monochrome device both
			' print limits end up off.
			If objAuthUserSetting.BwPrint.IsLimitOn = False Then
				objAuthUserSetting.BwPrint.Limit = "0"
			Else
				If IsMonochrome Then
					objAuthUserSetting.BwPrint.IsLimitOn = False
					objAuthUserSetting.BwPrint.Limit = "0"
				End If
			End If

			If objAuthUserSetting.BoxNumberLimit.IsLimitOn = False Then
				objAuthUserSetting.BoxNumberLimit.Limit = "0"
			End If

		End Sub

		'-------------------------------------------------------------------------------
		'	機能	:	ユーザー情報列の一覧データに対し、制限項目で未設定となっている項目がある場合、
		'				集計データとしておかしくなるため、すべての項目に対し、既定値を設定する
		'	返り値	:	なし
		'	機能説明	:	Upgrade後、不本意に設定された場合にこれが対象となってしまう
		'				それを回避し、不本意な値とならないよう事前に初期値を設定する
		'	備考	:	
		'-------------------------------------------------------------------------------
		Public Shared Sub SettingDefaultCollection(ByVal objUserCollection As CUserInfoCollection)

			' Any limit that is not numeric under the private IsNumeric is replaced by "0". Values
			' like "1.5" are numeric there and are kept. A Nothing entry ends the whole Sub,
			' leaving later users unchanged.
			For Each objUserInfo As CUserInfo In objUserCollection

				If objUserInfo Is Nothing Then Exit Sub

				'上限
				If IsNumeric(objUserInfo.AuthUserSetting.TotalPrint.Limit) = False Then
					objUserInfo.AuthUserSetting.TotalPrint.Limit = "0"
				End If
				'カラー
				If IsNumeric(objUserInfo.AuthUserSetting.ColorPrint.Limit) = False Then
					objUserInfo.AuthUserSetting.ColorPrint.Limit = "0"
				End If
				'白黒
				If IsNumeric(objUserInfo.AuthUserSetting.BwPrint.Limit) = False Then
					objUserInfo.AuthUserSetting.BwPrint.Limit = "0"
				End If
				'Box
				If IsNumeric(objUserInfo.AuthUserSetting.BoxNumberLimit.Limit) = False Then
					objUserInfo.AuthUserSetting.BoxNumberLimit.Limit = "0"
				End If

			Next

		End Sub

		'-------------------------------------------------------------------------------
		'	機能	:	ReferLevel用ComboBoxリスト作成を作成する
		'	返り値	:	なし
		'	機能説明	:	ReferLevel用ComboBoxリスト作成を作成する
		'	備考	:	
		'-------------------------------------------------------------------------------

		Public Shared Function GetReferLevelItemList(ByVal blnMultiEdit As Boolean) As ArrayList

			' In multi-edit mode an empty item comes first, shifting each level down one place:
			' level "3" sits at index 3 normally and at index 4 in multi-edit mode.
			Dim objItemList As New ArrayList

			If blnMultiEdit Then
				objItemList.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("", ""))
			End If

			objItemList.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("0", Library.CResource.GetResource("UserReferLevel_0", "", "")))
			objItemList.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("1", Library.CResource.GetResource("UserReferLevel_1", "", "")))
			objItemList.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("2", Library.CResource.GetResource("UserReferLevel_2", "", "")))
			objItemList.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("3", Library.CResource.GetResource("UserReferLevel_3", "", "")))
			objItemList.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("4", Library.CResource.GetResource("UserReferLevel_4", "", "")))
			objItemList.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("5", Library.CResource.GetResource("UserReferLevel_5", "", "")))

			Return objItemList

		End Function

		'-------------------------------------------------------------------------------
		'	機能	:	AdminType用ComboBoxリスト作成を作成する
		'	返り値	:	なし
		'	機能説明	:	AdminType用ComboBoxリスト作成を作成する
		'	備考	:	
		'-------------------------------------------------------------------------------
		Public Shared Function GetAdminTypeItemList() As ArrayList

			' Item values are the fixed strings "AdminAll", "AdminIndividual" and "NoAdmin", with
			' display text taken from resources.
			Dim objItemList As ArrayList = New ArrayList()

			objItemList.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("AdminAll", Library.CResource.GetResource("AdminType_AdminAll", "", "")))
			objItemList.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("AdminIndividual", Library.CResource.GetResource("AdminType_AdminIndividual", "", "")))
			objItemList.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("NoAdmin", Library.CResource.GetResource("AdminType_NoAdmin", "", "")))
			Return objItemList

		End Function

		'-------------------------------------------------------------------------------
		'	機能	:	ユーザー編集に許可するBox数を作成する
		'	返り値		:
		'	機能説明	:	ユーザー編集のBox数を作成する
		'	備考	:
		'-------------------------------------------------------------------------------

		Public Shared Function GetUserBoxCount(ByVal strUserName As String, ByVal strServerName As String, ByVal objUserBoxList As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CUserBoxList, ByVal blnAuthTypeServer As Boolean) As Integer

			' Counts boxes whose attribute is Private or PrivateAndPublic and whose creator name
			' equals strUserName. Under server authentication the box's ServerName must also
			' match, so two users with the same name on different servers are counted apart.
			Dim intBoxCount As Integer = 0

			For Each objBoxInfo As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo In objUserBoxList
				If objBoxInfo.ComInf.BoxAttribute.Attribute = "Private" Or objBoxInfo.ComInf.BoxAttribute.Attribute = "PrivateAndPublic" Then
					If objBoxInfo.CreateInf.UserName = strUserName Then
						If blnAuthTypeServer Then
							If objBoxInfo.ServerName = strServerName Then
								intBoxCount += 1
							End If
						Else
							intBoxCount += 1
						End If
					End If
				End If
			Next

			Return intBoxCount

		End Function

		'-------------------------------------------------------------------------------
		'	機能	:	ユーザー編集に許可するPublicBox数を作成する
		'	返り値		:
		'	機能説明	:
		'	備考	:
		'-------------------------------------------------------------------------------

		Public Shared Function GetPublicBoxCount(ByVal objUserBoxList As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CUserBoxList, ByVal blnAuthTypeServer As Boolean) As Integer

			' Only boxes whose attribute is exactly "Public" are counted. PrivateAndPublic boxes
			' are counted by GetUserBoxCount instead.
			Dim intBoxCount As Integer = 0

			For Each objBoxInfo As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo In objUserBoxList
				If objBoxInfo.ComInf.BoxAttribute.Attribute = "Public" Then
					intBoxCount += 1
				End If
			Next

			Return intBoxCount

		End Function


		'-------------------------------------------------------------------------------
		'	機能	:	ReferLevel用の「閲覧権限付与グループ」を作成する
		'	返り値	:	なし
		'	機能説明	:	ReferLevel用の「閲覧権限付与グループ」を作成する（初期設定）
		'	備考	:	
		'-------------------------------------------------------------------------------

		Public Shared Sub InitReferGroupList(ByVal objUserInfo As CUserInfo)

			' A missing list is created first, so the Count test below never reads Nothing.
			If objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList Is Nothing Then
				objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList = New DataObjectV719.Device.UserAuth.Parameter.CUserReferGroupCollection()
			End If

			' Only an empty list is filled, with 20 groups numbered "1" to "20". A list that
			' already has entries is left as it is, even if it holds fewer than 20.
			If objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Count = 0 Then

				For intIdx As Integer = 1 To 20
					Dim objDataNew As New DataObjectV719.Device.UserAuth.Parameter.CUserReferLicenceGroup
					objDataNew.ReferGroupNo = intIdx.ToString
					objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(objDataNew)
				Next

			End If

		End Sub

		'-------------------------------------------------------------------------------
		'	機能	:	ICカード番号が重複するかチェックする
		'	返り値	:	True: 重複、False: 正常
		'	機能説明	:	ICカード番号とカード種別が一致する場合、重複フラグをTrueにする
		'	備考	:
		'-------------------------------------------------------------------------------

		Public Shared Function IsDuplicate_IcCard(ByVal objUserInfo As CUserInfo, ByVal intListIndex As Integer, ByVal objUserDataCollection As CUserInfoCollection, ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean

			' Only non-deleted users with card authentication take part, and intListIndex is
			' skipped. A match needs non-empty AuthData equal to the candidate's and the same
			' CardType. No ToUpper is applied here, unlike in Validator and the overload below.
			Dim blnIsDuplicate As Boolean = False

			For intIdx As Integer = 0 To objUserDataCollection.Count - 1
				If intIdx <> intListIndex Then
					If objUserDataCollection.Item(intIdx).IsDeleted = True Then
						Continue For
					ElseIf objUserDataCollection.Item(intIdx).UserAuthData.DeviceAuthMethod = "CardAuth" Then
						'Nop
					Else
						Continue For
					End If

					'Icカード撫号
					If objUserDataCollection.Item(intIdx).UserAuthData.AuthData <> "" AndAlso objUserDataCollection.Item(intIdx).UserAuthData.AuthData = objUserInfo.UserAuthData.AuthData _
						   AndAlso objUserDataCollection.Item(intIdx).UserAuthData.CardType = objUserInfo.UserAuthData.CardType Then

						blnIsDuplicate = True
						Exit For

					End If
				End If
			Next
			Return blnIsDuplicate

		End Function
		'-------------------------------------------------------------------------------
		'	機能	:	ユーザが重複する場合ICカード番号をクリアする
		'	返り値	:	True: 重複、False: 正常
		'	機能説明	:	ICカード番号が一致する場合、ICカード番号を削除する
		'	備考	:
		'-------------------------------------------------------------------------------

		Public Shared Function IsDuplicate_IcCard(ByVal objFromData As CUserInfoCollection, ByRef objToData As CUserInfoCollection, ByRef DeviceAuthMethod As String) As Boolean

			' Compares every source user with every target user, with DeviceAuthMethod applied to
			' all pairs. When the data is non-empty, the same apart from letter case and of the
			' same card type, and the target is not deleted, the source's AuthData is cleared. It
			' returns True if any card was cleared.
			Dim blnIsDuplicate As Boolean = False
			Dim i As Integer
			For intIdx As Integer = 0 To objFromData.Count - 1
				For i = 0 To objToData.Count - 1
					If objToData.Item(i).IsDeleted = False AndAlso DeviceAuthMethod = "CardAuth" AndAlso objFromData.Item(intIdx).UserAuthData.AuthData <> "" AndAlso objFromData.Item(intIdx).UserAuthData.AuthData.ToUpper = objToData.Item(i).UserAuthData.AuthData.ToUpper AndAlso objFromData.Item(intIdx).UserAuthData.CardType = objToData.Item(i).UserAuthData.CardType Then
						blnIsDuplicate = True
						' After clearing, the source AuthData is "", so it fails the non-empty
						' test for the remaining targets and is cleared at most once.
						objFromData.Item(intIdx).UserAuthData.AuthData = ""
					End If
				Next
			Next
			Return blnIsDuplicate

		End Function
		''' <summary>
		''' Turns group-based reference rights into a single reference level for each user with a
		''' ReferLicence and a group list. Group mode and every enabled group entry are switched
		''' off. The level then comes from the largest possible level found among the enabled
		''' groups.
		''' </summary>
		Public Shared Sub updateForReffer(ByVal objUserInfoList As DataObjectV719.Device.UserAuth.CUserInfoCollection, ByVal objReferLicenceSetting As DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceSetting)
			Dim _enableItem As Integer = 0
			Dim _possibleLevel As Integer = 0
			Dim _currentLevel As Integer = 0
			Dim _tempMax As Integer = 0
			For Each objUserInfo As DataObjectV719.Device.UserAuth.CUserInfo In objUserInfoList
				' The And short-circuit makes sure ReferGroupSetting is read only after
				' ReferLicence has been seen to be non-null.
				If CType(objUserInfo.AuthUserSetting.ReferLicence, Object) IsNot Nothing AndAlso CType(objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList, Object) IsNot Nothing Then
					'Limit level 
					_enableItem = 0
					_possibleLevel = 0
					_currentLevel = 0
					_tempMax = 0
					'ReferLevel
					If objUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.IsEnableReferLevel Then
						_enableItem += 2
					End If
					'Style
					If objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.IsEnableReferGroup Then
						_enableItem += 1
					End If
					objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.IsEnableReferGroup = False
					'Check current Limit Level
					For idx As Integer = 0 To objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Count - 1
						If objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList(idx).IsEnable Then
							objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList(idx).IsEnable = False
							If IsNumeric(objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList(idx).ReferGroupNo) Then
								Dim refferGroup As Integer = Convert.ToInt32(objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList(idx).ReferGroupNo)
								If objReferLicenceSetting.ReferLicenceGroupList.Count >= refferGroup AndAlso
									IsNumeric(objReferLicenceSetting.ReferLicenceGroupList(idx).ReferPossibleLevel) = True Then
									'Get LimitLevel from Device setting
									_possibleLevel = Convert.ToInt32(objReferLicenceSetting.ReferLicenceGroupList(idx).ReferPossibleLevel)
									'Save Maxlevel for validate ReferLevel fied
									If _tempMax < _possibleLevel Then
										_tempMax = _possibleLevel
									End If
								End If
							End If
						End If
					Next
					'Check limit level
					If _enableItem = 1 Then
						objUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.IsEnableReferLevel = True
						objUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel = Convert.ToString(_tempMax)
					ElseIf _enableItem = 3 Then
						If IsNumeric(objUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel) Then
							_currentLevel = Convert.ToInt32(objUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel) 'Get current Reference Level
							If _tempMax < _currentLevel Then
								_tempMax = _currentLevel
							End If
						End If
						objUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel = Convert.ToString(_tempMax)
					End If
				End If
			Next
		End Sub
		''' <summary>
		''' Inside this class, this private IsNumeric is used instead of the Visual Basic one.
		''' Double.TryParse uses the current culture, so "12" and "1.5" are accepted, "" and Nothing
		''' are not, and "1,000" is accepted where the comma is the group separator.
		''' </summary>
		Private Shared Function IsNumeric(ByVal sCheck As String) As Boolean
			Dim i As Double = 0.0
			Return Double.TryParse(sCheck, i)
		End Function

	End Class

End Namespace
