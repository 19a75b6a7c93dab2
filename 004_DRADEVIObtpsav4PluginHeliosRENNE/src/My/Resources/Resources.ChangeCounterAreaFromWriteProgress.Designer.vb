Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteProgressPanel_lblDescription() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteProgressPanel_lblDescription", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteProgressPanel_lblDescription_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteProgressPanel_lblDescription_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackAfter() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackAfter" & _
                        "", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackAfter_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackAfter" & _
                        "_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackAfterCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackAfter" & _
                        "Count_No", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackAfterCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackAfter" & _
                        "Count_No_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackBefore() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackBefor" & _
                        "e", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackBefore_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackBefor" & _
                        "e_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackBeforeCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackBefor" & _
                        "eCount_No", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackBeforeCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackBefor" & _
                        "eCount_No_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackCountRange_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackCountRa" & _
                        "nge_No", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackCountRange_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackCountRa" & _
                        "nge_No_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserAfter() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserAfter", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserAfter_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserAfter_T" & _
                        "oolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserAfterCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserAfterCoun" & _
                        "t_No", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserAfterCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserAfterCoun" & _
                        "t_No_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserBefore() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserBefore" & _
                        "", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserBefore_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserBefore_" & _
                        "ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserBeforeCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserBeforeCou" & _
                        "nt_No", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserBeforeCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserBeforeCou" & _
                        "nt_No_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserCountRange_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserCountRang" & _
                        "e_No", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserCountRange_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserCountRang" & _
                        "e_No_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_Label1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_Label1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_Label1_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_Label1_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_lblMaxEntry() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_lblMaxEntry", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_lblMaxEntry_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_lblMaxEntry_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_lblMaxEntryCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_lblMaxEntryCount_No", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_lblMaxEntryCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_lblMaxEntryCount_No_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnBack_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnBack_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnBack_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnBack_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnCancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnNext_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnNext_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnNext_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnNext_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_LinkLabel1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_LinkLabel1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_LinkLabel1_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_LinkLabel1_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlHeader_No_lblProcess_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlHeader_No_lblProcess_No", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlHeader_No_lblProcess_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlHeader_No_lblProcess_No_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlHeader_No_lblTitle_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlHeader_No_lblTitle_No", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlHeader_No_lblTitle_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlHeader_No_lblTitle_No_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_ChangeCounterAreaWizard() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_ChangeCounterAreaWizard", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_ChangeModeWizard() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_ChangeModeWizard", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_ChengeCounterValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_ChengeCounterValue", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_Failed() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_Failed", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_WizardComplete() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_WizardComplete", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_WizardStart() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_WizardStart", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_WriteComplete() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_WriteComplete", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_WriteStart() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_WriteStart", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_Writting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_ChangeCounterArea_Title_Writting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect_Label1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect_Label1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect_lblDescription() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect_lblDescription", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_btnCancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_btnOK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_btnOK_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_lnkHelp", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FFaxOptionSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FFaxOptionSetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FFaxOptionSetting_grpDeviceTypeSelect() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_Controls_FFaxOptionSetting_grpDeviceTypeSelect", resourceCulture)
            End Get
        End Property
        
    End Module
End Namespace
