Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_lblOffTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_lblOffTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_lblOffTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_lblOffTime_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_lblOnTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_lblOnTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_lblOnTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_lblOnTime_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_lblWeekDay() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_lblWeekDay", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_lblWeekDay_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_lblWeekDay_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_ctlTimeRange_lblOffTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_ctlTimeRange_lblOff" & _
                        "Time_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_ctlTimeRange_lblOffTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_ctlTimeRange_lblOff" & _
                        "Time_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_ctlTimeRange_lblOnTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_ctlTimeRange_lblOnT" & _
                        "ime_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_ctlTimeRange_lblOnTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_ctlTimeRange_lblOnT" & _
                        "ime_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_ctlTimeRange_numOffTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_ctlTimeRange_numOff" & _
                        "Time_lblSep", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_ctlTimeRange_numOffTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_ctlTimeRange_numOff" & _
                        "Time_lblSep_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_ctlTimeRange_numOnTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_ctlTimeRange_numOnT" & _
                        "ime_lblSep", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_ctlTimeRange_numOnTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_ctlTimeRange_numOnT" & _
                        "ime_lblSep_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_lblOffTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_lblOffTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_lblOffTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_lblOffTime_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_lblOnTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_lblOnTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_lblOnTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_lblOnTime_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_lblWeekDay() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_lblWeekDay", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_lblWeekDay_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerWed_lblWeekDay_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlTemplate_grpTemplate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlTemplate_grpTemplate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FNameSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FNameSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FNameSetting_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FNameSetting_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FNameSetting_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FNameSetting_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FNameSetting_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FNameSetting_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FNameSetting_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FNameSetting_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FNameSetting_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FNameSetting_lblNecessary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FNameSetting_lblQueryString_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FNameSetting_lblQueryString_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FNameSetting_lblQueryString_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FNameSetting_lblQueryString_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FNameSetting_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FNameSetting_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FNameSetting_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FNameSetting_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FWeeklyTimerList() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FWeeklyTimerList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FWeeklyTimerList_lblExplain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FWeeklyTimerList_lblExplain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FWeeklyTimerList_lblExplain_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FWeeklyTimerList_lblExplain_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FWeeklyTimerList_pnlButtons_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FWeeklyTimerList_pnlButtons_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FWeeklyTimerList_pnlButtons_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FWeeklyTimerList_pnlButtons_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FWeeklyTimerList_pnlButtons_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FWeeklyTimerList_pnlButtons_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FWeeklyTimerList_pnlButtons_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FWeeklyTimerList_pnlButtons_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FWeeklyTimerList_pnlButtons_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FWeeklyTimerList_pnlButtons_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Template_FWeeklyTimerList_pnlButtons_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_Te" & _
                        "mplate_FWeeklyTimerList_pnlButtons_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthDeviceInfo_grpBioDeviceSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthDeviceIn" & _
                        "fo_grpBioDeviceSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthDeviceInfo_grpICCardDeviceSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthDeviceIn" & _
                        "fo_grpICCardDeviceSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthDeviceInfo_pnlTop_grpCommonSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthDeviceIn" & _
                        "fo_pnlTop_grpCommonSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthDeviceInfo_pnlTop_lblAuthDeviceInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthDeviceIn" & _
                        "fo_pnlTop_lblAuthDeviceInfo", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
