Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlSynchronizedServer_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlSynchronizedServer_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlTimeOut_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlTimeOut_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlTimeOut_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlTimeOut_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlTimeOut_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlTimeOut_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlUserNameAttribute_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlUserNameAttribute_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlUserNameAttribute_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlUserNameAttribute_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting_chkChain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting_chkChain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting_chkCN() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting_chkCN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting_chkExpirationDate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting_chkExpirationDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting_chkKeyDirections() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting_chkKeyDirections", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting_chkLapseConfirmation() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlVerificationStrength_grpSetting_chkLapseConfirmation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlVerificationStrength_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_grpSetting_ctlVerificationStrength_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlMode_pnlDispMode_lblMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthLdapServerSetting_pnlMode_pnlDispMode_lblMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlAddressLock_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlAddressLock_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlAddressLock_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlAddressLock_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlAuthDataRegisterLock_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlAuthDataRegisterLock_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlAuthDataRegisterLock_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlAuthDataRegisterLock_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlDeleteJobLock_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlDeleteJobLock_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlDeleteJobLock_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlDeleteJobLock_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlFromAddressLock_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlFromAddressLock_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlFromAddressLock_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlFromAddressLock_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlMagnificationLock_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlMagnificationLock_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlMagnificationLock_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlMagnificationLock_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlOriginalSizeAutoDetectByUser_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlOriginalSizeAutoDetectByUser_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlOriginalSizeAutoDetectByUser_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlOriginalSizeAutoDetectByUser_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlOverlayLock_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlOverlayLock_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlOverlayLock_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlOverlayLock_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlPriorityJobChangeLock_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlPriorityJobChangeLock_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlPriorityJobChangeLock_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlPriorityJobChangeLock_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlProgramFunctionByUser_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlProgramFunctionByUser_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlProgramFunctionByUser_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_grpSetting_ctlProgramFunctionByUser_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlMode_pnlDispMode_lblMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthProhibitionSetting_pnlMode_pnlDispMode_lblMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_btnEdit_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_btnEdit_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_btnEdit_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_lblData() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_lblData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_lblData_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_lblData_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlActDirectName_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlADReusableTime_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlADReusableTime_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlADReusableTime_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlADReusableTime_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlADReusableTime_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlADReusableTime_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

    End Module

End Namespace
