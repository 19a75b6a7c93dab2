Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_chkAnonymous_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_chkAnonymous_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_chkPassive_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_chkPassive_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_chkPassive_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_chkPassive_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_chkProxy_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_chkProxy_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_chkProxy_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_chkProxy_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblFilePath_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblFilePath_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblFilePath_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblFilePath_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblFilePathHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblFilePathHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblHost_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblHost_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblHost_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblHost_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblHostHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblHostHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblPassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblPassword_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblPassword_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblPassword_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblPasswordHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblPasswordHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblPortNo_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblPortNo_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblPortNo_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblPortNo_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblPortNoHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblPortNoHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblUserID_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblUserID_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblUserID_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblUserID_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblUserIDHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_lblUserIDHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtFilePath_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtFilePath_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtFilePath_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtFilePath_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtHost_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtHost_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtHost_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtHost_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtPassword_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtPassword_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtPassword_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtPassword_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtPortNo_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtPortNo_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtPortNo_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtPortNo_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtUserID_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtUserID_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtUserID_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlFtp_grpSetting_txtUserID_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_chkIfaxSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_chkIfaxSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_chkIfaxSetting_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_chkIfaxSetting_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression_chkCompressionColor() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression_chkCompressionColor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression_chkCompressionMH() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression_chkCompressionMH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression_chkCompressionMH_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression_chkCompressionMH_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression_chkCompressionMMR() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression_chkCompressionMMR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression_chkCompressionMMR_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression_chkCompressionMMR_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression_chkCompressionMono() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression_chkCompressionMono", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression_chkCompressionMR() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression_chkCompressionMR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression_chkCompressionMR_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpCompression_chkCompressionMR_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperA3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperA3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperA3_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperA3_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperA3_US() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperA3_US", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperA4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperA4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperA4_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperA4_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperA4_US() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperA4_US", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperB4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperB4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperB4_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperB4_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperB4_US() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpPaper_chkPaperB4_US", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution_chkResolution_200_100() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution_chkResolution_200_100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution_chkResolution_200_100_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution_chkResolution_200_100_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution_chkResolution_200_200() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_grpResolution_chkResolution_200_200", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
