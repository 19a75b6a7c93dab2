Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_chkPerfectForwardSecrecy2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_chkPerfe" & _
                        "ctForwardSecrecy2_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_chkPerfectForwardSecrecy2_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_chkPerfe" & _
                        "ctForwardSecrecy2_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffieHellmanGroup() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffi" & _
                        "eHellmanGroup", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffieHellmanGroup_lblPriority_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffi" & _
                        "eHellmanGroup_lblPriority_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffieHellmanGroup_lblPriority2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffi" & _
                        "eHellmanGroup_lblPriority2_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffieHellmanGroup_lblPriority3_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffi" & _
                        "eHellmanGroup_lblPriority3_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffieHellmanGroup_lblPriority4_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffi" & _
                        "eHellmanGroup_lblPriority4_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_txtName_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSetting_txtName_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmMd5_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmMd5_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmMd5_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmMd5_Acs_Tool" & _
                        "Tip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmOff_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmOff_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmOff_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmOff_Acs_Tool" & _
                        "Tip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmSha1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmSha1_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmSha1_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmSha1_Acs_Too" & _
                        "lTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmMd5_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmMd5_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmMd5_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmMd5_Acs_To" & _
                        "olTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmOff_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmOff_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmOff_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmOff_Acs_To" & _
                        "olTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmSha1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmSha1_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmSha1_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmSha1_Acs_T" & _
                        "oolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithm3DesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorit" & _
                        "hm3DesCbc_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithm3DesCbc_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorit" & _
                        "hm3DesCbc_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmAesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorit" & _
                        "hmAesCbc_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmAesCbc_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorit" & _
                        "hmAesCbc_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmAesCtr_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorit" & _
                        "hmAesCtr_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmAesCtr_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorit" & _
                        "hmAesCtr_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmDesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorit" & _
                        "hmDesCbc_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmDesCbc_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorit" & _
                        "hmDesCbc_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmNull_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorit" & _
                        "hmNull_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmNull_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorit" & _
                        "hmNull_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmOff_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorit" & _
                        "hmOff_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmOff_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorit" & _
                        "hmOff_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolAh_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolAh_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolAh_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolAh_Acs_Too" & _
                        "lTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolEsp_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolEsp_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolEsp_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolEsp_Acs_To" & _
                        "olTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolEspAh_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolEspAh_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolEspAh_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolEspAh_Acs_" & _
                        "ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolOff_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolOff_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolOff_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolOff_Acs_Too" & _
                        "lTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_pnlButtons_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_pnlButtons_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_pnlButtons_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_Ipsec_FIpsecSaSettingRdo_pnlButtons_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
