Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserBeforeCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssi" & _
                        "gnPanel_grpUser_lblUserBeforeCount_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserCountRange_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssi" & _
                        "gnPanel_grpUser_lblUserCountRange_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserCountRange_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssi" & _
                        "gnPanel_grpUser_lblUserCountRange_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_Label1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssi" & _
                        "gnPanel_Label1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_Label1_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssi" & _
                        "gnPanel_Label1_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblMaxEntry() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssi" & _
                        "gnPanel_lblMaxEntry", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblMaxEntry_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssi" & _
                        "gnPanel_lblMaxEntry_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblMaxEntryCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssi" & _
                        "gnPanel_lblMaxEntryCount_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblMaxEntryCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssi" & _
                        "gnPanel_lblMaxEntryCount_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserCountSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssi" & _
                        "gnPanel_lblUserCountSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserCountSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssi" & _
                        "gnPanel_lblUserCountSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserMaxValue_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssi" & _
                        "gnPanel_lblUserMaxValue_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserMaxValue_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssi" & _
                        "gnPanel_lblUserMaxValue_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserMinValue_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssi" & _
                        "gnPanel_lblUserMinValue_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserMinValue_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssi" & _
                        "gnPanel_lblUserMinValue_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCompletePanel_btnLog_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCom" & _
                        "pletePanel_btnLog_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCompletePanel_btnLog_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCom" & _
                        "pletePanel_btnLog_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCompletePanel_lblResult_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCom" & _
                        "pletePanel_lblResult_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCompletePanel_lblResult_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCom" & _
                        "pletePanel_lblResult_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCompletePanel_pnlResult_Label3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCom" & _
                        "pletePanel_pnlResult_Label3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCompletePanel_pnlResult_Label3_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCom" & _
                        "pletePanel_pnlResult_Label3_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCompletePanel_pnlResult_lblAuthMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCom" & _
                        "pletePanel_pnlResult_lblAuthMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCompletePanel_pnlResult_lblAuthMode_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCom" & _
                        "pletePanel_pnlResult_lblAuthMode_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteProgressPanel_lblDescription() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteProg" & _
                        "ressPanel_lblDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteProgressPanel_lblDescription_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteProg" & _
                        "ressPanel_lblDescription_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteStartPanel_Label1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteSta" & _
                        "rtPanel_Label1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteStartPanel_Label1_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteSta" & _
                        "rtPanel_Label1_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteStartPanel_Label3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteSta" & _
                        "rtPanel_Label3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteStartPanel_Label3_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteSta" & _
                        "rtPanel_Label3_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteStartPanel_lblAuthMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteSta" & _
                        "rtPanel_lblAuthMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteStartPanel_lblAuthMode_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteSta" & _
                        "rtPanel_lblAuthMode_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteStartPanel_lblBoxDeleteOption() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteSta" & _
                        "rtPanel_lblBoxDeleteOption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ColTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_ColTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No_btnBack_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No" & _
                        "_btnBack_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No_btnBack_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No" & _
                        "_btnBack_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No" & _
                        "_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No" & _
                        "_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No_btnNext_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No" & _
                        "_btnNext_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No_btnNext_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No" & _
                        "_btnNext_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No" & _
                        "_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No" & _
                        "_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlHeader_No_lblProcess_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlHeader_No" & _
                        "_lblProcess_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlHeader_No_lblProcess_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlHeader_No" & _
                        "_lblProcess_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlHeader_No_lblTitle_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlHeader_No" & _
                        "_lblTitle_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlHeader_No_lblTitle_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlHeader_No" & _
                        "_lblTitle_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_Title_SelectNewMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_Title_SelectNewMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_Title_SettingValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_Title_SettingValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_Title_WizardComplete() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_Title_WizardComplete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_Title_WizardStart() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_Title_WizardStart", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_Title_WriteStart() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_Title_WriteStart", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_Title_Writting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeAuthMode_Title_Writting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_btnBack_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_btnBack_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_btnCancel_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_btnCancel_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_btnNext_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_btnNext_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_btnLog_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCom" & _
                        "pletePanel_btnLog_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_btnLog_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCom" & _
                        "pletePanel_btnLog_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_lblResult_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCom" & _
                        "pletePanel_lblResult_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_lblResult_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCom" & _
                        "pletePanel_lblResult_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpTrack() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCom" & _
                        "pletePanel_pnlResult_grpTrack", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpTrack_lblTrackAfter() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCom" & _
                        "pletePanel_pnlResult_grpTrack_lblTrackAfter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpTrack_lblTrackAfter_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCom" & _
                        "pletePanel_pnlResult_grpTrack_lblTrackAfter_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpTrack_lblTrackAfterCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCom" & _
                        "pletePanel_pnlResult_grpTrack_lblTrackAfterCount_No", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
