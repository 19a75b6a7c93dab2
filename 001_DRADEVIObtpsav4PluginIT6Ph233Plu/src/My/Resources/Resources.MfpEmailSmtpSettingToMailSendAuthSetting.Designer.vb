Option Strict On
Option Explicit On

Namespace My.Resources

Partial Friend Module Resources

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_txtPassword_lblSupplement_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_txtPassword_lblSupplem" &
                    "ent_ToolTip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_txtUserName_lblSupplement() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_txtUserName_lblSupplem" &
                    "ent", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_txtUserName_lblSupplement_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_txtUserName_lblSupplem" &
                    "ent_ToolTip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_chkData_Acs() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_chkData_Acs", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_chkData_Acs_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_chkData_Acs_ToolTip" &
                    "", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_lblDetail() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_lblDetail", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_lblTitleName_Acs() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_lblTitleName_Acs", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_lblTitleName_Acs_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_lblTitleName_Acs_Too" &
                    "lTip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_txtItem_lblSupplement() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_txtItem_lblSuppleme" &
                    "nt", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_txtItem_lblSupplement_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserSslTsl_txtItem_lblSuppleme" &
                    "nt_ToolTip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_UCtlAdminCombo1_lblDetail() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailPopSetting_pnlDetail_grpSetting_UCtlAdminCombo1_lblDetail", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_UCtlAdminCombo1_lblTitle_Acs() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailPopSetting_pnlDetail_grpSetting_UCtlAdminCombo1_lblTitle_Acs", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_UCtlAdminCombo1_lblTitle_Acs_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailPopSetting_pnlDetail_grpSetting_UCtlAdminCombo1_lblTitle_Acs_ToolTip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_lblDetail() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailPopSetting_pnlDetail_lblDetail", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_lblDetail_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailPopSetting_pnlDetail_lblDetail_ToolTip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlMode_lblName() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailPopSetting_pnlMode_lblName", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlMode_lblName_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailPopSetting_pnlMode_lblName_ToolTip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_lblTitle_Acs() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_lblTitle_Acs", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_lblTitle_Acs_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_lblTitle_Acs_ToolTip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAdminAuthSystemSetting_grpSetting() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAdminAuthSystemSetting_grpSetting", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAdminAuthSystemSetting_grpSetting_chkCRAM_MD5() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAdminAuthSystemSetting_grpSettin" &
                    "g_chkCRAM_MD5", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAdminAuthSystemSetting_grpSetting_chkDIGEST_MD5() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAdminAuthSystemSetting_grpSettin" &
                    "g_chkDIGEST_MD5", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAdminAuthSystemSetting_grpSetting_chkKerberos() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAdminAuthSystemSetting_grpSettin" &
                    "g_chkKerberos", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAdminAuthSystemSetting_grpSetting_chkLOGIN() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAdminAuthSystemSetting_grpSettin" &
                    "g_chkLOGIN", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAdminAuthSystemSetting_grpSetting_chkNTLMv1() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAdminAuthSystemSetting_grpSettin" &
                    "g_chkNTLMv1", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAdminAuthSystemSetting_grpSetting_chkPLAIN() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAdminAuthSystemSetting_grpSettin" &
                    "g_chkPLAIN", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAdminAuthSystemSetting_lblDetail() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAdminAuthSystemSetting_lblDetail" &
                    "", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_chkEnablePassword_Acs() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_chkEnablePassword_Ac" &
                    "s", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_chkEnablePassword_Acs_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_chkEnablePassword_Ac" &
                    "s_ToolTip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_cmbUseUserAuthentication_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_cmbUseUserAuthentica" &
                    "tion_ToolTip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblAuthType_Acs() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblAuthType_Acs", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblAuthType_Acs_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblAuthType_Acs_Tool" &
                    "Tip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblDetail() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblDetail", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblPassword_Acs() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblPassword_Acs", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblPassword_Acs_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblPassword_Acs_Tool" &
                    "Tip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblRealm_Acs() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblRealm_Acs", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblRealm_Acs_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblRealm_Acs_ToolTip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblSmtpTime_Acs() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblSmtpTime_Acs", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblSmtpTime_Acs_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblSmtpTime_Acs_Tool" &
                    "Tip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblUserName_Acs() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblUserName_Acs", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblUserName_Acs_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblUserName_Acs_Tool" &
                    "Tip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblUseUserAuthentication_Acs() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_lblUseUserAuthentica" &
                    "tion_Acs", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_txtPassword_lblSupplement() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_txtPassword_lblSuppl" &
                    "ement", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_txtPassword_lblSupplement_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_txtPassword_lblSuppl" &
                    "ement_ToolTip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_txtRealm_lblSupplement() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_txtRealm_lblSupplemen" &
                    "t", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_txtRealm_lblSupplement_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_txtRealm_lblSupplemen" &
                    "t_ToolTip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_txtSmtpTime_lblSupplement() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_txtSmtpTime_lblSuppl" &
                    "ement", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_txtSmtpTime_lblSupplement_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_txtSmtpTime_lblSuppl" &
                    "ement_ToolTip", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_txtUserName_lblSupplement() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_txtUserName_lblSuppl" &
                    "ement", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_txtUserName_lblSupplement_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEm" &
                    "ailSmtpSetting_pnlDetail_grpSetting_ctlMailSendAuthSetting_txtUserName_lblSuppl" &
                    "ement_ToolTip", resourceCulture)
        End Get
    End Property
End Module
End Namespace
