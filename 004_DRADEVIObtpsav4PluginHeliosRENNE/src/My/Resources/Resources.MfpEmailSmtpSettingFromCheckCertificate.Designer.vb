Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkCN() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSe" & _
                        "tting_chkCN", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkCN_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSe" & _
                        "tting_chkCN_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkExpirationDate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSe" & _
                        "tting_chkExpirationDate", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkExpirationDate_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSe" & _
                        "tting_chkExpirationDate_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkKeyDirections() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSe" & _
                        "tting_chkKeyDirections", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkKeyDirections_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSe" & _
                        "tting_chkKeyDirections_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkLapseConfirmation() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSe" & _
                        "tting_chkLapseConfirmation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkLapseConfirmation_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSe" & _
                        "tting_chkLapseConfirmation_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_lblDe" & _
                        "tail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendEnable_chkData_Acs_Too" & _
                        "lTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendEnable_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_lblTitle_Acs_Tool" & _
                        "Tip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_txtData_lblSuppl" & _
                        "ement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_txtData_lblSuppl" & _
                        "ement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_lblTitle_Acs_T" & _
                        "oolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_txtData_lblSup" & _
                        "plement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_txtData_lblSup" & _
                        "plement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendScanSending_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendScanSending_chkData_A" & _
                        "cs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendScanSending_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendScanSending_chkData_A" & _
                        "cs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendScanSending_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendScanSending_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_lblDeta" & _
                        "il", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_lblTitl" & _
                        "e_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_lblTitl" & _
                        "e_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_txtData" & _
                        "_lblSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_txtData" & _
                        "_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_chkData_A" & _
                        "cs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_chkData_A" & _
                        "cs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_lblTitleN" & _
                        "ame_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_lblTitleN" & _
                        "ame_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_txtItem_l" & _
                        "blSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_txtItem_l" & _
                        "blSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendSslTslPortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendSslTslPortNo_lblDetai" & _
                        "l", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendStatusNotify_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendStatusNotify_chkData" & _
                        "_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendStatusNotify_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendStatusNotify_chkData" & _
                        "_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendStatusNotify_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendStatusNotify_lblDetai" & _
                        "l", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTimeOut_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTimeOut_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTimeOut_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTimeOut_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTimeOut_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTimeOut_lblTitle_Acs_" & _
                        "ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTotalCounterNotify_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTotalCounterNotify_ch" & _
                        "kData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTotalCounterNotify_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTotalCounterNotify_ch" & _
                        "kData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTotalCounterNotify_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTotalCounterNotify_lb" & _
                        "lDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserEncryption_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserEncryption_chkDat" & _
                        "a_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserEncryption_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Ne" & _
                        "twork_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserEncryption_chkDat" & _
                        "a_Acs_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
