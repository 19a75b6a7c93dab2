Namespace My.Resources
    
    '''<summary>
    '''  रीसोर्स की खोज करने, स्ट्रिंग को स्थानीयकृत आदि करने के लिए, एक शक्तिशाली टाइप किया हुआ रीसोर्स कक्षा.
    '''</summary>
    Friend Partial Module Resources
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearch_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearch_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchAttributeAuth_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchAttributeAuth_chkData"& _ 
                        "_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchAttributeAuth_chkSearchAttributeAuthEnable_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchAttributeAuth_chkSear"& _ 
                        "chAttributeAuthEnable_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchAttributeAuth_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchAttributeAuth_lblDeta"& _ 
                        "il", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchAttributeAuth_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchAttributeAuth_lblTitl"& _ 
                        "eName_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchBase_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchBase_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchBase_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchBase_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchBase_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchBase_lblTitle_Acs_Too"& _ 
                        "lTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchBase_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchBase_txtData_lblSuppl"& _ 
                        "ement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchBase_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchBase_txtData_lblSuppl"& _ 
                        "ement_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerAddress_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerAddress_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerAddress_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerAddress_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerAddress_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerAddress_lblTitle_Acs"& _ 
                        "_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerAddress_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerAddress_txtData_lblSu"& _ 
                        "pplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerAddress_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerAddress_txtData_lblSu"& _ 
                        "pplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerAuthMethod_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerAuthMethod_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerAuthMethod_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerAuthMethod_lblTitle_A"& _ 
                        "cs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerAuthMethod_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerAuthMethod_lblTitle_A"& _ 
                        "cs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerName_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerName_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerName_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerName_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerName_lblTitle_Acs_Too"& _ 
                        "lTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerName_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerName_txtData_lblSuppl"& _ 
                        "ement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerName_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapServerName_txtData_lblSuppl"& _ 
                        "ement_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSslOn_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSslOn_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSslOn_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSslOn_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSslOn_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSslOn_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSslOn_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSslOn_lblTitleName_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSslOn_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSslOn_lblTitleName_Acs_ToolT"& _ 
                        "ip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSslOn_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSslOn_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSslOn_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSslOn_txtItem_lblSupplement" & _ 
                        "_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapTimeOut_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapTimeOut_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapTimeOut_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapTimeOut_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapTimeOut_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapTimeOut_lblTitle_Acs_ToolTi"& _ 
                        "p", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapTimeOut_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapTimeOut_txtData_lblSupplemen"& _ 
                        "t", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapTimeOut_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapTimeOut_txtData_lblSupplemen"& _ 
                        "t_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting1_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting1_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting1_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting1_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting1_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting1_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting1_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting1_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting1_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting1_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting1_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting1_pnlMode_lblName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting1_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_LDAP_MfpServerSetting1_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpAndroidPanelSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpAndroidPanelSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpAndroidPanelSetting_pnlDetail_grpSetting_ctlConnectionTimeout_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpAndroidPanelSetting_pnlDetail_grpSetting_ctlConnectionTimeout_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpAndroidPanelSetting_pnlDetail_grpSetting_ctlConnectionTimeout_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpAndroidPanelSetting_pnlDetail_grpSetting_ctlConnectionTimeout_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpAndroidPanelSetting_pnlDetail_grpSetting_ctlDisplayMethod_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpAndroidPanelSetting_pnlDetail_grpSetting_ctlDisplayMethod_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpAndroidPanelSetting_pnlDetail_grpSetting_ctlDisplayMethod_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpAndroidPanelSetting_pnlDetail_grpSetting_ctlDisplayMethod_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpAndroidPanelSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpAndroidPanelSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpAndroidPanelSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpAndroidPanelSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpAppleTalkSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpAppleTalkSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  अनुवाद के लिए देखिए
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpAppleTalkSetting_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpAppleTalkSetting_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
