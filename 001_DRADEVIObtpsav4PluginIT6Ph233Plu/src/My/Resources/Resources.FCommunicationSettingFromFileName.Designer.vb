Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFileName_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlFileName_txtData_lblSupplement_ToolTip"& _ 
                        "", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlIdSend_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlIdSend_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlIdSend_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlIdSend_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlIdSend_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlIdSend_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlOverSea_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlOverSea_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlOverSea_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlOverSea_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlOverSea_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlOverSea_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPassWord_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPassWord_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPassWord_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPassWord_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPassWord_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPassWord_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPassWord_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPassWord_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPassWord_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPassWord_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPassWord_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPassWord_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPassWord_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPassWord_txtItem_lblSupplement_ToolTip"& _ 
                        "", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPasswordSend_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPasswordSend_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPasswordSend_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPasswordSend_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPasswordSend_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPasswordSend_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPasswordSend_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPasswordSend_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPasswordSend_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPasswordSend_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPasswordSend_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPasswordSend_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPasswordSend_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPasswordSend_txtItem_lblSupplement_ToolT"& _ 
                        "ip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolling_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPolling_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolling_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPolling_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolling_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPolling_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolling_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPolling_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolling_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPolling_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolling_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPolling_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolling_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPolling_txtItem_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPollingSend_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPollingSend_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPollingSend_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPollingSend_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPollingSend_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlPollingSend_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlQuickSend_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlQuickSend_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlQuickSend_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlQuickSend_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlQuickSend_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlQuickSend_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlTime_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlTime_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlTime_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlTime_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlTime_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlTime_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlTime_lblSep_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlTime_lblSep_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlTime_lblSep_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlTime_lblSep_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlTime_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlTime_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlTime_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlTime_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlV34Modem_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlV34Modem_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlV34Modem_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlV34Modem_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlV34Modem_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_pnlSetting_ctlV34Modem_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_txtCombiErrorList() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCom"& _ 
                        "municationSetting_pnlMain_txtCombiErrorList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScan"& _ 
                        "Setting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlBottom_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScan"& _ 
                        "Setting_pnlBottom_No_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlBottom_No_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScan"& _ 
                        "Setting_pnlBottom_No_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlBottom_No_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScan"& _ 
                        "Setting_pnlBottom_No_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlBottom_No_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScan"& _ 
                        "Setting_pnlBottom_No_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlBottom_No_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScan"& _ 
                        "Setting_pnlBottom_No_lblNecessary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlBottom_No_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScan"& _ 
                        "Setting_pnlBottom_No_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlBottom_No_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScan"& _ 
                        "Setting_pnlBottom_No_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlHeader_lblComSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScan"& _ 
                        "Setting_pnlHeader_lblComSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlHeader_lblComSetting_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScan"& _ 
                        "Setting_pnlHeader_lblComSetting_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlHeader_rdoEntryFalse_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScan"& _ 
                        "Setting_pnlHeader_rdoEntryFalse_Acs", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
