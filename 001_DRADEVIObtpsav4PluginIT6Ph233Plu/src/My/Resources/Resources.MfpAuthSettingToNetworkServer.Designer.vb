Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlADReusableTime_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlADReusableTime_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlADReusableTime_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlADReusableTime_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlADReusableTime_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlADReusableTime_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_lblAuthAndPrintAction_Asc() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_lblAuthAndPrintAction_Asc", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_lblAuthAndPrintAction_Asc_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_lblAuthAndPrintAction_Asc_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_lblAuthDefaultAction_Asc() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_lblAuthDefaultAction_Asc", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_lblAuthDefaultAction_Asc_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_lblAuthDefaultAction_Asc_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_lblPublicUserJob_Asc() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_lblPublicUserJob_Asc", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_lblPublicUserJob_Asc_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlAuthAndPrintSetting_lblPublicUserJob_Asc_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlBox_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlBox_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlBox_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlBox_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlBox_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlBox_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlConnect_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlConnect_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlConnect_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlConnect_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlConnect_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlConnect_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlConnect_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlConnect_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlCopy_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlCopy_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlCopy_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlCopy_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlCopy_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlCopy_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlCounterLimitAction_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlCounterLimitAction_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlCounterLimitAction_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlCounterLimitAction_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlCounterLimitAction_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlCounterLimitAction_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlDefaultAuthType_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlDefaultAuthType_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlDefaultAuthType_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlDefaultAuthType_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlEnableHomeAddress_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlEnableHomeAddress_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlEnableHomeAddress_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlEnableHomeAddress_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlEnableHomeAddress_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlEnableHomeAddress_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_CtlExtensionCounter_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_CtlExtensionCounter_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_CtlExtensionCounter_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_CtlExtensionCounter_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlFaxSend_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlFaxSend_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlFaxSend_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlFaxSend_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlFaxSend_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlFaxSend_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlIPFilteringInfo_btnClear_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlIPFilteringInfo_btnClear_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlIPFilteringInfo_btnClear_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlIPFilteringInfo_btnClear_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlIPFilteringInfo_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlIPFilteringInfo_btnEdit_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlIPFilteringInfo_btnEdit_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlIPFilteringInfo_btnEdit_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlIPFilteringInfo_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlIPFilteringInfo_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlIPFilteringInfo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlIPFilteringInfo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlLogOut_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlLogOut_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlLogOut_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlLogOut_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_lblContextTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_lblContextTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_lblContextTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_lblContextTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_lblTreeTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_lblTreeTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_lblTreeTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_lblTreeTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_txtContextData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_txtContextData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_txtContextData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_txtContextData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_txtTreeData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_txtTreeData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_txtTreeData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNDSName_txtTreeData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNetworkServer_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlNetworkServer_lblDetail", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
