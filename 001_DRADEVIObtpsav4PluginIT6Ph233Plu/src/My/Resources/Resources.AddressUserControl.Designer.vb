Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_lblData() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_lblData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectHeaderFooter_pnlList_pnlFooter_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_lblCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_lblCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_lblData() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_lblData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_lblData_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_lblData_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_lblMessage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_lblMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_lblMessage_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_lblMessage_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_lblTitleCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_lblTitleCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_pnlFooter_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_pnlList_lblData() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_pnlList_lblData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_pnlList_lblData_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectList_pnlList_lblData_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_pnlButtons_No_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_rdoGroup_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_rdoGroup_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_rdoGroup_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_rdoGroup_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_rdoLevel_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_rdoLevel_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_rdoLevel_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectRefer_rdoLevel_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_pnlButtons_No_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_rdoGroup_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_rdoGroup_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_rdoGroup_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_rdoGroup_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_rdoLevel_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_rdoLevel_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_rdoLevel_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_FSelectReferMulti_rdoLevel_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectBox_MenuItem_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectBox_MenuItem_0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectBox_MenuItem_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectBox_MenuItem_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectBox_MenuItem_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectBox_MenuItem_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectBox_MenuItem_3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectBox_MenuItem_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectDial_MenuItem_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectDial_MenuItem_0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectDial_MenuItem_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectDial_MenuItem_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectDial_MenuItem_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectDial_MenuItem_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectDial_MenuItem_3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectDial_MenuItem_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectGroup_MenuItem_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectGroup_MenuItem_0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectGroup_MenuItem_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectGroup_MenuItem_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectGroup_MenuItem_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectGroup_MenuItem_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectGroup_MenuItem_3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_UserControl_UCtlSelectGroup_MenuItem_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Auth_Template_FList() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Auth_Template_FList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Auth_Template_FList_lblExplain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Auth_Template_FList_lblExplain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory" &
                        "", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlButtons_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlButtons_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlButtons_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlButtons_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlButtons_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlButtons_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlButtons_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlButtons_btnOK_Too" &
                        "lTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlButtons_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlButtons_lblNeces" &
                        "sary", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
