Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommuni"& _ 
                        "cationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblNumber() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommuni"& _ 
                        "cationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblNumber_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblNumber_To"& _ 
                        "olTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommuni"& _ 
                        "cationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommuni"& _ 
                        "cationSetting_pnlMain_pnlSetting_ctlEmailTitle_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_chkData_Acs"& _ 
                        "", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommuni"& _ 
                        "cationSetting_pnlMain_pnlSetting_ctlFCode_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommuni"& _ 
                        "cationSetting_pnlMain_pnlSetting_ctlFCode_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_lblPWD_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommuni"& _ 
                        "cationSetting_pnlMain_pnlSetting_ctlFCode_lblPWD_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_lblPWD_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlFCode_lblPWD_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_lblSUB_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlFCode_lblSUB_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_lblSUB_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlFCode_lblSUB_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_txtPWD_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlFCode_txtPWD_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_txtPWD_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlFCode_txtPWD_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_txtSUB_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlFCode_txtSUB_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFCode_txtSUB_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlFCode_txtSUB_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFileName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlFileName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFileName_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlFileName_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFileName_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlFileName_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFileName_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlFileName_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlFileName_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlFileName_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlIdSend_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlIdSend_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlIdSend_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlIdSend_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlIdSend_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlIdSend_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlOverSea_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlOverSea_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlOverSea_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlOverSea_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlOverSea_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlOverSea_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPassWord_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlPassWord_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPassWord_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommun"& _ 
                        "icationSetting_pnlMain_pnlSetting_ctlPassWord_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPassWord_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPass"& _ 
                        "Word_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPassWord_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPass"& _ 
                        "Word_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPassWord_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPass"& _ 
                        "Word_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPassWord_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPass"& _ 
                        "Word_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPassWord_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPass"& _ 
                        "Word_txtItem_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPasswordSend_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPass"& _ 
                        "wordSend_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPasswordSend_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPass"& _ 
                        "wordSend_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPasswordSend_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPass"& _ 
                        "wordSend_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPasswordSend_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPass"& _ 
                        "wordSend_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPasswordSend_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPass"& _ 
                        "wordSend_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPasswordSend_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPass"& _ 
                        "wordSend_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPasswordSend_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPass"& _ 
                        "wordSend_txtItem_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolling_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolli"& _ 
                        "ng_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolling_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolli"& _ 
                        "ng_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolling_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolli"& _ 
                        "ng_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolling_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolli"& _ 
                        "ng_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolling_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolli"& _ 
                        "ng_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolling_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolli"& _ 
                        "ng_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolling_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolli"& _ 
                        "ng_txtItem_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPollingSend_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolli"& _ 
                        "ngSend_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPollingSend_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolli"& _ 
                        "ngSend_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPollingSend_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlPolli"& _ 
                        "ngSend_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlQuickSend_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setti"& _ 
                        "ng_Address_ProgramKey_Detail_FCommunicationSetting_pnlMain_pnlSetting_ctlQuick"& _ 
                        "Send_chkData_Acs", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
