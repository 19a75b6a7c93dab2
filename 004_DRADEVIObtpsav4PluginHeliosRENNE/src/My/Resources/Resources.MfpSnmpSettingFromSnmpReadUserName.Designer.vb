Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpReadUserName_lblUserName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpReadUserName_lblUserName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpReadUserName_txtAuthPassword_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpReadUserName_txtAuthPassword_lblSupple" &
                        "ment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpReadUserName_txtAuthPassword_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpReadUserName_txtAuthPassword_lblSupple" &
                        "ment_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpReadUserName_txtPrivPassword_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpReadUserName_txtPrivPassword_lblSupple" &
                        "ment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpReadUserName_txtPrivPassword_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpReadUserName_txtPrivPassword_lblSupple" &
                        "ment_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpReadUserName_txtUserName_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpReadUserName_txtUserName_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpReadUserName_txtUserName_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpReadUserName_txtUserName_lblSupplement" &
                        "_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpUdpPortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpUdpPortNo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpUdpPortNo_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpUdpPortNo_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpUdpPortNo_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpUdpPortNo_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpUdpPortNo_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpUdpPortNo_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpUdpPortNo_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpUdpPortNo_txtData_lblSupplement_ToolTi" &
                        "p", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpV1_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpV1_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpV1_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpV1_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpV1_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpV1_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpV1V2_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpV1V2_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpV1V2_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpV1V2_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpV1V2_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpV1V2_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpV3_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpV3_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpV3_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpV3_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpV3_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpV3_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteCommunityName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteCommunityName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteCommunityName_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteCommunityName_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteCommunityName_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteCommunityName_lblTitle_Acs_ToolTi" &
                        "p", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteCommunityName_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteCommunityName_txtData_lblSupplemen" &
                        "t", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteCommunityName_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteCommunityName_txtData_lblSupplemen" &
                        "t_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteCommunityPermission_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteCommunityPermission_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteCommunityPermission_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteCommunityPermission_chkData_Acs_T" &
                        "oolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteCommunityPermission_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteCommunityPermission_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_chkEnable_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_chkEnable_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_chkEnable_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_chkEnable_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_chkEnableAuthPassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_chkEnableAuthPassword_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_chkEnableAuthPassword_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_chkEnableAuthPassword_Ac" &
                        "s_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_chkEnablePrivatePassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_chkEnablePrivatePassword" &
                        "_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_chkEnablePrivatePassword_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_chkEnablePrivatePassword" &
                        "_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblAuthPassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblAuthPassword_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblAuthPassword_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblAuthPassword_Acs_Tool" &
                        "Tip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblAuthPasswordOld_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblAuthPasswordOld_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblAuthPasswordRe_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblAuthPasswordRe_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblPrivPassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblPrivPassword_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblPrivPassword_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblPrivPassword_Acs_Tool" &
                        "Tip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblPrivPasswordOld_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblPrivPasswordOld_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblPrivPasswordRe_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblPrivPasswordRe_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblSecurityLevel_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblSecurityLevel_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblSecurityLevel_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblSecurityLevel_Acs_Too" &
                        "lTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblUserName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblUserName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblUserName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblUserName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_txtAuthPassword_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_Mf" &
                        "pSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_txtAuthPassword_lblSuppl" &
                        "ement", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
