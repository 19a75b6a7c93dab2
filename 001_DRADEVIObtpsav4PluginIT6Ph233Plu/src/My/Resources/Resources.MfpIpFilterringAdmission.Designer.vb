Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_txtDataFrom_lblSupplement() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e1_txtDataFrom_lblSupplement", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_txtDataFrom_lblSupplement_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e1_txtDataFrom_lblSupplement_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_txtDataTill_lblSupplement() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e1_txtDataTill_lblSupplement", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_txtDataTill_lblSupplement_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e1_txtDataTill_lblSupplement_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblDetail() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e2_lblDetail", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblTitleFrom_Acs() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e2_lblTitleFrom_Acs", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblTitleFrom_Acs_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e2_lblTitleFrom_Acs_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblTitleTill_Acs() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e2_lblTitleTill_Acs", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblTitleTill_Acs_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e2_lblTitleTill_Acs_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_txtDataFrom_lblSupplement() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e2_txtDataFrom_lblSupplement", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_txtDataFrom_lblSupplement_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e2_txtDataFrom_lblSupplement_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_txtDataTill_lblSupplement() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e2_txtDataTill_lblSupplement", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_txtDataTill_lblSupplement_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e2_txtDataTill_lblSupplement_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblDetail() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e3_lblDetail", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblTitleFrom_Acs() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e3_lblTitleFrom_Acs", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblTitleFrom_Acs_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e3_lblTitleFrom_Acs_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblTitleTill_Acs() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e3_lblTitleTill_Acs", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblTitleTill_Acs_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e3_lblTitleTill_Acs_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_txtDataFrom_lblSupplement() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e3_txtDataFrom_lblSupplement", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_txtDataFrom_lblSupplement_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e3_txtDataFrom_lblSupplement_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_txtDataTill_lblSupplement() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e3_txtDataTill_lblSupplement", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_txtDataTill_lblSupplement_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e3_txtDataTill_lblSupplement_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_lblDetail() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e4_lblDetail", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_lblTitleFrom_Acs() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e4_lblTitleFrom_Acs", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_lblTitleFrom_Acs_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e4_lblTitleFrom_Acs_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_lblTitleTill_Acs() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e4_lblTitleTill_Acs", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_lblTitleTill_Acs_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e4_lblTitleTill_Acs_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_txtDataFrom_lblSupplement() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e4_txtDataFrom_lblSupplement", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_txtDataFrom_lblSupplement_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e4_txtDataFrom_lblSupplement_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_txtDataTill_lblSupplement() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e4_txtDataTill_lblSupplement", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_txtDataTill_lblSupplement_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e4_txtDataTill_lblSupplement_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_lblDetail() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e5_lblDetail", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_lblTitleFrom_Acs() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e5_lblTitleFrom_Acs", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_lblTitleFrom_Acs_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e5_lblTitleFrom_Acs_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_lblTitleTill_Acs() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e5_lblTitleTill_Acs", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_lblTitleTill_Acs_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e5_lblTitleTill_Acs_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_txtDataFrom_lblSupplement() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e5_txtDataFrom_lblSupplement", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_txtDataFrom_lblSupplement_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e5_txtDataFrom_lblSupplement_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_txtDataTill_lblSupplement() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e5_txtDataTill_lblSupplement", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_txtDataTill_lblSupplement_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_grpSetting_ctlIPFilteringAdmissionRang"& _ 
                            "e5_txtDataTill_lblSupplement_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_lblDetail() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_lblDetail", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlDetail_lblDetail_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlDetail_lblDetail_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlMode_lblName() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlMode_lblName", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringAdmission_pnlMode_lblName_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringAdmission_pnlMode_lblName_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringRejection_lblTitle_Acs() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringRejection_lblTitle_Acs", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringRejection_lblTitle_Acs_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringRejection_lblTitle_Acs_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringRejection_pnlDetail_grpSetting() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringRejection_pnlDetail_grpSetting", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringRejection_pnlDetail_lblDetail() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringRejection_pnlDetail_lblDetail", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringRejection_pnlDetail_lblDetail_ToolTip() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringRejection_pnlDetail_lblDetail_ToolTip", resourceCulture)
                End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpFilterringRejection_pnlMode_lblName() As String
                Get
                    Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net"& _ 
                            "work_MfpIpFilterringRejection_pnlMode_lblName", resourceCulture)
                End Get
        End Property
    End Module
End Namespace
