Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FFaxNoInputTwice_pnlButtons_No_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FFaxNoInput" &
                        "Twice_pnlButtons_No_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FFaxNoInputTwice_pnlButtons_No_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FFaxNoInput" &
                        "Twice_pnlButtons_No_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FFaxNoInputTwice_pnlButtons_No_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FFaxNoInput" &
                        "Twice_pnlButtons_No_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FFaxNoInputTwice_txtNumber_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FFaxNoInput" &
                        "Twice_txtNumber_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FFaxNoInputTwice_txtNumber_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FFaxNoInput" &
                        "Twice_txtNumber_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectBoxList() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectBoxLi" &
                        "st", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectBoxList_lblMessage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectBoxLi" &
                        "st_lblMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectBoxList_lblTitleCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectBoxLi" &
                        "st_lblTitleCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectBoxList_pnlFooter_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectBoxLi" &
                        "st_pnlFooter_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectBoxList_pnlFooter_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectBoxLi" &
                        "st_pnlFooter_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectBoxList_pnlFooter_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectBoxLi" &
                        "st_pnlFooter_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectBoxList_pnlList_lblData() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectBoxLi" &
                        "st_pnlList_lblData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeade" &
                        "rFooter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_lblCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeade" &
                        "rFooter_lblCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_lblMessage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeade" &
                        "rFooter_lblMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_lblTitleCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeade" &
                        "rFooter_lblTitleCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_lblData() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeade" &
                        "rFooter_pnlList_lblData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeade" &
                        "rFooter_pnlList_pnlFooter_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeade" &
                        "rFooter_pnlList_pnlFooter_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeade" &
                        "rFooter_pnlList_pnlFooter_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeade" &
                        "rFooter_pnlList_pnlFooter_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeade" &
                        "rFooter_pnlList_pnlFooter_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectHeade" &
                        "rFooter_pnlList_pnlFooter_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_lblCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_" &
                        "lblCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_lblData() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_" &
                        "lblData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_lblData_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_" &
                        "lblData_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_lblMessage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_" &
                        "lblMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_lblMessage_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_" &
                        "lblMessage_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_lblTitleCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_" &
                        "lblTitleCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_" &
                        "pnlFooter_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_" &
                        "pnlFooter_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_" &
                        "pnlFooter_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_" &
                        "pnlFooter_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_" &
                        "pnlFooter_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_" &
                        "pnlFooter_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_pnlList_lblData() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_" &
                        "pnlList_lblData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_pnlList_lblData_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectList_" &
                        "pnlList_lblData_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "_pnlButtons_No_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "_pnlButtons_No_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "_pnlButtons_No_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "_pnlButtons_No_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "_pnlButtons_No_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "_pnlButtons_No_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer_rdoGroup_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "_rdoGroup_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer_rdoGroup_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "_rdoGroup_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer_rdoLevel_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "_rdoLevel_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer_rdoLevel_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "_rdoLevel_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectReferMulti() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "Multi", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "Multi_pnlButtons_No_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "Multi_pnlButtons_No_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "Multi_pnlButtons_No_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "Multi_pnlButtons_No_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "Multi_pnlButtons_No_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "Multi_pnlButtons_No_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectReferMulti_rdoGroup_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "Multi_rdoGroup_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectReferMulti_rdoGroup_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "Multi_rdoGroup_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectReferMulti_rdoLevel_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "Multi_rdoLevel_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectReferMulti_rdoLevel_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_FSelectRefer" &
                        "Multi_rdoLevel_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectBox_MenuItem_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectBo" &
                        "x_MenuItem_0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectBox_MenuItem_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectBo" &
                        "x_MenuItem_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectBox_MenuItem_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectBo" &
                        "x_MenuItem_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectBox_MenuItem_3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectBo" &
                        "x_MenuItem_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectDial_MenuItem_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectDi" &
                        "al_MenuItem_0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectDial_MenuItem_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectDi" &
                        "al_MenuItem_1", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
