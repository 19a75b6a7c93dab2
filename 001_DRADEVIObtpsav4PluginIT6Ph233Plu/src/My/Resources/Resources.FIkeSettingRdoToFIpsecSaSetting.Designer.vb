Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithmDesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithmDesCbc_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithmDesCbc_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithmDesCbc_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithmOff_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithmOff_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithmOff_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithmOff_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_lblNecessary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_btnPfs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_btnPfs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_btnPfs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_btnPfs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_btnProtocol() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_btnProtocol", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_btnProtocol_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_btnProtocol_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_btnSa() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_btnSa", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_btnSa_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_btnSa_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_lblAction_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_lblAction_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_lblDetection_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_lblDetection_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_lblName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_lblName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_lblPfs_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_lblPfs_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_lblProtocol_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_lblProtocol_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_lblSa_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_lblSa_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_pnlButtons_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_pnlButtons_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_pnlButtons_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_pnlButtons_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_pnlButtons_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_pnlButtons_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_pnlButtons_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_pnlButtons_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_pnlButtons_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_pnlButtons_lblNecessary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_pnlButtons_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_pnlButtons_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_pnlButtons_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_pnlButtons_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_txtName_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecPolicy_txtName_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoIke1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoIke1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoIke1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoIke1_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoIke1_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoIke1_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoIke2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoIke2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoIke2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoIke2_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoIke2_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoIke2_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoManual() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoManual", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoManual_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoManual_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoManual_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange_rdoManual_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoAh() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoAh", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoAh_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoAh_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoAh_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoAh_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoEsp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoEsp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoEsp_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoEsp_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoEsp_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoEsp_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoOff() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoOff", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoOff_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoOff_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoOff_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol_rdoOff_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_lblNecessary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_btnOK", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
