Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlButtons_No_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlButtons_No_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_btnReferenceSet() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_btnReferenceSet", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_btnReferenceSet_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_btnReferenceSet_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblDestinationType_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblDestinationType_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblDestinationType_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblDestinationType_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblKeyNo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblKeyNo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblKeyNo_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblKeyNo_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblNameDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblNameDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblNameDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblNameDetail_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblNecessary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblNecessary_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblNecessary_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblReferPermission() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblReferPermission", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblReferPermissionType() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblReferPermissionType", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblSendGroup() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblSendGroup", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblSendGroup_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblSendGroup_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblSendGroupType() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblSendGroupType", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblSendModeType() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblSendModeType", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblTargetModel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblTargetModel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_lblTargetTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_lblTargetTitle", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_rdoSendGroupFax_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_rdoSendGroupFax_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_rdoSendGroupFax_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_rdoSendGroupFax_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_rdoSendGroupScan_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_rdoSendGroupScan_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_rdoSendGroupScan_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_rdoSendGroupScan_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_txtKeyNo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_txtKeyNo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_txtKeyNo_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_txtKeyNo_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_txtName_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_txtName_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlHeader_txtName_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlHeader_txtName_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_btnBrowse_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_btnBrowse_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_btnBrowse_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_btnBrowse_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblAbbrName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblAbbrName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblAbbrName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblAbbrName_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblAbbrNo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblAbbrNo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblAbbrNo_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblAbbrNo_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblAddress() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblAddress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblAddress_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblAddress_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblSendMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblSendMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblSendMode_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblSendMode_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblSendModeImage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblSendModeImage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblSendModeImage_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblSendModeImage_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblTitleAbbrAddress() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblTitleAbbrAddress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblTitleAbbrAddress_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblTitleAbbrAddress_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblTitleAbbrName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblTitleAbbrName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblTitleAbbrName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblTitleAbbrName_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblTitleAbbrNo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblTitleAbbrNo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblTitleAbbrNo_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblTitleAbbrNo_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblTitleAbbrSendMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblTitleAbbrSendMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlAbbr_grpSetting_lblTitleAbbrSendMode_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlAbbr_grpSetting_lblTitleAbbrSendMode_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlBox_grpSetting", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_btnBrowse_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlBox_grpSetting_btnBrowse_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_btnBrowse_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlBox_grpSetting_btnBrowse_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_btnUnSelect_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlBox_grpSetting_btnUnSelect_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_btnUnSelect_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlBox_grpSetting_btnUnSelect_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_btnUnSelect_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlBox_grpSetting_btnUnSelect_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_chkGenFormatAutoCnv() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlBox_grpSetting_chkGenFormatAutoCnv", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_Label1_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlBox_grpSetting_Label1_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_lblBoxID() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlBox_grpSetting_lblBoxID", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_lblBoxID_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlBox_grpSetting_lblBoxID_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  特定のカルチャにおけるローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleEdit_pnlMain_ctlBox_grpSetting_lblBoxList() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_ProgramKey_FSingleE" & _
                        "dit_pnlMain_ctlBox_grpSetting_lblBoxList", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
