Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_numOffTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_numOffTime_lblSep_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_numOnTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_numOnTime_lblSep", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_numOnTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_numOnTime_lblSep_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblOffTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblOffTime", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblOffTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblOffTime_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblOnTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblOnTime", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblOnTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblOnTime_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblWeekDay() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblWeekDay", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblWeekDay_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblWeekDay_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkEnable_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkEnable_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkEnable_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkEnable_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkSetting_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblPassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblPassword_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblPassword_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblPassword_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblTitleName_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_txtItem_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_txtPassword_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_txtPassword_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_txtPassword_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_txtPassword_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimeEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimeEnable_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimeEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimeEnable_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimeEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimeEnable_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_lblTitle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_txtData_lblSupplement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_lblOffTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_lblOffTime_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_lblOffTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_lblOffTime_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_lblOnTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_lblOnTime_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_lblOnTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_lblOnTime_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_numOffTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_numOffTime_lblSep", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_numOffTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_numOffTime_lblSep_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_numOnTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_numOnTime_lblSep", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_numOnTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_numOnTime_lblSep_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_lblOffTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_lblOffTime", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_lblOffTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_lblOffTime_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_lblOnTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_lblOnTime", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_lblOnTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_lblOnTime_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
