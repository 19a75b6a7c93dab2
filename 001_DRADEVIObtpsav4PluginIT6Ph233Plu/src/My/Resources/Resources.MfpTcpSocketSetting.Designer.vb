Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_txtData_lblSupple" &
                        "ment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_txtData_lblSupple" &
                        "ment_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkChain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkCh" &
                        "ain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkChain_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkCh" &
                        "ain_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkCN() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkCN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkCN_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkCN" &
                        "_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkExpirationDate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkEx" &
                        "pirationDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkExpirationDate_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkEx" &
                        "pirationDate_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkKeyDirections() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkKe" &
                        "yDirections", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkKeyDirections_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkKe" &
                        "yDirections_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkLapseConfirmation() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkLa" &
                        "pseConfirmation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkLapseConfirmation_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkLa" &
                        "pseConfirmation_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketEnable_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketEnable_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketPortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketPortNo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketPortNo_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketPortNo_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketPortNo_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketPortNo_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketPortNo_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketPortNo_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketPortNo_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketPortNo_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketPortNo_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketPortNo_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketPortNo_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketPortNo_txtData_lblSupplement_ToolT" &
                        "ip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketSslPortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketSslPortNo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketSslPortNo_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketSslPortNo_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketSslPortNo_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketSslPortNo_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketSslPortNo_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketSslPortNo_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketSslPortNo_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketSslPortNo_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketSslPortNo_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketSslPortNo_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketSslPortNo_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketSslPortNo_txtData_lblSupplement_T" &
                        "oolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_lblTitleName_Acs_ToolT" &
                        "ip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_txtData_lblSupplement_" &
                        "ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_grpSetting_ctlTcpSocketUserSslTsl_txtItem_lblSupplement_" &
                        "ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSo" &
                        "cketSetting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTimeCompensationSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTimeCo" &
                        "mpensationSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTimeCompensationSetting_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpTimeCo" &
                        "mpensationSetting_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
