Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_PrefixSuffix_FSingleEdit_pnlButtons_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_PrefixSuffix_" & _
                        "FSingleEdit_pnlButtons_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_PrefixSuffix_FSingleEdit_txtPrefix_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_PrefixSuffix_" & _
                        "FSingleEdit_txtPrefix_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_PrefixSuffix_FSingleEdit_txtPrefix_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_PrefixSuffix_" & _
                        "FSingleEdit_txtPrefix_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_PrefixSuffix_FSingleEdit_txtSuffix_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_PrefixSuffix_" & _
                        "FSingleEdit_txtSuffix_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_PrefixSuffix_FSingleEdit_txtSuffix_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_PrefixSuffix_" & _
                        "FSingleEdit_txtSuffix_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlBottom_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlBottom_btnCancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlBottom_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlBottom_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlBottom_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlBottom_btnOK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlBottom_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlBottom_btnOK_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlBottom_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlBottom_lblNecessary", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlBottom_lblNecessary_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlBottom_lblNecessary_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlBottom_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlBottom_lnkHelp", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlBottom_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlBottom_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlHeader_lblComSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlHeader_lblComSetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlHeader_lblComSetting_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlHeader_lblComSetting_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlHeader_rdoEntryFalse_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlHeader_rdoEntryFalse_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlHeader_rdoEntryFalse_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlHeader_rdoEntryFalse_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlHeader_rdoEntryOn_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlHeader_rdoEntryOn_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlHeader_rdoEntryOn_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlHeader_rdoEntryOn_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_lblTitle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_lblDeta"& _ 
                        "il", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_rdoData1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_rdoData"& _ 
                        "1_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_rdoData1_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_rdoData"& _ 
                        "1_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_rdoData2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_rdoData"& _ 
                        "2_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_rdoData2_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_rdoData"& _ 
                        "2_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlECM_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlECM_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlECM_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlECM_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlECM_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlECM_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_lblTitleName_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_lblTitleName_Acs_ToolTip" & _ 
                        "", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_txtItem_lblSupplement_To"& _ 
                        "olTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_btnSelect_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_btnSelect_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_btnSelect_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_btnSelect_Acs_Too"& _ 
                        "lTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_btnUnSelect_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_btnUnSelect_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_btnUnSelect_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_btnUnSelect_Acs_T"& _ 
                        "oolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblData() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblData", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblData_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblData_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblNumber() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblNumber", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblNumber_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblNumber_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblTitle_Acs_Tool"& _ 
                        "Tip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnBrowse_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnBrowse_AcsD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnSelect_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnSelect_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnSelect_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnSelect_Acs_ToolT"& _ 
                        "ip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnUnSelect_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnUnSelect_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnUnSelect_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnUnSelect_Acs_Too"& _ 
                        "lTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblData() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblData", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblData_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Det"& _ 
                        "ail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblData_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
