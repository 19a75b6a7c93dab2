Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNotSpecify_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlNotSpecify_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNotSpecify_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlNotSpecify_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNotSpecifyEx_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlNotSpecifyEx_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNotSpecifyEx_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlNotSpecifyEx_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPrint_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPrint_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPrint_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPrint_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPrint_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPrint_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPrintColorJobLimit_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPrintColorJobLimit_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPrintColorJobLimit_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPrintColorJobLimit_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPrintEasyAuthEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPrintEasyAuthEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPrintEasyAuthEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPrintEasyAuthEnable_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPrintEasyAuthEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPrintEasyAuthEnable_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPrintSend_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPrintSend_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPrintSend_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPrintSend_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPrintSend_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPrintSend_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPublicAccountStop_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPublicAccountStop_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPublicAccountStop_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPublicAccountStop_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPublicBoxLimit_chkData_acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPublicBoxLimit_chkData_acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPublicBoxLimit_chkData_acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPublicBoxLimit_chkData_acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPublicBoxLimit_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPublicBoxLimit_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPublicBoxLimit_lblItemCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPublicBoxLimit_lblItemCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPublicBoxLimit_lblLimit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPublicBoxLimit_lblLimit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPublicBoxLimit_lblLoadItemCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPublicBoxLimit_lblLoadItemCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPublicBoxLimit_lblRange() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPublicBoxLimit_lblRange", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPublicBoxLimit_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPublicBoxLimit_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPublicUser_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPublicUser_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPublicUser_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPublicUser_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPublicUser_chkLogin_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPublicUser_chkLogin_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPublicUser_chkLogin_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPublicUser_chkLogin_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPublicUser_lblAddressManualInput() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPublicUser_lblAddressManualInput", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlPublicUser_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlPublicUser_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlScan_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlScan_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlScan_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlScan_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlScan_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlScan_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlScanner_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlScanner_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlScanner_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlScanner_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlScanner_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlScanner_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlSelectLimitFunctionLogin_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlSelectLimitFunctionLogin_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlSelectLimitFunctionLogin_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlSelectLimitFunctionLogin_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlSendAddressLimit_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlSendAddressLimit_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlSendAddressLimit_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlSendAddressLimit_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlSendAddressLimit_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlSendAddressLimit_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlSmbName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlSmbName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlSmbName_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlSmbName_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlSmbName_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlSmbName_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlSmbName_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlSmbName_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlSmbName_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlSmbName_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUandTColorManage_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlUandTColorManage_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUandTColorManage_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlUandTColorManage_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserCounter_lblData() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlUserCounter_lblData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserCounter_lblData_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlUserCounter_lblData_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserCounter_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlUserCounter_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserCounter_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlUserCounter_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserCounter_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAu" & _
                        "thSetting_pnlDetail_grpSetting_ctlUserCounter_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
