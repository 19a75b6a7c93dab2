Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized string similar to ウィークタイマー学習設定.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlAdminWeeklyTimerLearningSetting_lblAutoAdjustmentLevel_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_" &
                        "MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlAdminWeeklyTimerLearningSetting_l" &
                        "blAutoAdjustmentLevel_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 自動学習するかしないかの設定です。ONに設定すると、自動で学習を行い最適なタイマーの設定をしてくれます。.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlAdminWeeklyTimerLearningSetting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlAdminWeeklyTimerLearningSetting_lb" &
                        "lDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to パワーオフモード.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlOffPowerMode_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlOffPowerMode_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to パワーオフモード.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlOffPowerMode_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlOffPowerMode_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 毎日.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 全ての曜日一括設定.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerEnable_chkData_Acs_Tool" &
                        "Tip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to タイマー(毎日).
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerEnable_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 毎日.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerEnable_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerEnable_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 金曜日設定.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to タイマーの設定をチェックすると金曜日の設定を行うことができます。.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_chkData_Acs_ToolTip" &
                        "", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to オフ　休止　　　　:.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_ctlTimeRange_lblOffTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_ctlTimeRange_lblOff" &
                        "Time_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 指定した時刻にオフ　休止へ移行します。.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_ctlTimeRange_lblOffTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_ctlTimeRange_lblOff" &
                        "Time_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to オン　通常　　　　:.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_ctlTimeRange_lblOnTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_ctlTimeRange_lblOnT" &
                        "ime_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 指定した時刻にオン　通常へ移行します。.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_ctlTimeRange_lblOnTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_ctlTimeRange_lblOnT" &
                        "ime_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 　:　　.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_ctlTimeRange_numOffTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_ctlTimeRange_numOff" &
                        "Time_lblSep", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to オフ　休止の時刻(時:分).
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_ctlTimeRange_numOffTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_ctlTimeRange_numOff" &
                        "Time_lblSep_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 　:　　.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_ctlTimeRange_numOnTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_ctlTimeRange_numOnT" &
                        "ime_lblSep", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to オン　通常の時刻(時:分).
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_ctlTimeRange_numOnTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_ctlTimeRange_numOnT" &
                        "ime_lblSep_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to タイマー(毎日).
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to オフ 休止.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_lblOffTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_lblOffTime", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 指定時刻にオフ休止へ移行します。時刻を設定する為には、自動学習設定をOFFにする必要があります。.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_lblOffTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_lblOffTime_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to オン 通常.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_lblOnTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_lblOnTime", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 指定時刻にオン通常へ移行します。時刻を設定する為には、自動学習設定をOFFにする必要があります。.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_lblOnTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_lblOnTime_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_lblWeekDay() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_lblWeekDay",
                        resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 金曜日の設定.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_lblWeekDay_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerFri_lblWeekDay_ToolTip",
                        resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ランチタイムオフ.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_chkData_Ac" &
                        "s", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 平日の昼休みタイマーの設定を行うことができます。.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_chkData_Ac" &
                        "s_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to オフ　休止　　　　:.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_ctlTimeRange_lblOffTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_ctlTimeRan" &
                        "ge_lblOffTime_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 指定した時刻にオフ　休止へ移行します。.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_ctlTimeRange_lblOffTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_ctlTimeRan" &
                        "ge_lblOffTime_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to オン　通常　　　　:.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_ctlTimeRange_lblOnTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_ctlTimeRan" &
                        "ge_lblOnTime_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 指定した時刻にオン　通常へ移行します。.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_ctlTimeRange_lblOnTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_ctlTimeRan" &
                        "ge_lblOnTime_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 　:　　.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_ctlTimeRange_numOffTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_ctlTimeRan" &
                        "ge_numOffTime_lblSep", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to オフ　休止の時刻(時:分).
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_ctlTimeRange_numOffTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_ctlTimeRan" &
                        "ge_numOffTime_lblSep_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 　:　　.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_ctlTimeRange_numOnTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_ctlTimeRan" &
                        "ge_numOnTime_lblSep", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to オン　通常の時刻(時:分).
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_ctlTimeRange_numOnTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_ctlTimeRan" &
                        "ge_numOnTime_lblSep_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ランチタイムオフ.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_lblDetail",
                        resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to オフ 休止.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_lblOffTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_lblOffTime",
                        resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 指定した時刻にオフ　休止へ移行します。.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_lblOffTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_lblOffTime" &
                        "_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to オン 通常.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_lblOnTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_lblOnTime",
                        resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 指定した時刻にオン　通常へ移行します。.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_lblOnTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerLunchTimeOff_lblOnTime_" &
                        "ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 月曜日設定.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to タイマーの設定をチェックすると月曜日の設定を行うことができます。.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_chkData_Acs_ToolTip" &
                        "", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to オフ　休止　　　　:.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_lblOffTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_lblOffT" &
                        "ime_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 指定した時刻にオフ　休止へ移行します。.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_lblOffTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_lblOff" &
                        "Time_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to オン　通常　　　　:.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_lblOnTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_lblOnTi" &
                        "me_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 指定した時刻にオン　通常へ移行します。.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_lblOnTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_lblOnT" &
                        "ime_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 　:　　.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_numOffTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_PowerManage_M" &
                        "fpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_numOff" &
                        "Time_lblSep", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
