Option Strict On
Option Explicit On

Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  Looks up a localized string similar to IP address to be registered to DNS server. If nothing is entered for &quot;Suppl&quot; at the MFP&apos;s operation panel, the hostname can also be registered.. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterName_txtData_lblSupplement_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterName_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to [URL Path]&lt;URL of IPP printer URI&gt;. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri1_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri1_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to URL1: 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri1_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri1_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Set the URL of the Port lastly. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri1_lblTitle_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri1_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Suppl 1: 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri1_txtData_lblSupplement() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri1_txtData_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to IP address to be registered to DNS server. If nothing is entered for &quot;Suppl&quot; at the MFP&apos;s operation panel, the hostname can also be registered.. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri1_txtData_lblSupplement_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri1_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to [URL Path]&lt;URL of IPP printer URI&gt;. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri2_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri2_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to URL2: 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri2_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri2_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Set the URL of the Port lastly. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri2_lblTitle_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri2_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Suppl 2: 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri2_txtData_lblSupplement() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri2_txtData_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to IP address to be registered to DNS server. If nothing is entered for &quot;Suppl&quot; at the MFP&apos;s operation panel, the hostname can also be registered.. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri2_txtData_lblSupplement_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri2_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to [URL Path]&lt;URL of IPP printer URI&gt;. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri3_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri3_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to URL3: 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri3_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri3_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Set the URL of the Port lastly. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri3_lblTitle_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri3_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Suppl 3 : 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri3_txtData_lblSupplement() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri3_txtData_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to IP address to be registered to DNS server. If nothing is entered for &quot;Suppl&quot; at the MFP&apos;s operation panel, the hostname can also be registered.. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri3_txtData_lblSupplement_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri3_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to [URL Path]&lt;URL of IPP printer URI&gt;. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri4_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri4_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to URL4: 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri4_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri4_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Set the URL of the Port lastly. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri4_lblTitle_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri4_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Suppl 4: 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri4_txtData_lblSupplement() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri4_txtData_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to IP address to be registered to DNS server. If nothing is entered for &quot;Suppl&quot; at the MFP&apos;s operation panel, the hostname can also be registered.. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri4_txtData_lblSupplement_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri4_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to [URL Path]&lt;URL of IPP printer URI&gt;. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri5_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri5_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to URL5: 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri5_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri5_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Set the URL of the Port lastly. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri5_lblTitle_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri5_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Suppl 5: 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri5_txtData_lblSupplement() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri5_txtData_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to IP address to be registered to DNS server. If nothing is entered for &quot;Suppl&quot; at the MFP&apos;s operation panel, the hostname can also be registered.. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri5_txtData_lblSupplement_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri5_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to [URL Path]&lt;URL of IPP printer URI&gt;. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri6_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri6_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to URL6: 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri6_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri6_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Set the URL of the Port lastly. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri6_lblTitle_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri6_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Suppl 6: 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri6_txtData_lblSupplement() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri6_txtData_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to IP address to be registered to DNS server. If nothing is entered for &quot;Suppl&quot; at the MFP&apos;s operation panel, the hostname can also be registered.. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri6_txtData_lblSupplement_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri6_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to [URL Path]&lt;URL of IPP printer URI&gt;. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri7_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri7_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to URL7 : 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri7_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri7_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Set the URL of the Port lastly. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri7_lblTitle_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri7_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Suppl 7 : 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri7_txtData_lblSupplement() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri7_txtData_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to IP address to be registered to DNS server. If nothing is entered for &quot;Suppl&quot; at the MFP&apos;s operation panel, the hostname can also be registered.. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri7_txtData_lblSupplement_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri7_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to [URL Path]&lt;URL of IPP printer URI&gt;. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri8_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri8_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to URL8: 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri8_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri8_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Set the URL of the Port lastly. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri8_lblTitle_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri8_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Suppl 8: 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri8_txtData_lblSupplement() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri8_txtData_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to IP address to be registered to DNS server. If nothing is entered for &quot;Suppl&quot; at the MFP&apos;s operation panel, the hostname can also be registered.. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrinterUri8_txtData_lblSupplement_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrinterUri8_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrintJob_chkData_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrintJob_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Select whether to use the Delete Job command of IPP destination. Delete Job: The print job is surely deleted even if there are not complete jobs in the IPP destination. Cancel Job: The print job is surely deleted only if it is finished before reaching the IPP destination.. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrintJob_chkData_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrintJob_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Use Delete Job. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppPrintJob_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppPrintJob_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppSetting_chkData_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppSetting_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Select whether to enable the IPP setting.. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppSetting_chkData_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppSetting_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to IPP Setting. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_grpSetting_ctlIppSetting_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_grpSetting_ctlIppSetting_lblDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Display the URL information.. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlMode_lblName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlMode_lblName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Display the URL information.. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIppSet" &
                        "ting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to IP Sec. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecInfo_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecI" &
                        "nfo_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to [Status]. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecInfo_pnlMode_lblName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecI" &
                        "nfo_pnlMode_lblName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to IP Sec. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecS" &
                        "etting_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to [Setting]. 
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecS" &
                        "etting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
