Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  リソースを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting.pnlDetail.grpSetting.ctlIpsecScrapTime.txtData.lblSupplement のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecScrapTime_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpS" &
                        "ecSetting_pnlDetail_grpSetting_ctlIpsecScrapTime_txtData_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting.pnlDetail.grpSetting.ctlIpsecSetting.chkData_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSetting_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpS" &
                        "ecSetting_pnlDetail_grpSetting_ctlIpsecSetting_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting.pnlDetail.grpSetting.ctlIpsecSetting.lblCookie_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSetting_lblCookie_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpS" &
                        "ecSetting_pnlDetail_grpSetting_ctlIpsecSetting_lblCookie_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting.pnlDetail.grpSetting.ctlIpsecSetting.lblDeadPeerDetection のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSetting_lblDeadPeerDetection() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpS" &
                        "ecSetting_pnlDetail_grpSetting_ctlIpsecSetting_lblDeadPeerDetection", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting.pnlDetail.grpSetting.ctlIpsecSetting.lblDeadPeerDetection_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSetting_lblDeadPeerDetection_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpS" &
                        "ecSetting_pnlDetail_grpSetting_ctlIpsecSetting_lblDeadPeerDetection_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting.pnlDetail.grpSetting.ctlIpsecSetting.lblDefaultAction_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSetting_lblDefaultAction_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpS" &
                        "ecSetting_pnlDetail_grpSetting_ctlIpsecSetting_lblDefaultAction_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting.pnlDetail.grpSetting.ctlIpsecSetting.lblDetail のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSetting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpS" &
                        "ecSetting_pnlDetail_grpSetting_ctlIpsecSetting_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting.pnlDetail.grpSetting.ctlIpsecSetting.lblIcmp_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSetting_lblIcmp_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpS" &
                        "ecSetting_pnlDetail_grpSetting_ctlIpsecSetting_lblIcmp_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting.pnlDetail.grpSetting.ctlIpsecSetting.lblIcmpv6_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSetting_lblIcmpv6_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpS" &
                        "ecSetting_pnlDetail_grpSetting_ctlIpsecSetting_lblIcmpv6_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting.pnlDetail.grpSetting.ctlIpsecVerificationStrengthSetting.grpSetting のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecVerificationStrengthSetting_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpS" &
                        "ecSetting_pnlDetail_grpSetting_ctlIpsecVerificationStrengthSetting_grpSetting", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting.pnlDetail.grpSetting.ctlIpsecVerificationStrengthSetting.grpSetting.chkChain のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecVerificationStrengthSetting_grpSetting_chkChain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpS" &
                        "ecSetting_pnlDetail_grpSetting_ctlIpsecVerificationStrengthSetting_grpSetting_" &
                        "chkChain", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting.pnlDetail.grpSetting.ctlIpsecVerificationStrengthSetting.grpSetting.chkExpirationDate のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecVerificationStrengthSetting_grpSetting_chkExpirationDate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpS" &
                        "ecSetting_pnlDetail_grpSetting_ctlIpsecVerificationStrengthSetting_grpSetting_" &
                        "chkExpirationDate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting.pnlDetail.grpSetting.ctlIpsecVerificationStrengthSetting.grpSetting.chkKeyDirections のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecVerificationStrengthSetting_grpSetting_chkKeyDirections() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpS" &
                        "ecSetting_pnlDetail_grpSetting_ctlIpsecVerificationStrengthSetting_grpSetting_" &
                        "chkKeyDirections", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting.pnlDetail.grpSetting.ctlIpsecVerificationStrengthSetting.grpSetting.chkLapseConfirmation のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecVerificationStrengthSetting_grpSetting_chkLapseConfirmation() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpS" &
                        "ecSetting_pnlDetail_grpSetting_ctlIpsecVerificationStrengthSetting_grpSetting_" &
                        "chkLapseConfirmation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting.pnlDetail.grpSetting.ctlIpsecVerificationStrengthSetting.lblDetail のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecVerificationStrengthSetting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpS" &
                        "ecSetting_pnlDetail_grpSetting_ctlIpsecVerificationStrengthSetting_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting.pnlDetail.lblDetail のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpS" &
                        "ecSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting.pnlMode.lblName のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpS" &
                        "ecSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressInfo.lblTitle_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressInfo_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressInfo_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressInfo.pnlMode.lblName のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressInfo_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressInfo_pnlMode_lblName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.lblTitle_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlDetail.grpSetting のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlDetail.grpSetting.ctlIpv6Auto.chkData_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlDetail_grpSetting_ctlIpv6Auto_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlDetail_grpSetting_ctlIpv6Auto_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlDetail.grpSetting.ctlIpv6Auto.chkData_Acs.ToolTip のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlDetail_grpSetting_ctlIpv6Auto_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlDetail_grpSetting_ctlIpv6Auto_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlDetail.grpSetting.ctlIpv6Auto.lblDetail のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlDetail_grpSetting_ctlIpv6Auto_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlDetail_grpSetting_ctlIpv6Auto_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlDetail.grpSetting.ctlIpv6GatewayAddress.lblDetail のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlDetail_grpSetting_ctlIpv6GatewayAddress_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlDetail_grpSetting_ctlIpv6GatewayAddress_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlDetail.grpSetting.ctlIpv6GatewayAddress.lblTitle_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlDetail_grpSetting_ctlIpv6GatewayAddress_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlDetail_grpSetting_ctlIpv6GatewayAddress_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlDetail.grpSetting.ctlIpv6GatewayAddress.txtData.lblSupplement のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlDetail_grpSetting_ctlIpv6GatewayAddress_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlDetail_grpSetting_ctlIpv6GatewayAddress_txtData_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlDetail.grpSetting.ctlIpv6GlobalAddress.lblDetail のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlDetail_grpSetting_ctlIpv6GlobalAddress_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlDetail_grpSetting_ctlIpv6GlobalAddress_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlDetail.grpSetting.ctlIpv6GlobalAddress.lblTitle_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlDetail_grpSetting_ctlIpv6GlobalAddress_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlDetail_grpSetting_ctlIpv6GlobalAddress_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlDetail.grpSetting.ctlIpv6GlobalAddress.txtData.lblSupplement のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlDetail_grpSetting_ctlIpv6GlobalAddress_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlDetail_grpSetting_ctlIpv6GlobalAddress_txtData_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlDetail.grpSetting.ctlIpv6LinkLocalAddress.lblDetail のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlDetail_grpSetting_ctlIpv6LinkLocalAddress_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlDetail_grpSetting_ctlIpv6LinkLocalAddress_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlDetail.grpSetting.ctlIpv6LinkLocalAddress.lblTitle_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlDetail_grpSetting_ctlIpv6LinkLocalAddress_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlDetail_grpSetting_ctlIpv6LinkLocalAddress_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlDetail.grpSetting.ctlIpv6LinkLocalAddress.txtData.lblSupplement のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlDetail_grpSetting_ctlIpv6LinkLocalAddress_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlDetail_grpSetting_ctlIpv6LinkLocalAddress_txtData_lblSupplem" &
                        "ent", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlDetail.grpSetting.ctlIpv6PrefixLength.lblDetail のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlDetail_grpSetting_ctlIpv6PrefixLength_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlDetail_grpSetting_ctlIpv6PrefixLength_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlDetail.grpSetting.ctlIpv6PrefixLength.lblTitle_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlDetail_grpSetting_ctlIpv6PrefixLength_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlDetail_grpSetting_ctlIpv6PrefixLength_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlDetail.grpSetting.ctlIpv6PrefixLength.txtData.lblSupplement のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlDetail_grpSetting_ctlIpv6PrefixLength_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlDetail_grpSetting_ctlIpv6PrefixLength_txtData_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlDetail.lblDetail のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting.pnlMode.lblName のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6AddressSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpV6" &
                        "AddressSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting.lblTitle_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapS" &
                        "etting_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting.lblTitle_Acs.ToolTip のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapS" &
                        "etting_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting.pnlDetail.grpSetting のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapS" &
                        "etting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting.pnlDetail.grpSetting.ctlLdapAutoLdapSearch.lblDetail のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlDetail_grpSetting_ctlLdapAutoLdapSearch_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapS" &
                        "etting_pnlDetail_grpSetting_ctlLdapAutoLdapSearch_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting.pnlDetail.grpSetting.ctlLdapDefaultDisplay.grpTitle のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlDetail_grpSetting_ctlLdapDefaultDisplay_grpTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapS" &
                        "etting_pnlDetail_grpSetting_ctlLdapDefaultDisplay_grpTitle", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting.pnlDetail.grpSetting.ctlLdapDefaultDisplay.grpTitle.rdoData_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlDetail_grpSetting_ctlLdapDefaultDisplay_grpTitle_rdoData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapS" &
                        "etting_pnlDetail_grpSetting_ctlLdapDefaultDisplay_grpTitle_rdoData_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting.pnlDetail.grpSetting.ctlLdapDefaultDisplay.grpTitle.rdoData2_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlDetail_grpSetting_ctlLdapDefaultDisplay_grpTitle_rdoData2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapS" &
                        "etting_pnlDetail_grpSetting_ctlLdapDefaultDisplay_grpTitle_rdoData2_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting.pnlDetail.grpSetting.ctlLdapDefaultDisplay.grpTitle.rdoData3_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlDetail_grpSetting_ctlLdapDefaultDisplay_grpTitle_rdoData3_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapS" &
                        "etting_pnlDetail_grpSetting_ctlLdapDefaultDisplay_grpTitle_rdoData3_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting.pnlDetail.grpSetting.ctlLdapDefaultDisplay.lblDetail のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlDetail_grpSetting_ctlLdapDefaultDisplay_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapS" &
                        "etting_pnlDetail_grpSetting_ctlLdapDefaultDisplay_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting.pnlDetail.grpSetting.ctlLdapDefaultServer.lblDetail のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlDetail_grpSetting_ctlLdapDefaultServer_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapS" &
                        "etting_pnlDetail_grpSetting_ctlLdapDefaultServer_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting.pnlDetail.grpSetting.ctlLdapDefaultServer.lblTitle_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlDetail_grpSetting_ctlLdapDefaultServer_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapS" &
                        "etting_pnlDetail_grpSetting_ctlLdapDefaultServer_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting.pnlDetail.grpSetting.ctlLdapDefaultServer.lblTitle_Acs.ToolTip のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlDetail_grpSetting_ctlLdapDefaultServer_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapS" &
                        "etting_pnlDetail_grpSetting_ctlLdapDefaultServer_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting.pnlDetail.grpSetting.ctlLdapEnable.chkData_Acs のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlDetail_grpSetting_ctlLdapEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapS" &
                        "etting_pnlDetail_grpSetting_ctlLdapEnable_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting.pnlDetail.grpSetting.ctlLdapEnable.chkData_Acs.ToolTip のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlDetail_grpSetting_ctlLdapEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapS" &
                        "etting_pnlDetail_grpSetting_ctlLdapEnable_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting.pnlDetail.grpSetting.ctlLdapEnable.lblDetail のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlDetail_grpSetting_ctlLdapEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapS" &
                        "etting_pnlDetail_grpSetting_ctlLdapEnable_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting.pnlDetail.lblDetail のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapS" &
                        "etting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパティ DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting.pnlDetail.lblDetail.ToolTip のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpLdapS" &
                        "etting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
