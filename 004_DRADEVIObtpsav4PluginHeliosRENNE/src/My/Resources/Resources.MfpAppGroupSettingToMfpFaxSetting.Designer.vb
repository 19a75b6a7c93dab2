Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_SizeOverErrMessage() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_SizeOverErrMessage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_Title() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_Title", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupName_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppGroupSetting_pnlDetail_grpSetting_ctlAppGroupName_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupName_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppGroupSetting_pnlDetail_grpSetting_ctlAppGroupName_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupName_txtData_lblSupplement() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppGroupSetting_pnlDetail_grpSetting_ctlAppGroupName_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppGroupSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlMode_lblName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppGroupSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey1_grpApplication() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey1_grpApplication", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey1_grpApplication_btnBrowse_AcsD() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey1_grpApplication_btnBrowse_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey1_grpApplication_lblAppId() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey1_grpApplication_lblAppId", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey1_grpApplication_lblAppName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey1_grpApplication_lblAppName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey1_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey1_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey1_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey1_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey2_grpApplication() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey2_grpApplication", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey2_grpApplication_btnBrowse_AcsD() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey2_grpApplication_btnBrowse_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey2_grpApplication_lblAppId() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey2_grpApplication_lblAppId", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey2_grpApplication_lblAppName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey2_grpApplication_lblAppName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey2_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey2_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey2_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey2_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey3_grpApplication() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey3_grpApplication", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey3_grpApplication_btnBrowse_AcsD() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey3_grpApplication_btnBrowse_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey3_grpApplication_lblAppId() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey3_grpApplication_lblAppId", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey3_grpApplication_lblAppName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey3_grpApplication_lblAppName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey3_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey3_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey3_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_grpSetting_ctlAppKey3_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlMode_lblName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppKeySetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppSetting_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppSetting_pnlDetail_grpSetting_ctlAppSetting_lblAppGroup() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppSetting_pnlDetail_grpSetting_ctlAppSetting_lblAppGroup", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppSetting_pnlDetail_grpSetting_ctlAppSetting_lblAppId() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppSetting_pnlDetail_grpSetting_ctlAppSetting_lblAppId", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppSetting_pnlDetail_grpSetting_ctlAppSetting_lblAppName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppSetting_pnlDetail_grpSetting_ctlAppSetting_lblAppName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppSetting_pnlDetail_grpSetting_ctlAppSetting_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppSetting_pnlDetail_grpSetting_ctlAppSetting_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppSetting_pnlDetail_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpAppSetting_pnlMode_lblName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "AppSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "BoxSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlDetail_grpSetting_ctlBoxScanToUsb_chkData_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "BoxSetting_pnlDetail_grpSetting_ctlBoxScanToUsb_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlDetail_grpSetting_ctlBoxScanToUsb_chkData_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "BoxSetting_pnlDetail_grpSetting_ctlBoxScanToUsb_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlDetail_grpSetting_ctlBoxScanToUsb_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "BoxSetting_pnlDetail_grpSetting_ctlBoxScanToUsb_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlDetail_grpSetting_ctlUsbPrint_chkData_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "BoxSetting_pnlDetail_grpSetting_ctlUsbPrint_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlDetail_grpSetting_ctlUsbPrint_chkData_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "BoxSetting_pnlDetail_grpSetting_ctlUsbPrint_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlDetail_grpSetting_ctlUsbPrint_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "BoxSetting_pnlDetail_grpSetting_ctlUsbPrint_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlDetail_grpSetting_ctlUsbToBox_chkData_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "BoxSetting_pnlDetail_grpSetting_ctlUsbToBox_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlDetail_grpSetting_ctlUsbToBox_chkData_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "BoxSetting_pnlDetail_grpSetting_ctlUsbToBox_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlDetail_grpSetting_ctlUsbToBox_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "BoxSetting_pnlDetail_grpSetting_ctlUsbToBox_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlDetail_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "BoxSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpBoxSetting_pnlMode_lblName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "BoxSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpExtencionServerInfo_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "ExtencionServerInfo_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpExtencionServerInfo_pnlMode_lblName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "ExtencionServerInfo_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "FaxSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_lblTitle_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "FaxSetting_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "FaxSetting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlAnsweringDevice_chkData_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "FaxSetting_pnlDetail_grpSetting_ctlAnsweringDevice_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlAnsweringDevice_chkData_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "FaxSetting_pnlDetail_grpSetting_ctlAnsweringDevice_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlAnsweringDevice_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "FaxSetting_pnlDetail_grpSetting_ctlAnsweringDevice_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlAutoCircuitChange_chkOnOff_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "FaxSetting_pnlDetail_grpSetting_ctlAutoCircuitChange_chkOnOff_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  文字列厳密に型指定されたリソースをルックアップします。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlAutoCircuitChange_chkOnOff_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.My.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Mfp" & _
                        "FaxSetting_pnlDetail_grpSetting_ctlAutoCircuitChange_chkOnOff_Acs_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
