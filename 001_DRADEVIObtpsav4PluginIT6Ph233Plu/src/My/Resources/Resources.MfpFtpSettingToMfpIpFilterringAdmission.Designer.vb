Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblTitle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_txtData_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_txtData_lblSupplement_ToolT"& _ 
                        "ip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlPortCommandSecurity_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlPortCommandSecurity_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlPortCommandSecurity_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlPortCommandSecurity_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyPortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyPortNo_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyPortNo_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyPortNo_lblTitle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyPortNo_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyPortNo_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyPortNo_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyPortNo_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyPortNo_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyPortNo_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyPortNo_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyPortNo_txtData_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyPortNo_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyPortNo_txtData_lblSupplement_Too"& _ 
                        "lTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyServerAddress_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyServerAddress_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyServerAddress_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyServerAddress_lblTitle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyServerAddress_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyServerAddress_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyServerAddress_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyServerAddress_lblTitle_Acs_ToolT"& _ 
                        "ip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyServerAddress_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyServerAddress_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyServerAddress_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyServerAddress_txtData_lblSupplem"& _ 
                        "ent", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyServerAddress_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_grpSetting_ctlProxyServerAddress_txtData_lblSupplem"& _ 
                        "ent_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpFtpSetting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_grpAdmission() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_grpAdmission", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_grpAdmission_chkAdmissionEnable_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_grpAdmission_chkAdmissionEnable_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_grpAdmission_chkAdmissionEnable_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_grpAdmission_chkAdmissionEnable_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_grpAdmission_lblAdmissionEnable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_grpAdmission_lblAdmissionEnable", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_grpAdmission_lblAdmissionEnable_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_grpAdmission_lblAdmissionEnable_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_grpRejection() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_grpRejection", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_grpRejection_chkRejectionEnable_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_grpRejection_chkRejectionEnable_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_grpRejection_chkRejectionEnable_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_grpRejection_chkRejectionEnable_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_grpRejection_lblRejectionEnable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_grpRejection_lblRejectionEnable", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_grpRejection_lblRejectionEnable_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_grpRejection_lblRejectionEnable_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_grpTemplate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_grpTemplate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_grpTemplate_bntAddTemplate_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_grpTemplate_bntAddTemplate_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_grpTemplate_bntAddTemplate_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_grpTemplate_bntAddTemplate_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_grpTemplate_btnSelectTemplate_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_grpTemplate_btnSelectTemplate_AcsD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_grpTemplate_btnSelectTemplate_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_grpTemplate_btnSelectTemplate_AcsD_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_grpTemplate_lblTemplateMessage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_grpTemplate_lblTemplateMessage", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_grpTemplate_lblTemplateMessage_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_grpTemplate_lblTemplateMessage_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_pnlMode_lblName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIPFilteringInfo_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIPFilteringInfo_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIpFilterringAdmission_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIpFilterringAdmission_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIpFilterringAdmission_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnabl"& _ 
                        "e_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnabl"& _ 
                        "e_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnabl"& _ 
                        "e_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange"& _ 
                        "1_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblTitleFrom_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange"& _ 
                        "1_lblTitleFrom_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblTitleFrom_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange"& _ 
                        "1_lblTitleFrom_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblTitleTill_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange"& _ 
                        "1_lblTitleTill_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblTitleTill_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                        "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange"& _ 
                        "1_lblTitleTill_Acs_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
