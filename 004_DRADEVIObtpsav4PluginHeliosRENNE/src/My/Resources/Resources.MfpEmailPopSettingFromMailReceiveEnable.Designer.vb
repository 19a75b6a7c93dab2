Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveEnable_chkData_Acs"& _ 
                        "_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveEnable_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveMdnResult_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveMdnResult_chkData_A"& _ 
                        "cs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveMdnResult_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveMdnResult_chkData_A"& _ 
                        "cs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveMdnResult_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveMdnResult_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePassword_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePassword_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_lbl"& _ 
                        "Detail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_lbl"& _ 
                        "Title_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_lbl"& _ 
                        "Title_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_txt"& _ 
                        "Data_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_txt"& _ 
                        "Data_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_lblTitle_Acs"& _ 
                        "_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_txtData_lblS"& _ 
                        "upplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_txtData_lblS"& _ 
                        "upplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_lblDe"& _ 
                        "tail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_lblTi"& _ 
                        "tle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_lblTi"& _ 
                        "tle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_txtDa"& _ 
                        "ta_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_txtDa"& _ 
                        "ta_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveSslTslPortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveSslTslPortNo_lblDet"& _ 
                        "ail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveTimeOut_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveTimeOut_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveTimeOut_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveTimeOut_lblTitle_Ac"& _ 
                        "s", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveTimeOut_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveTimeOut_lblTitle_Ac"& _ 
                        "s_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_chkEnable_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_chkEnable_"& _ 
                        "Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_chkEnable_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_chkEnable_"& _ 
                        "Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblPassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblPasswor"& _ 
                        "d_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblPassword_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblPasswor"& _ 
                        "d_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblUserName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblUserName"& _ 
                        "_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblUserName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblUserNam"& _ 
                        "e_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_txtPassword_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_txtPasswor"& _ 
                        "d_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_txtPassword_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_txtPasswor"& _ 
                        "d_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_txtUserName_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_txtUserNam"& _ 
                        "e_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_txtUserName_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_txtUserNam"& _ 
                        "e_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_chkData_"& _ 
                        "Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_chkData_"& _ 
                        "Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_lblDetai"& _ 
                        "l", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_lblTitle"& _ 
                        "Name_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_lblTitle"& _ 
                        "Name_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_txtItem_"& _ 
                        "lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_txtItem_"& _ 
                        "lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_UCtlAdminCombo1_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_UCtlAdminCombo1_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_UCtlAdminCombo1_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_UCtlAdminCombo1_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_UCtlAdminCombo1_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_grpSetting_UCtlAdminCombo1_lblTitle_Acs_ToolT"& _ 
                        "ip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne"& _ 
                        "twork_MfpEmailPopSetting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
