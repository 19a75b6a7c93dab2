Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized string similar to Select the chekbox to use password to log in to the LDAP server..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_chkEnablePassword_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_chkEnablePassword_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Authentication Type.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblAuthType_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblAuthType_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Select the authentication method..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblAuthType_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblAuthType_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to To log in to LDAP Directory Service, authentication by LDAP server is required..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Domain Name.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblDomainName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblDomainName_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Enter the Windows domain to which the LDAP server belongs. Alphanumeric characters and symbols can be entered..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblDomainName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblDomainName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Password for Login Name.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblPassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblPassword_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Enter the password. Alphanumeric characters can be entered..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblPassword_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblPassword_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Login Name.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblUserName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblUserName_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Enter the login name. Alphanumeric characters and symbols can be entered..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblUserName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_lblUserName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to  (0-64 characters).
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_txtDomainName_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_txtDomainName_lblSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Alphanumeric characters and symbols Ver 1.8.1.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_txtDomainName_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_txtDomainName_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to  (0-64 characters).
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_txtPassword_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_txtPassword_lblSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Alphanumeric characters Ver 1.8.1.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_txtPassword_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_txtPassword_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to  (0-64 characters).
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_txtUserName_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_txtUserName_lblSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Alphanumeric characters and symbols Ver 1.8.1 .
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_txtUserName_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAuthSetting_txtUserName_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Use the following settings to search LDAP Server..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAutoLdapSearch_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAutoLdapSearch_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to If you select [Use the following settings to search LDAP Server.], the following items are needed to input..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAutoLdapSearch_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapAutoLdapSearch_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Certification Setting of LDAP server.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Check the trusted root certificate.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkChain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkChain", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to To confirm the certificate path and check whether the certificate is registered in the machine. If the certificate is not registered, communication will not be successful..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkChain_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkChain_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Confirm the identify of the LDAP server.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkCN() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkCN", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Confirm whether the common name (CN) in the certificate matches the name of the LDAP server..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkCN_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkCN_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Check the certificate expiration date..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkExpirationDate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkExpirationDate", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to To confirm the certificate expiration date, and check whether the certificate has expired. If the certificate expires, the communication will not be successful..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkExpirationDate_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkExpirationDate_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Check the key uses of Subject use.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkKeyDirections() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkKeyDirections", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Confirm whether the key uses in the LDAP server certificate the purpose of the machine..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkKeyDirections_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkKeyDirections_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Lapse Confirmation Setting.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkLapseConfirmation() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkLapseConfirmation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Configurate this setting when you want to confirm when the certificate has expired..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkLapseConfirmation_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_grpSetting_chkLapseConfirmation_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Select the check boxes if you want to confirm the certificate from the LDAP server using SSL/TLS communication. If the certificate error is detected, the communication will not be successful..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapCheckCertificate_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Connect.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapConnectTest_btnConnect_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapConnectTest_btnConnect_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Click .
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapConnectTest_btnConnect_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapConnectTest_btnConnect_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to To confirm the settings by testing the connection with the LDAP server..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapConnectTest_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapConnectTest_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Domain Name.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapConnectTest_lblDomainName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapConnectTest_lblDomainName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Login Name.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapConnectTest_lblLoginName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapConnectTest_lblLoginName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Enter the domain name used on the actual system. Alphanumeric characters and symbols can be entered..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapConnectTest_txｔDomainName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapConnectTest_txｔDomainName_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Enter the login name used on the actual system. Alphanumeric characters and symbols can be entered..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapConnectTest_ｔｘｔLoginName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapConnectTest_ｔｘｔLoginName_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to If the search proccess of LDAP server is timeouted, search the max number of next pages of search result because LDAP allows the machine to obtain maiximum 1000 pieces of search result in one search process.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapMaxResult_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapMaxResult_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Search in more detail..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapMaxResult_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapMaxResult_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Enter the character strings to be added to the exsiting search condition..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapMaxResult_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapMaxResult_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Alphanumeric characters Ver 1.8.1.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapMaxResult_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapMaxResult_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Alphanumeric characters Ver 1.8.1.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapMaxResult_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapMaxResult_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Specify the protocol between the machine and LDAP server. Usually, it is 389. However, it is 636 in SSL..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapPortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapPortNo_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Port No..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapPortNo_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapPortNo_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Enter the protocol between the machine and the LDAP server.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapPortNo_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapPortNo_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Numeric characters.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapPortNo_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapPortNo_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Numeric characters.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapPortNo_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapPortNo_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Follow Referral.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapReferral_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapReferral_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Select the checkbox to Follow Referral..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapReferral_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapReferral_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Select the checkbox if it is forced to follow the referral to another directory according to the search result..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapReferral_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapReferral_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Choose the kind of searching user for Read, Add, Delete, Copy etc..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearch_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearch_lblDetail", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
