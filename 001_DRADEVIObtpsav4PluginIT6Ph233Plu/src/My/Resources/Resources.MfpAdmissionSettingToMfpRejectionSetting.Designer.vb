Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange4_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_lblTitleFrom_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange4_lblTitleFrom_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_lblTitleFrom_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange4_lblTitleFrom_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_lblTitleTill_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange4_lblTitleTill_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_lblTitleTill_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange4_lblTitleTill_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_txtDataFrom_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange4_txtDataFrom_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_txtDataFrom_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange4_txtDataFrom_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_txtDataTill_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange4_txtDataTill_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_txtDataTill_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange4_txtDataTill_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_btnClearSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange5_btnClearSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_btnClearSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange5_btnClearSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange5_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_lblTitleFrom_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange5_lblTitleFrom_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_lblTitleFrom_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange5_lblTitleFrom_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_lblTitleTill_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange5_lblTitleTill_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_lblTitleTill_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange5_lblTitleTill_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_txtDataFrom_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange5_txtDataFrom_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_txtDataFrom_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange5_txtDataFrom_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_txtDataTill_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange5_txtDataTill_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange5_txtDataTill_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissio" & _
                        "nRange5_txtDataTill_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlTemplate_grpTemplate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlTemplate_grpTemplate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs" & _
                        "_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_" & _
                        "AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpAdmissionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_" & _
                        "AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejecti" & _
                        "onEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejecti" & _
                        "onEnable_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejecti" & _
                        "onEnable_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_btnClearSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejecti" & _
                        "onRange1_btnClearSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_btnClearSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejecti" & _
                        "onRange1_btnClearSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejecti" & _
                        "onRange1_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_lblTitleFrom_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejecti" & _
                        "onRange1_lblTitleFrom_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_lblTitleFrom_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejecti" & _
                        "onRange1_lblTitleFrom_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_lblTitleTill_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejecti" & _
                        "onRange1_lblTitleTill_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_lblTitleTill_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejecti" & _
                        "onRange1_lblTitleTill_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_txtDataFrom_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejecti" & _
                        "onRange1_txtDataFrom_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_txtDataFrom_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejecti" & _
                        "onRange1_txtDataFrom_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_txtDataTill_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejecti" & _
                        "onRange1_txtDataTill_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange1_txtDataTill_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejecti" & _
                        "onRange1_txtDataTill_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_btnClearSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejecti" & _
                        "onRange2_btnClearSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_btnClearSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejecti" & _
                        "onRange2_btnClearSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Net" & _
                        "work_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejecti" & _
                        "onRange2_lblDetail", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
