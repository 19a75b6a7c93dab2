Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommu" & _
                        "nicationSetting_pnlMain_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_lblDet" & _
                        "ail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_rdoData1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_rdoData1_" & _
                        "Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_rdoData1_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_rdoData1" & _
                        "_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_rdoData2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_rdoData2_" & _
                        "Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_rdoData2_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlAttachmentFileSetting_rdoData2" & _
                        "_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlECM_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlECM_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlECM_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlECM_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlECM_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlECM_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_lblTitleName_Acs_ToolTip" & _
                        "", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmail_txtItem_lblSupplement_T" & _
                        "oolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_btnSelect_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_btnSelect_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_btnSelect_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_btnSelect_Acs_T" & _
                        "oolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_btnUnSelect_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_btnUnSelect_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_btnUnSelect_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_btnUnSelect_Ac" & _
                        "s_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblData() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblData_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblData_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblNumber() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblNumber_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblNumber_ToolTi" & _
                        "p", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailContent_lblTitle_Acs_T" & _
                        "oolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnBrowse_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnBrowse_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnSelect_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnSelect_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnSelect_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnSelect_Acs_Too" & _
                        "lTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnUnSelect_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnUnSelect_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnUnSelect_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_btnUnSelect_Acs_T" & _
                        "oolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblData() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblData_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblData_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblNumber() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblNumber_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblNumber_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblTitle_Acs_Too" & _
                        "lTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_lblPWD_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_lblPWD_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_lblPWD_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_lblPWD_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_lblSUB_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_lblSUB_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_lblSUB_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_lblSUB_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_txtPWD_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_txtPWD_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_txtPWD_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_txtPWD_lblSupplement_T" & _
                        "oolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_txtSUB_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_txtSUB_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_txtSUB_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_txtSUB_lblSupplement_To" & _
                        "olTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFileName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFileName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFileName_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFileName_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFileName_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFileName_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFileName_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFileName_txtData_lblSupplem" & _
                        "ent", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
