Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpMode_rdoRight_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlBookCopy_grpMode_rdoRight_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlBookCopy_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_lblTitle1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlBookCopy_lblTitle1_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_lblTitle2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlBookCopy_lblTitle2_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBrightness_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlBrightness_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBrightness_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlBrightness_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBrightness_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlBrightness_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDensity_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlDensity_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDensity_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlDensity_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDensity_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlDensity_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDespeckleOriginMode_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlDespeckleOriginMode_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDespeckleOriginMode_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlDespeckleOriginMode_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDespeckleOriginMode_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlDespeckleOriginMode_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDividedReading_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlDividedReading_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDividedReading_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlDividedReading_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDividedReading_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlDividedReading_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlDuplexMode_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoCoverDuplex_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlDuplexMode_rdoCoverDuplex_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoCoverDuplex_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlDuplexMode_rdoCoverDuplex_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoDuplex_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlDuplexMode_rdoDuplex_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoDuplex_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlDuplexMode_rdoDuplex_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoSingle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlDuplexMode_rdoSingle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoSingle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlDuplexMode_rdoSingle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptAuthDoc_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlEncryptAuthDoc_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptAuthDoc_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlEncryptAuthDoc_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptAuthDoc_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlEncryptAuthDoc_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptChgPermissionLv_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlEncryptChgPermissionLv_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptChgPermissionLv_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlEncryptChgPermissionLv_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptExtractDocPic_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlEncryptExtractDocPic_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptExtractDocPic_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlEncryptExtractDocPic_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptExtractDocPic_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlEncryptExtractDocPic_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptLv_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlEncryptLv_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptLv_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlEncryptLv_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptPasswd_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlEncryptPasswd_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptPasswd_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlEncryptPasswd_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptPasswd_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlEncryptPasswd_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptPrintLv_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlEncryptPrintLv_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptPrintLv_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlEncryptPrintLv_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptPrintLv_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlEncryptPrintLv_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlBottom_grpTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlErase_ctlBottom_grpTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlBottom_grpTitle_Acs_chkSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlErase_ctlBottom_grpTitle_Acs_chkSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlBottom_grpTitle_Acs_chkSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlErase_ctlBottom_grpTitle_Acs_chkSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlBottom_grpTitle_Acs_ctlSize_lblUnit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlErase_ctlBottom_grpTitle_Acs_ctlSize_lblUnit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlBottom_grpTitle_Acs_ctlSize_lblUnit_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlErase_ctlBottom_grpTitle_Acs_ctlSize_lblUnit_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlFrame_grpTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlErase_ctlFrame_grpTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlFrame_grpTitle_Acs_chkSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlErase_ctlFrame_grpTitle_Acs_chkSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlFrame_grpTitle_Acs_chkSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlErase_ctlFrame_grpTitle_Acs_chkSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlFrame_grpTitle_Acs_ctlSize_lblUnit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlErase_ctlFrame_grpTitle_Acs_ctlSize_lblUnit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlFrame_grpTitle_Acs_ctlSize_lblUnit_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlErase_ctlFrame_grpTitle_Acs_ctlSize_lblUnit_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlLeft_grpTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlErase_ctlLeft_grpTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlLeft_grpTitle_Acs_chkSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlErase_ctlLeft_grpTitle_Acs_chkSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlLeft_grpTitle_Acs_chkSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlErase_ctlLeft_grpTitle_Acs_chkSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlLeft_grpTitle_Acs_ctlSize_lblUnit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMa" &
                        "in_pnlSetting_ctlErase_ctlLeft_grpTitle_Acs_ctlSize_lblUnit", resourceCulture)
            End Get
        End Property

    End Module

End Namespace
