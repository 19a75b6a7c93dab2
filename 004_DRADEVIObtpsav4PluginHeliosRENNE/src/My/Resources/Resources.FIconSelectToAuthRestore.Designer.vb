Namespace My.Resources
Partial Friend Module Resources
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FIconSelect_pnlButtons_No_btnOK() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FIconSelect_pnlButtons_No_btnOK", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FIconSelect_pnlButtons_No_btnOK_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FIconSelect_pnlButtons_No_btnOK_ToolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FIconSelect_pnlButtons_No_lnkHelp() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FIconSelect_pnlButtons_No_lnkHelp", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FIconSelect_pnlButtons_No_lnkHelp_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FIconSelect_pnlButtons_No_l" &
                    "nkHelp_ToolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FIconSelect_pnlDetail_lblName() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FIconSelect_pnlDetail_lblNa" &
                    "me", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnCancel() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnCance" &
                    "l", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnCancel_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnCance" &
                    "l_ToolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnDown() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnDown", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnDown_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnDown_T" &
                    "oolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnOK() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnOK", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnOK_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnOK_To" &
                    "olTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnSet() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnSet", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnSet_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnSet_T" &
                    "oolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnUnset() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnUnset", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnUnset_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnUnset_" &
                    "ToolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnUp() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnUp", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnUp_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_btnUp_To" &
                    "olTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_Label1() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_Label1", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_Label1_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_Label1_To" &
                    "olTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_lnkHelp() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_lnkHelp", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_lnkHelp_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FListColumnSetting_lnkHelp_T" &
                    "oolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FMsgBoxWithLog_btnOK() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FMsgBoxWithLog_btnOK", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FMsgBoxWithLog_btnShowLog() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FMsgBoxWithLog_btnShowLog", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FMsgBoxWithLog_LinkShowlog() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FMsgBoxWithLog_LinkShowlog", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FPermissionAddressEdit() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FPermissionAddressEdit", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FPermissionAddressEdit_lblTitleAddress() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FPermissionAddressEdit_lblTi" &
                    "tleAddress", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FPermissionAddressEdit_lblTitleNo() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FPermissionAddressEdit_lblTi" &
                    "tleNo", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FPermissionAddressEdit_pnlButtons_btnCancel() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FPermissionAddressEdit_pnlBu" &
                    "ttons_btnCancel", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FPermissionAddressEdit_pnlButtons_btnOK() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FPermissionAddressEdit_pnlBu" &
                    "ttons_btnOK", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_lblSetImage() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_lblSetImage", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlButtons_No_btnCancel() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlButtons_" &
                    "No_btnCancel", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlButtons_No_btnCancel_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlButtons_" &
                    "No_btnCancel_ToolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlButtons_No_btnOK() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlButtons_N" &
                    "o_btnOK", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlButtons_No_btnOK_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlButtons_N" &
                    "o_btnOK_ToolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlButtons_No_lnkHelp() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlButtons_N" &
                    "o_lnkHelp", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlButtons_No_lnkHelp_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlButtons_N" &
                    "o_lnkHelp_ToolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlIcon_btnIconSet_AcsD() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlIcon_btnIco" &
                    "nSet_AcsD", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlIcon_btnIconSet_AcsD_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlIcon_btnIco" &
                    "nSet_AcsD_ToolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlPic_btnPic_AcsD() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlPic_btnPic" &
                    "_AcsD", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlPic_btnPic_AcsD_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlPic_btnPic" &
                    "_AcsD_ToolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlPic_txtFilePath() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlPic_txtFil" &
                    "ePath", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlPic_txtFilePath_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_pnlPic_txtFil" &
                    "ePath_ToolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_rdbIcon() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_rdbIcon", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_rdbIcon_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_rdbIcon_Tool" &
                    "Tip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_rdbPic() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_rdbPic", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_rdbPic_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Common_FWhichIconOrPic_rdbPic_Tool" &
                    "Tip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreCompletePanel_btnLog_Acs() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreComplete" &
                    "Panel_btnLog_Acs", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreCompletePanel_btnLog_Acs_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreComplete" &
                    "Panel_btnLog_Acs_ToolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreCompletePanel_lblResult_No() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreComplete" &
                    "Panel_lblResult_No", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreConfirmPanel_lblDescription() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreConfirm" &
                    "Panel_lblDescription", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpAuthDevice() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPan" &
                    "el_grpAuthDevice", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpAuthDevice_rdoDoRestoreAuthDevice() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPan" &
                    "el_grpAuthDevice_rdoDoRestoreAuthDevice", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpAuthDevice_rdoDoRestoreAuthDevice_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPan" &
                    "el_grpAuthDevice_rdoDoRestoreAuthDevice_ToolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpAuthDevice_rdoNotRestoreAuthDevice() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPan" &
                    "el_grpAuthDevice_rdoNotRestoreAuthDevice", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpAuthDevice_rdoNotRestoreAuthDevice_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPan" &
                    "el_grpAuthDevice_rdoNotRestoreAuthDevice_ToolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpCounter() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPan" &
                    "el_grpCounter", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpCounter_rdoBackup() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPan" &
                    "el_grpCounter_rdoBackup", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpCounter_rdoBackup_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPan" &
                    "el_grpCounter_rdoBackup_ToolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpCounter_rdoZero() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPan" &
                    "el_grpCounter_rdoZero", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpCounter_rdoZero_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPan" &
                    "el_grpCounter_rdoZero_ToolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpReferGroup() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPan" &
                    "el_grpReferGroup", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpReferGroup_rdoDoRestore() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPan" &
                    "el_grpReferGroup_rdoDoRestore", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpReferGroup_rdoDoRestore_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPan" &
                    "el_grpReferGroup_rdoDoRestore_ToolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpReferGroup_rdoNotRestore() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPan" &
                    "el_grpReferGroup_rdoNotRestore", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpReferGroup_rdoNotRestore_ToolTip() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPan" &
                    "el_grpReferGroup_rdoNotRestore_ToolTip", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpUserAuthData() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPan" &
                    "el_grpUserAuthData", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPanel_grpUserAuthData_rdoDoRestoreAuthData() As String
        Get
            Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_AuthRestore_AuthRestoreStartPan" &
                    "el_grpUserAuthData_rdoDoRestoreAuthData", resourceCulture)
        End Get
    End Property
    
End Module
End Namespace
