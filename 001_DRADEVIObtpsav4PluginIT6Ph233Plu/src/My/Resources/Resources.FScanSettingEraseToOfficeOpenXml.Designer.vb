Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlLeft_grpTitle_Acs_ctlSize_lblUnit_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlLeft_grpTitle_Acs_ctlSize_lblUnit_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlRight_grpTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlRight_grpTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlRight_grpTitle_Acs_chkSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlRight_grpTitle_Acs_chkSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlRight_grpTitle_Acs_chkSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlRight_grpTitle_Acs_chkSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlRight_grpTitle_Acs_ctlSize_lblUnit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlRight_grpTitle_Acs_ctlSize_lblUnit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlRight_grpTitle_Acs_ctlSize_lblUnit_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlRight_grpTitle_Acs_ctlSize_lblUnit_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlTop_grpTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlTop_grpTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlTop_grpTitle_Acs_chkSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlTop_grpTitle_Acs_chkSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlTop_grpTitle_Acs_chkSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlTop_grpTitle_Acs_chkSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlTop_grpTitle_Acs_ctlSize_lblUnit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlTop_grpTitle_Acs_ctlSize_lblUnit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlTop_grpTitle_Acs_ctlSize_lblUnit_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_ctlTop_grpTitle_Acs_ctlSize_lblUnit_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_grpSetting_rdoFractionalSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_grpSetting_rdoFractionalSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_grpSetting_rdoFractionalSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_grpSetting_rdoFractionalSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_grpSetting_rdoFrameSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_grpSetting_rdoFrameSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_grpSetting_rdoFrameSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_grpSetting_rdoFrameSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlErase_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFaxResolution_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFaxResolution_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFaxResolution_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFaxResolution_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_lblDetailRhain2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_lblDetailRhain2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_lblPageUnit_Asc() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_lblPageUnit_Asc", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_lblTitleName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_lblTitleName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_lblTitleName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_lblTitleName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_rdoAll_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_rdoAll_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_rdoAll_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_rdoAll_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_rdoSingle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_rdoSingle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_rdoSingle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_rdoSingle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFillImage_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFillImage_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFillImage_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFillImage_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFillImage_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFillImage_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlHeaderFooter_btnBrowze() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlHeaderFooter_btnBrowze", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlHeaderFooter_btnBrowze_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlHeaderFooter_btnBrowze_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlHeaderFooter_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlHeaderFooter_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlHeaderFooter_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlHeaderFooter_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlHeaderFooter_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlHeaderFooter_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlHeaderFooter_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlHeaderFooter_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlLinearizedPdf_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlLinearizedPdf_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlLinearizedPdf_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlLinearizedPdf_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlNegPosReverse_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlNegPosReverse_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlNegPosReverse_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlNegPosReverse_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlNegPosReverse_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlNegPosReverse_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlNoImageAreaErase_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlNoImageAreaErase_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlNoImageAreaErase_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlNoImageAreaErase_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlNoImageAreaErase_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlNoImageAreaErase_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlOfficeOpenXml_chkDirectionCorrectionSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlOfficeOpenXml_chkDirectionCorrectionSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlOfficeOpenXml_chkDirectionCorrectionSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlOfficeOpenXml_chkDirectionCorrectionSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlOfficeOpenXml_chkOcrEnable_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlOfficeOpenXml_chkOcrEnable_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlOfficeOpenXml_chkOcrEnable_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlOfficeOpenXml_chkOcrEnable_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlOfficeOpenXml_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlOfficeOpenXml_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlOfficeOpenXml_lblOutputType_Ace() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlOfficeOpenXml_lblOutputType_Ace", resourceCulture)
            End Get
        End Property

    End Module

End Namespace
