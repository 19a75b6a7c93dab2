Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_" &
                        "btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_bt" &
                        "nOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_bt" &
                        "nOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_lb" &
                        "lNecessary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_lblNo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_lb" &
                        "lNo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_lblNumber() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_lb" &
                        "lNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_lblText_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_lb" &
                        "lText_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_ln" &
                        "kHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_ln" &
                        "kHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_txtName_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_FFaxIdNameSetting_tx" &
                        "tName_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlDialType2nd_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlDialType2nd_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlDialType2nd_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlDialType2nd_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlDialType2nd_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlDialType2nd_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlFaxIDMulti_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlFaxIDMulti_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlFaxIDMulti_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlFaxIDMulti_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlFaxIDMulti_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlFaxIDMulti_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlLine2Setting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlLine2Setting_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlLine2Setting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlLine2Setting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlLine2Setting_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlLine2Setting_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlNumberOfReceive2nd_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlNumberOfReceive2nd_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlNumberOfReceive2nd_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlNumberOfReceive2nd_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlNumberOfReceive2nd_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlNumberOfReceive2nd_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlNumberOfReceive2nd_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlNumberOfReceive2nd_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlNumberOfReceive2nd_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlNumberOfReceive2nd_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlNumberOfReceive2nd_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlNumberOfReceive2nd_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlNumberOfReceive2nd_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlNumberOfReceive2nd_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlSoundEnable2nd_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlSoundEnable2nd_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlSoundEnable2nd_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlSoundEnable2nd_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlSoundEnable2nd_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlSoundEnable2nd_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlSoundEnable2nd_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlSoundEnable2nd_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlSoundEnable2nd_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlSoundEnable2nd_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlSoundEnable2nd_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlSoundEnable2nd_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlSoundEnable2nd_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlSoundEnable2nd_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlTimeOfReceive2nd_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlTimeOfReceive2nd_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlTimeOfReceive2nd_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlTimeOfReceive2nd_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_grpSetting_ctlTimeOfReceive2nd_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_grpSetting_ctlTimeOfReceive2nd_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting_" &
                        "pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2" &
                        "_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2_pnlDetail_grpSetting_ctlDialType2nd_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2" &
                        "_pnlDetail_grpSetting_ctlDialType2nd_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2_pnlDetail_grpSetting_ctlDialType2nd_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2" &
                        "_pnlDetail_grpSetting_ctlDialType2nd_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2_pnlDetail_grpSetting_ctlFaxIDMulti2_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2" &
                        "_pnlDetail_grpSetting_ctlFaxIDMulti2_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2_pnlDetail_grpSetting_ctlFaxIDMulti2_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2" &
                        "_pnlDetail_grpSetting_ctlFaxIDMulti2_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2_pnlDetail_grpSetting_ctlFaxIdName2_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2" &
                        "_pnlDetail_grpSetting_ctlFaxIdName2_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2_pnlDetail_grpSetting_ctlFaxIdName2_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2" &
                        "_pnlDetail_grpSetting_ctlFaxIdName2_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2_pnlDetail_grpSetting_ctlLine2Setting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2" &
                        "_pnlDetail_grpSetting_ctlLine2Setting_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2_pnlDetail_grpSetting_ctlLine2Setting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2" &
                        "_pnlDetail_grpSetting_ctlLine2Setting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2_pnlDetail_grpSetting_ctlNumberOfReceive2nd_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2" &
                        "_pnlDetail_grpSetting_ctlNumberOfReceive2nd_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2_pnlDetail_grpSetting_ctlNumberOfReceive2nd_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2" &
                        "_pnlDetail_grpSetting_ctlNumberOfReceive2nd_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2_pnlDetail_grpSetting_ctlSoundEnable2nd_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2" &
                        "_pnlDetail_grpSetting_ctlSoundEnable2nd_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2_pnlDetail_grpSetting_ctlSoundEnable2nd_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Fax_MfpMultiLineSetting2" &
                        "_pnlDetail_grpSetting_ctlSoundEnable2nd_lblDetail", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
