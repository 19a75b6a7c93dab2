Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_btnComplete_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_btnComplete_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_btnProcessStart_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_btnProcessStart_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_btnWriteStart_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_btnWriteStart_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Button_LoadFromLocalFile() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Button_LoadFromLocalFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Button_WriteToLocalFile() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Button_WriteToLocalFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_BwLimit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_BwLimit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_BwPrint() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_BwPrint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ByEnableBwPrint() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ByEnableBwPrint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ByEnableColorPrint() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ByEnableColorPrint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ByEnableColorSend() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ByEnableColorSend", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ByEnablePrintSend() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ByEnablePrintSend", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_10sec() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_10sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_120sec() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_120sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_150sec() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_150sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_15sec() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_15sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_180sec() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_180sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_20sec() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_20sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_210sec() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_210sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_240sec() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_240sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_25sec() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_25sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_30sec() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_30sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_5sec() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_5sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_60sec() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_60sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_90sec() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CallTime_90sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CanNotRegist() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CanNotRegist", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CanRegist() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CanRegist", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CapsuleMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CapsuleMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CashExpirationDate_DayWord() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CashExpirationDate_DayWord", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Category_Client() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Category_Client", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Category_DirectHosting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Category_DirectHosting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Category_SmbServer() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Category_SmbServer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Category_Wins_NetBios() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Category_Wins_NetBios", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CertificationCharSet_Other() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CertificationCharSet_Other", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CertificationCharSet_Utf8() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_CertificationCharSet_Utf8", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ChangedMessage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ChangedMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Color_Black() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Color_Black", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Color_FullColor() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Color_FullColor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Color_Grayscale() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_Color_Grayscale", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColorLimit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColorLimit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColorManageBlack() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColorManageBlack", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColorManageColor() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColorManageColor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColorPrint() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColorPrint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ActDirectName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ActDirectName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_Action() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_Action", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_Address() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_Address", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AddressLock() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AddressLock", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ADF() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ADF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminAnsweringDevice() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminAnsweringDevice", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminAuthSystemSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminAuthSystemSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminAutoCircuitChange() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminAutoCircuitChange", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminDialType() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminDialType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminEmail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminEmail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminFaxID() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminFaxID", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminFaxIdLine() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminFaxIdLine", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminFaxIDMulti() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminFaxIDMulti", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminFaxIdName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminFaxIdName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminFaxSender() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminFaxSender", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminFaxSenderSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminFaxSenderSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminIntervalOfRedial() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminIntervalOfRedial", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminNumberOfReceive() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminNumberOfReceive", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminNumberOfRedial() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminNumberOfRedial", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminPhone() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminPhone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminReceiveType() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminReceiveType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminRtiInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminRtiInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminSendAuthPassword() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminSendAuthPassword", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminSendAuthPassword_Enable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminSendAuthPassword_Enable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminSettingLevel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminSettingLevel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminSoundEnable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminSoundEnable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminSoundVolume() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminSoundVolume", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminSoundVolumeSR() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminSoundVolumeSR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminTimeOfReceive() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminTimeOfReceive", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminTtiInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AdminTtiInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ADTicket() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ADTicket", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AhAuthAlgorithm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AhAuthAlgorithm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AllowIPFilterSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AllowIPFilterSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AppKey1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AppKey1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AppKey2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AppKey2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AppKey3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AppKey3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AppleTalkEnable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AppleTalkEnable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AppleTalkPrinterName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AppleTalkPrinterName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AppleTalkZone() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AppleTalkZone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AppName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AppName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AsciiMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AsciiMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AsciiModePortNo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AsciiModePortNo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AttachmentFileSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AttachmentFileSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AuthAndPrintSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AuthAndPrintSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AuthDataRegisterLock() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AuthDataRegisterLock", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AuthDataSearch_AuthenticationMethod() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_AuthDataSearch_AuthenticationMethod", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
