Namespace My.Resources
	
	Partial Friend Module Resources
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpUserAuthData_rdoDoRestoreAuthData_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreStartPane" & _
						"l_grpUserAuthData_rdoDoRestoreAuthData_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpUserAuthData_rdoNotRestoreAuthData() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreStartPane" & _
						"l_grpUserAuthData_rdoNotRestoreAuthData", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpUserAuthData_rdoNotRestoreAuthData_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreStartPane" & _
						"l_grpUserAuthData_rdoNotRestoreAuthData_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_lblDescription() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreStartPane" & _
						"l_lblDescription", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnBack_Acs() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pn" & _
						"lFooter_No_btnBack_Acs", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnBack_Acs_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pn" & _
						"lFooter_No_btnBack_Acs_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnCancel() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pn" & _
						"lFooter_No_btnCancel", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnCancel_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pn" & _
						"lFooter_No_btnCancel_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnNext_Acs() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pn" & _
						"lFooter_No_btnNext_Acs", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnNext_Acs_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pn" & _
						"lFooter_No_btnNext_Acs_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_LinkLabel1() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pn" & _
						"lFooter_No_LinkLabel1", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_LinkLabel1_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pn" & _
						"lFooter_No_LinkLabel1_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlHeader_No_lblProcess_No() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pn" & _
						"lHeader_No_lblProcess_No", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlHeader_No_lblTitle_No() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pn" & _
						"lHeader_No_lblTitle_No", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_btnBack_AcsD() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_btnBack_AcsD", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_btnCancel_AcsD() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_btnCancel_AcsD", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_btnComplete_AcsD_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_btnComplete_AcsD_Tool" & _
						"Tip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_btnNext_AcsD() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_btnNext_AcsD", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_Title_ErrorPosition() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_Title_ErrorPosition", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_Title_Restore() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_Title_Restore", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_Title_Restoring() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_Title_Restoring", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_Title_WizardComplete() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_Title_WizardComplete", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_TrackCount() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_TrackCount", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_UserCount() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_UserCount", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_WarningMsg_CanRestoreAuthDevice() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_WarningMsg_CanRestore" & _
						"AuthDevice", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_WarningMsg_CanRestoreReferLicence() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_WarningMsg_CanRestore" & _
						"ReferLicence", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_WarningMsg_CanRestoreUserAuthData() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_WarningMsg_CanRestore" & _
						"UserAuthData", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_WarningMsg_DeviceAuthMethod() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_WarningMsg_DeviceAuthM" & _
						"ethod", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_WarningMsg_SecurityLevel() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_AuthRestore_WarningMsg_SecurityLeve" & _
						"l", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_btnBack_AcsD() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_btnBack_AcsD", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_btnCancel_AcsD() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_btnCancel_AcsD", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_btnNext_AcsD() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_btnNext_AcsD", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSelectModePanel_grpBoxOption() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSele" & _
						"ctModePanel_grpBoxOption", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSelectModePanel_grpBoxOption_rdoBoxChgPublic() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSele" & _
						"ctModePanel_grpBoxOption_rdoBoxChgPublic", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSelectModePanel_grpBoxOption_rdoBoxChgPublic_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSele" & _
						"ctModePanel_grpBoxOption_rdoBoxChgPublic_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSelectModePanel_grpBoxOption_rdoBoxDelete() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSele" & _
						"ctModePanel_grpBoxOption_rdoBoxDelete", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSelectModePanel_grpBoxOption_rdoBoxDelete_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSele" & _
						"ctModePanel_grpBoxOption_rdoBoxDelete_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSelectModePanel_lblAuthMode() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSele" & _
						"ctModePanel_lblAuthMode", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSelectModePanel_lblAuthMode_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSele" & _
						"ctModePanel_lblAuthMode_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSelectModePanel_lblListView_Acs() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSele" & _
						"ctModePanel_lblListView_Acs", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSelectModePanel_lblListView_Acs_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSele" & _
						"ctModePanel_lblListView_Acs_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeStartPanel_lblDescription() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeStart" & _
						"Panel_lblDescription", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeStartPanel_lblDescription_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeStart" & _
						"Panel_lblDescription_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpTrack", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackAfter() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpTrack_lblTrackAfter", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackAfter_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpTrack_lblTrackAfter_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackAfterCount_No() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpTrack_lblTrackAfterCount_No", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackAfterCount_No_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpTrack_lblTrackAfterCount_No_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackBefore() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpTrack_lblTrackBefore", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackBefore_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpTrack_lblTrackBefore_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackBeforeCount_No() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpTrack_lblTrackBeforeCount_No", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackBeforeCount_No_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpTrack_lblTrackBeforeCount_No_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackCountRange_No() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpTrack_lblTrackCountRange_No", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackCountRange_No_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpTrack_lblTrackCountRange_No_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpUser", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserAfter() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpUser_lblUserAfter", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserAfter_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpUser_lblUserAfter_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserAfterCount_No() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpUser_lblUserAfterCount_No", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserAfterCount_No_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpUser_lblUserAfterCount_No_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserBefore() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpUser_lblUserBefore", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserBefore_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpUser_lblUserBefore_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserBeforeCount_No() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpUser_lblUserBeforeCount_No", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserBeforeCount_No_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpUser_lblUserBeforeCount_No_ToolTip", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserCountRange_No() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpUser_lblUserCountRange_No", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserCountRange_No_ToolTip() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAs" & _
						"signPanel_grpUser_lblUserCountRange_No_ToolTip", resourceCulture)
			End Get
		End Property
	End Module
End Namespace
