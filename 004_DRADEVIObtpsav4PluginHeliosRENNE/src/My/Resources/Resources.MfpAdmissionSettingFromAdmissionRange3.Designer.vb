Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_txtDataTill_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_"& _ 
                        "txtDataTill_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_btnClearSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_"& _ 
                        "btnClearSetting_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_btnClearSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_"& _ 
                        "btnClearSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_"& _ 
                        "lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_lblTitleFrom_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_"& _ 
                        "lblTitleFrom_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_lblTitleFrom_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_"& _ 
                        "lblTitleFrom_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_lblTitleTill_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_"& _ 
                        "lblTitleTill_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_lblTitleTill_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_"& _ 
                        "lblTitleTill_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_txtDataFrom_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_"& _ 
                        "txtDataFrom_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_txtDataFrom_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_"& _ 
                        "txtDataFrom_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_txtDataTill_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_"& _ 
                        "txtDataTill_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_txtDataTill_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_"& _ 
                        "txtDataTill_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_btnClearSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_"& _ 
                        "btnClearSetting_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_btnClearSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_"& _ 
                        "btnClearSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_"& _ 
                        "lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_lblTitleFrom_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_"& _ 
                        "lblTitleFrom_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_lblTitleFrom_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_"& _ 
                        "lblTitleFrom_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_lblTitleTill_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_"& _ 
                        "lblTitleTill_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_lblTitleTill_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_"& _ 
                        "lblTitleTill_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_txtDataFrom_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_"& _ 
                        "txtDataFrom_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_txtDataFrom_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_"& _ 
                        "txtDataFrom_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_txtDataTill_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_"& _ 
                        "txtDataTill_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_txtDataTill_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_"& _ 
                        "txtDataTill_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlTemplate_grpTemplate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlTemplate_grpTemplate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpAdmissionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD_ToolT"& _ 
                        "ip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpRejectionSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpRejectionSetting_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpRejectionSetting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionEnable_"& _ 
                        "chkData_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionEnable_"& _ 
                        "chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionEnable_"& _ 
                        "lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_btnClearSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_"& _ 
                        "btnClearSetting_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_btnClearSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_"& _ 
                        "btnClearSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_"& _ 
                        "lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_lblTitleFrom_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_"& _ 
                        "lblTitleFrom_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_lblTitleFrom_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_"& _ 
                        "lblTitleFrom_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_lblTitleTill_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_"& _ 
                        "lblTitleTill_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_lblTitleTill_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_"& _ 
                        "lblTitleTill_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_txtDataFrom_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_"& _ 
                        "txtDataFrom_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_txtDataFrom_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_IPFi"& _ 
                        "ltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_"& _ 
                        "txtDataFrom_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
