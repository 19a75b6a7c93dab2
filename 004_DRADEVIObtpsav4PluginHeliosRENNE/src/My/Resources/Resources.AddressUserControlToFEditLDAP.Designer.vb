Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectDial_MenuItem_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectD" & _
                        "ial_MenuItem_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectDial_MenuItem_3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectD" & _
                        "ial_MenuItem_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectGroup_MenuItem_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectG" & _
                        "roup_MenuItem_0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectGroup_MenuItem_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectG" & _
                        "roup_MenuItem_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectGroup_MenuItem_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectG" & _
                        "roup_MenuItem_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectGroup_MenuItem_3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_UserControl_UCtlSelectG" & _
                        "roup_MenuItem_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_Auth_Template_FList() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_Auth_Template_FL" & _
                        "ist", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_Auth_Template_FList_lblExplain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_Auth_Template_FL" & _
                        "ist_lblExplain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_Auth_Template_FL" & _
                        "ist_Panel1_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_Auth_Template_FL" & _
                        "ist_Panel1_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_Auth_Template_FL" & _
                        "ist_Panel1_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_Auth_Template_FL" & _
                        "ist_Panel1_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_Auth_Template_FL" & _
                        "ist_Panel1_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_Auth_Template_FList_Panel1_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_Auth_Template_FL" & _
                        "ist_Panel1_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "ActiveDirectory", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlButtons_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "ActiveDirectory_pnlButtons_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlButtons_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "ActiveDirectory_pnlButtons_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlButtons_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "ActiveDirectory_pnlButtons_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlButtons_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "ActiveDirectory_pnlButtons_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlButtons_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "ActiveDirectory_pnlButtons_lblNecessary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlButtons_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "ActiveDirectory_pnlButtons_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlButtons_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "ActiveDirectory_pnlButtons_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlMain_grpInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "ActiveDirectory_pnlMain_grpInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlMain_grpInfo_lblDomain_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "ActiveDirectory_pnlMain_grpInfo_lblDomain_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlMain_grpInfo_lblTimeout_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "ActiveDirectory_pnlMain_grpInfo_lblTimeout_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlMain_grpInfo_txtDomain_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "ActiveDirectory_pnlMain_grpInfo_txtDomain_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlMain_grpInfo_txtTimeout_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "ActiveDirectory_pnlMain_grpInfo_txtTimeout_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlMain_lblMailNo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "ActiveDirectory_pnlMain_lblMailNo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlMain_lblNumber() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "ActiveDirectory_pnlMain_lblNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlMain_lblServerName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "ActiveDirectory_pnlMain_lblServerName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditActiveDirectory_pnlMain_txtServerName_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "ActiveDirectory_pnlMain_txtServerName_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlButtons_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlButtons_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlButtons_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlButtons_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlButtons_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlButtons_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlButtons_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlButtons_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlButtons_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlButtons_lblNecessary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlButtons_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlButtons_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlButtons_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlButtons_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_chkSearchAttributeAuth() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_chkSearchAttributeAuth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_chkSslOn_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_chkSslOn_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_chkSslOn_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_chkSslOn_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_lblAuthMethod_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_lblAuthMethod_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_lblHost_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_lblHost_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_lblPassword() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_lblPassword", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_lblPortNumber_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_lblPortNumber_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_lblSearchAttribute_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_lblSearchAttribute_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_lblSearchBase_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_lblSearchBase_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_lblSslPortNumber_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_lblSslPortNumber_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_lblTimeOut_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_lblTimeOut_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_lblUser() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_lblUser", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_txtHost_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_txtHost_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_txtPortNumber_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_txtPortNumber_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_txtSearchAttribute_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_txtSearchAttribute_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_txtSearchBase_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_txtSearchBase_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_txtSslPortNumber_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_txtSslPortNumber_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_grpInfo_txtTimeOut_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_grpInfo_txtTimeOut_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_lblMailNo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_lblMailNo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_lblNumber() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_lblNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_lblServerName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_lblServerName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEditLDAP_pnlMain_txtServerName_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_AuthServer_FEdit" & _
                        "LDAP_pnlMain_txtServerName_lblSupplement", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
