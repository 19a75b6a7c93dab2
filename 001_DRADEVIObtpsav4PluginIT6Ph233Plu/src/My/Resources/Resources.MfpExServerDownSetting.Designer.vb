Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserList_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlDetail_grpSetting_ctlUserList_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserList_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlDetail_grpSetting_ctlUserList_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserList_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlDetail_grpSetting_ctlUserList_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserMethod_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlDetail_grpSetting_ctlUserMethod_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserMethod_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlDetail_grpSetting_ctlUserMethod_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserMethod_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlDetail_grpSetting_ctlUserMethod_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMiddle_ctlMiddleAuthServer_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlMiddle_ctlMiddleAuthServer_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMiddle_ctlMiddleAuthServer_lblMiddleAuth() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlMiddle_ctlMiddleAuthServer_lblMiddleAuth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMiddle_ctlMiddleAuthServer_lblMiddleAuthName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlMiddle_ctlMiddleAuthServer_lblMiddleAuthName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMode_lblMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlMode_lblMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMode_lblMode_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlMode_lblMode_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMode_lblSettingMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlMode_lblSettingMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMode_lblSettingMode_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlMode_lblSettingMode_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMode_pnlDispMode_lblMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlMode_pnlDispMode_lblMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMode_pnlModeButton_btnChangeMode_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlMode_pnlModeButton_btnChangeMode_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMode_pnlModeButton_btnChangeMode_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuth" & _
                        "Setting_pnlMode_pnlModeButton_btnChangeMode_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlBoxLimit_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlBoxLimit_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlBoxLimit_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlBoxLimit_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlBoxLimit_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlBoxLimit_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlBoxLimit_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlBoxLimit_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlBoxLimit_UnChecked() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlBoxLimit_UnChecked", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlClickInfoOverwrite_Checked() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlClickInfoOverwrite_Checked", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlClickInfoOverwrite_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlClickInfoOverwrite_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlClickInfoOverwrite_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlClickInfoOverwrite_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlClickInfoOverwrite_UnChecked() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlClickInfoOverwrite_UnChecked", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlCollectionLimit_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlCollectionLimit_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlCollectionLimit_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlCollectionLimit_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlCollectionLimit_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlCollectionLimit_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlCollectionLimit_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlCollectionLimit_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlCollectionLimit_UnChecked() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlCollectionLimit_UnChecked", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlPrintLimit_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlPrintLimit_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlPrintLimit_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlPrintLimit_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlPrintLimit_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlPrintLimit_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlPrintLimit_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlPrintLimit_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlPrintLimit_UnChecked() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlPrintLimit_UnChecked", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlPrintLimitColor_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlPrintLimitColor_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlPrintLimitColor_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlPrintLimitColor_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlPrintLimitColor_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlPrintLimitColor_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlPrintLimitColor_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlPrintLimitColor_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlPrintLimitColor_UnChecked() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlPrintLimitColor_UnChecked", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlPrintLimitMonochrome_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlPrintLimitMonochrome_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlPrintLimitMonochrome_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlPrintLimitMonochrome_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlPrintLimitMonochrome_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlPrintLimitMonochrome_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlPrintLimitMonochrome_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlPrintLimitMonochrome_txtItem_lblSupplem" & _
                        "ent", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlPrintLimitMonochrome_UnChecked() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlPrintLimitMonochrome_UnChecked", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlServerDownLimit_Checked() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlServerDownLimit_Checked", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlServerDownLimit_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlServerDownLimit_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlServerDownLimit_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlServerDownLimit_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_ctlServerDownLimit_UnChecked() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_grpSetting_ctlServerDownLimit_UnChecked", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlMode_pnlDispMode_lblMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpExSe" & _
                        "rverDownSetting_pnlMode_pnlDispMode_lblMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpPrintEasyAuthentication_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpPrint" & _
                        "EasyAuthentication_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpPrintEasyAuthentication_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpPrint" & _
                        "EasyAuthentication_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpPrintEasyAuthentication_pnlDetail_grpSetting_ctlLdapUser_chkEnablePassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpPrint" & _
                        "EasyAuthentication_pnlDetail_grpSetting_ctlLdapUser_chkEnablePassword_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpPrintEasyAuthentication_pnlDetail_grpSetting_ctlLdapUser_chkEnablePassword_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpPrint" & _
                        "EasyAuthentication_pnlDetail_grpSetting_ctlLdapUser_chkEnablePassword_Acs_ToolT" & _
                        "ip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
