Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpPrintEasyAuthentication_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting_chkKeyDirections_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpPrintEasyAuthen" & _
                        "tication_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting_chkKeyDirecti" & _
                        "ons_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpPrintEasyAuthentication_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting_chkLapseConfirmation() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpPrintEasyAuthen" & _
                        "tication_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting_chkLapseConfir" & _
                        "mation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpPrintEasyAuthentication_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting_chkLapseConfirmation_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpPrintEasyAuthen" & _
                        "tication_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting_chkLapseConfir" & _
                        "mation_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpPrintEasyAuthentication_pnlDetail_grpSetting_ctlVerificationStrength_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpPrintEasyAuthen" & _
                        "tication_pnlDetail_grpSetting_ctlVerificationStrength_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpPrintEasyAuthentication_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpPrintEasyAuthen" & _
                        "tication_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpPrintEasyAuthentication_pnlMode_pnlDispMode_lblMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpPrintEasyAuthen" & _
                        "tication_pnlMode_pnlDispMode_lblMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlAddressManualInput_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlAddressManualInput_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlAddressManualInput_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlAddressManualInput_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlADReusableTime_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlADReusableTime_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlADReusableTime_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlADReusableTime_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlADReusableTime_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlADReusableTime_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlAuthenticationCash_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlAuthenticationCash_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlAuthenticationCash_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlAuthenticationCash_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlBox_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlBox_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlBox_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlBox_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlCopy_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlCopy_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlCopy_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlCopy_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlEnableHomeAddress_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlEnableHomeAddress_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlEnableHomeAddress_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlEnableHomeAddress_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlFax_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlFax_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlFax_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlFax_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlMobilePrint_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlMobilePrint_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlMobilePrint_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlMobilePrint_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlOverWriteUserInfo_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlOverWriteUserInfo_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlOverWriteUserInfo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlOverWriteUserInfo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlPrint_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlPrint_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlPrint_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlPrint_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlPrintSend_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlPrintSend_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlPrintSend_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlPrintSend_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlScan_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlScan_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlScan_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlScan_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlScanToUsb_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlScanToUsb_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlScanToUsb_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlScanToUsb_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlServerReconnectSetting_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_lblSubSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlServerReconnectSetting_lblSubSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlServerReconnectSetting_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_rdoInterval() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlServerReconnectSetting_rdoInterval", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_rdoNonInterval() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlServerReconnectSetting_rdoNonInterval", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlServerReconnectSetting_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlUsbRead_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlUsbRead_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlUsbRead_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlUsbRead_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlWebBrowser_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlWebBrowser_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlWebBrowser_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_grpSetting_ctlWebBrowser_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlMode_pnlDispMode_lblMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetti" & _
                        "ng_pnlMode_pnlDispMode_lblMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_MenuItem_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_Men" & _
                        "uItem_0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_MenuItem_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_Men" & _
                        "uItem_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_MenuItem_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_Men" & _
                        "uItem_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_MenuItem_3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_Men" & _
                        "uItem_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_MenuItem_4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_Men" & _
                        "uItem_4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlButton_btnDefaultSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnl" & _
                        "Button_btnDefaultSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlButton_btnDefaultSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnl" & _
                        "Button_btnDefaultSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlButton_btnDelete_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnl" & _
                        "Button_btnDelete_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlButton_btnDelete_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnl" & _
                        "Button_btnDelete_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlButton_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnl" & _
                        "Button_btnEdit_AcsD", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
