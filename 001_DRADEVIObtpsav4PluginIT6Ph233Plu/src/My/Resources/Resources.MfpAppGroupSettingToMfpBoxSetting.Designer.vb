Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupEnable_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupEnable_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupEnable_TopMenuName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupEnable_TopMenuName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupEnable_UnChecked() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupEnable_UnChecked", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_chkCustomIcon_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupIcon_chkCustomIcon_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_DisableMessage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupIcon_DisableMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_EnableMessage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupIcon_EnableMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_ErrMessage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupIcon_ErrMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_Filter() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupIcon_Filter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_FilterIndex() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupIcon_FilterIndex", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_GroupBox1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupIcon_GroupBox1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_GroupBox1_Button_SelectIcon() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupIcon_GroupBox1_Button_SelectIcon", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_InitialDirectory() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupIcon_InitialDirectory", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_Label1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupIcon_Label1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupIcon_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_OutMemErrMessage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupIcon_OutMemErrMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_SizeOverErrMessage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupIcon_SizeOverErrMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_Title() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupIcon_Title", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupName_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupName_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupName_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_grpSetting_ctlAppGroupName_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppGroupS" & _
                        "etting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey1_grpApplication() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey1_grpApplication", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey1_grpApplication_btnBrowse_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey1_grpApplication_btnBrowse_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey1_grpApplication_lblAppId() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey1_grpApplication_lblAppId", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey1_grpApplication_lblAppName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey1_grpApplication_lblAppName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey1_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey1_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey1_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey1_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey2_grpApplication() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey2_grpApplication", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey2_grpApplication_btnBrowse_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey2_grpApplication_btnBrowse_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey2_grpApplication_lblAppId() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey2_grpApplication_lblAppId", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey2_grpApplication_lblAppName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey2_grpApplication_lblAppName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey2_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey2_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey2_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey2_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey3_grpApplication() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey3_grpApplication", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey3_grpApplication_btnBrowse_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey3_grpApplication_btnBrowse_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey3_grpApplication_lblAppId() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey3_grpApplication_lblAppId", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey3_grpApplication_lblAppName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey3_grpApplication_lblAppName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey3_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey3_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey3_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_grpSetting_ctlAppKey3_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetti" & _
                        "ng_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppSetting_" & _
                        "lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppSetting_pnlDetail_grpSetting_ctlAppSetting_lblAppGroup() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppSetting_" & _
                        "pnlDetail_grpSetting_ctlAppSetting_lblAppGroup", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppSetting_pnlDetail_grpSetting_ctlAppSetting_lblAppId() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppSetting_" & _
                        "pnlDetail_grpSetting_ctlAppSetting_lblAppId", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppSetting_pnlDetail_grpSetting_ctlAppSetting_lblAppName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppSetting_" & _
                        "pnlDetail_grpSetting_ctlAppSetting_lblAppName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppSetting_pnlDetail_grpSetting_ctlAppSetting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppSetting_" & _
                        "pnlDetail_grpSetting_ctlAppSetting_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppSetting_" & _
                        "pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpAppSetting_" & _
                        "pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_" & _
                        "lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlDetail_grpSetting_ctlBoxScanToUsb_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_" & _
                        "pnlDetail_grpSetting_ctlBoxScanToUsb_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlDetail_grpSetting_ctlBoxScanToUsb_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_" & _
                        "pnlDetail_grpSetting_ctlBoxScanToUsb_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlDetail_grpSetting_ctlBoxScanToUsb_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_" & _
                        "pnlDetail_grpSetting_ctlBoxScanToUsb_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlDetail_grpSetting_ctlUsbPrint_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_" & _
                        "pnlDetail_grpSetting_ctlUsbPrint_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlDetail_grpSetting_ctlUsbPrint_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_" & _
                        "pnlDetail_grpSetting_ctlUsbPrint_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlDetail_grpSetting_ctlUsbPrint_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_" & _
                        "pnlDetail_grpSetting_ctlUsbPrint_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlDetail_grpSetting_ctlUsbToBox_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_" & _
                        "pnlDetail_grpSetting_ctlUsbToBox_chkData_Acs", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
