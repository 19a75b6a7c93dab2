Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FIpFilteringEdit_pnlButtons_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FIpFilteringEdit_pnlButtons_No_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FIpFilteringEdit_pnlButtons_No_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FIpFilteringEdit_pnlButtons_No_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FIpFilteringEdit_pnlButtons_No_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FIpFilteringEdit_pnlButtons_No_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FIpFilteringEdit_pnlButtons_No_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FIpFilteringEdit_pnlButtons_No_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FIpFilteringEdit_pnlButtons_No_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FIpFilteringEdit_pnlButtons_No_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FSelectAuthServer_btnSelect() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FSelectAuthServer_btnSelect", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FSelectAuthServer_pnlButtons_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FSelectAuthServer_pnlButtons_No_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FSelectAuthServer_pnlButtons_No_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FSelectAuthServer_pnlButtons_No_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FSelectAuthServer_pnlButtons_No_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_UserControl_FSelectAuthServer_pnlButtons_No_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_BoxInfo_MfpBoxInfo_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_BoxInfo_MfpBoxInfo_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_BoxInfo_MfpBoxInfo_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_BoxInfo_MfpBoxInfo_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_BoxInfo_MfpBoxInfo_pnlTitle_lblBoxItemCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_BoxInfo_MfpBoxInfo_pnlTitle_lblBoxItemCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_BoxInfo_MfpBoxInfo_pnlTitle_lblBoxItemCount_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_BoxInfo_MfpBoxInfo_pnlTitle_lblBoxItemCount_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_BoxInfo_MfpBoxInfo_pnlTitle_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_BoxInfo_MfpBoxInfo_pnlTitle_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_BoxInfo_MfpBoxInfo_pnlTitle_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_BoxInfo_MfpBoxInfo_pnlTitle_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_BoxInfo_MfpBoxList_pnlTitle_lblBoxItemCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_BoxInfo_MfpBoxList_pnlTitle_lblBoxItemCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_BoxInfo_MfpBoxList_pnlTitle_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_BoxInfo_MfpBoxList_pnlTitle_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpCounterInfo_grpCounterInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpCounterInfo_grpCounterInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpCounterInfo_lblCounterInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpCounterInfo_lblCounterInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpCounterInfo_lblCounterInfo_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpCounterInfo_lblCounterInfo_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpDeviceInfo_grpDeviceStatus() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpDeviceInfo_grpDeviceStatus", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpDeviceInfo_pnlTop_grpDeviceManagementInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpDeviceInfo_pnlTop_grpDeviceManagementInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpDeviceInfo_pnlTop_grpLastAccessDate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpDeviceInfo_pnlTop_grpLastAccessDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpDeviceInfo_pnlTop_lblDeviceInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpDeviceInfo_pnlTop_lblDeviceInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpDeviceInfo_pnlTop_lblDeviceInfo_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpDeviceInfo_pnlTop_lblDeviceInfo_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpSystemInfo_grpFirmwareVersion() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpSystemInfo_grpFirmwareVersion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpSystemInfo_pnlTop_grpDeviceOption() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpSystemInfo_pnlTop_grpDeviceOption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpSystemInfo_pnlTop_lblSystemInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpSystemInfo_pnlTop_lblSystemInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpSystemInfo_pnlTop_lblSystemInfo_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpSystemInfo_pnlTop_lblSystemInfo_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpSystemInOutDevInfo_grpOutputFunction() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpSystemInOutDevInfo_grpOutputFunction", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpSystemInOutDevInfo_pnlTop_grpTrayUnit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpSystemInOutDevInfo_pnlTop_grpTrayUnit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpSystemInOutDevInfo_pnlTop_lblSystemInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_DeviceInfo_MfpSystemInOutDevInfo_pnlTop_lblSystemInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlButtons_No_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlButtons_No_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblColumnBox() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblColumnBox", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblColumnEmail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblColumnEmail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblColumnFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblColumnFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblColumnIfax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblColumnIfax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblColumnIPAddressFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblColumnIPAddressFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblColumnSipFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblColumnSipFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblRowBox() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblRowBox", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblRowEmail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblRowEmail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblRowFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblRowFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblRowIfax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblRowIfax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblRowIPAddressFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblRowIPAddressFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblRowSipFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblRowSipFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblSendMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_lblSendMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemBoxBox() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemBoxBox", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemBoxEmail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemBoxEmail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemBoxFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemBoxFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemBoxIfax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemBoxIfax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemBoxIPAddressFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemBoxIPAddressFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemBoxSipFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemBoxSipFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemEmailBox() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemEmailBox", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemEmailEmail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemEmailEmail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemEmailFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemEmailFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemEmailIfax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemEmailIfax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemEmailIpAddressFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemEmailIpAddressFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemEmailSipFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemEmailSipFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemFaxBox() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemFaxBox", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemFaxEmail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemFaxEmail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemFaxFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemFaxFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemFaxIfax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemFaxIfax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemFaxIPAddressFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Setting_Address_Group_FDispCombiError_pnlMain_pnlSpread_pnlDisp_lblItemFaxIPAddressFax", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
