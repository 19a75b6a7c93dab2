Option Strict On
Option Explicit On

Imports System.Globalization


Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveAutoReceive_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveAutoReceive_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveAutoReceive_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveAutoReceive_chkData_Acs_Too"& _ 
                        "lTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveAutoReceive_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveAutoReceive_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveAutoReceive_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveAutoReceive_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveAutoReceive_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveAutoReceive_txtItem_lblSuppl"& _ 
                        "ement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_chkChain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_"& _ 
                        "chkChain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_chkChain_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_"& _ 
                        "chkChain_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_chkCN() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_"& _ 
                        "chkCN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_chkCN_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_"& _ 
                        "chkCN_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_chkExpirationDate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_"& _ 
                        "chkExpirationDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_chkExpirationDate_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_"& _ 
                        "chkExpirationDate_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_chkKeyDirections() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_"& _ 
                        "chkKeyDirections", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_chkKeyDirections_ToolTip__() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_"& _ 
                        "chkKeyDirections_ToolTip,,", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_chkLapseConfirmation() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_"& _ 
                        "chkLapseConfirmation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_chkLapseConfirmation_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_grpSetting_"& _ 
                        "chkLapseConfirmation_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveCheckCertificate_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveEnable_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveEnable_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveMdnResult_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveMdnResult_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveMdnResult_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveMdnResult_chkData_Acs_ToolTi"& _ 
                        "p", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveMdnResult_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveMdnResult_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePassword_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePassword_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_lblTitle_Acs_"& _ 
                        "ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_txtData_lblS"& _ 
                        "upplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePollingInterval_txtData_lblS"& _ 
                        "upplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceivePortNo_txtData_lblSupplement"& _ 
                        "_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_lblTitle_Acs_T"& _ 
                        "oolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_txtData_lblSup"& _ 
                        "plement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveServerAddress_txtData_lblSup"& _ 
                        "plement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveSslTslPortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveSslTslPortNo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveTimeOut_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveTimeOut_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveTimeOut_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveTimeOut_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveTimeOut_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveTimeOut_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_chkEnable_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_chkEnable_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_chkEnable_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_chkEnable_Acs_ToolT"& _ 
                        "ip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblPassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblPassword_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblPassword_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblPassword_Acs_Too"& _ 
                        "lTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblUserName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblUserName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblUserName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_lblUserName_Acs_Too"& _ 
                        "lTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_txtPassword_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_Mfp"& _ 
                        "EmailPopSetting_pnlDetail_grpSetting_ctlMailReceiveUserName_txtPassword_lblSuppl"& _ 
                        "ement", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
