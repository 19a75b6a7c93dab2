Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterClear_pnlButtons_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterC" & _
                        "lear_pnlButtons_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterClear_pnlButtons_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterC" & _
                        "lear_pnlButtons_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterClear_pnlButtons_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterC" & _
                        "lear_pnlButtons_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_chkForceUpdateSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_chkForceUpdateSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_chkForceUpdateSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_chkForceUpdateSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpAddValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpAddValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpAddValue_chkLimitBw_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpAddValue_chkLimitBw_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpAddValue_chkLimitBw_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpAddValue_chkLimitBw_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpAddValue_chkLimitColor_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpAddValue_chkLimitColor_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpAddValue_chkLimitColor_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpAddValue_chkLimitColor_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpAddValue_chkLimitTotal_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpAddValue_chkLimitTotal_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpAddValue_chkLimitTotal_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpAddValue_chkLimitTotal_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpAddValue_lblLimitBwMaxLength() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpAddValue_lblLimitBwMaxLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpAddValue_lblLimitBwMaxLength_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpAddValue_lblLimitBwMaxLength_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpAddValue_lblLimitColorMaxLength() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpAddValue_lblLimitColorMaxLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpAddValue_lblLimitColorMaxLength_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpAddValue_lblLimitColorMaxLength_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpAddValue_lblLimitTotalMaxLength() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpAddValue_lblLimitTotalMaxLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpAddValue_lblLimitTotalMaxLength_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpAddValue_lblLimitTotalMaxLength_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpLmtTarget_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpLmtTarget_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpLmtTarget_No_rdoAllLimit_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpLmtTarget_No_rdoAllLimit_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpLmtTarget_No_rdoAllLimit_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpLmtTarget_No_rdoAllLimit_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpLmtTarget_No_rdoSelectLimit_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpLmtTarget_No_rdoSelectLimit_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpLmtTarget_No_rdoSelectLimit_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpLmtTarget_No_rdoSelectLimit_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpSetMethod() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpSetMethod", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpSetMethod_rdoAddToCounter_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpSetMethod_rdoAddToCounter_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpSetMethod_rdoAddToCounter_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpSetMethod_rdoAddToCounter_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpSetMethod_rdoAddToLimit_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpSetMethod_rdoAddToLimit_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_grpSetMethod_rdoAddToLimit_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_grpSetMethod_rdoAddToLimit_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_lblCntLmtSetting_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_lblCntLmtSetting_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_lblCntLmtSetting_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_lblCntLmtSetting_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_pnlButtons_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_pnlButtons_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_pnlButtons_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_pnlButtons_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_pnlButtons_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_pnlButtons_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_pnlButtons_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_pnlButtons_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_pnlButtons_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_pnlButtons_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterLimit_pnlButtons_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FCounterL" & _
                        "imit_pnlButtons_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_chkClearCounter_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_chkClearCounter_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_chkClearCounter_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_chkClearCounter_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_chkEdit_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_chkEdit_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_chkEdit_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_chkEdit_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlBw_chkSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlBw_chkSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlBw_chkSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlBw_chkSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlBw_lblCounterValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlBw_lblCounterValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlBw_lblCounterValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlBw_lblCounterValue_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlBw_lblLimitValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlBw_lblLimitValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlBw_lblLimitValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlBw_lblLimitValue_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlBw_lblMaxValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlBw_lblMaxValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlBw_lblMaxValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlBw_lblMaxValue_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlBw_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlBw_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlBw_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlBw_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlColor_chkSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlColor_chkSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlColor_chkSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlColor_chkSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlColor_lblCounterValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlColor_lblCounterValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlColor_lblCounterValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlColor_lblCounterValue_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlColor_lblLimitValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlColor_lblLimitValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlColor_lblLimitValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlColor_lblLimitValue_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlColor_lblMaxValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlColor_lblMaxValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlColor_lblMaxValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlColor_lblMaxValue_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlColor_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlColor_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlColor_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlColor_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMaxCounter_ctlLimit_ctlTotal_chkSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_Track_FEdit_grpMa" & _
                        "xCounter_ctlLimit_ctlTotal_chkSetting_Acs", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
