Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemFaxSipFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlM" &
                        "ain_pnlSpread_pnlDisp_lblItemFaxSipFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemIfaxBox() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemIfaxBox", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemIfaxEmail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemIfaxEmail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemIfaxFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemIfaxFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemIfaxIfax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemIfaxIfax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemIfaxIPAddressFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemIfaxIPAddressFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemIfaxSipFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlM" &
                        "ain_pnlSpread_pnlDisp_lblItemIfaxSipFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemIPAddressFaxBox() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlM" &
                        "ain_pnlSpread_pnlDisp_lblItemIPAddressFaxBox", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemIPAddressFaxEmail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlM" &
                        "ain_pnlSpread_pnlDisp_lblItemIPAddressFaxEmail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemIPAddressFaxFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlM" &
                        "ain_pnlSpread_pnlDisp_lblItemIPAddressFaxFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemIPAddressFaxIfax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlM" &
                        "ain_pnlSpread_pnlDisp_lblItemIPAddressFaxIfax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemIPAddressFaxIPAddressFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlM" &
                        "ain_pnlSpread_pnlDisp_lblItemIPAddressFaxIPAddressFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemIPAddressFaxSipFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlM" &
                        "ain_pnlSpread_pnlDisp_lblItemIPAddressFaxSipFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemSipFaxBox() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlM" &
                        "ain_pnlSpread_pnlDisp_lblItemSipFaxBox", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemSipFaxEmail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlM" &
                        "ain_pnlSpread_pnlDisp_lblItemSipFaxEmail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemSipFaxFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlM" &
                        "ain_pnlSpread_pnlDisp_lblItemSipFaxFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemSipFaxIfax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlM" &
                        "ain_pnlSpread_pnlDisp_lblItemSipFaxIfax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemSipFaxIPAddressFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlM" &
                        "ain_pnlSpread_pnlDisp_lblItemSipFaxIPAddressFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemSipFaxSipFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlM" &
                        "ain_pnlSpread_pnlDisp_lblItemSipFaxSipFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlTop_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlTo" &
                        "p_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_btnCance" &
                        "l", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_btnCance" &
                        "l_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_btnOK_To" &
                        "olTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpSendGroup() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpSendGr" &
                        "oup", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpSendGroup_ctlSendGroup_rdoFaxGroup_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpSendG" &
                        "roup_ctlSendGroup_rdoFaxGroup_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpSendGroup_ctlSendGroup_rdoFaxGroup_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpSendG" &
                        "roup_ctlSendGroup_rdoFaxGroup_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpSendGroup_ctlSendGroup_rdoScanGroup_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpSendG" &
                        "roup_ctlSendGroup_rdoScanGroup_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpSendGroup_ctlSendGroup_rdoScanGroup_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpSendG" &
                        "roup_ctlSendGroup_rdoScanGroup_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpTargetModel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpTarget" &
                        "Model", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpTargetModel_ctlTargetModel_rdoColor_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpTarget" &
                        "Model_ctlTargetModel_rdoColor_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpTargetModel_ctlTargetModel_rdoColor_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpTarget" &
                        "Model_ctlTargetModel_rdoColor_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpTargetModel_ctlTargetModel_rdoMono_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpTarget" &
                        "Model_ctlTargetModel_rdoMono_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpTargetModel_ctlTargetModel_rdoMono_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_grpTarget" &
                        "Model_ctlTargetModel_rdoMono_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSelectMode_lnkHelp_T" &
                        "oolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_MenuItem_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_MenuItem_" &
                        "0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_MenuItem_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_MenuItem_" &
                        "1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_MenuItem_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_MenuItem_" &
                        "2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_MenuItem_3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_MenuItem_" &
                        "3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButton_btnSearch_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButto" &
                        "n_btnSearch_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButton_btnSearch_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButto" &
                        "n_btnSearch_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButton_btnSelect_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButto" &
                        "n_btnSelect_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButton_btnSelect_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButto" &
                        "n_btnSelect_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButton_btnUnselect_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButto" &
                        "n_btnUnselect_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButton_btnUnselect_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButto" &
                        "n_btnUnselect_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButton_lblData() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButto" &
                        "n_lblData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButton_lblData_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButto" &
                        "n_lblData_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButton_lblItemDisplay() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButto" &
                        "n_lblItemDisplay", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButton_lblItemDisplay_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButto" &
                        "n_lblItemDisplay_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButtons_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButto" &
                        "ns_No_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButtons_No_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButto" &
                        "ns_No_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButtons_No_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButto" &
                        "ns_No_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButtons_No_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButto" &
                        "ns_No_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButtons_No_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButto" &
                        "ns_No_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButtons_No_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlButto" &
                        "ns_No_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlHeader_btnIconSet_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlHeader" &
                        "_btnIconSet_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlHeader_btnIconSet_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlHeader" &
                        "_btnIconSet_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlHeader_btnSetRefer_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlHeader" &
                        "_btnSetRefer_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlHeader_btnSetRefer_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlHeader" &
                        "_btnSetRefer_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlHeader_chkWellUse_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlHeader" &
                        "_chkWellUse_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlHeader_Label2_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlHeader" &
                        "_Label2_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlHeader_lblDevType() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlHeader" &
                        "_lblDevType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlHeader_lblDevTypeDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FSingleEdit_pnlHeader" &
                        "_lblDevTypeDetail", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
