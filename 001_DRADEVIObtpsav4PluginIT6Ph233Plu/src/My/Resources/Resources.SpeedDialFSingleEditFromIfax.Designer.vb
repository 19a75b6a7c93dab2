Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution_chkResolution_200_200_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution_chkResolution_200_200_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution_chkResolution_400_400() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution_chkResolution_400_400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution_chkResolution_400_400_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution_chkResolution_400_400_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution_chkResolution_600_600() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution_chkResolution_600_600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution_chkResolution_600_600_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution_chkResolution_600_600_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_lblAddress_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_lblAddress_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_lblAddress_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_lblAddress_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_lblHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_lblHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_lblIfaxAddress_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_lblIfaxAddress_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_txtAddress_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_txtAddress_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_txtAddress_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_txtAddress_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIpAddrFax_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIpAddrFax_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIpAddrFax_grpSetting_lblHost_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIpAddrFax_grpSetting_lblHost_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIpAddrFax_grpSetting_lblPortNumber_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIpAddrFax_grpSetting_lblPortNumber_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIpAddrFax_grpSetting_txtHost_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIpAddrFax_grpSetting_txtHost_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIpAddrFax_grpSetting_txtPortNumber_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIpAddrFax_grpSetting_txtPortNumber_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlNoSetting_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlNoSetting_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSipFax_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSipFax_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSipFax_grpSetting_lblPhoneNumber_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSipFax_grpSetting_lblPhoneNumber_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSipFax_grpSetting_txtPhoneNumber_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSipFax_grpSetting_txtPhoneNumber_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_btnBrowse_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_btnBrowse_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_btnBrowse_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_btnBrowse_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblFilePath_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblFilePath_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblFilePath_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblFilePath_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblFilePathHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblFilePathHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblHost_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblHost_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblHost_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblHost_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblHostHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblHostHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblMessage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblMessage_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblMessage_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblPassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblPassword_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblPassword_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblPassword_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblPasswordHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblPasswordHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblUserID_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblUserID_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblUserID_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblUserID_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblUserIDHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblUserIDHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtFilePath_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtFilePath_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtFilePath_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtFilePath_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtHost_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtHost_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtHost_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtHost_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtPassword_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtPassword_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtPassword_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtPassword_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtUserID_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtUserID_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtUserID_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtUserID_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_chkProxy_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_chkProxy_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_chkProxy_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_chkProxy_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_chkSsl_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_chkSsl_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_chkSsl_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_chkSsl_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_lblFilePath_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_lblFilePath_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_lblHost_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_lblHost_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_lblPassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_lblPassword_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_lblPortNo_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_lblPortNo_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_lblUserID_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_lblUserID_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_txtFilePath_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_txtFilePath_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_txtHost_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_txtHost_lblSupplement", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
