Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_lblCounterValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCounterLimit_ctlLimit_lblCounterValue", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_lblCounterValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCounterLimit_ctlLimit_lblCounterValue_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_lblCurrentMaxValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCounterLimit_ctlLimit_lblCurrentMaxValue", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_lblCurrentMaxValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCounterLimit_ctlLimit_lblCurrentMaxValue_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_lblMaxValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCounterLimit_ctlLimit_lblMaxValue", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCounterLimit_ctlLimit_lblMaxValue_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCounterLimit_ctlLimit_lblMaxValue_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCustomPattern() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCustomPattern", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCustomPattern_grpCustomPattern() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCustomPattern_grpCustomPattern", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCustomPattern_grpCustomPattern_chkCopyCustomPatternEnable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCustomPattern_grpCustomPattern_chkCopyCustomPatternEnable", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCustomPattern_grpCustomPattern_chkCopyCustomPatternEnable_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCustomPattern_grpCustomPattern_chkCopyCustomPatternEnable_ToolTip"& _ 
                        "", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCustomPattern_grpCustomPattern_cmbCopyCustomPattern_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCustomPattern_grpCustomPattern_cmbCopyCustomPattern_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCustomPattern_grpCustomPattern_lblCopyCustomPattern() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCustomPattern_grpCustomPattern_lblCopyCustomPattern", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCustomPattern_grpCustomPattern_lblCopyCustomPattern_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCustomPattern_grpCustomPattern_lblCopyCustomPattern_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCustomPattern_grpScanCustomPattern() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCustomPattern_grpScanCustomPattern", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCustomPattern_grpScanCustomPattern_chkScanCustomPatternEnable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCustomPattern_grpScanCustomPattern_chkScanCustomPatternEnable", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCustomPattern_grpScanCustomPattern_chkScanCustomPatternEnable_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCustomPattern_grpScanCustomPattern_chkScanCustomPatternEnable_Too"& _ 
                        "lTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCustomPattern_grpScanCustomPattern_cmbScanCustomPattern_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCustomPattern_grpScanCustomPattern_cmbScanCustomPattern_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCustomPattern_grpScanCustomPattern_lblScanCustomPattern() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCustomPattern_grpScanCustomPattern_lblScanCustomPattern", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabCustomPattern_grpScanCustomPattern_lblScanCustomPattern_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabCustomPattern_grpScanCustomPattern_lblScanCustomPattern_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_btnICDelete() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_btnICDelete", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_btnICDelete_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_btnICDelete_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_btnICLoad() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_btnICLoad", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_btnICLoad_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_btnICLoad_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_btnInput() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_btnInput", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_btnInput_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_btnInput_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblCardID() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblCardID", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblDecade() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblDecade", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblICLoad() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblICLoad", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblICLoadResult1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblICLoadResult1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblICLoadResult2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblICLoadResult2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblICType() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblICType", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblICTypeResult1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblICTypeResult1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblICTypeResult10() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblICTypeResult10", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblICTypeResult11() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblICTypeResult11", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblICTypeResult12() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblICTypeResult12", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblICTypeResult2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblICTypeResult2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblICTypeResult3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblICTypeResult3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblICTypeResult4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblICTypeResult4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblICTypeResult5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblICTypeResult5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblICTypeResult6() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblICTypeResult6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblICTypeResult7() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblICTypeResult7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblICTypeResult8() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblICTypeResult8", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_lblICTypeResult9() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_lblICTypeResult9", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_pnlCardType_rdoFelica_asc() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_pnlCardType_rdoFelica_asc", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_pnlCardType_rdoFelica_asc_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_pnlCardType_rdoFelica_asc_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_pnlCardType_rdoTypeA_asc() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_pnlCardType_rdoTypeA_asc", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_pnlCardType_rdoTypeA_asc_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_pnlCardType_rdoTypeA_asc_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_rdoICInput_asc() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_rdoICInput_asc", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_rdoICInput_asc_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_rdoICInput_asc_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_rdoICLoad_asc() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_rdoICLoad_asc", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabICAuth_rdoICLoad_asc_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabICAuth_rdoICLoad_asc_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabIcon() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabIcon", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabIcon_btnIconSet_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabIcon_btnIconSet_AcsD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabIcon_btnIconSet_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabIcon_btnIconSet_AcsD_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabIcon_lblIcon_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabIcon_lblIcon_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabNumberLimit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabNumberLimit", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabNumberLimit_ctlBoxLimit_chkEdit_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabNumberLimit_ctlBoxLimit_chkEdit_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabNumberLimit_ctlBoxLimit_chkEdit_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabNumberLimit_ctlBoxLimit_chkEdit_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabNumberLimit_ctlBoxLimit_ctlBox_chkSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabNumberLimit_ctlBoxLimit_ctlBox_chkSetting_Acs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabNumberLimit_ctlBoxLimit_ctlBox_chkSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Authentication_User_FEdit_t"& _ 
                        "bFuncLimit_tabNumberLimit_ctlBoxLimit_ctlBox_chkSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
