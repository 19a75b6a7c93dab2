Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlIpsecIke_ctmAppend_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlIpsecIke_ctmAppend_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlIpsecIke_ctmClear_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlIpsecIke_ctmClear_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlIpsecIke_ctmClear_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlIpsecIke_ctmClear_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlIpsecIke_ctmEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlIpsecIke_ctmEdit_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlIpsecIke_ctmRemove() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlIpsecIke_ctmRemove", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlIpsecPfs_ctmAppend_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlIpsecPfs_ctmAppend_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlIpsecPfs_ctmClear_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlIpsecPfs_ctmClear_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlIpsecPfs_ctmEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlIpsecPfs_ctmEdit_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlIpsecPfs_ctmRemove() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlIpsecPfs_ctmRemove", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlIpsecSa_ctmAppend_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlIpsecSa_ctmAppend_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlIpsecSa_ctmClear_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlIpsecSa_ctmClear_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlIpsecSa_ctmEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlIpsecSa_ctmEdit_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlIpsecSa_ctmRemove() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlIpsecSa_ctmRemove", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_btnAdd_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_btnAdd_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_btnAdd_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_btnAdd_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_btnDelete_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_btnDelete_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_btnDelete_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_btnDelete_Acs_Tool"& _ 
                        "Tip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_btnEdit_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_btnEdit_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_btnEdit_AcsD_ToolTi"& _ 
                        "p", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_ctmAppend_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_ctmAppend_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_ctmEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_ctmEdit_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_ctmRemove() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_ctmRemove", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_lblCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_lblCount", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthType_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthType_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthType_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpAuthType_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpCramMd5Use_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpCramMd5Use_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpCramMd5Use_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpCramMd5Use_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpCramMd5Use_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpCramMd5Use_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDigestMd5Use_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDigestMd5Use_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDigestMd5Use_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDigestMd5Use_chkData_Acs_ToolTi"& _ 
                        "p", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDigestMd5Use_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDigestMd5Use_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_btnAdd_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_btnAdd_Acs"& _ 
                        "D", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_btnAdd_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_btnAdd_Acs"& _ 
                        "D_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_btnDelete_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_btnDelete_"& _ 
                        "Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_btnDelete_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_btnDelete_"& _ 
                        "Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_btnEdit_Ac"& _ 
                        "sD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_btnEdit_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_btnEdit_Ac"& _ 
                        "sD_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_chkEnable_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_chkEnable_"& _ 
                        "Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_chkEnable_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_chkEnable_"& _ 
                        "Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_ctmAppend_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_ctmAppend_"& _ 
                        "AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_ctmEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_ctmEdit_Ac"& _ 
                        "sD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_ctmRemove() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_ctmRemove", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_lblCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_lblCount", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (System.String) に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveSmtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpMailReseiveS"& _ 
                        "mtpSetting_pnlDetail_grpSetting_ctlMlRcvSmtpDomainFilterAdmission_lblDetail", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
