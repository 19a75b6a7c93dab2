Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_lblT" &
                        "itle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_lblT" &
                        "itle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_pnlD" &
                        "etail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_pnlD" &
                        "etail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_pnlM" &
                        "ode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_pnlM" &
                        "ode_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnable_chkDa" & _
                        "ta_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnable_chkDa" & _
                        "ta_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnable_lblDe" & _
                        "tail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_btnClearSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_btnCle" & _
                        "arSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_btnClearSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_btnCle" & _
                        "arSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblDet" & _
                        "ail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblTitleFrom_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblTit" & _
                        "leFrom_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblTitleFrom_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblTit" & _
                        "leFrom_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblTitleTill_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblTit" & _
                        "leTill_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblTitleTill_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblTit" & _
                        "leTill_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_txtDataFrom_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_txtDat" & _
                        "aFrom_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_txtDataFrom_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_txtDat" & _
                        "aFrom_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_txtDataTill_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_txtDat" & _
                        "aTill_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_txtDataTill_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_txtDat" & _
                        "aTill_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_btnClearSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_btnCle" & _
                        "arSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_btnClearSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_btnCle" & _
                        "arSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblDet" & _
                        "ail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblTitleFrom_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblTit" & _
                        "leFrom_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblTitleFrom_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblTit" & _
                        "leFrom_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblTitleTill_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblTit" & _
                        "leTill_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblTitleTill_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblTit" & _
                        "leTill_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_txtDataFrom_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_txtDat" & _
                        "aFrom_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_txtDataFrom_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_txtDat" & _
                        "aFrom_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_txtDataTill_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_txtDat" & _
                        "aTill_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_txtDataTill_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_txtDat" & _
                        "aTill_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_btnClearSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_btnCle" & _
                        "arSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_btnClearSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_btnCle" & _
                        "arSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblDet" & _
                        "ail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblTitleFrom_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblTit" & _
                        "leFrom_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblTitleFrom_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblTit" & _
                        "leFrom_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblTitleTill_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblTit" & _
                        "leTill_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblTitleTill_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblTit" & _
                        "leTill_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_txtDataFrom_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_txtDat" & _
                        "aFrom_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_txtDataFrom_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_txtDat" & _
                        "aFrom_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_txtDataTill_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_txtDat" & _
                        "aTill_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_txtDataTill_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_txtDat" & _
                        "aTill_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_btnClearSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_btnCle" & _
                        "arSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_btnClearSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering" &
                        "_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange4_btnCle" & _
                        "arSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
