Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlDiffieHellmanGroup2_chkPerfectForwardSecrecy2_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlDiffieHellmanGroup2_chkPerfect" & _
                        "ForwardSecrecy2_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlDiffieHellmanGroup2_grpDiffieHellmanGroup() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlDiffieHellmanGroup2_grpDiffieH" & _
                        "ellmanGroup", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlDiffieHellmanGroup2_grpDiffieHellmanGroup_lblPriority1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlDiffieHellmanGroup2_grpDiffieH" & _
                        "ellmanGroup_lblPriority1_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlDiffieHellmanGroup2_grpDiffieHellmanGroup_lblPriority2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlDiffieHellmanGroup2_grpDiffieH" & _
                        "ellmanGroup_lblPriority2_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlDiffieHellmanGroup2_grpDiffieHellmanGroup_lblPriority3_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlDiffieHellmanGroup2_grpDiffieH" & _
                        "ellmanGroup_lblPriority3_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlDiffieHellmanGroup2_grpDiffieHellmanGroup_lblPriority4_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlDiffieHellmanGroup2_grpDiffieH" & _
                        "ellmanGroup_lblPriority4_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspAuthAlgorithmInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspAuthAlgorithmInfo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspAuthAlgorithmInfo_lblAesXcbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspAuthAlgorithmInfo_lblAesXcb" & _
                        "c_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspAuthAlgorithmInfo_lblMd5_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspAuthAlgorithmInfo_lblMd5_Ac" & _
                        "s", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspAuthAlgorithmInfo_lblSha1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspAuthAlgorithmInfo_lblSha1_A" & _
                        "cs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspAuthAlgorithmInfo_lblSha2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspAuthAlgorithmInfo_lblSha2_A" & _
                        "cs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lbl3DesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lbl" & _
                        "3DesCbc_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblAesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lbl" & _
                        "AesCbc_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblAesCtr_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lbl" & _
                        "AesCtr_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblAesGcm_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lbl" & _
                        "AesGcm_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblAesGcm64_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lbl" & _
                        "AesGcm64_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblAesGmac_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lbl" & _
                        "AesGmac_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblDesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lbl" & _
                        "DesCbc_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lblNull_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlEspEncryptionAlgorithmInfo_lbl" & _
                        "Null_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_chkEsn_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_chkEsn_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_chkEsn_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_chkEsn_Acs_ToolTip"& _ 
                        "", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_chkReplayDetection_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_chkReplayDetection_"& _ 
                        "Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_chkReplayDetection_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_chkReplayDetection_"& _ 
                        "Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth",  _
                        resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth_rdoCert_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth_"& _ 
                        "rdoCert_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth_rdoCert_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth_"& _ 
                        "rdoCert_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth_rdoPsk_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth_"& _ 
                        "rdoPsk_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth_rdoPsk_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_grpKeyExchangeAuth_"& _ 
                        "rdoPsk_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_lblKeyExchangeAuth_Ace() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_lblKeyExchangeAuth_"& _ 
                        "Ace", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_lblKeyExchangeAuthPeer_Ace() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlIkeSetting_lblKeyExchangeAuthP"& _ 
                        "eer_Ace", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblAhAuthAlgorithmInfo_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblAhAuthAlgorithmI"& _ 
                        "nfo_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblEncryptionAlgorithmInfo_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblEncryptionAlgori"& _ 
                        "thmInfo_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblManualRcvAuthKey_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblManualRcvAuthKey"& _ 
                        "_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblManualRcvEncKey_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblManualRcvEncKey_"& _ 
                        "Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblManualSendAuthKey_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblManualSendAuthKe"& _ 
                        "y_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblManualSendEncKey_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblManualSendEncKey"& _ 
                        "_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblSaManualRcvSaIndex_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblSaManualRcvSaInd"& _ 
                        "ex_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblSaManualSendSaIndex_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_lblSaManualSendSaIn"& _ 
                        "dex_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtManualRcvAuthKey_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtManualRcvAuthKey"& _ 
                        "_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtManualRcvEncKey_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtManualRcvEncKey_"& _ 
                        "lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtManualSendAuthKey_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtManualSendAuthKe"& _ 
                        "y_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtManualSendEncKey_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtManualSendEncKey"& _ 
                        "_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtSaManualRcvSaIndex_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtSaManualRcvSaInd"& _ 
                        "ex_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtSaManualSendSaIndex_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_Ipsec_FIpsecSaSetting_tabIpsecSaSetting_pnlKeySetting_txtSaManualSendSaIn"& _ 
                        "dex_lblSupplement", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
