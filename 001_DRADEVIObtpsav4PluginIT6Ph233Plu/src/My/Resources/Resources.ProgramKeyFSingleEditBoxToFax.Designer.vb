Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_lblBoxList_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBox_grpSetting_lblBoxList_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_lblBoxName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBox_grpSetting_lblBoxName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_lblBoxName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBox_grpSetting_lblBoxName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_lblTitleBoxID() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBox_grpSetting_lblTitleBoxID", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_lblTitleBoxID_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBox_grpSetting_lblTitleBoxID_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_lblTitleBoxName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBox_grpSetting_lblTitleBoxName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_lblTitleBoxName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBox_grpSetting_lblTitleBoxName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_lblTitleBoxName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBox_grpSetting_lblTitleBoxName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_lblTitleBoxName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBox_grpSetting_lblTitleBoxName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_rdoInputBox() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBox_grpSetting_rdoInputBox", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_rdoInputBox_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBox_grpSetting_rdoInputBox_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_rdoInputBox_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBox_grpSetting_rdoInputBox_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_rdoInputBox_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBox_grpSetting_rdoInputBox_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_rdoSelectList_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBox_grpSetting_rdoSelectList_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_rdoSelectList_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBox_grpSetting_rdoSelectList_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_txtBox_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBox_grpSetting_txtBox_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_txtBox_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBox_grpSetting_txtBox_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxBody_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxBody_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxBody_grpSetting_btnBrowse_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxBody_grpSetting_btnBrowse_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxBody_grpSetting_btnBrowse_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxBody_grpSetting_btnBrowse_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxBody_grpSetting_btnUnSelect_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxBody_grpSetting_btnUnSelect_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxBody_grpSetting_btnUnSelect_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxBody_grpSetting_btnUnSelect_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxBody_grpSetting_lblTitleBoxID() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxBody_grpSetting_lblTitleBoxID", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxBody_grpSetting_lblTitleBoxID_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxBody_grpSetting_lblTitleBoxID_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxBody_grpSetting_lblTitleBoxName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxBody_grpSetting_lblTitleBoxName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxBody_grpSetting_lblTitleBoxName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxBody_grpSetting_lblTitleBoxName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxBody_grpSetting_lblTitleBoxName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxBody_grpSetting_lblTitleBoxName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxBody_grpSetting_lblTitleBoxName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxBody_grpSetting_lblTitleBoxName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxBody_grpSetting_rdoInputBox_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxBody_grpSetting_rdoInputBox_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxBody_grpSetting_rdoInputBox_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxBody_grpSetting_rdoInputBox_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxBody_grpSetting_rdoSelectList_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxBody_grpSetting_rdoSelectList_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxBody_grpSetting_rdoSelectList_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxBody_grpSetting_rdoSelectList_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxBody_grpSetting_txtBox_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxBody_grpSetting_txtBox_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxBody_grpSetting_txtBox_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxBody_grpSetting_txtBox_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxFiery_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxFiery_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxFiery_grpSetting_btnBrowse_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxFiery_grpSetting_btnBrowse_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxFiery_grpSetting_btnUnSelect_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxFiery_grpSetting_btnUnSelect_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxFiery_grpSetting_lblTitleBoxName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxFiery_grpSetting_lblTitleBoxName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxFiery_grpSetting_lblTitleBoxName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxFiery_grpSetting_lblTitleBoxName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxFiery_grpSetting_txtBox_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxFiery_grpSetting_txtBox_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBoxFiery_grpSetting_txtBox_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlBoxFiery_grpSetting_txtBox_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlEmail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlEmail_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlEmail_grpSetting_grpSMime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlEmail_grpSetting_grpSMime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlEmail_grpSetting_grpSMime_btnSMimeDelete_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlEmail_grpSetting_grpSMime_btnSMimeDelete_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlEmail_grpSetting_grpSMime_btnSMimeDelete_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlEmail_grpSetting_grpSMime_btnSMimeDelete_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlEmail_grpSetting_grpSMime_btnSMimeLoad_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlEmail_grpSetting_grpSMime_btnSMimeLoad_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlEmail_grpSetting_grpSMime_btnSMimeLoad_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlEmail_grpSetting_grpSMime_btnSMimeLoad_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlEmail_grpSetting_grpSMime_lblSMimeExist() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlEmail_grpSetting_grpSMime_lblSMimeExist", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlEmail_grpSetting_grpSMime_lblSMimeStates() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlEmail_grpSetting_grpSMime_lblSMimeStates", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlEmail_grpSetting_lblAddress_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlEmail_grpSetting_lblAddress_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlEmail_grpSetting_lblAddress_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlEmail_grpSetting_lblAddress_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlEmail_grpSetting_lblHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlEmail_grpSetting_lblHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlEmail_grpSetting_txtAddress_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlEmail_grpSetting_txtAddress_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlEmail_grpSetting_txtAddress_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlEmail_grpSetting_txtAddress_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlFax_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlFax_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlFax_grpSetting_chkCheck_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlFax_grpSetting_chkCheck_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlFax_grpSetting_chkCheck_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSin" &
                    "gleEdit_pnlMain_ctlFax_grpSetting_chkCheck_Acs_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
