Imports DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.AuthDeviceControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v2.Plugin


Namespace GUI.Main
''' <summary>
''' Stateless helper with only Shared members. Every method writes straight into the menu items of
''' the FDeviceView it is given, so the last assignment to an item decides its state. Calls made
''' later in a pass can override earlier ones.
''' </summary>
Public Class CMenu

	'========================================================================================
	' Method		: Public Shared Function SetMenuEnabled(frmDeviceView As FDeviceView, ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, objDevice As CDevice) As Boolean
	' Content		: SetMenuEnabled
	' Argument		: frmDeviceView As FDeviceView - form instance
	'				: ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType - current select category
	' Return		: Boolean - True:sucsess False:fail
	'========================================================================================
	Public Shared Function SetMenuEnabled(ByVal frmDeviceView As FDeviceView, ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, ByVal objDevice As CDevice) As Boolean
		' The top-level File and Edit menus are always enabled. Only their items are switched.
		frmDeviceView.mnuFile.Enabled = True
		frmDeviceView.mnuEdit.Enabled = True

		' File items are set before Edit items. The two passes write disjoint menu items except
		' through SetButtonsEnabled, which only the Edit pass calls.
		SetFileMenuEnabled(frmDeviceView, objCurrentFunction, objDevice)
		SetEditMenuEnabled(frmDeviceView, objCurrentFunction, objDevice)

		' Always True, whatever the menu states end up being.
		Return True
	End Function
	'========================================================================================
	' Method		: Private Shared Function SetFileMenuEnabled(frmDeviceView As FDeviceView, ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As Boolean
	' Content		: SetFileMenuEnabled
	' Argument		: frmDeviceView As FDeviceView - form instance
	'				: ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType - current select category
	' Return		: Boolean - True:sucsess False:fail
	'========================================================================================
	Private Shared Function SetFileMenuEnabled(ByVal frmDeviceView As FDeviceView, ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, ByVal objDevice As CDevice) As Boolean
		'----------------------------------
		' Import menu & Export menu
		'----------------------------------
		Dim blnImportEnabled As Boolean = False
		Dim blnExportEnabled As Boolean = False
		'Call Comapre Availability Sub to check menu enabled flag
		SetImportExportMenuEnabled(frmDeviceView, objCurrentFunction, objDevice, _
						blnImportEnabled, blnExportEnabled)
		'Load From Device menu
		frmDeviceView.mnuLoadFromDevice.Enabled = True
		'FILE Import menu
		frmDeviceView.mnuFileImport.Enabled = blnImportEnabled
		'FILE Export menu
		frmDeviceView.mnuFileExport.Enabled = blnExportEnabled
		'Close menu
		frmDeviceView.mnuFileClose.Enabled = True
		'Auth Restore
		If (frmDeviceView.TargetDeviceManagementInfo.IsLocalFileManagement = False) Then
			If (SetAuthRestoreEnabled(frmDeviceView, objCurrentFunction, objDevice)) Then
				frmDeviceView.mnuAuthRestore.Enabled = True
			Else
				frmDeviceView.mnuAuthRestore.Enabled = False
			End If
		Else
			frmDeviceView.mnuAuthRestore.Enabled = False
		End If


		' mnuLoadFromDevice and mnuFileClose are set True just above, so this result is always
		' True. mnuWriteToDevice is read here in whatever state other code gave it.
		SetFileMenuEnabled = frmDeviceView.mnuLoadFromDevice.Enabled Or _
							frmDeviceView.mnuWriteToDevice.Enabled Or _
							frmDeviceView.mnuFileImport.Enabled Or _
							frmDeviceView.mnuFileExport.Enabled Or _
							frmDeviceView.mnuFileClose.Enabled

	End Function
	'========================================================================================
	' Method		: Private Shared Function SetEditMenuEnabled(frmDeviceView As FDeviceView, ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As Boolean
	' Content		: SetEditMenuEnabled
	' Argument		: frmDeviceView As FDeviceView - form instance
	'				: ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType - current select category
	' Return		: Boolean - True:sucsess False:fail
	'========================================================================================
	Private Shared Function SetEditMenuEnabled(ByVal frmDeviceView As FDeviceView, ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, ByVal objDevice As CDevice) As Boolean
		Select Case objCurrentFunction
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthAccountType
				' The lines after SetButtonsEnabled only switch items off. They must stay after
				' that call so they are not overwritten by it.
				frmDeviceView.SetButtonsEnabled()

				frmDeviceView.mnuEditSearch.Enabled = False
				frmDeviceView.mnuEditSetDefault.Enabled = False

			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserType
				frmDeviceView.SetButtonsEnabled()

				frmDeviceView.mnuEditSearch.Enabled = False
				frmDeviceView.mnuEditSetDefault.Enabled = False

			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserTypeVLAN
				frmDeviceView.SetButtonsEnabled()

				frmDeviceView.mnuEditSearch.Enabled = False
				frmDeviceView.mnuEditSetDefault.Enabled = False

			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN, _
				CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupTypeVLAN, _
				CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramTypeVLAN
				frmDeviceView.SetButtonsEnabled()

				frmDeviceView.mnuEditAdd.Enabled = False
				frmDeviceView.mnuListColumnSetting.Enabled = False
				frmDeviceView.mnuEditSetDefault.Enabled = False


			' Main address list nodes get the same edit restrictions as their VLAN counterparts
			' above.
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType, _
				CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupType, _
				CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramType
				frmDeviceView.SetButtonsEnabled()

				frmDeviceView.mnuEditAdd.Enabled = False
				frmDeviceView.mnuListColumnSetting.Enabled = False
				frmDeviceView.mnuEditSetDefault.Enabled = False

			' Title, text and page name nodes still keep Set Default. The prefix/suffix node below
			' disables it too.
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressTitleType, _
				CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressTextType, _
				CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressPageName
				frmDeviceView.SetButtonsEnabled()

				frmDeviceView.mnuEditAdd.Enabled = False
				frmDeviceView.mnuListColumnSetting.Enabled = False
				frmDeviceView.mnuEditCopy.Enabled = False
				frmDeviceView.mnuEditPaste.Enabled = False
				frmDeviceView.mnuEditSearch.Enabled = False

			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressPrefixSuffixType
				frmDeviceView.SetButtonsEnabled()

				frmDeviceView.mnuEditAdd.Enabled = False
				frmDeviceView.mnuListColumnSetting.Enabled = False
				frmDeviceView.mnuEditCopy.Enabled = False
				frmDeviceView.mnuEditPaste.Enabled = False
				frmDeviceView.mnuEditSearch.Enabled = False
				frmDeviceView.mnuEditSetDefault.Enabled = False

			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthModeServerType
				frmDeviceView.SetButtonsEnabled()

				frmDeviceView.mnuEditAdd.Enabled = False
				frmDeviceView.mnuListColumnSetting.Enabled = False
				frmDeviceView.mnuEditCopy.Enabled = False
				frmDeviceView.mnuEditPaste.Enabled = False
				frmDeviceView.mnuEditSearch.Enabled = False
			' No edit item is touched for this node. Each one keeps the state from the previous
			' pass.
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthModeServerDetailType

			' Unlisted nodes skip SetButtonsEnabled and disable every edit item.
			Case Else
				frmDeviceView.mnuEditAdd.Enabled = False
				frmDeviceView.mnuEditModify.Enabled = False
				frmDeviceView.mnuEditRemove.Enabled = False
				frmDeviceView.mnuListColumnSetting.Enabled = False
				frmDeviceView.mnuEditCopy.Enabled = False
				frmDeviceView.mnuEditPaste.Enabled = False
				frmDeviceView.mnuEditSearch.Enabled = False
				frmDeviceView.mnuEditSetDefault.Enabled = False

		End Select

		' These four run for every node, AuthModeServerDetailType included, so the settings menus
		' are always recomputed.
		frmDeviceView.mnuSettingLimit.Enabled = SetLimitSettingEnabled(frmDeviceView, objCurrentFunction)
		frmDeviceView.mnuClearCounter.Enabled = SetCounterClearEnabled(frmDeviceView, objCurrentFunction)
		' This reads DeviceDataVLAN regardless of VLAN state, so objDevice must carry VLAN data
		' before a menu refresh.
		frmDeviceView.mnuAuthSetting.Enabled = SetAuthSettingEnabled(frmDeviceView, objCurrentFunction, objDevice)
		frmDeviceView.mnuAbbrSetting.Enabled = SetAbbrSettingEnabled(frmDeviceView, objCurrentFunction)

		' SetMenuEnabled discards this result. It reports only whether any edit item ended up
		' enabled.
		Return frmDeviceView.mnuEditAdd.Enabled Or _
					frmDeviceView.mnuEditModify.Enabled Or _
					frmDeviceView.mnuEditRemove.Enabled Or _
					frmDeviceView.mnuListColumnSetting.Enabled Or _
					frmDeviceView.mnuEditCopy.Enabled Or _
					frmDeviceView.mnuEditPaste.Enabled Or _
					frmDeviceView.mnuEditSearch.Enabled Or _
					frmDeviceView.mnuEditSetDefault.Enabled
	End Function
	'========================================================================================
	' Method		: Private Shared Sub SetImportExportMenuEnabled()
	' Content		: Set Import Menu & Export Menu Enabled
	' Argument		: 
	' Return		: 
	'========================================================================================
	Private Shared Sub SetImportExportMenuEnabled(ByVal frmDeviceView As FDeviceView, _
										ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, _
										ByVal objDevice As CDevice, _
										ByRef blnImportEnabled As Boolean, _
										ByRef blnExportEnabled As Boolean)
		Dim objDeviceData As Device.CDeviceData
		Dim blnTrackImport As Boolean = Nothing				' Track Read enable
		Dim blnTrackExport As Boolean = Nothing				' Track Write enable
		Dim blnTrackLDAPImport As Boolean = Nothing			' Track LDAP Read enable
		Dim blnUserImport As Boolean = Nothing				' User Read enable
		Dim blnUserExport As Boolean = Nothing				' User Write enable
		Dim blnAbbrImport As Boolean = Nothing				' Abbr Read enable
		Dim blnAbbrExport As Boolean = Nothing				' Abbr Write enable
		Dim blnFileAllExprot As Boolean = Nothing
		'===================================
		' Member
		'===================================
		objDeviceData = objDevice.DeviceData

		blnTrackImport = False
		blnTrackExport = False
		blnTrackLDAPImport = False
		blnUserImport = False
		blnUserExport = False
		blnAbbrImport = False
		blnAbbrExport = False
		blnFileAllExprot = False

		'------------------------------
		' File All Export enabled judge
		'------------------------------
		EnabledFileAllExport(frmDeviceView, objDevice, blnFileAllExprot)

		' blnFileAllExprot is computed before this Select because every branch, Case Else
		' included, uses it for Export to All Setting.
		Select Case objCurrentFunction
			' Account node: file import and track export come from the track counts. The three
			' LDAP-related imports share blnTrackLDAPImport, and every card import is off.
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthAccountType
				'--------------------
				' Track Import Enabled
				'--------------------
				EnabledTrackImport(frmDeviceView, objDeviceData, _
									blnTrackImport, _
									blnTrackExport, _
									blnTrackLDAPImport)
				'Import from File menu
				frmDeviceView.mnuFileImportFromFile.Enabled = blnTrackImport
				'Import from ICCardFile menu
				frmDeviceView.mnuFileImportFromICCardFile.Enabled = False
				'Import from Hid ICCardFile menu
				frmDeviceView.mnuFileImportFromHidICCardFile.Enabled = False
				'Import from ICCardFileSerial menu
				frmDeviceView.mnuFileImportFromICCardFileSerial.Enabled = False
				'Import from LDAP Server menu
				frmDeviceView.mnuFileImportFromLDAP.Enabled = blnTrackLDAPImport
				'Import from DeviceMemory menu
				frmDeviceView.mnuFileImportFromDevice.Enabled = blnTrackLDAPImport
				'Import from All Setting File menu
				frmDeviceView.mnuFileImportFromFileAll.Enabled = False
				'Import from old Device Version File menu
				frmDeviceView.mnuFileImportFromOldDeviceFile.Enabled = blnTrackLDAPImport
				'Import from RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileImportRtua.Enabled = False
				'Export to File menu
				frmDeviceView.mnuFileExportTrack.Enabled = blnTrackExport
				'Export to RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileExportRtua.Enabled = False
				'Export to User File menu
				frmDeviceView.mnuFileExportUser.Enabled = False
				'Export to Address File menu
				frmDeviceView.mnuFileExportAddress.Enabled = False
				'Export to All Setting menu
				frmDeviceView.mnuFileExportAll.Enabled = blnFileAllExprot

			' Main user node: file import and LDAP import share blnUserImport. The card imports
			' are decided per device type below.
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserType
				'--------------------
				' User Import Enabled
				'--------------------
				EnabledUserImport( _
									objDeviceData, _
									blnUserImport, _
									blnUserExport)
				'Import from File menu
				frmDeviceView.mnuFileImportFromFile.Enabled = blnUserImport
				'Import LDAP
				frmDeviceView.mnuFileImportFromLDAP.Enabled = blnUserImport
				'Import from ICCardFile menu
				frmDeviceView.mnuFileImportFromICCardFile.Enabled = EnabledICCardFileImportForMifareOrTypeA(objDeviceData)
				'Import from ICCardFileSerial menu
				frmDeviceView.mnuFileImportFromICCardFileSerial.Enabled = EnabledmnuFileImportFromICCardFile(objDeviceData, frmDeviceView)
				'Import from HidICCardFile menu
				frmDeviceView.mnuFileImportFromHidICCardFile.Enabled = EnabledHidICCardFileImport(objDeviceData)

				'-- Import From Wrapper --
				Dim blnAuthEnabled As Boolean = False
				Dim blnCardAuthEnabled As Boolean = False
				' One entry user is enough. The loop does not stop early, so its cost grows with
				' the size of the collection.
				For Each objUserInfo As Device.UserAuth.CUserInfo In objDeviceData.Authentication.UserCollection
					If objUserInfo.IsEntry() Then
						blnCardAuthEnabled = True
					End If
				Next
				' Rtua import needs both conditions: at least one user with IsEntry, and an
				' available IC or HID card import path. Without entry users it stays off, even
				' with card authentication configured.
				If EnabledICCardFileImport(objDeviceData) OrElse _
				EnabledHidICCardFileImport(objDeviceData) Then
					blnAuthEnabled = True
				End If
				' Rtua and the three card imports set above can still be cleared by the PKI mode
				' block that follows. That block must stay after these assignments to have the
				' last word.
				frmDeviceView.mnuFileImportRtua.Enabled = blnCardAuthEnabled And blnAuthEnabled

				Dim blnUserExportRtua As Boolean = False
				' Rtua export is offered only when some card, HID or biometric import path exists.
				' It then mirrors blnUserExport, so edits or errors in the user collection also
				' block it.
				If EnabledICCardFileImport(objDeviceData) Or _
					EnabledHidICCardFileImport(objDeviceData) Or _
					EnabledBiometricFileImport(objDeviceData) Then
					blnUserExportRtua = blnUserExport
				End If


				'---------
				'Pki Mode
				'---------
				If objDeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode = True Then
					'Import from ICCardFile menu
					frmDeviceView.mnuFileImportFromICCardFile.Enabled = False
					'Import from ICCardFileSerial menu
					frmDeviceView.mnuFileImportFromICCardFileSerial.Enabled = False
					'Import from Hid ICCardFile menu
					frmDeviceView.mnuFileImportFromHidICCardFile.Enabled = False
					'Import from RegisteredTableUserAuthentication File menu
					frmDeviceView.mnuFileImportRtua.Enabled = False

				End If

				'Import from DeviceMemory menu
				frmDeviceView.mnuFileImportFromDevice.Enabled = False
				'Import from All Setting File menu
				frmDeviceView.mnuFileImportFromFileAll.Enabled = False
				'Import from old Device Version File menu
				frmDeviceView.mnuFileImportFromOldDeviceFile.Enabled = False

				'Export to File menu
				frmDeviceView.mnuFileExportTrack.Enabled = False
				'Export to RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileExportRtua.Enabled = blnUserExportRtua
				'Export to User File menu
				frmDeviceView.mnuFileExportUser.Enabled = blnUserExport
				'Export to Address File menu
				frmDeviceView.mnuFileExportAddress.Enabled = False
				'Export to All Setting menu
				frmDeviceView.mnuFileExportAll.Enabled = blnFileAllExprot

			' VLAN user node: counts and card checks read DeviceDataVLAN instead of the main
			' DeviceData.
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserTypeVLAN
				'--------------------
				' User Import Enabled
				'--------------------
				EnabledUserImportVLAN( _
									objDevice.DeviceDataVLAN, _
									blnUserImport, _
									blnUserExport)
				'Import from File menu
				frmDeviceView.mnuFileImportFromFile.Enabled = blnUserImport
				'Import LDAP
				frmDeviceView.mnuFileImportFromLDAP.Enabled = blnUserImport
				'Import from ICCardFile menu
				frmDeviceView.mnuFileImportFromICCardFile.Enabled = EnabledICCardFileImportForMifareOrTypeA(objDevice.DeviceDataVLAN)
				'Import from ICCardFileSerial menu
				frmDeviceView.mnuFileImportFromICCardFileSerial.Enabled = EnabledmnuFileImportFromICCardFile(objDevice.DeviceDataVLAN, frmDeviceView)
				'Import from HidICCardFile menu
				frmDeviceView.mnuFileImportFromHidICCardFile.Enabled = EnabledHidICCardFileImport(objDevice.DeviceDataVLAN)

				'-- Import From Wrapper --
				Dim blnAuthEnabled2 As Boolean = False
				Dim blnCardAuthEnabled2 As Boolean = False
				For Each objUserInfo As Device.UserAuth.CUserInfo In objDevice.DeviceDataVLAN.Authentication.UserCollection
					If objUserInfo.IsEntry() Then
						blnCardAuthEnabled2 = True
					End If
				Next
				If EnabledICCardFileImport(objDevice.DeviceDataVLAN) OrElse _
				EnabledHidICCardFileImport(objDevice.DeviceDataVLAN) Then
					blnAuthEnabled2 = True
				End If
				' Same Rtua rule as on the main user node, evaluated on DeviceDataVLAN.
				frmDeviceView.mnuFileImportRtua.Enabled = blnCardAuthEnabled2 And blnAuthEnabled2

				Dim blnUserExportRtua2 As Boolean = False
				' Rtua export for the VLAN node mirrors blnUserExport computed from the VLAN data.
				If EnabledICCardFileImport(objDevice.DeviceDataVLAN) Or _
					EnabledHidICCardFileImport(objDevice.DeviceDataVLAN) Or _
					EnabledBiometricFileImport(objDevice.DeviceDataVLAN) Then
					blnUserExportRtua2 = blnUserExport
				End If


				'---------
				'Pki Mode
				'---------
				If objDeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode = True Then
					'Import from ICCardFile menu
					frmDeviceView.mnuFileImportFromICCardFile.Enabled = False
					'Import from ICCardFileSerial menu
					frmDeviceView.mnuFileImportFromICCardFileSerial.Enabled = False
					'Import from Hid ICCardFile menu
					frmDeviceView.mnuFileImportFromHidICCardFile.Enabled = False
					'Import from RegisteredTableUserAuthentication File menu
					frmDeviceView.mnuFileImportRtua.Enabled = False
				End If

				'Import from DeviceMemory menu
				frmDeviceView.mnuFileImportFromDevice.Enabled = False
				'Import from All Setting File menu
				frmDeviceView.mnuFileImportFromFileAll.Enabled = False
				'Import from old Device Version File menu
				frmDeviceView.mnuFileImportFromOldDeviceFile.Enabled = False

				'Export to File menu
				frmDeviceView.mnuFileExportTrack.Enabled = False
				'Export to RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileExportRtua.Enabled = blnUserExportRtua2
				'Export to User File menu
				frmDeviceView.mnuFileExportUser.Enabled = blnUserExport
				'Export to Address File menu
				frmDeviceView.mnuFileExportAddress.Enabled = False
				'Export to All Setting menu
				frmDeviceView.mnuFileExportAll.Enabled = blnFileAllExprot

			' VLAN address root: only the All Setting import is available. Every per-category
			' import and export is off.
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressRootTypeVLAN
				'Import from File menu
				frmDeviceView.mnuFileImportFromFile.Enabled = False
				'Import from ICCardFile menu
				frmDeviceView.mnuFileImportFromICCardFile.Enabled = False
				'Import from ICCardFileSerial menu
				frmDeviceView.mnuFileImportFromICCardFileSerial.Enabled = False
				'Import from Hid ICCardFile menu
				frmDeviceView.mnuFileImportFromHidICCardFile.Enabled = False
				'Import from LDAP Server menu
				frmDeviceView.mnuFileImportFromLDAP.Enabled = False
				'Import from DeviceMemory menu
				frmDeviceView.mnuFileImportFromDevice.Enabled = False
				'Import from All Setting File menu
				frmDeviceView.mnuFileImportFromFileAll.Enabled = True
				'Import from old Device Version File menu
				frmDeviceView.mnuFileImportFromOldDeviceFile.Enabled = False
				'Import from RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileImportRtua.Enabled = False
				'Export to File menu
				frmDeviceView.mnuFileExportTrack.Enabled = False
				'Export to RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileExportRtua.Enabled = False
				'Export to User File menu
				frmDeviceView.mnuFileExportUser.Enabled = False
				'Export to Address File menu
				frmDeviceView.mnuFileExportAddress.Enabled = False
				'Export to All Setting menu
				frmDeviceView.mnuFileExportAll.Enabled = blnFileAllExprot


			' VLAN speed dial node: counts come from DeviceDataVLAN. All Setting import is always
			' on, while LDAP, device memory and old device file imports follow blnAbbrImport.
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN
				'------------------------
				' Abbr Import/Export Enabled
				'------------------------
				EnabledAbbrImport(objDevice.DeviceDataVLAN, _
									blnAbbrImport, _
									blnAbbrExport)
				' The file, LDAP, device memory and old device file imports all share the single
				' abbreviation import flag.
				frmDeviceView.mnuFileImportFromFile.Enabled = blnAbbrImport
				'Import LDAP
				frmDeviceView.mnuFileImportFromLDAP.Enabled = blnAbbrImport
				'Import from ICCardFile menu
				frmDeviceView.mnuFileImportFromICCardFile.Enabled = False
				'Import from ICCardFileSerial menu
				frmDeviceView.mnuFileImportFromICCardFileSerial.Enabled = False
				'Import from Hid ICCardFile menu
				frmDeviceView.mnuFileImportFromHidICCardFile.Enabled = False
				'Import from DeviceMemory menu
				frmDeviceView.mnuFileImportFromDevice.Enabled = blnAbbrImport
				'Import from All Setting File menu
				frmDeviceView.mnuFileImportFromFileAll.Enabled = True
				'Import from old Device Version File menu
				frmDeviceView.mnuFileImportFromOldDeviceFile.Enabled = blnAbbrImport
				'Import from RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileImportRtua.Enabled = False
				'Export to File menu
				frmDeviceView.mnuFileExportTrack.Enabled = False
				'Export to RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileExportRtua.Enabled = False
				'Export to User File menu
				frmDeviceView.mnuFileExportUser.Enabled = False
				'Export to Address File menu
				frmDeviceView.mnuFileExportAddress.Enabled = blnAbbrExport
				'Export to All Setting menu
				frmDeviceView.mnuFileExportAll.Enabled = blnFileAllExprot

			' VLAN group node offers no per-category import or export, only All Setting import
			' and, when allowed, All Setting export.
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupTypeVLAN
				'Import from File menu
				frmDeviceView.mnuFileImportFromFile.Enabled = False
				'Import LDAP
				frmDeviceView.mnuFileImportFromLDAP.Enabled = False
				'Import from ICCardFile menu
				frmDeviceView.mnuFileImportFromICCardFile.Enabled = False
				'Import from ICCardFileSerial menu
				frmDeviceView.mnuFileImportFromICCardFileSerial.Enabled = False
				'Import from Hid ICCardFile menu
				frmDeviceView.mnuFileImportFromHidICCardFile.Enabled = False
				'Import from DeviceMemory menu
				frmDeviceView.mnuFileImportFromDevice.Enabled = False
				'Import from All Setting File menu
				frmDeviceView.mnuFileImportFromFileAll.Enabled = True
				'Import from old Device Version File menu
				frmDeviceView.mnuFileImportFromOldDeviceFile.Enabled = False
				'Import from RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileImportRtua.Enabled = False
				'Export to File menu
				frmDeviceView.mnuFileExportTrack.Enabled = False
				'Export to RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileExportRtua.Enabled = False
				'Export to User File menu
				frmDeviceView.mnuFileExportUser.Enabled = False
				'Export to Address File menu
				frmDeviceView.mnuFileExportAddress.Enabled = False
				'Export to All Setting menu
				frmDeviceView.mnuFileExportAll.Enabled = blnFileAllExprot

			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramTypeVLAN
				'Import from File menu
				frmDeviceView.mnuFileImportFromFile.Enabled = False
				'Import LDAP
				frmDeviceView.mnuFileImportFromLDAP.Enabled = False
				'Import from ICCardFile menu
				frmDeviceView.mnuFileImportFromICCardFile.Enabled = False
				'Import from ICCardFileSerial menu
				frmDeviceView.mnuFileImportFromICCardFileSerial.Enabled = False
				'Import from Hid ICCardFile menu
				frmDeviceView.mnuFileImportFromHidICCardFile.Enabled = False
				'Import from DeviceMemory menu
				frmDeviceView.mnuFileImportFromDevice.Enabled = False
				'Import from All Setting File menu
				frmDeviceView.mnuFileImportFromFileAll.Enabled = True
				'Import from old Device Version File menu
				frmDeviceView.mnuFileImportFromOldDeviceFile.Enabled = False
				'Import from RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileImportRtua.Enabled = False
				'Export to File menu
				frmDeviceView.mnuFileExportTrack.Enabled = False
				'Export to RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileExportRtua.Enabled = False
				'Export to User File menu
				frmDeviceView.mnuFileExportUser.Enabled = False
				'Export to Address File menu
				frmDeviceView.mnuFileExportAddress.Enabled = False
				'Export to All Setting menu
				frmDeviceView.mnuFileExportAll.Enabled = blnFileAllExprot

			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressRootType

				'Import from File menu
				frmDeviceView.mnuFileImportFromFile.Enabled = False
				'Import from ICCardFile menu
				frmDeviceView.mnuFileImportFromICCardFile.Enabled = False
				'Import from ICCardFileSerial menu
				frmDeviceView.mnuFileImportFromICCardFileSerial.Enabled = False
				'Import from Hid ICCardFile menu
				frmDeviceView.mnuFileImportFromHidICCardFile.Enabled = False
				'Import from LDAP Server menu
				frmDeviceView.mnuFileImportFromLDAP.Enabled = False
				'Import from DeviceMemory menu
				frmDeviceView.mnuFileImportFromDevice.Enabled = False
				'Import from All Setting File menu
				frmDeviceView.mnuFileImportFromFileAll.Enabled = True
				'Import from old Device Version File menu
				frmDeviceView.mnuFileImportFromOldDeviceFile.Enabled = False
				'Import from RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileImportRtua.Enabled = False
				'Export to File menu
				frmDeviceView.mnuFileExportTrack.Enabled = False
				'Export to RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileExportRtua.Enabled = False
				'Export to User File menu
				frmDeviceView.mnuFileExportUser.Enabled = False
				'Export to Address File menu
				frmDeviceView.mnuFileExportAddress.Enabled = False
				'Export to All Setting menu
				frmDeviceView.mnuFileExportAll.Enabled = blnFileAllExprot


			' Main speed dial node: the same rules as the VLAN speed dial node, evaluated on the
			' main DeviceData.
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType
				'-------------------------
				' Abbr Import/Export Enabled
				'--------------------------
				EnabledAbbrImport(objDeviceData, _
									blnAbbrImport, _
									blnAbbrExport)

				frmDeviceView.mnuFileImportFromFile.Enabled = blnAbbrImport
				'Import LDAP
				frmDeviceView.mnuFileImportFromLDAP.Enabled = blnAbbrImport
				'Import from ICCardFile menu
				frmDeviceView.mnuFileImportFromICCardFile.Enabled = False
				'Import from ICCardFileSerial menu
				frmDeviceView.mnuFileImportFromICCardFileSerial.Enabled = False
				'Import from Hid ICCardFile menu
				frmDeviceView.mnuFileImportFromHidICCardFile.Enabled = False
				'Import from DeviceMemory menu
				frmDeviceView.mnuFileImportFromDevice.Enabled = blnAbbrImport
				'Import from All Setting File menu
				frmDeviceView.mnuFileImportFromFileAll.Enabled = True
				'Import from old Device Version File menu
				frmDeviceView.mnuFileImportFromOldDeviceFile.Enabled = blnAbbrImport
				'Import from RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileImportRtua.Enabled = False
				'Export to File menu
				frmDeviceView.mnuFileExportTrack.Enabled = False
				'Export to RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileExportRtua.Enabled = False
				'Export to User File menu
				frmDeviceView.mnuFileExportUser.Enabled = False
				'Export to Address File menu
				frmDeviceView.mnuFileExportAddress.Enabled = blnAbbrExport
				'Export to All Setting menu
				frmDeviceView.mnuFileExportAll.Enabled = blnFileAllExprot


			' Group and program nodes offer only the All Setting entries, so the parent Import and
			' Export menus end up disabled.
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupType
				'Import from File menu
				frmDeviceView.mnuFileImportFromFile.Enabled = False
				'Import LDAP
				frmDeviceView.mnuFileImportFromLDAP.Enabled = False
				'Import from ICCardFile menu
				frmDeviceView.mnuFileImportFromICCardFile.Enabled = False
				'Import from ICCardFileSerial menu
				frmDeviceView.mnuFileImportFromICCardFileSerial.Enabled = False
				'Import from Hid ICCardFile menu
				frmDeviceView.mnuFileImportFromHidICCardFile.Enabled = False
				'Import from DeviceMemory menu
				frmDeviceView.mnuFileImportFromDevice.Enabled = False
				'Import from All Setting File menu
				frmDeviceView.mnuFileImportFromFileAll.Enabled = True
				'Import from old Device Version File menu
				frmDeviceView.mnuFileImportFromOldDeviceFile.Enabled = False
				'Import from RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileImportRtua.Enabled = False
				'Export to File menu
				frmDeviceView.mnuFileExportTrack.Enabled = False
				'Export to RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileExportRtua.Enabled = False
				'Export to User File menu
				frmDeviceView.mnuFileExportUser.Enabled = False
				'Export to Address File menu
				frmDeviceView.mnuFileExportAddress.Enabled = False
				'Export to All Setting menu
				frmDeviceView.mnuFileExportAll.Enabled = blnFileAllExprot
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramType
				'Import from File menu
				frmDeviceView.mnuFileImportFromFile.Enabled = False
				'Import LDAP
				frmDeviceView.mnuFileImportFromLDAP.Enabled = False
				'Import from ICCardFile menu
				frmDeviceView.mnuFileImportFromICCardFile.Enabled = False
				'Import from ICCardFileSerial menu
				frmDeviceView.mnuFileImportFromICCardFileSerial.Enabled = False
				'Import from Hid ICCardFile menu
				frmDeviceView.mnuFileImportFromHidICCardFile.Enabled = False
				'Import from DeviceMemory menu
				frmDeviceView.mnuFileImportFromDevice.Enabled = False
				'Import from All Setting File menu
				frmDeviceView.mnuFileImportFromFileAll.Enabled = True
				'Import from old Device Version File menu
				frmDeviceView.mnuFileImportFromOldDeviceFile.Enabled = False
				'Import from RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileImportRtua.Enabled = False
				'Export to File menu
				frmDeviceView.mnuFileExportTrack.Enabled = False
				'Export to RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileExportRtua.Enabled = False
				'Export to User File menu
				frmDeviceView.mnuFileExportUser.Enabled = False
				'Export to Address File menu
				frmDeviceView.mnuFileExportAddress.Enabled = False
				'Export to All Setting menu
				frmDeviceView.mnuFileExportAll.Enabled = blnFileAllExprot

			' Every other node disables all imports, including All Setting. Export to All Setting
			' is still driven by blnFileAllExprot.
			Case Else
				'Import from File menu
				frmDeviceView.mnuFileImportFromFile.Enabled = False
				'Import LDAP
				frmDeviceView.mnuFileImportFromLDAP.Enabled = False
				'Import from ICCardFile menu
				frmDeviceView.mnuFileImportFromICCardFile.Enabled = False
				'Import from ICCardFileSerial menu
				frmDeviceView.mnuFileImportFromICCardFileSerial.Enabled = False
				'Import from Hid ICCardFile menu
				frmDeviceView.mnuFileImportFromHidICCardFile.Enabled = False
				'Import from DeviceMemory menu
				frmDeviceView.mnuFileImportFromDevice.Enabled = False
				'Import from All Setting File menu
				frmDeviceView.mnuFileImportFromFileAll.Enabled = False
				'Import from old Device Version File menu
				frmDeviceView.mnuFileImportFromOldDeviceFile.Enabled = False
				'Import from RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileImportRtua.Enabled = False
				'Export to File menu
				frmDeviceView.mnuFileExportTrack.Enabled = False
				'Export to RegisteredTableUserAuthentication File menu
				frmDeviceView.mnuFileExportRtua.Enabled = False
				'Export to User File menu
				frmDeviceView.mnuFileExportUser.Enabled = False
				'Export to Address File menu
				frmDeviceView.mnuFileExportAddress.Enabled = False
				'Export to All Setting menu
				frmDeviceView.mnuFileExportAll.Enabled = blnFileAllExprot

		End Select
		' The All Setting entries (mnuFileImportFromFileAll and mnuFileExportAll) are left out of
		' both sums. On their own they never enable the parent Import or Export menu. On address
		' group or program nodes, for example, Import stays disabled although its All Setting
		' child is True.
		blnImportEnabled = frmDeviceView.mnuFileImportFromFile.Enabled Or _
										frmDeviceView.mnuFileImportFromLDAP.Enabled Or _
										frmDeviceView.mnuFileImportFromDevice.Enabled Or _
										frmDeviceView.mnuFileImportFromICCardFile.Enabled OrElse _
										frmDeviceView.mnuFileImportFromICCardFileSerial.Enabled OrElse _
										frmDeviceView.mnuFileImportFromHidICCardFile.Enabled OrElse _
										frmDeviceView.mnuFileImportFromOldDeviceFile.Enabled OrElse _
										frmDeviceView.mnuFileImportRtua.Enabled

		' Export is the OR of the four per-category export items only. A node where just
		' blnFileAllExprot is True still yields a disabled Export menu.
		blnExportEnabled = frmDeviceView.mnuFileExportTrack.Enabled Or _
								frmDeviceView.mnuFileExportUser.Enabled Or _
								frmDeviceView.mnuFileExportAddress.Enabled Or _
								frmDeviceView.mnuFileExportRtua.Enabled


	End Sub
	'========================================================================================
	' Method		: Private Shared Sub EnabledTrackImport()
	' Content		: Set Track Import Enabled
	' Argument		: 
	' Return		: 
	'========================================================================================
	Private Shared Sub EnabledTrackImport(ByVal frmDeviceView As FDeviceView, _
										ByVal objDeviceData As Device.CDeviceData, _
										ByRef blnImport As Boolean, _
										ByRef blnExport As Boolean, _
										ByRef blnLDAPImport As Boolean)
		' DataCount fills these four counts by reference. Only the warning and error counts drive
		' the flags below.
		Dim lngCountOK As Integer = 0
		Dim lngCountWarn As Integer = 0
		Dim lngCountErr As Integer = 0
		Dim lngCountDel As Integer = 0

		'Read Collection Count

		Call Utility.CTrack.DataCount(objDeviceData.Authentication, _
											lngCountOK, _
											lngCountWarn, _
											lngCountErr, _
											lngCountDel)

		'Track Import Enabled?
		If lngCountErr > 0 Then
			blnImport = True
		Else
			blnImport = False
		End If

		'Track Export Enabled?
		If lngCountWarn > 0 Then
			blnExport = True
		Else
			blnExport = False
		End If

		''Collection Error?
		If Utility.CTrack.IsError(objDeviceData.Authentication.TrackCollection) Then
			' Any error or unsaved edit in the track collection cancels export. These lines must
			' follow the count-based assignment, because they only clear the flag.
			blnExport = False
		End If
		''Collection Edited?
		If Utility.CTrack.IsEdited(objDeviceData.Authentication.TrackCollection) Then
			blnExport = False
		End If

		'LDAP Import Enabled?
		If blnImport = True Then
			'IF PIN CODE Type Then set disable
			blnLDAPImport = Not (frmDeviceView.IsTrackTypePassword())
		Else
			' LDAP, device memory and old device file imports on the account node all follow this
			' flag. They need file import to be allowed and IsTrackTypePassword to be False.
			blnLDAPImport = False
		End If
	End Sub
	'========================================================================================
	' Method		: Private Shared Sub EnabledUserImport()
	' Content		: Set User Import Enabled
	' Argument		: 
	' Return		: 
	'========================================================================================
	Private Shared Sub EnabledUserImport(ByVal objDeviceData As Device.CDeviceData, _
										ByRef blnImport As Boolean, _
										ByRef blnExport As Boolean)
		Dim lngCountOK As Integer = 0
		Dim lngCountWarn As Integer = 0
		Dim lngCountErr As Integer = 0
		Dim lngCountDel As Integer = 0

		'Read Collection Count

		Call Utility.CUser.DataCount(objDeviceData.Authentication, _
											lngCountOK, _
											lngCountWarn, _
											lngCountErr, _
											lngCountDel)

		'User Import Enabled?
		If lngCountErr > 0 Then
			blnImport = True
		Else
			blnImport = False
		End If


		'User Export Enabled?
		If lngCountWarn > 0 Then
			blnExport = True
		Else
			blnExport = False
		End If

		''Collection Error?
		If Utility.CUser.IsError(objDeviceData.Authentication.UserCollection) Then
			' Errors or unsaved edits in the user collection cancel user export. They do not
			' affect import.
			blnExport = False
		End If

		''Collection Edited?
		If Utility.CUser.IsEdited(objDeviceData.Authentication.UserCollection) Then
			blnExport = False
		End If

		' In "Server" authentication mode, the count-based import decision made above is discarded
		' and recomputed from the server list. An empty list leaves import False.
		If (IsAuthTypeServer(objDeviceData)) Then
			blnImport = False
			Dim blnAfterUserImportErrorOrEdited As Boolean = False
			' Import turns on when at least one entry server is neither edited nor in error. Any
			' server that is edited or in error, whether it is an entry or not, stops the scan and
			' forces import off. Example: a clean entry server followed by an edited non-entry
			' server gives False.
			For lngUserIndex As Integer = 0 To objDeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Count - 1
				'--Entry
				If (objDeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(lngUserIndex).IsEntry() = True) Then
					'Edited
					If (objDeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(lngUserIndex).IsEdited() = True) OrElse _
						(objDeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(lngUserIndex).IsError() = True) Then
						blnAfterUserImportErrorOrEdited = True
						Exit For
					Else
						If (objDeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(lngUserIndex).IsEdited() = False) AndAlso _
							(objDeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(lngUserIndex).IsError() = False) Then
							blnImport = True
						End If
					End If
					'--NoEntry
				Else
					If (objDeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(lngUserIndex).IsError() = True) OrElse _
						(objDeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(lngUserIndex).IsEdited() = True) Then
						blnAfterUserImportErrorOrEdited = True
						Exit For
					End If
				End If
			Next lngUserIndex

			' This check must come after the loop. A dirty server found after a clean one has
			' already set import True, and only this line clears it again.
			If (blnAfterUserImportErrorOrEdited = True) Then
				blnImport = False
			End If
		End If
	End Sub


	Private Shared Sub EnabledUserImportVLAN(ByVal objDeviceData As Device.CDeviceData, _
										ByRef blnImport As Boolean, _
										ByRef blnExport As Boolean)
		Dim lngCountOK As Integer = 0
		Dim lngCountWarn As Integer = 0
		Dim lngCountErr As Integer = 0
		Dim lngCountDel As Integer = 0

		'Read Collection Count

		Call Utility.CUser.DataCountVLAN(objDeviceData.Authentication, _
											lngCountOK, _
											lngCountWarn, _
											lngCountErr, _
											lngCountDel)

		'User Import Enabled?
		If lngCountErr > 0 Then
			blnImport = True
		Else
			blnImport = False
		End If


		'User Export Enabled?
		If lngCountWarn > 0 Then
			blnExport = True
		Else
			blnExport = False
		End If

		''Collection Error?
		If Utility.CUser.IsError(objDeviceData.Authentication.UserCollection) Then
			' VLAN counts come from DataCountVLAN, but the error and edit checks use the same
			' CUser helpers as the main data.
			blnExport = False
		End If

		''Collection Edited?
		If Utility.CUser.IsEdited(objDeviceData.Authentication.UserCollection) Then
			blnExport = False
		End If

		' The same server-list rule as in EnabledUserImport, applied to the VLAN data passed in.
		If (IsAuthTypeServer(objDeviceData)) Then
			blnImport = False
			Dim blnAfterUserImportErrorOrEdited As Boolean = False
			' Exit For stops at the first edited or errored server. Servers later in the list are
			' not inspected once that happens.
			For lngUserIndex As Integer = 0 To objDeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Count - 1
				'--Entry
				If (objDeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(lngUserIndex).IsEntry() = True) Then
					'Edited
					If (objDeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(lngUserIndex).IsEdited() = True) OrElse _
						(objDeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(lngUserIndex).IsError() = True) Then
						blnAfterUserImportErrorOrEdited = True
						Exit For
					Else
						If (objDeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(lngUserIndex).IsEdited() = False) AndAlso _
							(objDeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(lngUserIndex).IsError() = False) Then
							blnImport = True
						End If
					End If
					'--NoEntry
				Else
					If (objDeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(lngUserIndex).IsError() = True) OrElse _
						(objDeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(lngUserIndex).IsEdited() = True) Then
						blnAfterUserImportErrorOrEdited = True
						Exit For
					End If
				End If
			Next lngUserIndex

			If (blnAfterUserImportErrorOrEdited = True) Then
				blnImport = False
			End If
		End If
	End Sub
	'========================================================================================
	' Method		: Private Shared Function IsAuthTypeServer(ByVal objDeviceData As Device.CDeviceData) As Boolean
	' Content		: Judge AuthType
	' Argument		: 
	' Return		: 
	'========================================================================================
	Private Shared Function IsAuthTypeServer(ByVal objDeviceData As Device.CDeviceData) As Boolean
		' Compares against the literal "Server". "DeviceAndExtServer" and "MiddleServer" do not
		' match.
		If objDeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then
			Return True
		End If
		Return False
	End Function
	'========================================================================================
	' Method		: Private Shared Function EnabledICCardFileImport(ByVal objDeviceData As Device.CDeviceData) As Boolean
	' Content		: Set Import Enabled
	' Argument		: 
	' Return		: 
	'========================================================================================
	Private Shared Function EnabledICCardFileImport(ByVal objDeviceData As Device.CDeviceData) As Boolean
		Dim lngCount As Integer = 0
		Dim blnImport As Boolean = False

		'Hid Card?
		If objDeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHid() = True Then
			'Hid 
			Return False
		End If

		' HID readers are rejected just above. A device that reports only IsHidIClass passes that
		' check here, and it can also pass EnabledHidICCardFileImport, so both IC and HID imports
		' may be offered.
		If objDeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer" Then
			Return False
		End If

		'Read Collection Count
		Call CUser.OKDataCount(objDeviceData.Authentication, lngCount)
		'User Import Enabled?
		If objDeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth = True Then
			If lngCount > 0 Then
				blnImport = True
			Else
				blnImport = False
			End If
		Else
			blnImport = False
		End If

		EnabledICCardFileImport = blnImport
	End Function
	'========================================================================================
	' Method		: Private Shared Function EnabledHidICCardFileImport(ByVal objDeviceData As Device.CDeviceData) As Boolean
	' Content		: Set HID IC Card File Import Enabled
	' Argument		: 
	' Return		: 
	'========================================================================================
	Private Shared Function EnabledHidICCardFileImport(ByVal objDeviceData As Device.CDeviceData) As Boolean
		Dim lngCount As Integer = 0

		'Not Hid Card?
		If objDeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHid() <> True AndAlso _
			objDeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHidIClass <> True Then
			' Either HID flag is enough to continue. Both must be False to return here.
			Return False
		End If

		If objDeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer" Then
			Return False

		End If

		'Read Collection Count
		Call CUser.OKDataCount(objDeviceData.Authentication, lngCount)

		'User Import Enabled?
		If objDeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth = True Then
			' HID import requires card authentication on and at least one OK user. Zero users
			' returns False.
			If lngCount > 0 Then
				Return True
			Else
				Return False
			End If
		Else
			Return False
		End If

	End Function

	'Bio ICCardFile Import Enabled
	Private Shared Function EnabledBiometricFileImport(ByVal objDeviceData As Device.CDeviceData) As Boolean
		Dim lngCount As Integer = 0
		'Not Biometric?
		If objDeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsBiometric <> True Then
			' Only biometric devices qualify. The second IsBiometric test below is then always
			' True, so the result depends only on the OK user count.
			Return False
		End If

		Call CUser.OKDataCount(objDeviceData.Authentication, lngCount)

		If objDeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsBiometric = True Then
			If lngCount > 0 Then
				Return True
			Else
				Return False
			End If
		Else
			Return False
		End If

	End Function

	Private Shared Function EnabledmnuFileImportFromICCardFile(ByVal objDeviceData As Device.CDeviceData, ByVal frmDeviceView As FDeviceView) As Boolean
		Dim lngCount As Integer = 0
		' A controller instance is created on every call, before any of the early returns.
		Dim objLib As CAuthDeviceController = CAuthDeviceController.CreateDefaultInstance(False)
		'Not Card Auth?
		If objDeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth <> True Then

			Return False
		End If

		If objDeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer" Then
			Return False
		End If

		Call CUser.OKDataCount(objDeviceData.Authentication, lngCount)
		' Zero OK users disables serial card import, whatever the card configuration is.
		If lngCount < 1 Then

			Return False
		End If


		' A single enabled card type equal to "ExtraCardType_117" is enough to enable the serial
		' import, with no plugin check. With several types, or any other single type, the result
		' depends on the plugin list below.
		If objDeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count = 1 AndAlso "ExtraCardType_117".Equals(objDeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Item(0).CardType) Then
			Return True
		End If

		' Serial import needs at least one authentication plugin reported by the default
		' controller instance. An empty list disables it.
		If 0 >= objLib.AuthPluginList().Count Then
			Return False
		Else
			Return True
		End If

	End Function
	'========================================================================================
	' Method		: Private Shared Sub EnabledAbbrImport()
	' Content		: Set Abbr Import Enabled
	' Argument		: 
	' Return		: 
	'========================================================================================
	Private Shared Sub EnabledAbbrImport(ByVal objDeviceData As Device.CDeviceData, _
										ByRef blnImport As Boolean, _
										ByRef blnExport As Boolean)
		' The count roles differ from EnabledTrackImport and EnabledUserImport. Here import
		' follows lngCountWarn and export follows lngCountOK. Keep this in mind when copying code
		' between these helpers.
		Dim lngCountOK As Integer = 0
		Dim lngCountWarn As Integer = 0
		Dim lngCountErr As Integer = 0

		'Read Collection Count
		Call Utility.CAbbr.DataCount(objDeviceData.Address.AbbrCollection, _
										lngCountOK, _
										lngCountWarn, _
										lngCountErr)

		'Abbr Import Enabled?
		If lngCountWarn > 0 Then
			blnImport = True
		Else
			blnImport = False
		End If

		'Abbr Export Enabled?
		If lngCountOK > 0 Then
			blnExport = True
		Else
			blnExport = False
		End If

		'Collection Error?
		If Utility.CAbbr.IsError(objDeviceData.Address.AbbrCollection) Then
			' Any error or unsaved edit in the abbreviation collection cancels export even when
			' the count allowed it. These checks only ever clear the flag, so they must run after
			' the count assignment.
			blnExport = False
		End If
		'Collection Edited?
		If Utility.CAbbr.IsEdited(objDeviceData.Address.AbbrCollection) Then
			blnExport = False
		End If

	End Sub
	'========================================================================================
	' Method		: Private Shared Function SetLimitSettingEnabled(frmDeviceView As FDeviceView, ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As Boolean
	' Content		: SetLimitSettingEnabled
	' Argument		: frmDeviceView As FDeviceView - form instance
	'				: ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType - current select category
	' Return		: Boolean - True:sucsess False:fail
	'========================================================================================
	Private Shared Function SetLimitSettingEnabled(ByVal frmDeviceView As FDeviceView, ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As Boolean
		'------------------
		' Limit Setting
		'------------------
		Select Case objCurrentFunction
			' Only the main account and user nodes get a limit entry. AuthUserTypeVLAN falls into
			' Case Else and gets none.
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthAccountType
				'Track
				frmDeviceView.mnuSettingLimitTrack.Enabled = True
				'User
				frmDeviceView.mnuSettingLimitUser.Enabled = False

			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserType
				'Track
				frmDeviceView.mnuSettingLimitTrack.Enabled = False
				'User
				frmDeviceView.mnuSettingLimitUser.Enabled = True

			Case Else
				'Track
				frmDeviceView.mnuSettingLimitTrack.Enabled = False
				'User
				frmDeviceView.mnuSettingLimitUser.Enabled = False
		End Select
		' True when either limit entry is enabled, which happens only on the two nodes above.
		SetLimitSettingEnabled = frmDeviceView.mnuSettingLimitTrack.Enabled Or _
										frmDeviceView.mnuSettingLimitUser.Enabled

	End Function
	'========================================================================================
	' Method		: Private Shared Function SetCounterClearEnabled(frmDeviceView As FDeviceView, ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As Boolean
	' Content		: SetCounterClearEnabled
	' Argument		: frmDeviceView As FDeviceView - form instance
	'				: ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType - current select category
	' Return		: Boolean - True:sucsess False:fail
	'========================================================================================
	Private Shared Function SetCounterClearEnabled(ByVal frmDeviceView As FDeviceView, ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As Boolean

		'Counter Clear
		Select Case objCurrentFunction
			' Counter clear follows the same node rule as the limit settings. VLAN user nodes get
			' neither entry.
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthAccountType
				'Track
				frmDeviceView.mnuClearCounterTrack.Enabled = True
				'User
				frmDeviceView.mnuClearCounterUser.Enabled = False
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserType
				'Track
				frmDeviceView.mnuClearCounterTrack.Enabled = False
				'User
				frmDeviceView.mnuClearCounterUser.Enabled = True
			Case Else
				'Track
				frmDeviceView.mnuClearCounterTrack.Enabled = False
				'User
				frmDeviceView.mnuClearCounterUser.Enabled = False
		End Select

		SetCounterClearEnabled = frmDeviceView.mnuClearCounterTrack.Enabled Or _
										frmDeviceView.mnuClearCounterUser.Enabled
	End Function
	'========================================================================================
	' Method		: Private Shared Function SetAuthSettingEnabled(frmDeviceView As FDeviceView, ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As Boolean
	' Content		: SetAuthSettingEnabled
	' Argument		: frmDeviceView As FDeviceView - form instance
	'				: ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType - current select category
	' Return		: Boolean - True:sucsess False:fail
	'========================================================================================
	Private Shared Function SetAuthSettingEnabled(ByVal frmDeviceView As FDeviceView, _
																ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, _
																ByVal objDevice As CDevice) As Boolean
		' Nothing converts to False for a Boolean. Every flag is assigned before it is read.
		Dim blnAuthChangeEnabledDeviceData As Boolean = Nothing
		Dim blnAuthChangeEnabledDeviceDataVLAN As Boolean = Nothing
		Dim blnAuthCounterDivisionChangeEnabledDeviceData As Boolean = Nothing
		Dim blnAuthCounterDivisionChangeEnabledDeviceDataVLAN As Boolean = Nothing

		'blnAuthChangeEnabled Judge
		blnAuthChangeEnabledDeviceData = Not Utility.CAuthSetting.IsEdited(objDevice.DeviceData.Authentication.AuthSetting) AndAlso _
										 Not Utility.CAuthSetting.IsError(objDevice.DeviceData.Authentication.AuthSetting) AndAlso _
										 Not Utility.CTrack.IsEdited(objDevice.DeviceData.Authentication.TrackCollection) AndAlso _
										 Not Utility.CTrack.IsError(objDevice.DeviceData.Authentication.TrackCollection) AndAlso _
										 Not Utility.CUser.IsEdited(objDevice.DeviceData.Authentication.UserCollection) AndAlso _
										 Not Utility.CUser.IsError(objDevice.DeviceData.Authentication.UserCollection) AndAlso _
										 Not Utility.CAuthSetting.IsEditedServerSetting(objDevice.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting) AndAlso _
										 Not Utility.CAuthSetting.IsErrorServerSetting(objDevice.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting)
		' VLAN edits and errors block the main mode change only when the device reports VLAN
		' enabled. Otherwise DeviceDataVLAN is not consulted for the main flag.
		If (objDevice.IsVLANEnable = True) Then
			blnAuthChangeEnabledDeviceData = blnAuthChangeEnabledDeviceData AndAlso _
											 Not Utility.CAuthSetting.IsEdited(objDevice.DeviceDataVLAN.Authentication.AuthSetting) AndAlso _
											 Not Utility.CAuthSetting.IsError(objDevice.DeviceDataVLAN.Authentication.AuthSetting) AndAlso _
											 Not Utility.CTrack.IsEdited(objDevice.DeviceDataVLAN.Authentication.TrackCollection) AndAlso _
											 Not Utility.CTrack.IsError(objDevice.DeviceDataVLAN.Authentication.TrackCollection) AndAlso _
											 Not Utility.CUser.IsEdited(objDevice.DeviceDataVLAN.Authentication.UserCollection) AndAlso _
											 Not Utility.CUser.IsError(objDevice.DeviceDataVLAN.Authentication.UserCollection)
		End If
		' Address collections block the mode change only when the address function is loaded.
		If (frmDeviceView.TargetDeviceManagementInfo.IsLoadFunction(InterfaceDefine.CEnumDefine.EFunction.EFAddress) = True) Then
			blnAuthChangeEnabledDeviceData = blnAuthChangeEnabledDeviceData AndAlso _
												Not Utility.CAbbr.IsError(objDevice.DeviceData.Address.AbbrCollection) AndAlso _
												Not Utility.CAbbr.IsEdited(objDevice.DeviceData.Address.AbbrCollection) AndAlso _
												Not Utility.CGroupAbbr.IsError(objDevice.DeviceData.Address.GroupAbbrCollection) AndAlso _
												Not Utility.CGroupAbbr.IsEdited(objDevice.DeviceData.Address.GroupAbbrCollection) AndAlso _
												Not Utility.CProgramKey.IsEdited(objDevice.DeviceData.Address.ProgramKeyCollection) AndAlso _
												Not Utility.CProgramKey.IsError(objDevice.DeviceData.Address.ProgramKeyCollection)
			If (objDevice.IsVLANEnable = True) Then

				blnAuthChangeEnabledDeviceData = blnAuthChangeEnabledDeviceData AndAlso _
													Not Utility.CAbbr.IsError(objDevice.DeviceDataVLAN.Address.AbbrCollection) AndAlso _
													Not Utility.CAbbr.IsEdited(objDevice.DeviceDataVLAN.Address.AbbrCollection) AndAlso _
													Not Utility.CGroupAbbr.IsError(objDevice.DeviceDataVLAN.Address.GroupAbbrCollection) AndAlso _
													Not Utility.CGroupAbbr.IsEdited(objDevice.DeviceDataVLAN.Address.GroupAbbrCollection) AndAlso _
													Not Utility.CProgramKey.IsEdited(objDevice.DeviceDataVLAN.Address.ProgramKeyCollection) AndAlso _
													Not Utility.CProgramKey.IsError(objDevice.DeviceDataVLAN.Address.ProgramKeyCollection)
			End If
		End If
		' With the admin function loaded, IsAdminModorErr on the form also blocks the mode change.
		If (frmDeviceView.TargetDeviceManagementInfo.IsLoadFunction(InterfaceDefine.CEnumDefine.EFunction.EFAdmin) = True) Then
			blnAuthChangeEnabledDeviceData = blnAuthChangeEnabledDeviceData AndAlso Not frmDeviceView.IsAdminModorErr()
		End If
		'blnAuthCounterDivisionChanged Judge
		blnAuthCounterDivisionChangeEnabledDeviceData = blnAuthChangeEnabledDeviceData AndAlso _
														Utility.CAuthSetting.IsUserAuthAndTrack(objDevice.DeviceData.Authentication.AuthSetting)
		'------------------------------
		' 中継サーバ使用なら許可しない
		'------------------------------
		If objDevice.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "MiddleServer" _
		 OrElse objDevice.DeviceData.Authentication.AuthSetting.AuthMode.IsMiddleServerUse Then
			' A middle server only blocks counter division here. Mode change is handled separately
			' just below.
			blnAuthCounterDivisionChangeEnabledDeviceData = False
		End If

		If ((objDevice.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" _
		  AndAlso objDevice.DeviceData.Authentication.AuthSetting.AuthMode.IsMiddleServerUse)) Then
			' "Server" mode combined with IsMiddleServerUse blocks the mode change itself. Counter
			' division was already cleared by the check above.
			blnAuthChangeEnabledDeviceData = False
		End If
		'--- Function over authentication setting
		If (objDevice.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer") Then
			' Counter division is never allowed in DeviceAndExtServer mode. Only the mode change
			' is subject to the capacity rule.
			blnAuthCounterDivisionChangeEnabledDeviceData = False
			Dim lngAllocation As Integer = 0
			' When ExtServerAllocation does not parse as an Integer, no capacity check runs at
			' all. Counter division is already off, and mode change keeps the value it had before
			' this block.
			If (Integer.TryParse(objDevice.DeviceData.Authentication.AuthSetting.AuthMode.ExtServerAllocation, lngAllocation)) Then
				' Capacity rule for DeviceAndExtServer mode. An allocation above 998 blocks the
				' mode change outright. Otherwise user entries plus track entries plus the
				' allocation must stay below 1000. Example: allocation 500 with 300 users and 199
				' tracks gives 999 and the change stays enabled; one more track gives 1000 and
				' disables it.
				If (lngAllocation > 998) Then
					blnAuthChangeEnabledDeviceData = False
				Else
					Dim lngUserEntryCount As Integer = objDevice.DeviceData.Authentication.UserCollection.GetEntryCount()
					Dim lngTrackEntryCount As Integer = objDevice.DeviceData.Authentication.TrackCollection.GetEntryCount()
					' The comparison is >= and not >, so a total of exactly 1000 already blocks
					' the change.
					If ((lngUserEntryCount + lngTrackEntryCount + lngAllocation) >= 1000) Then
						blnAuthChangeEnabledDeviceData = False
					End If
				End If
			End If
		ElseIf (objDevice.DeviceData.Authentication.AuthSetting.AuthMode.AuthType <> "DeviceAndExtServer") Then
		End If
		'blnAuthChangeEnabled Judge
		blnAuthChangeEnabledDeviceDataVLAN = Not Utility.CAuthSetting.IsEdited(objDevice.DeviceDataVLAN.Authentication.AuthSetting) AndAlso _
										 Not Utility.CAuthSetting.IsError(objDevice.DeviceDataVLAN.Authentication.AuthSetting) AndAlso _
										 Not Utility.CTrack.IsEdited(objDevice.DeviceDataVLAN.Authentication.TrackCollection) AndAlso _
										 Not Utility.CTrack.IsError(objDevice.DeviceDataVLAN.Authentication.TrackCollection) AndAlso _
										 Not Utility.CUser.IsEdited(objDevice.DeviceDataVLAN.Authentication.UserCollection) AndAlso _
										 Not Utility.CUser.IsError(objDevice.DeviceDataVLAN.Authentication.UserCollection)
		' The VLAN flag always combines the VLAN and the main data, whatever IsVLANEnable says.
		' The main flag above takes in VLAN data only when IsVLANEnable is True. So DeviceDataVLAN
		' must not be Nothing here, even on devices without VLAN.
		blnAuthChangeEnabledDeviceDataVLAN = blnAuthChangeEnabledDeviceDataVLAN AndAlso _
										 Not Utility.CAuthSetting.IsEdited(objDevice.DeviceData.Authentication.AuthSetting) AndAlso _
										 Not Utility.CAuthSetting.IsError(objDevice.DeviceData.Authentication.AuthSetting) AndAlso _
										 Not Utility.CTrack.IsEdited(objDevice.DeviceData.Authentication.TrackCollection) AndAlso _
										 Not Utility.CTrack.IsError(objDevice.DeviceData.Authentication.TrackCollection) AndAlso _
										 Not Utility.CUser.IsEdited(objDevice.DeviceData.Authentication.UserCollection) AndAlso _
										 Not Utility.CUser.IsError(objDevice.DeviceData.Authentication.UserCollection) AndAlso _
										 Not Utility.CAuthSetting.IsEditedServerSetting(objDevice.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting) AndAlso _
										 Not Utility.CAuthSetting.IsErrorServerSetting(objDevice.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting)

		If (frmDeviceView.TargetDeviceManagementInfo.IsLoadFunction(InterfaceDefine.CEnumDefine.EFunction.EFAddress) = True) Then
			blnAuthChangeEnabledDeviceDataVLAN = blnAuthChangeEnabledDeviceDataVLAN AndAlso _
												Not Utility.CAbbr.IsError(objDevice.DeviceDataVLAN.Address.AbbrCollection) AndAlso _
												Not Utility.CAbbr.IsEdited(objDevice.DeviceDataVLAN.Address.AbbrCollection) AndAlso _
												Not Utility.CGroupAbbr.IsError(objDevice.DeviceDataVLAN.Address.GroupAbbrCollection) AndAlso _
												Not Utility.CGroupAbbr.IsEdited(objDevice.DeviceDataVLAN.Address.GroupAbbrCollection) AndAlso _
												Not Utility.CProgramKey.IsEdited(objDevice.DeviceDataVLAN.Address.ProgramKeyCollection) AndAlso _
												Not Utility.CProgramKey.IsError(objDevice.DeviceDataVLAN.Address.ProgramKeyCollection)
			blnAuthChangeEnabledDeviceDataVLAN = blnAuthChangeEnabledDeviceDataVLAN AndAlso _
												Not Utility.CAbbr.IsError(objDevice.DeviceData.Address.AbbrCollection) AndAlso _
												Not Utility.CAbbr.IsEdited(objDevice.DeviceData.Address.AbbrCollection) AndAlso _
												Not Utility.CGroupAbbr.IsError(objDevice.DeviceData.Address.GroupAbbrCollection) AndAlso _
												Not Utility.CGroupAbbr.IsEdited(objDevice.DeviceData.Address.GroupAbbrCollection) AndAlso _
												Not Utility.CProgramKey.IsEdited(objDevice.DeviceData.Address.ProgramKeyCollection) AndAlso _
												Not Utility.CProgramKey.IsError(objDevice.DeviceData.Address.ProgramKeyCollection)
		End If
		If (frmDeviceView.TargetDeviceManagementInfo.IsLoadFunction(InterfaceDefine.CEnumDefine.EFunction.EFAdmin) = True) Then
			blnAuthChangeEnabledDeviceDataVLAN = blnAuthChangeEnabledDeviceDataVLAN AndAlso Not frmDeviceView.IsAdminModorErr()
		End If
		'blnAuthCounterDivisionChanged Judge
		blnAuthCounterDivisionChangeEnabledDeviceDataVLAN = blnAuthChangeEnabledDeviceDataVLAN AndAlso _
														Utility.CAuthSetting.IsUserAuthAndTrack(objDevice.DeviceDataVLAN.Authentication.AuthSetting)
		'------------------------------
		' 中継サーバ使用なら許可しない
		'------------------------------
		If objDevice.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "MiddleServer" _
		 OrElse objDevice.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsMiddleServerUse Then
			blnAuthCounterDivisionChangeEnabledDeviceDataVLAN = False
		End If

		If ((objDevice.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "Server" _
		  AndAlso objDevice.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsMiddleServerUse)) Then
			blnAuthChangeEnabledDeviceDataVLAN = False
		End If

		If (objDevice.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer") Then
			blnAuthCounterDivisionChangeEnabledDeviceDataVLAN = False
			' An unparsable VLAN allocation skips the capacity check here too. Only counter
			' division is forced off in that case.
			Dim lngAllocation As Integer = 0
			' The same capacity rule, applied to the VLAN data. Example: allocation 999 disables
			' the change whatever the entry counts are. Allocation 0 with 1000 entries also
			' disables it.
			If (Integer.TryParse(objDevice.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ExtServerAllocation, lngAllocation)) Then
				If (lngAllocation > 998) Then
					blnAuthChangeEnabledDeviceDataVLAN = False
				Else
					Dim lngUserEntryCount As Integer = objDevice.DeviceDataVLAN.Authentication.UserCollection.GetEntryCount()
					Dim lngTrackEntryCount As Integer = objDevice.DeviceDataVLAN.Authentication.TrackCollection.GetEntryCount()
					If ((lngUserEntryCount + lngTrackEntryCount + lngAllocation) >= 1000) Then
						blnAuthChangeEnabledDeviceDataVLAN = False
					End If
				End If
			End If
		ElseIf (objDevice.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType <> "DeviceAndExtServer") Then
		End If

		' Mode change and counter division are offered only on the two authentication root nodes.
		' Each root uses its own flag.
		Select Case objCurrentFunction
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootType
				frmDeviceView.mnuAuthModeChange.Enabled = blnAuthChangeEnabledDeviceData
				frmDeviceView.mnuAuthCounterDivisionChange.Enabled = blnAuthCounterDivisionChangeEnabledDeviceData
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootTypeVLAN
				frmDeviceView.mnuAuthModeChange.Enabled = blnAuthChangeEnabledDeviceDataVLAN
				frmDeviceView.mnuAuthCounterDivisionChange.Enabled = blnAuthCounterDivisionChangeEnabledDeviceDataVLAN

			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthAccountType
				frmDeviceView.mnuAuthModeChange.Enabled = False
				frmDeviceView.mnuAuthCounterDivisionChange.Enabled = False

			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserType
				'User
				frmDeviceView.mnuAuthModeChange.Enabled = False
				'Counter Division
				frmDeviceView.mnuAuthCounterDivisionChange.Enabled = False
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserTypeVLAN
				'User
				frmDeviceView.mnuAuthModeChange.Enabled = False
				'Counter Division
				frmDeviceView.mnuAuthCounterDivisionChange.Enabled = False

			Case Else
				'User
				frmDeviceView.mnuAuthModeChange.Enabled = False
				'Counter Division
				frmDeviceView.mnuAuthCounterDivisionChange.Enabled = False
		End Select

		' True when either authentication setting entry is enabled, which happens only on the two
		' root nodes.
		SetAuthSettingEnabled = frmDeviceView.mnuAuthModeChange.Enabled OrElse _
									frmDeviceView.mnuAuthCounterDivisionChange.Enabled

	End Function

	'========================================================================================
	' Method		: Private Shared Function SetAbbrSettingEnabled(frmDeviceView As FDeviceView, ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As Boolean
	' Content		: SetAbbrSettingEnabled
	' Argument		: frmDeviceView As FDeviceView - form instance
	'				: ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType - current select category
	' Return		: Boolean - True:sucsess False:fail
	'========================================================================================
	Private Shared Function SetAbbrSettingEnabled(ByVal frmDeviceView As FDeviceView, _
																ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As Boolean
		Select Case objCurrentFunction
			' VLAN address nodes and the main address nodes below both enable the clear entry.
			' Title, text, prefix/suffix and page name have no VLAN entry in this list.
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressRootTypeVLAN, _
			CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN, _
			CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupTypeVLAN, _
			CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramTypeVLAN
				frmDeviceView.mnuAddressSettingClear.Enabled = True
			Case Else
				' Address Setting
				Select Case objCurrentFunction
					Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressRootType, _
					CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType, _
					CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupType, _
					CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramType, _
					CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressTitleType, _
					CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressTextType, _
					CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressPrefixSuffixType, _
					CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressPageName
						frmDeviceView.mnuAddressSettingClear.Enabled = True
					Case Else
						' Authentication and other nodes disable address clearing.
						frmDeviceView.mnuAddressSettingClear.Enabled = False
				End Select
		End Select
		SetAbbrSettingEnabled = frmDeviceView.mnuAddressSettingClear.Enabled
	End Function
	'========================================================================================
	' Method		: Private Shared Sub EnabledFileAllExport()
	' Content		: Set All Setting Export Enabled
	' Argument		: 
	' Return		: 
	'========================================================================================
	Private Shared Sub EnabledFileAllExport(ByVal frmDeviceView As FDeviceView, ByVal objDevice As CDevice, ByRef blnExport As Boolean)
		Dim objDeviceData As Device.CDeviceData = objDevice.DeviceData

		' Starts enabled. Each check below can only clear the flag, so the order among them does
		' not matter, and a single error or edit anywhere blocks export.
		blnExport = True
		'Abbr & Group & ProgramKey Abbr
		If (Utility.CAbbr.IsError(objDeviceData.Address.AbbrCollection) = True) Then
			blnExport = False
		End If
		If (Utility.CAbbr.IsEdited(objDeviceData.Address.AbbrCollection) = True) Then
			blnExport = False
		End If
		If (Utility.CGroupAbbr.IsError(objDeviceData.Address.GroupAbbrCollection) = True) Then
			blnExport = False
		End If
		If (Utility.CGroupAbbr.IsEdited(objDeviceData.Address.GroupAbbrCollection) = True) Then
			blnExport = False
		End If
		If (Utility.CProgramKey.IsError(objDeviceData.Address.ProgramKeyCollection) = True) Then
			blnExport = False
		End If
		If (Utility.CProgramKey.IsEdited(objDeviceData.Address.ProgramKeyCollection) = True) Then
			blnExport = False
		End If
		'Track & User
		If (Utility.CTrack.IsError(objDeviceData.Authentication.TrackCollection) = True) Then
			blnExport = False
		End If
		If (Utility.CTrack.IsEdited(objDeviceData.Authentication.TrackCollection) = True) Then
			blnExport = False
		End If
		If (Utility.CUser.IsError(objDeviceData.Authentication.UserCollection) = True) Then
			blnExport = False
		End If
		If (Utility.CUser.IsEdited(objDeviceData.Authentication.UserCollection) = True) Then
			blnExport = False
		End If
		If (Utility.CAuthServerSetting.IsError(objDeviceData.Authentication.AuthSetting.ServerGroupSetting) = True) Then
			blnExport = False
		End If
		If (Utility.CAuthServerSetting.IsEdited(objDeviceData.Authentication.AuthSetting.ServerGroupSetting) = True) Then
			blnExport = False
		End If
		If (Utility.CAuthSetting.IsError(objDeviceData.Authentication.AuthSetting) = True) Then
			blnExport = False
		End If
		If (Utility.CAuthSetting.IsEdited(objDeviceData.Authentication.AuthSetting) = True) Then
			blnExport = False
		End If
		If (Utility.CPrefixSuffix.IsPrefixError(objDeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList) = True) Then
			blnExport = False
		End If
		If (Utility.CPrefixSuffix.IsPrefixEdited(objDeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList) = True) Then
			blnExport = False
		End If
		If (Utility.CPrefixSuffix.IsSuffixError(objDeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList) = True) Then
			blnExport = False
		End If
		If (Utility.CPrefixSuffix.IsSuffixEdited(objDeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList) = True) Then
			blnExport = False
		End If

		If Utility.CSubjectContent.IsContentError(objDeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList) = True Then
			blnExport = False
		End If
		' Content and subject edits are detected by comparing the main PermanentSetting with
		' DeviceDataB02's PermanentSetting. Both objects must be present.
		If (Utility.CSubjectContent.IsContentEdited(objDeviceData.DeviceAdminSetting.PermanentSetting, _
													objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting) = True) Then
			blnExport = False
		End If

		If (Utility.CSubjectContent.IsSubjectError(objDeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList) = True) Then
			blnExport = False
		End If
		If (Utility.CSubjectContent.IsSubjectEdited(objDeviceData.DeviceAdminSetting.PermanentSetting, _
												objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting) = True) Then

			blnExport = False
		End If
		' VLAN data is checked whatever IsVLANEnable says, so DeviceDataVLAN must not be Nothing
		' here.
		If (Utility.CAuthSetting.IsError(objDevice.DeviceDataVLAN.Authentication.AuthSetting) = True) Then
			blnExport = False
		End If
		If (Utility.CAuthSetting.IsEdited(objDevice.DeviceDataVLAN.Authentication.AuthSetting) = True) Then
			blnExport = False
		End If
		If (Utility.CUser.IsError(objDevice.DeviceDataVLAN.Authentication.UserCollection) = True) Then
			blnExport = False
		End If
		If (Utility.CUser.IsEdited(objDevice.DeviceDataVLAN.Authentication.UserCollection) = True) Then
			blnExport = False
		End If
		'Abbr & Group & ProgramKey Abbr
		If (Utility.CAbbr.IsError(objDevice.DeviceDataVLAN.Address.AbbrCollection) = True) Then
			blnExport = False
		End If
		If (Utility.CAbbr.IsEdited(objDevice.DeviceDataVLAN.Address.AbbrCollection) = True) Then
			blnExport = False
		End If
		If (Utility.CGroupAbbr.IsError(objDevice.DeviceDataVLAN.Address.GroupAbbrCollection) = True) Then
			blnExport = False
		End If
		If (Utility.CGroupAbbr.IsEdited(objDevice.DeviceDataVLAN.Address.GroupAbbrCollection) = True) Then
			blnExport = False
		End If
		If (Utility.CProgramKey.IsError(objDevice.DeviceDataVLAN.Address.ProgramKeyCollection) = True) Then
			blnExport = False
		End If
		If (Utility.CProgramKey.IsEdited(objDevice.DeviceDataVLAN.Address.ProgramKeyCollection) = True) Then
			blnExport = False
		End If

		' All Setting export also requires both the authentication and the address functions to be
		' loaded. If either is missing, export is off even with clean data.
		If ((frmDeviceView.TargetDeviceManagementInfo.IsLoadFunction( _
							InterfaceDefine.CEnumDefine.EFunction.EFAuth) = False) OrElse _
				(frmDeviceView.TargetDeviceManagementInfo.IsLoadFunction( _
							InterfaceDefine.CEnumDefine.EFunction.EFAddress) = False)) Then
			blnExport = False
		End If
	End Sub
	'========================================================================================
	' Method		: Private Shared Function SetAuthRestoreEnabled(frmDeviceView As FDeviceView, ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As Boolean
	' Content		: SetAuthRestoreEnabled
	' Argument		: frmDeviceView As FDeviceView - form instance
	'				: ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType - current select category
	' Return		: Boolean - True:sucsess False:fail
	'========================================================================================
	Private Shared Function SetAuthRestoreEnabled(ByVal frmDeviceView As FDeviceView, _
																ByVal objCurrentFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, _
																ByVal objDevice As CDevice) As Boolean
		Dim blnAuthResotreEnabled As Boolean = Nothing


		'blnAuthResotreEnabled Judge
		blnAuthResotreEnabled = Not Utility.CAuthSetting.IsEdited(objDevice.DeviceData.Authentication.AuthSetting) AndAlso _
										 Not Utility.CAuthSetting.IsError(objDevice.DeviceData.Authentication.AuthSetting) AndAlso _
										 Not Utility.CTrack.IsEdited(objDevice.DeviceData.Authentication.TrackCollection) AndAlso _
										 Not Utility.CTrack.IsError(objDevice.DeviceData.Authentication.TrackCollection) AndAlso _
										 Not Utility.CUser.IsEdited(objDevice.DeviceData.Authentication.UserCollection) AndAlso _
										 Not Utility.CUser.IsError(objDevice.DeviceData.Authentication.UserCollection) AndAlso _
										 Not Utility.CAuthSetting.IsEditedServerSetting(objDevice.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting) AndAlso _
										 Not Utility.CAuthSetting.IsErrorServerSetting(objDevice.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting)

		' Address collections count only when the address function is loaded. Otherwise their
		' edits and errors do not block restore.
		If (frmDeviceView.TargetDeviceManagementInfo.IsLoadFunction(InterfaceDefine.CEnumDefine.EFunction.EFAddress) = True) Then
			blnAuthResotreEnabled = blnAuthResotreEnabled AndAlso _
												Not Utility.CAbbr.IsError(objDevice.DeviceData.Address.AbbrCollection) AndAlso _
												Not Utility.CAbbr.IsEdited(objDevice.DeviceData.Address.AbbrCollection) AndAlso _
												Not Utility.CGroupAbbr.IsError(objDevice.DeviceData.Address.GroupAbbrCollection) AndAlso _
												Not Utility.CGroupAbbr.IsEdited(objDevice.DeviceData.Address.GroupAbbrCollection) AndAlso _
												Not Utility.CProgramKey.IsEdited(objDevice.DeviceData.Address.ProgramKeyCollection) AndAlso _
												Not Utility.CProgramKey.IsError(objDevice.DeviceData.Address.ProgramKeyCollection)

		End If
		If (frmDeviceView.TargetDeviceManagementInfo.IsLoadFunction(InterfaceDefine.CEnumDefine.EFunction.EFAdmin) = True) Then
			blnAuthResotreEnabled = blnAuthResotreEnabled AndAlso Not frmDeviceView.IsAdminModorErr()
		End If
		'中継サーバ使用なら不許可に変更
		If objDevice.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "MiddleServer" OrElse _
			objDevice.DeviceData.Authentication.AuthSetting.AuthMode.IsMiddleServerUse Then
			' This assignment forces the flag False, but the later AndAlso terms cannot restore
			' it. Once cleared, restore stays off.
			blnAuthResotreEnabled = False
		End If
		' VLAN authentication and user data must also be clean, whatever IsVLANEnable says.
		' DeviceDataVLAN must not be Nothing.
		blnAuthResotreEnabled = blnAuthResotreEnabled AndAlso _
										 Not Utility.CAuthSetting.IsEdited(objDevice.DeviceDataVLAN.Authentication.AuthSetting) AndAlso _
										 Not Utility.CAuthSetting.IsError(objDevice.DeviceDataVLAN.Authentication.AuthSetting) AndAlso _
										 Not Utility.CUser.IsEdited(objDevice.DeviceDataVLAN.Authentication.UserCollection) AndAlso _
										 Not Utility.CUser.IsError(objDevice.DeviceDataVLAN.Authentication.UserCollection) AndAlso _
										 Not Utility.CAuthSetting.IsEditedServerSetting(objDevice.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting) AndAlso _
										 Not Utility.CAuthSetting.IsErrorServerSetting(objDevice.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting)
		If (frmDeviceView.TargetDeviceManagementInfo.IsLoadFunction(InterfaceDefine.CEnumDefine.EFunction.EFAddress) = True) Then
			blnAuthResotreEnabled = blnAuthResotreEnabled AndAlso _
												Not Utility.CAbbr.IsError(objDevice.DeviceDataVLAN.Address.AbbrCollection) AndAlso _
												Not Utility.CAbbr.IsEdited(objDevice.DeviceDataVLAN.Address.AbbrCollection) AndAlso _
												Not Utility.CGroupAbbr.IsError(objDevice.DeviceDataVLAN.Address.GroupAbbrCollection) AndAlso _
												Not Utility.CGroupAbbr.IsEdited(objDevice.DeviceDataVLAN.Address.GroupAbbrCollection) AndAlso _
												Not Utility.CProgramKey.IsEdited(objDevice.DeviceDataVLAN.Address.ProgramKeyCollection) AndAlso _
												Not Utility.CProgramKey.IsError(objDevice.DeviceDataVLAN.Address.ProgramKeyCollection)
		End If

		If (frmDeviceView.TargetDeviceManagementInfo.IsLoadFunction(InterfaceDefine.CEnumDefine.EFunction.EFAdmin) = True) Then
			blnAuthResotreEnabled = blnAuthResotreEnabled AndAlso Not frmDeviceView.IsAdminModorErr()
		End If

		'中継サーバ使用なら不許可に変更
		If objDevice.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "MiddleServer" OrElse _
			objDevice.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsMiddleServerUse OrElse _
			objDevice.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "MiddleServer" OrElse _
			objDevice.DeviceData.Authentication.AuthSetting.AuthMode.IsMiddleServerUse Then
			' The relay server test covers both data sets. A middle server in either one disables
			' restore.
			blnAuthResotreEnabled = False
		End If
		'blnAuthResotreEnabled Judge
		Select Case objCurrentFunction
			' Besides returning the flag, this Select writes mnuAuthRestore itself. Callers that
			' assign the return value write the same value again.
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootType
				frmDeviceView.mnuAuthRestore.Enabled = blnAuthResotreEnabled
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootTypeVLAN
				frmDeviceView.mnuAuthRestore.Enabled = blnAuthResotreEnabled
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthAccountType
				frmDeviceView.mnuAuthRestore.Enabled = blnAuthResotreEnabled

			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserType
				frmDeviceView.mnuAuthRestore.Enabled = blnAuthResotreEnabled
			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserTypeVLAN
				frmDeviceView.mnuAuthRestore.Enabled = blnAuthResotreEnabled

			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthModeServerType
				frmDeviceView.mnuAuthRestore.Enabled = blnAuthResotreEnabled


			Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthModeServerDetailType
				frmDeviceView.mnuAuthRestore.Enabled = blnAuthResotreEnabled

			' Address nodes and every node not listed above get restore disabled, however clean
			' the data is.
			Case Else
				frmDeviceView.mnuAuthRestore.Enabled = False
		End Select

		SetAuthRestoreEnabled = frmDeviceView.mnuAuthRestore.Enabled
	End Function

	''' <summary>
	''' Unlike EnabledICCardFileImport, this has no HID check. On a HID device it still returns True
	''' when card authentication is on and at least one OK user exists.
	''' </summary>
	Private Shared Function EnabledICCardFileImportForMifareOrTypeA(ByVal objDeviceData As Device.CDeviceData) As Boolean
		Dim lngCount As Integer = 0

		' DeviceAndExtServer mode disables every card-file import helper in this class except the
		' biometric one.
		If objDeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer" Then
			Return False
		End If

		'Read Collection Count
		Call CUser.OKDataCount(objDeviceData.Authentication, lngCount)
		'User Import Enabled?
		If objDeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth = True Then
			If lngCount > 0 Then
				Return True
			Else
				Return False
			End If
		Else
			Return False
		End If
	End Function
End Class
End Namespace
