Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmSha1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpAhAuthAlgorithm_rdoAhAuthAlgorithmSha1_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmSha1_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpAhAuthAlgorithm_rdoAhAuthAlgorithmSha1_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspAuthAlgorithm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmMd5_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspAuthAlgorithm_rdoEspAuthAlgorithmMd5_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmMd5_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspAuthAlgorithm_rdoEspAuthAlgorithmMd5_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmOff_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspAuthAlgorithm_rdoEspAuthAlgorithmOff_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmOff_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspAuthAlgorithm_rdoEspAuthAlgorithmOff_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmSha1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspAuthAlgorithm_rdoEspAuthAlgorithmSha1_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspAuthAlgorithm_rdoEspAuthAlgorithmSha1_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspAuthAlgorithm_rdoEspAuthAlgorithmSha1_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspEncryptionAlgorithm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithm3DesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithm3DesCbc_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithm3DesCbc_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithm3DesCbc_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmAesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmAesCbc_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmAesCbc_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmAesCbc_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmAesCtr_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmAesCtr_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmAesCtr_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmAesCtr_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmDesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmDesCbc_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmDesCbc_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmDesCbc_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmNull_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmNull_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmNull_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmNull_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmOff_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmOff_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmOff_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpEspEncryptionAlgorithm_rdoEspEncryptionAlgorithmOff_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpSecurityProtocol", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolAh_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpSecurityProtocol_rdoSecurityProtocolAh_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolAh_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpSecurityProtocol_rdoSecurityProtocolAh_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolEsp_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpSecurityProtocol_rdoSecurityProtocolEsp_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolEsp_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpSecurityProtocol_rdoSecurityProtocolEsp_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolEspAh_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpSecurityProtocol_rdoSecurityProtocolEspAh_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolEspAh_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpSecurityProtocol_rdoSecurityProtocolEspAh_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolOff_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpSecurityProtocol_rdoSecurityProtocolOff_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpSecurityProtocol_rdoSecurityProtocolOff_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_grpSecurityProtocol_rdoSecurityProtocolOff_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_pnlButtons_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_pnlButtons_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_pnlButtons_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_pnlButtons_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_pnlButtons_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_pnlButtons_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_pnlButtons_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_pnlButtons_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_pnlButtons_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_pnlButtons_lblNecessary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_pnlButtons_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_pnlButtons_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_pnlButtons_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingR"& _ 
                        "do_pnlButtons_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_btnC"& _ 
                        "ancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_btnC"& _ 
                        "ancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_btnOK"& _ 
                        "", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_btnOK"& _ 
                        "_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_chkPerfectForwardSecrecy_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_chkPer"& _ 
                        "fectForwardSecrecy_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_chkPerfectForwardSecrecy_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_chkPer"& _ 
                        "fectForwardSecrecy_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_grpPreSharedKey_lblPreSharedKey_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_grpPre"& _ 
                        "SharedKey_lblPreSharedKey_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_grpPreSharedKey_lblPreSharedKeyString() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_grpPre"& _ 
                        "SharedKey_lblPreSharedKeyString", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_grpPreSharedKey_rdoAscii_Ace() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_grpPre"& _ 
                        "SharedKey_rdoAscii_Ace", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_grpPreSharedKey_rdoHex_Ace() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_grpPre"& _ 
                        "SharedKey_rdoHex_Ace", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_lblAddress_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_lblAd"& _ 
                        "dress_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_lblCapsuleMode_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_lblCa"& _ 
                        "psuleMode_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_lblFromAddress_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_lblFr"& _ 
                        "omAddress_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_lblIpAddress_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_lblIp"& _ 
                        "Address_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_lblIpsecAddrType_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FPfsSetting_lblIp"& _ 
                        "secAddrType_Acs", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
