Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  「登録名」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLoadSetting_lblRegistName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLoadSetting_lblRegistName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「登録名{0}」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLoadSetting_lblRegistname_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLoadSetting_lblRegistname_No", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「登録名{0}」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLoadSetting_lblRegistname_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLoadSetting_lblRegistname_No_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「登録名」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLoadSetting_lblRegistName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLoadSetting_lblRegistName_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ライセンス」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLoadSetting_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLoadSetting_lnkHelp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「本プラグインの使用に関しまして別途ライセンス条項があります。ホームページのライセンスをご覧ください。
        '''」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLoadSetting_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLoadSetting_lnkHelp_To" & _
                        "olTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「OK」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting_btnOK", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「設定をエクスポートします。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting_btnOK_" & _
                        "ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「IPアドレス」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting_rdoSelectIPAddr_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting_rdoSelect" & _
                        "IPAddr_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「本文字列に機器のIPアドレスを指定します。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting_rdoSelectIPAddr_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting_rdoSelect" & _
                        "IPAddr_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「なし」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting_rdoSelectNothing_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting_rdoSelect" & _
                        "Nothing_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「リモート操作を実行した場合に空文字を書き込みたい場合に選択。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting_rdoSelectNothing_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting_rdoSelect" & _
                        "Nothing_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「SIP-FAX」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting_rdoSelectSIPFax_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting_rdoSelect" & _
                        "SIPFax_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「本文字列に機器のSIP-FAXアドレスを指定します。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting_rdoSelectSIPFax_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSetting_rdoSelect" & _
                        "SIPFax_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ファイル設定」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingHidIClass() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingHidIClass", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「OK」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingHidIClass_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingHidIClass_" & _
                        "btnOK", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「設定をエクスポートします。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingHidIClass_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingHidIClass_" & _
                        "btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「{0}文字(hex)」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingHidIClass_lblIdLength() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingHidIClass_" & _
                        "lblIdLength", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「{0}文字」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingHidIClass_lblPidLength_Asc() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingHidIClass_" & _
                        "lblPidLength_Asc", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ファイル設定」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingLegicPID() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingLegicPID", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「OK」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingLegicPID_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingLegicPID_b" & _
                        "tnOK", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「開始セクター」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingLegicPID_lblIdStamp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingLegicPID_l" & _
                        "blIdStamp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「{0}文字(hex)」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingLegicPID_lblPidLength() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingLegicPID_l" & _
                        "blPidLength", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「{0}文字」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingLegicPID_lblPidLength_Asc() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingLegicPID_l" & _
                        "blPidLength_Asc", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ファイル設定」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「OK」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID" & _
                        "_btnOK", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「4」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID_lblBlockNo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID" & _
                        "_lblBlockNo", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「4文字」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID_lblBlockNo_Asc() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID" & _
                        "_lblBlockNo_Asc", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「鍵番号」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID_lblKeyNo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID" & _
                        "_lblKeyNo", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「Key A」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID_lblMifareKeyA() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID" & _
                        "_lblMifareKeyA", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「Key B」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID_lblMifareKeyB() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID" & _
                        "_lblMifareKeyB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「Key A」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID_rdoKeyA() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID" & _
                        "_rdoKeyA", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「Key B」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID_rdoKeyB() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMifarePID" & _
                        "_rdoKeyB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ファイル/EMail/Web/Fax設定」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「OK」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_btnOK", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「設定をエクスポートします。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_btnOK_" & _
                        "ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「送信先情報」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAddress() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAdd" & _
                        "ress", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「SIP」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAddress_lblUseSip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAdd" & _
                        "ress_lblUseSip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「IPアドレス」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAddress_rdoSelectIPAddr_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAdd" & _
                        "ress_rdoSelectIPAddr_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「本文字列に機器のIPアドレスを指定します。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAddress_rdoSelectIPAddr_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAdd" & _
                        "ress_rdoSelectIPAddr_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「なし」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAddress_rdoSelectNothing_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAdd" & _
                        "ress_rdoSelectNothing_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「リモート操作を実行した場合に空文字を書き込みたい場合に選択。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAddress_rdoSelectNothing_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAdd" & _
                        "ress_rdoSelectNothing_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「SIP-FAX」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAddress_rdoSelectSIPFax_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAdd" & _
                        "ress_rdoSelectSIPFax_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「本文字列に機器のSIP-FAXアドレスを指定します。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAddress_rdoSelectSIPFax_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAdd" & _
                        "ress_rdoSelectSIPFax_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「応答モード」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAuth() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAut" & _
                        "h", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「機器IDの書式 :」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAuth_lblDeviceAuthMethod_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAut" & _
                        "h_lblDeviceAuthMethod_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「制限方法 :」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAuth_lblSecurityLevel_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FLocalFileSettingMs2_grpAut" & _
                        "h_lblSecurityLevel_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「書き込み領域選択」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FSelectCardId() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FSelectCardId", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「キャンセル」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FSelectCardId_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FSelectCardId_btnCancel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「設定をキャンセルします。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FSelectCardId_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FSelectCardId_btnCancel_Too" & _
                        "lTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「OK」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FSelectCardId_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FSelectCardId_btnOK", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「設定を確定します。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FSelectCardId_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FSelectCardId_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「参照するカードを選択してください。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FSelectCardId_cmbCardType_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FSelectCardId_cmbCardType_T" & _
                        "oolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「カード種別 :」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FSelectCardId_lblCardType() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FSelectCardId_lblCardType", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「書き込み領域を選択してください。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FSelectCardId_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FSelectCardId_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「書込確認」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「キャンセル」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_btnCancel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「書込を中止します。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_btnCancel_Too" & _
                        "lTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「書込」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_btnWrite() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_btnWrite", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ICカードに設定を書込みます。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_btnWrite_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_btnWrite_Tool" & _
                        "Tip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「【初期化を行っている場合】
        '''書込時、機器に登録されたボックス情報(※)が全て削除されます。また、一部機能の設定が機器設定と異なる場合があります。継続してカードに書込を行ってください。
        '''  ※HDDまたはSSDが搭載された機種のみ
        '''」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblBoxDeleteWarning() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblBoxDeleteW" & _
                        "arning", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「グループ情報 :」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblGroup() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblGroup", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「書込を行うグループ情報を表示します。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblGroup_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblGroup_Tool" & _
                        "Tip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「グループ名」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblGroupLabel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblGroupLabel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「書込を行うグループの名称を表示します。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblGroupLabel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblGroupLabel_" & _
                        "ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「機器のIPアドレス :」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblMfpAddress() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblMfpAddress", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「書込を行う機器のIPアドレスを表示します。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblMfpAddress_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblMfpAddress_" & _
                        "ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「IPアドレス」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblMfpAddressLabel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblMfpAddress" & _
                        "Label", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「書込を行う機器のIPアドレスの説明を表示します。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblMfpAddressLabel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblMfpAddressL" & _
                        "abel_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「登録名」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblRegistname() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblRegistname", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「書込を行う登録名称を表示します。」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblRegistname_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblRegistname_" & _
                        "ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「登録名称」 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblRegistnameLabel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Main_FWriteConfirm_lblRegistname" & _
                        "Label", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
