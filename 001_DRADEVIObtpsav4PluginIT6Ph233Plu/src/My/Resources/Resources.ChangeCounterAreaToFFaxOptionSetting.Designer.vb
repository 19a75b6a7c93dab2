Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackBefore_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackBefore_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackBeforeCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackBeforeCount_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackBeforeCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackBeforeCount_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackCountRange_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackCountRange_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackCountRange_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpTrack_lblTrackCountRange_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserAfter() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserAfter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserAfter_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserAfter_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserAfterCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserAfterCount_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserAfterCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserAfterCount_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserBefore() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserBefore", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserBefore_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserBefore_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserBeforeCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserBeforeCount_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserBeforeCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserBeforeCount_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserCountRange_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserCountRange_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserCountRange_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_grpUser_lblUserCountRange_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_Label1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_Label1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_Label1_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_Label1_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_lblMaxEntry() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_lblMaxEntry", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_lblMaxEntry_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_lblMaxEntry_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_lblMaxEntryCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_lblMaxEntryCount_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_lblMaxEntryCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaWriteStartPanel_lblMaxEntryCount_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnBack_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnBack_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnBack_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnBack_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnNext_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnNext_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnNext_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_btnNext_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_LinkLabel1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_LinkLabel1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_LinkLabel1_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlFooter_No_LinkLabel1_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlHeader_No_lblProcess_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlHeader_No_lblProcess_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlHeader_No_lblProcess_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlHeader_No_lblProcess_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlHeader_No_lblTitle_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlHeader_No_lblTitle_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlHeader_No_lblTitle_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_FWizardMain_pnlHeader_No_lblTitle_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_ChangeCounterAreaWizard() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_ChangeCounterAreaWizard", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_ChangeModeWizard() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_ChangeModeWizard", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_ChengeCounterValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_ChengeCounterValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_Failed() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_Failed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_WizardComplete() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_WizardComplete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_WizardStart() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_WizardStart", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_WriteComplete() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_WriteComplete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_WriteStart() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_WriteStart", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_Writting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_ChangeCounterArea_Title_Writting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect_Label1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect_Label1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect_lblDescription() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect_lblDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FAuthServerSelect_pnlButtons_No_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpDeviceTypeSelect() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpDeviceTypeSelect", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpDeviceTypeSelect_rdoDeviceTypeColor_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpDeviceTypeSelect_rdoDeviceTypeColor_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpDeviceTypeSelect_rdoDeviceTypeColor_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpDeviceTypeSelect_rdoDeviceTypeColor_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpDeviceTypeSelect_rdoDeviceTypeMono_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpDeviceTypeSelect_rdoDeviceTypeMono_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpDeviceTypeSelect_rdoDeviceTypeMono_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpDeviceTypeSelect_rdoDeviceTypeMono_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpSendModeSelect() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpSendModeSelect", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpSendModeSelect_rdoFax_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpSendModeSelect_rdoFax_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpSendModeSelect_rdoFax_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpSendModeSelect_rdoFax_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpSendModeSelect_rdoSipFax_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpSendModeSelect_rdoSipFax_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpSendModeSelect_rdoSipFax_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_grpSendModeSelect_rdoSipFax_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_lblDescription() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_lblDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_pnlButtons_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_Controls_FFaxOptionSetting_pnlButtons_No_btnCancel", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
