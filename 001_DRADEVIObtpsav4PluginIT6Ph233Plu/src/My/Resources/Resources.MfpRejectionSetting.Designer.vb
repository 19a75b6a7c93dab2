Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_lblTitleFrom_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_lblTitleFrom_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_lblTitleFrom_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_lblTitleFrom_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_lblTitleTill_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_lblTitleTill_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_lblTitleTill_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_lblTitleTill_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_txtDataFrom_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_txtDataFrom_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_txtDataFrom_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_txtDataFrom_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_txtDataTill_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_txtDataTill_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_txtDataTill_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange2_txtDataTill_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_btnClearSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_btnClearSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_btnClearSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_btnClearSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_lblTitleFrom_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_lblTitleFrom_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_lblTitleFrom_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_lblTitleFrom_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_lblTitleTill_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_lblTitleTill_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_lblTitleTill_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_lblTitleTill_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_txtDataFrom_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_txtDataFrom_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_txtDataFrom_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_txtDataFrom_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_txtDataTill_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_txtDataTill_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_txtDataTill_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange3_txtDataTill_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_btnClearSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_btnClearSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_btnClearSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_btnClearSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_lblTitleFrom_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_lblTitleFrom_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_lblTitleFrom_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_lblTitleFrom_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_lblTitleTill_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_lblTitleTill_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_lblTitleTill_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_lblTitleTill_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_txtDataFrom_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_txtDataFrom_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_txtDataFrom_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_txtDataFrom_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_txtDataTill_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_txtDataTill_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_txtDataTill_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange4_txtDataTill_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_btnClearSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_btnClearSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_btnClearSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_btnClearSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_lblTitleFrom_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_lblTitleFrom_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_lblTitleFrom_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_lblTitleFrom_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_lblTitleTill_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_lblTitleTill_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_lblTitleTill_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_lblTitleTill_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_txtDataFrom_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_txtDataFrom_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_txtDataFrom_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_txtDataFrom_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_txtDataTill_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_txtDataTill_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_txtDataTill_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_txtDataTill_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
