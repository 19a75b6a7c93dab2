Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSize_pnlHeader_rdoStandard_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSize_pnlHeader_rdoStandard_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSize_pnlHeader_rdoStandard_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSize_pnlHeader_rdoStandard_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSize_pnlStandard_grpOrientation() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSize_pnlStandard_grpOrientation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSize_pnlStandard_grpOrientation_rdoLef_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSize_pnlStandard_grpOrientation_rdoLef_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSize_pnlStandard_grpOrientation_rdoLef_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSize_pnlStandard_grpOrientation_rdoLef_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSize_pnlStandard_grpOrientation_rdoSef_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSize_pnlStandard_grpOrientation_rdoSef_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSize_pnlStandard_grpOrientation_rdoSef_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSize_pnlStandard_grpOrientation_rdoSef_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSize_pnlStandard_lblDetailStandard() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSize_pnlStandard_lblDetailStandard", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSMimeDigiSignature_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSMimeDigiSignature_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSMimeDigiSignature_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSMimeDigiSignature_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSMimeDigiSignature_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSMimeDigiSignature_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSMimeEncryptMail_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSMimeEncryptMail_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSMimeEncryptMail_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSMimeEncryptMail_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSMimeEncryptMail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSMimeEncryptMail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_R1_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_R1_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_R1_rdoData1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_R1_rdoData1_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_R1_rdoData1_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_R1_rdoData1_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_R1_rdoData2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_R1_rdoData2_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_R1_rdoData2_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_R1_rdoData2_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_rdoData1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_rdoData1_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_rdoData1_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_rdoData1_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_rdoData2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_rdoData2_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_rdoData2_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlSpecial_rdoData2_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlStamp_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlStamp_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlStamp_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlStamp_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlStamp_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlStamp_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlStampComposit_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlStampComposit_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlStampComposit_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlStampComposit_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlThick_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlThick_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlThick_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlThick_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlThick_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlThick_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlThinPaperOriginMode_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlThinPaperOriginMode_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlThinPaperOriginMode_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlThinPaperOriginMode_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlTwoInOne_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlTwoInOne_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlTwoInOne_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlTwoInOne_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlWhitePaperRemoval_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlWhitePaperRemoval_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlWhitePaperRemoval_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlWhitePaperRemoval_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlWithPrint_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlWithPrint_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlWithPrint_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlWithPrint_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlWithPrint_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlWithPrint_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_lblXDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_lblXDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_lblXFloat_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_lblXFloat_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_lblXFloat_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_lblXFloat_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_lblYDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_lblYDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_lblYFloat_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_lblYFloat_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_lblYFloat_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_lblYFloat_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_txtX_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlZoom_txtX_lblSupplement", resourceCulture)
            End Get
        End Property

    End Module

End Namespace
