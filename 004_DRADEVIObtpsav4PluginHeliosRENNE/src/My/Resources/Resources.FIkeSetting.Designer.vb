Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_txtDataTill_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFiltering" &
                        "RejectionRange5_txtDataTill_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_IPFiltering_MfpRejectionSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_IPFiltering_MfpRejectionSetting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_bntAddTem" &
                        "plate_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_bntAddTem" &
                        "plate_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_btnSelect" &
                        "Template_AcsD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_btnSelect" &
                        "Template_AcsD_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_btnCancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_btnOK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_btnOK_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lblAuthenticationAlgorithm_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_lblAuthenticationAlgorithm_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lblEffectiveTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_lblEffectiveTime_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lblEncryptionAlgorithm_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_lblEncryptionAlgorithm_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lblItem_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_lblItem_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lblMode_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_lblMode_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_lblNecessary", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_lnkHelp", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_pnlButtons_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_pnlButtons_btnCancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_pnlButtons_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_pnlButtons_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_pnlButtons_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_pnlButtons_btnOK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_pnlButtons_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_pnlButtons_btnOK_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_pnlButtons_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_pnlButtons_lblNecessary", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_pnlButtons_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_pnlButtons_lnkHelp", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_pnlButtons_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_pnlButtons_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_rdoAggressiveMode_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_rdoAggressiveMode_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_rdoAggressiveMode_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_rdoAggressiveMode_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_rdoMainMode_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_rdoMainMode_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_rdoMainMode_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_rdoMainMode_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke1_lblDiffieHellmanGroup_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke1_lblDiff" &
                        "ieHellmanGroup_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke2_lblPriority1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke2_lblPrio" &
                        "rity1_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke2_lblPriority2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke2_lblPrio" &
                        "rity2_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke2_lblPriority3_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke2_lblPrio" &
                        "rity3_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke2_lblPriority4_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke2_lblPrio" &
                        "rity4_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEncryptionAlgorithmInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEncryptionAlgorithmInfo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEncryptionAlgorithmInfo_lblAesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEncryptionAlgorithmInfo_lblAes" &
                        "Cbc_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEncryptionAlgorithmInfo_lblDes3Cbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEncryptionAlgorithmInfo_lblDes" &
                        "3Cbc_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEncryptionAlgorithmInfo_lblDesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEncryptionAlgorithmInfo_lblDes" &
                        "Cbc_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEspAuthAlgorithmInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEspAuthAlgorithmInfo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEspAuthAlgorithmInfo_lblAesXcbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEspAuthAlgorithmInfo_lblAesXcb" &
                        "c_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEspAuthAlgorithmInfo_lblMd5_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEspAuthAlgorithmInfo_lblMd5_Ac" &
                        "s", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEspAuthAlgorithmInfo_lblSha1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEspAuthAlgorithmInfo_lblSha1_A" &
                        "cs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEspAuthAlgorithmInfo_lblSha2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEspAuthAlgorithmInfo_lblSha2_A" &
                        "cs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_txtEffectiveTime_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSetting_txtEffectiveTime_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSettingRdo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSettingRdo_btnCancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSettingRdo_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSettingRdo_btnOK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSe" &
                        "tting_Network_Ipsec_FIkeSettingRdo_btnOK_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
