Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblAesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblAesCbc_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblAesCtr_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblAesCtr_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblAesGcm_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblAesGcm_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblAesGcm64_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblAesGcm64_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblAesGmac_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblAesGmac_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblDesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblDesCbc_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblNull_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblNull_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlIkeSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_chkEsn_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlIkeSetting_chkEsn_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_chkEsn_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlIkeSetting_chkEsn_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_chkReplayDetection_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlIkeSetting_chkReplayDetection_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_chkReplayDetection_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlIkeSetting_chkReplayDetection_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth_rdoCert_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth_rdoCert_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth_rdoCert_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth_rdoCert_Acs_Too"& _ 
                        "lTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth_rdoPsk_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth_rdoPsk_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth_rdoPsk_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetti"& _ 
                        "ng_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth_rdoPsk_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_lblKeyExchangeAuth_Ace() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlIkeSetting_lblKeyExchangeAuth_Ace", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_lblKeyExchangeAuthPeer_Ace() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlIkeSetting_lblKeyExchangeAuthPeer_Ace", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetti"& _ 
                        "ng_tabIpsecSaSetting_pnlKeySetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblAhAuthAlgorithmInfo_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlKeySetting_lblAhAuthAlgorithmInfo_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblEncryptionAlgorithmInfo_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlKeySetting_lblEncryptionAlgorithmInfo_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblManualRcvAuthKey_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlKeySetting_lblManualRcvAuthKey_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblManualRcvEncKey_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlKeySetting_lblManualRcvEncKey_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblManualSendAuthKey_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlKeySetting_lblManualSendAuthKey_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblManualSendEncKey_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlKeySetting_lblManualSendEncKey_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblSaManualRcvSaIndex_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlKeySetting_lblSaManualRcvSaIndex_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblSaManualSendSaIndex_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlKeySetting_lblSaManualSendSaIndex_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtManualRcvAuthKey_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlKeySetting_txtManualRcvAuthKey_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtManualRcvEncKey_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlKeySetting_txtManualRcvEncKey_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtManualSendAuthKey_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlKeySetting_txtManualSendAuthKey_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtManualSendEncKey_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlKeySetting_txtManualSendEncKey_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtSaManualRcvSaIndex_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlKeySetting_txtSaManualRcvSaIndex_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtSaManualSendSaIndex_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlKeySetting_txtSaManualSendSaIndex_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsec"& _ 
                        "SaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_chkPerfectForwardSecrecy2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_chkPerfectForwardSecrecy2_Ac"& _ 
                        "s", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_chkPerfectForwardSecrecy2_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_chkPerfectForwardSecrecy2_Ac"& _ 
                        "s_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffieHellmanGroup() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffieHellmanGroup", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffieHellmanGroup_lblPriority_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffieHellmanGroup_lblPrio"& _ 
                        "rity_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffieHellmanGroup_lblPriority2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffieHellmanGroup_lblPrio"& _ 
                        "rity2_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffieHellmanGroup_lblPriority3_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffieHellmanGroup_lblPrio"& _ 
                        "rity3_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffieHellmanGroup_lblPriority4_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_tabIpsecSaSetting_pnlpnlDiffieHellmanGroup2_grpDiffieHellmanGroup_lblPrio"& _ 
                        "rity4_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_txtName_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "tting_txtName_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "ttingRdo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "ttingRdo_grpAhAuthAlgorithm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmMd5_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "ttingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmMd5_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmMd5_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "ttingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmMd5_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmOff_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "ttingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmOff_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmOff_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSe"& _ 
                        "ttingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmOff_Acs_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
