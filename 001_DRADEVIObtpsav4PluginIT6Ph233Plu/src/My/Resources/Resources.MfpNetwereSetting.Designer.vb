Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNetWarePrintMode_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNetWarePrintMode_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNetWarePrintMode_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNetWarePrintMode_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNetWarePrintMode_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNetWarePrintMode_lblTitleName_Acs_T" &
                    "oolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNetworkSettingFrameType_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNetworkSettingFrameType_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNetworkSettingFrameType_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNetworkSettingFrameType_lblTitle_Ac" &
                    "s", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNetworkSettingFrameType_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNetworkSettingFrameType_lblTitle_Ac" &
                    "s_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterName_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterName_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterName_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterName_lblTitle_Acs_To" &
                    "olTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterName_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterName_txtData_lblSupp" &
                    "lement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterName_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterName_txtData_lblSupp" &
                    "lement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_chkData_Acs_ToolT" &
                    "ip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_lblSupplement_Too" &
                    "lTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_lblTitle_AcsName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_lblTitle_AcsName_" &
                    "Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_lblTitleName_Acs_" &
                    "ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_txtItem_lblSupple" &
                    "ment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlNPrinterPrinterNo_txtItem_lblSupple" &
                    "ment_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerFileServer_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerFileServer_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerFileServer_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerFileServer_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerFileServer_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerFileServer_lblTitle_Acs_Tool" &
                    "Tip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerFileServer_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerFileServer_txtData_lblSupple" &
                    "ment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerFileServer_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerFileServer_txtData_lblSuppl" &
                    "ement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerMode_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerMode_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerMode_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerMode_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerMode_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerMode_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsContext_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsContext_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsContext_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsContext_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsContext_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsContext_lblTitle_Acs_ToolT" &
                    "ip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsContext_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsContext_txtData_lblSupple" &
                    "ment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsContext_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsContext_txtData_lblSuppl" &
                    "ement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsTree_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsTree_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsTree_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsTree_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsTree_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsTree_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsTree_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsTree_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsTree_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerNdsTree_txtData_lblSupplement" &
                    "_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerPassword_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerPassword_lblTitle_Acs_ToolTi" &
                    "p", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerPassword_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerPassword_txtData_lblSupplemen" &
                    "t_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerQueueScanRate_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerQueueScanRate_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerQueueScanRate_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerQueueScanRate_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerQueueScanRate_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerQueueScanRate_lblTitle_Acs_T" &
                    "oolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerQueueScanRate_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerQueueScanRate_txtData_lblSup" &
                    "plement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerQueueScanRate_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerQueueScanRate_txtData_lblSup" &
                    "plement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_chkEnable_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_chkEnable_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_chkEnable_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_chkEnable_Acs_Tool" &
                    "Tip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_lblPassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_lblPassword_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_lblPassword_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_lblPassword_Acs_T" &
                    "oolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ" &
                    "k_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_lblTitle_Acs_Tool" &
                    "Tip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
