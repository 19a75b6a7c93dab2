Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpAddressInfo.grpMain_lblUnitMaxAbbr.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpAddressInfo_grpMain_lblUnitMaxAbbr_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpA" &
                        "ddressInfo_grpMain_lblUnitMaxAbbr_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpAddressInfo.grpMain_lblUnitMaxGroup] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpAddressInfo_grpMain_lblUnitMaxGroup() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpA" &
                        "ddressInfo_grpMain_lblUnitMaxGroup", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpAddressInfo.grpMain_lblUnitMaxGroup.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpAddressInfo_grpMain_lblUnitMaxGroup_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpA" &
                        "ddressInfo_grpMain_lblUnitMaxGroup_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpAddressInfo.grpMain_lblUnitMaxProgram] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpAddressInfo_grpMain_lblUnitMaxProgram() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpA" &
                        "ddressInfo_grpMain_lblUnitMaxProgram", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpAddressInfo.grpMain_lblUnitMaxProgram.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpAddressInfo_grpMain_lblUnitMaxProgram_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpA" &
                        "ddressInfo_grpMain_lblUnitMaxProgram_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.MenuItem_0] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_MenuItem_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_MenuItem_0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.MenuItem_1] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_MenuItem_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_MenuItem_1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.MenuItem_2] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_MenuItem_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_MenuItem_2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.MenuItem_3] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_MenuItem_3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_MenuItem_3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.MenuItem_4] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_MenuItem_4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_MenuItem_4", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.MenuItem_5] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_MenuItem_5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_MenuItem_5", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.MenuItem_6] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_MenuItem_6() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_MenuItem_6", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.pnlButton_btnCopy_Acs] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_pnlButton_btnCopy_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_pnlButton_btnCopy_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.pnlButton_btnCopy_Acs.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_pnlButton_btnCopy_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_pnlButton_btnCopy_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.pnlButton_btnDelete_Acs] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_pnlButton_btnDelete_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_pnlButton_btnDelete_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.pnlButton_btnDelete_Acs.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_pnlButton_btnDelete_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_pnlButton_btnDelete_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.pnlButton_btnEdit_AcsD] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_pnlButton_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_pnlButton_btnEdit_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.pnlButton_btnEdit_AcsD.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_pnlButton_btnEdit_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_pnlButton_btnEdit_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.pnlButton_btnFind_AcsD] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_pnlButton_btnFind_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_pnlButton_btnFind_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.pnlButton_btnFind_AcsD.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_pnlButton_btnFind_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_pnlButton_btnFind_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.pnlButton_btnPaste_Acs] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_pnlButton_btnPaste_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_pnlButton_btnPaste_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.pnlButton_btnPaste_Acs.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_pnlButton_btnPaste_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_pnlButton_btnPaste_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.pnlTitle_Label3] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_pnlTitle_Label3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_pnlTitle_Label3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.pnlTitle_Label3.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_pnlTitle_Label3_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_pnlTitle_Label3_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.pnlTitle_lblGroupItemCount] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_pnlTitle_lblGroupItemCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_pnlTitle_lblGroupItemCount", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpGroupSetting.pnlTitle_lblGroupItemCount.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGroupSetting_pnlTitle_lblGroupItemCount_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpGr" &
                        "oupSetting_pnlTitle_lblGroupItemCount_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPageNameSetting.MenuItem_0] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPageNameSetting_MenuItem_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPa" &
                        "geNameSetting_MenuItem_0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPageNameSetting.MenuItem_1] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPageNameSetting_MenuItem_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPa" &
                        "geNameSetting_MenuItem_1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPageNameSetting.MenuItem_2] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPageNameSetting_MenuItem_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPa" &
                        "geNameSetting_MenuItem_2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPageNameSetting.pnlButton_btnDelete_Acs] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPageNameSetting_pnlButton_btnDelete_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPa" &
                        "geNameSetting_pnlButton_btnDelete_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPageNameSetting.pnlButton_btnDelete_Acs.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPageNameSetting_pnlButton_btnDelete_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPa" &
                        "geNameSetting_pnlButton_btnDelete_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPageNameSetting.pnlButton_btnEdit_AcsD] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPageNameSetting_pnlButton_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPa" &
                        "geNameSetting_pnlButton_btnEdit_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPageNameSetting.pnlButton_btnEdit_AcsD.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPageNameSetting_pnlButton_btnEdit_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPa" &
                        "geNameSetting_pnlButton_btnEdit_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPageNameSetting.pnlTitle_lblText] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPageNameSetting_pnlTitle_lblText() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPa" &
                        "geNameSetting_pnlTitle_lblText", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting.MenuItem_0] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPrefixSuffixSetting_MenuItem_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "efixSuffixSetting_MenuItem_0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting.MenuItem_1] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPrefixSuffixSetting_MenuItem_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "efixSuffixSetting_MenuItem_1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting.MenuItem_2] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPrefixSuffixSetting_MenuItem_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "efixSuffixSetting_MenuItem_2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting.pnlMiddle_chkApply_Acs] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPrefixSuffixSetting_pnlMiddle_chkApply_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "efixSuffixSetting_pnlMiddle_chkApply_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting.pnlMiddle_chkApply_Acs.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPrefixSuffixSetting_pnlMiddle_chkApply_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "efixSuffixSetting_pnlMiddle_chkApply_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting.pnlRight_btnDelete_Acs] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPrefixSuffixSetting_pnlRight_btnDelete_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "efixSuffixSetting_pnlRight_btnDelete_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting.pnlRight_btnDelete_Acs.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPrefixSuffixSetting_pnlRight_btnDelete_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "efixSuffixSetting_pnlRight_btnDelete_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting.pnlRight_btnEdit_AcsD] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPrefixSuffixSetting_pnlRight_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "efixSuffixSetting_pnlRight_btnEdit_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting.pnlRight_btnEdit_AcsD.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPrefixSuffixSetting_pnlRight_btnEdit_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "efixSuffixSetting_pnlRight_btnEdit_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting.pnlTitle_lblPrifixSuffix] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPrefixSuffixSetting_pnlTitle_lblPrifixSuffix() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "efixSuffixSetting_pnlTitle_lblPrifixSuffix", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting.pnlTitle_lblPrifixSuffix.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPrefixSuffixSetting_pnlTitle_lblPrifixSuffix_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "efixSuffixSetting_pnlTitle_lblPrifixSuffix_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting.MenuItem_0] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpProgramKeySetting_MenuItem_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "ogramKeySetting_MenuItem_0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting.MenuItem_1] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpProgramKeySetting_MenuItem_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "ogramKeySetting_MenuItem_1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting.MenuItem_2] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpProgramKeySetting_MenuItem_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "ogramKeySetting_MenuItem_2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting.MenuItem_3] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpProgramKeySetting_MenuItem_3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "ogramKeySetting_MenuItem_3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting.MenuItem_4] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpProgramKeySetting_MenuItem_4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "ogramKeySetting_MenuItem_4", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting.MenuItem_5] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpProgramKeySetting_MenuItem_5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "ogramKeySetting_MenuItem_5", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting.MenuItem_6] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpProgramKeySetting_MenuItem_6() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "ogramKeySetting_MenuItem_6", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting.pnlButton_btnCopy_Acs] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpProgramKeySetting_pnlButton_btnCopy_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "ogramKeySetting_pnlButton_btnCopy_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting.pnlButton_btnCopy_Acs.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpProgramKeySetting_pnlButton_btnCopy_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "ogramKeySetting_pnlButton_btnCopy_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting.pnlButton_btnDelete_Acs] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpProgramKeySetting_pnlButton_btnDelete_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "ogramKeySetting_pnlButton_btnDelete_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting.pnlButton_btnDelete_Acs.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpProgramKeySetting_pnlButton_btnDelete_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "ogramKeySetting_pnlButton_btnDelete_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting.pnlButton_btnEdit_AcsD] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpProgramKeySetting_pnlButton_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "ogramKeySetting_pnlButton_btnEdit_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting.pnlButton_btnEdit_AcsD.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpProgramKeySetting_pnlButton_btnEdit_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "ogramKeySetting_pnlButton_btnEdit_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting.pnlButton_btnFind_AcsD] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpProgramKeySetting_pnlButton_btnFind_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "ogramKeySetting_pnlButton_btnFind_AcsD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting.pnlButton_btnFind_AcsD.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpProgramKeySetting_pnlButton_btnFind_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "ogramKeySetting_pnlButton_btnFind_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting.pnlButton_btnPaste_Acs] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpProgramKeySetting_pnlButton_btnPaste_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "ogramKeySetting_pnlButton_btnPaste_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  [DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting.pnlButton_btnPaste_Acs.ToolTip] と同じ型のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpProgramKeySetting_pnlButton_btnPaste_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AddressSetting_MfpPr" &
                        "ogramKeySetting_pnlButton_btnPaste_Acs_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
