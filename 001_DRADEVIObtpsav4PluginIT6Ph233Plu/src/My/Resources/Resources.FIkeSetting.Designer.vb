Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpRejectionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpRejectionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lblAuthenticationAlgorithm_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_lblAuthenticationAlgorithm_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lblEffectiveTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_lblEffectiveTime_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lblEncryptionAlgorithm_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_lblEncryptionAlgorithm_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lblItem_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_lblItem_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lblMode_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_lblMode_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_lblNecessary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_pnlButtons_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_pnlButtons_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_pnlButtons_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_pnlButtons_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_pnlButtons_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_pnlButtons_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_pnlButtons_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_pnlButtons_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_pnlButtons_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_pnlButtons_lblNecessary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_pnlButtons_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_pnlButtons_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_pnlButtons_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_pnlButtons_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_rdoAggressiveMode_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_rdoAggressiveMode_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_rdoAggressiveMode_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_rdoAggressiveMode_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_rdoMainMode_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_rdoMainMode_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_rdoMainMode_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_rdoMainMode_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_tabIkeSetting_pnlDiffieHellmanGroupIke1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke1_lblDiffieHellmanGroup_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_tabIkeSetting_pnlDiffieHellmanGroupIke1_lblDiffieHellmanGroup_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_tabIkeSetting_pnlDiffieHellmanGroupIke2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke2_lblPriority1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_tabIkeSetting_pnlDiffieHellmanGroupIke2_lblPriority1_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke2_lblPriority2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_tabIkeSetting_pnlDiffieHellmanGroupIke2_lblPriority2_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke2_lblPriority3_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_tabIkeSetting_pnlDiffieHellmanGroupIke2_lblPriority3_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlDiffieHellmanGroupIke2_lblPriority4_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_tabIkeSetting_pnlDiffieHellmanGroupIke2_lblPriority4_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEncryptionAlgorithmInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_tabIkeSetting_pnlEncryptionAlgorithmInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEncryptionAlgorithmInfo_lblAesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_tabIkeSetting_pnlEncryptionAlgorithmInfo_lblAesCbc_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEncryptionAlgorithmInfo_lblDes3Cbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_tabIkeSetting_pnlEncryptionAlgorithmInfo_lblDes3Cbc_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEncryptionAlgorithmInfo_lblDesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_tabIkeSetting_pnlEncryptionAlgorithmInfo_lblDesCbc_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEspAuthAlgorithmInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_tabIkeSetting_pnlEspAuthAlgorithmInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEspAuthAlgorithmInfo_lblAesXcbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_tabIkeSetting_pnlEspAuthAlgorithmInfo_lblAesXcbc_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEspAuthAlgorithmInfo_lblMd5_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_tabIkeSetting_pnlEspAuthAlgorithmInfo_lblMd5_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEspAuthAlgorithmInfo_lblSha1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_tabIkeSetting_pnlEspAuthAlgorithmInfo_lblSha1_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_tabIkeSetting_pnlEspAuthAlgorithmInfo_lblSha2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_tabIkeSetting_pnlEspAuthAlgorithmInfo_lblSha2_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_txtEffectiveTime_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ng_txtEffectiveTime_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ngRdo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ngRdo_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ngRdo_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ngRdo_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ngRdo_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpAuthAlgorithm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ngRdo_grpAuthAlgorithm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpAuthAlgorithm_rdoAuthAlgorithmMd5_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ngRdo_grpAuthAlgorithm_rdoAuthAlgorithmMd5_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpAuthAlgorithm_rdoAuthAlgorithmMd5_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ngRdo_grpAuthAlgorithm_rdoAuthAlgorithmMd5_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpAuthAlgorithm_rdoAuthAlgorithmOff_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ngRdo_grpAuthAlgorithm_rdoAuthAlgorithmOff_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpAuthAlgorithm_rdoAuthAlgorithmOff_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ngRdo_grpAuthAlgorithm_rdoAuthAlgorithmOff_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpAuthAlgorithm_rdoAuthAlgorithmSha1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ngRdo_grpAuthAlgorithm_rdoAuthAlgorithmSha1_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpAuthAlgorithm_rdoAuthAlgorithmSha1_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ngRdo_grpAuthAlgorithm_rdoAuthAlgorithmSha1_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ngRdo_grpEncryptionAlgorithm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithm3DesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ngRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithm3DesCbc_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithm3DesCbc_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetti" &
                        "ngRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithm3DesCbc_Acs_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
