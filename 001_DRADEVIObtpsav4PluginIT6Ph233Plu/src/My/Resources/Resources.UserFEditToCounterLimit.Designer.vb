Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu101_btnDeleteAu101_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu101_btnDeleteAu101_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu101_btnLoadAu101() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu101_btnLoadAu101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu101_btnLoadAu101_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu101_btnLoadAu101_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu101_lblLoadAu101() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu101_lblLoadAu101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu101_lblLoadResultAu101() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu101_lblLoadResultAu101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102_btnDeleteAu102() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102_btnDeleteAu102", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102_btnDeleteAu102_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102_btnDeleteAu102_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102_btnLoadAu102() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102_btnLoadAu102", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102_btnLoadAu102_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102_btnLoadAu102_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102_lblDataCountAu102_Asc() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102_lblDataCountAu102_Asc", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102_lblLoadAu102() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102_lblLoadAu102", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102_lblLoadResultAu102() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102_lblLoadResultAu102", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAuthData() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAuthData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAuthData_btnDelete() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAuthData_btnDelete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAuthData_btnDelete_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAuthData_btnDelete_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAuthData_btnLoad() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAuthData_btnLoad", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAuthData_btnLoad_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAuthData_btnLoad_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAuthData_lblLoad() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAuthData_lblLoad", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAuthData_lblLoadResult() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAuthData_lblLoadResult", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabBasicInformation() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabBasicInformation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabBasicInformation_lblAddressManualInput() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabBasicInformation_lblAddressManualInput", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabBasicInformation_lblSetPerFunc() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabBasicInformation_lblSetPerFunc", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabBasicInformation_lblSetPerFunc_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabBasicInformation_lblSetPerFunc_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_chkClearCounter_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_chkClearCounter_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_chkClearCounter_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_chkClearCounter_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_chkEdit_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_chkEdit_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_chkEdit_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_chkEdit_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_chkSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_chkSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_chkSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_chkSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_lblCounterValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_lblCounterValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_lblCounterValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_lblCounterValue_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_lblLimitValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_lblLimitValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_lblLimitValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_lblLimitValue_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_lblMaxValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_lblMaxValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_lblMaxValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_lblMaxValue_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlBw_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_chkSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_chkSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_chkSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_chkSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_lblCounterValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_lblCounterValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_lblCounterValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_lblCounterValue_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_lblLimitValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_lblLimitValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_lblLimitValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_lblLimitValue_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_lblMaxValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_lblMaxValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_lblMaxValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_lblMaxValue_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlColor_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_chkSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_chkSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_chkSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_chkSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_lblCounterValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_lblCounterValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_lblCounterValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_lblCounterValue_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_lblLimitValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_lblLimitValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_lblLimitValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_lblLimitValue_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_lblMaxValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_lblMaxValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_lblMaxValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_lblMaxValue_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_ctlTotal_lblName_ToolTip", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
