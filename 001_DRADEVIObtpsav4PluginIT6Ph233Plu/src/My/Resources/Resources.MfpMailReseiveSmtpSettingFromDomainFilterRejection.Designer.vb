Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_btnAdd_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_btnAdd_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_btnAdd_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_btnAdd_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_btnDelete_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_btnDelete_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_btnDelete_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_btnDelete_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_btnEdit_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_btnEdit_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_btnEdit_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_chkEnable_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_chkEnable_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_chkEnable_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_chkEnable_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_ctmAppend_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_ctmAppend_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_ctmEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_ctmEdit_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_ctmRemove() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_ctmRemove", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_lblCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_lblCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterRejection_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDsnResult_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDsnResult_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDsnResult_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDsnResult_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDsnResult_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDsnResult_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpEnable_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpEnable_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpLoginUse_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpLoginUse_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpLoginUse_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpLoginUse_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpLoginUse_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpLoginUse_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpMaxConnectCount_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpMaxConnectCount_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpMaxConnectCount_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpMaxConnectCount_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpMaxConnectCount_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpMaxConnectCount_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpPlainUse_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpPlainUse_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpPlainUse_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpPlainUse_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpPlainUse_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpPlainUse_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpPortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpPortNo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpPortNo_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpPortNo_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpPortNo_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpPortNo_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpSslPortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpSslPortNo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpSslPortNo_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpSslPortNo_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpSslPortNo_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpSslPortNo_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpSslType_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpSslType_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpSslType_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpSslType_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpSslType_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpSslType_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpTimeOut_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpTimeOut_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpTimeOut_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpTimeOut_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpTimeOut_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpTimeOut_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlIPXSettingEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlIPXSettingEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlIPXSettingEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlIPXSettingEnable_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlIPXSettingEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlIPXSettingEnable_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNetWarePrintMode_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNetWarePrintMode_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNetWarePrintMode_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlNetWarePrintMode_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
