Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_lblWeekDay() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_lblWeekDay", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_lblWeekDay_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_lblWeekDay_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_ctlTimeRange_lblOffTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_ctlTimeRange_lblOff" & _
                        "Time_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_ctlTimeRange_lblOffTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_ctlTimeRange_lblOff" & _
                        "Time_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_ctlTimeRange_lblOnTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_ctlTimeRange_lblOnT" & _
                        "ime_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_ctlTimeRange_lblOnTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_ctlTimeRange_lblOnT" & _
                        "ime_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_ctlTimeRange_numOffTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_ctlTimeRange_numOff" & _
                        "Time_lblSep", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_ctlTimeRange_numOffTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_ctlTimeRange_numOff" & _
                        "Time_lblSep_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_ctlTimeRange_numOnTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_ctlTimeRange_numOnT" & _
                        "ime_lblSep", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_ctlTimeRange_numOnTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_ctlTimeRange_numOnT" & _
                        "ime_lblSep_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_lblOffTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_lblOffTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_lblOffTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_lblOffTime_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_lblOnTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_lblOnTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_lblOnTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_lblOnTime_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_lblWeekDay() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_lblWeekDay", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_lblWeekDay_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSun_lblWeekDay_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_chkData_Acs_ToolTip" & _
                        "", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_ctlTimeRange_lblOffTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_ctlTimeRange_lblOff" & _
                        "Time_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_ctlTimeRange_lblOffTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_ctlTimeRange_lblOff" & _
                        "Time_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_ctlTimeRange_lblOnTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_ctlTimeRange_lblOnT" & _
                        "ime_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_ctlTimeRange_lblOnTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_ctlTimeRange_lblOnT" & _
                        "ime_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_ctlTimeRange_numOffTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_ctlTimeRange_numOff" & _
                        "Time_lblSep", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_ctlTimeRange_numOffTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_ctlTimeRange_numOff" & _
                        "Time_lblSep_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_ctlTimeRange_numOnTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_ctlTimeRange_numOnT" & _
                        "ime_lblSep", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_ctlTimeRange_numOnTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_ctlTimeRange_numOnT" & _
                        "ime_lblSep_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_lblOffTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_lblOffTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_lblOffTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_lblOffTime_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_lblOnTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_lblOnTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_lblOnTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_lblOnTime_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_lblWeekDay() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_lblWeekDay", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_lblWeekDay_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerThu_lblWeekDay_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_chkData_Acs_ToolTip" & _
                        "", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_ctlTimeRange_lblOffTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_ctlTimeRange_lblOff" & _
                        "Time_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_ctlTimeRange_lblOffTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_ctlTimeRange_lblOff" & _
                        "Time_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_ctlTimeRange_lblOnTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_ctlTimeRange_lblOnT" & _
                        "ime_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_ctlTimeRange_lblOnTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_ctlTimeRange_lblOnT" & _
                        "ime_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_ctlTimeRange_numOffTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_ctlTimeRange_numOff" & _
                        "Time_lblSep", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_ctlTimeRange_numOffTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_ctlTimeRange_numOff" & _
                        "Time_lblSep_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_ctlTimeRange_numOnTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_ctlTimeRange_numOnT" & _
                        "ime_lblSep", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_ctlTimeRange_numOnTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_ctlTimeRange_numOnT" & _
                        "ime_lblSep_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" & _
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerTue_lblDetail", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
