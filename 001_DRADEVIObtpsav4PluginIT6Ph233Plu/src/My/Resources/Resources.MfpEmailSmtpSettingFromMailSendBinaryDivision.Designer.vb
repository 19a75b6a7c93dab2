Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_lblMaxValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_lblMaxValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_lblMaxValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_lblMaxValue_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_lblMinValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_lblMinValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_lblMinValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_lblMinValue_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendBinaryDivision_txtItem_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkChain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkChain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkChain_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkChain_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkCN() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkCN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkCN_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkCN_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkExpirationDate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkExpirationDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkExpirationDate_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkExpirationDate_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkKeyDirections() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkKeyDirections", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkKeyDirections_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkKeyDirections_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkLapseConfirmation() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkLapseConfirmation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkLapseConfirmation_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_grpSetting_chkLapseConfirmation_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendCheckCertificate_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendEnable_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendEnable_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendFrom_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendPortNo_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendScanSending_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendScanSending_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendScanSending_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendScanSending_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendScanSending_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendScanSending_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerAddress_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_txtItem_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
