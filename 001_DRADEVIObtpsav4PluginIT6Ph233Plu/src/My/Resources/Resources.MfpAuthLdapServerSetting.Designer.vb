Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetti"& _ 
                        "ng_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlDetail_grpSetting_ctlAutheServerReconnect_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlAutheServerReconnect_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlDetail_grpSetting_ctlAutheServerReconnect_lblTextTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlAutheServerReconnect_lblTextTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlDetail_grpSetting_ctlAutheServerReconnect_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlAutheServerReconnect_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlDetail_grpSetting_ctlAutheServerReconnect_rdoWithoutText() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlAutheServerReconnect_rdoWithoutText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlDetail_grpSetting_ctlAutheServerReconnect_rdoWithText() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlAutheServerReconnect_rdoWithText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlDetail_grpSetting_ctlAutheServerReconnect_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlAutheServerReconnect_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlDetail_grpSetting_ctlTempSaveUse_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlTempSaveUse_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlDetail_grpSetting_ctlTempSaveUse_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlTempSaveUse_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlDetail_grpSetting_ctlValidChk_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlValidChk_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlDetail_grpSetting_ctlValidChk_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlValidChk_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlDetail_grpSetting_ctlValidChk_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlValidChk_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlDetail_grpSetting_ctlValidChk_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlValidChk_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetti"& _ 
                        "ng_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlMode_pnlDispMode_lblMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetti"& _ 
                        "ng_pnlMode_pnlDispMode_lblMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlAuthenticationMethod_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlAuthenticationMethod_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlAuthenticationMethod_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlAuthenticationMethod_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlGetUserName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlGetUserName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlGetUserName_lblTextTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlGetUserName_lblTextTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlGetUserName_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlGetUserName_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlGetUserName_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlGetUserName_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlGetUserName_rdoWithoutText() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlGetUserName_rdoWithoutText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlGetUserName_rdoWithText() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlGetUserName_rdoWithText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlLdapServerEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlLdapServerEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlLdapServerEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlLdapServerEnable_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlLdapUser_chkEnablePassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlLdapUser_chkEnablePassword_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlLdapUser_lblAuthType_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlLdapUser_lblAuthType_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlLdapUser_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlLdapUser_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlLdapUser_lblDomainName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlLdapUser_lblDomainName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlLdapUser_lblDomainName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlLdapUser_lblDomainName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlLdapUser_lblPassword() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlLdapUser_lblPassword", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlLdapUser_lblPassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlLdapUser_lblPassword_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlLdapUser_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlLdapUser_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlLdapUser_lblUser() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlLdapUser_lblUser", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlLdapUser_lblUserName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlLdapUser_lblUserName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlLdapUser_txtDomainName_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlLdapUser_txtDomainName_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlLdapUser_txtPassword_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlLdapUser_txtPassword_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlLdapUser_txtUserName_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlLdapUser_txtUserName_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlPortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlPortNo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlPortNo_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlPortNo_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlReferral_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlReferral_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlReferral_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlReferral_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlSearchAttribute_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlSearchAttribute_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlSearchAttribute_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlSearchAttribute_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlSearchBase_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlSearchBase_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlSearchBase_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlSearchBase_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlServerAddress_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlServerAddress_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlServerAddress_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlServerAddress_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlSslOn_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlSslOn_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlSslOn_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlSslOn_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlSslOn_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlSslOn_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlSslPortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlSslPortNo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlSslPortNo_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetti"& _ 
                        "ng_pnlDetail_grpSetting_ctlSslPortNo_lblTitle", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
