Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_NtpAutoTimeSetting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_NtpAutoTimeSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_NtpEnable() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_NtpEnable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_NtpPollingTime() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_NtpPollingTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_NtpPortNo() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_NtpPortNo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_NtpServerAddress() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_NtpServerAddress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Number() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Number", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_NumberOfReceive() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_NumberOfReceive", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OcrSetting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OcrSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OfficeOpenXml() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OfficeOpenXml", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OffPowerMode() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OffPowerMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OnlineURL() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OnlineURL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OriginalImage() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OriginalImage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OriginalSizeAutoDetectByUser() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OriginalSizeAutoDetectByUser", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OverlayLock() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OverlayLock", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OverSea() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OverSea", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OverWriteUserInfo() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_OverWriteUserInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageCopy() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageCopy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageCountAppoint() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageCountAppoint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageFormat() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageFormat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampCharacterPoint() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampCharacterPoint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampCharacterType() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampCharacterType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampColor() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampColor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampEnable() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampEnable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampHorizontal() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampHorizontal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampHorizontalEnable() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampHorizontalEnable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampPosition() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampPosition", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampStampCopyInsert() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampStampCopyInsert", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampStampCover() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampStampCover", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampStartChapter() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampStartChapter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampStartPage() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampStartPage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampStartPrint() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampStartPrint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampType() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampVertical() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampVertical", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampVerticalEnable() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PageStampVerticalEnable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PasswordAgreement() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PasswordAgreement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Pdf_A() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Pdf_A", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PdfMergeTypeSetting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PdfMergeTypeSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PerfectForwardSecrecy() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PerfectForwardSecrecy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PermitPrintLevel() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PermitPrintLevel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Pfs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Pfs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Plain() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Plain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Polling() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Polling", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PortCommandSecurity() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PortCommandSecurity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PortNo() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PortNo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PreSharedKey() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PreSharedKey", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrimaryWinsServerIpAddress() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrimaryWinsServerIpAddress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintColorJobLimit() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintColorJobLimit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintEasyAuthEnable() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintEasyAuthEnable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintEasyAuthentication_TimeOut() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintEasyAuthentication_TimeOut", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintFunctionEnable() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintFunctionEnable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintLimit() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintLimit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintLimitColor() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintLimitColor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintLimitMonochrome() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintLimitMonochrome", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintReceiversName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintReceiversName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintServiceEnable() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintServiceEnable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintServiceName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintServiceName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintServicePlaceName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintServicePlaceName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintServicePrinterInfo() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintServicePrinterInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintServicePrinterName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PrintServicePrinterName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PriorityJobChangeLock() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PriorityJobChangeLock", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ProductURL() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ProductURL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ProgramFunctionByUser() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ProgramFunctionByUser", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Protocol() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Protocol", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PServerFileServer() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PServerFileServer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PServerMode() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PServerMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PServerNdsContext() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PServerNdsContext", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PServerNdsTree() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PServerNdsTree", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PServerPassword() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PServerPassword", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PServerQueueScanRate() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PServerQueueScanRate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PServerServerName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PServerServerName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PublicAccountStop() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PublicAccountStop", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PublicBoxLimit() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PublicBoxLimit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PublicUser() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_PublicUser", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_QuickSend() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_QuickSend", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_RawPort1() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_RawPort1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_RawPort2() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_RawPort2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_RawPort3() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_RawPort3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_RawPort4() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_RawPort4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_RawPort5() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_RawPort5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_RawPort6() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_RawPort6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReceivePrintPermission() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReceivePrintPermission", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel01() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel01", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel02() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel02", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel03() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel03", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel04() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel04", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel05() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel05", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel06() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel06", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel07() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel07", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel08() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel08", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel09() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel09", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel10() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel10", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel11() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel11", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel12() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ReferLevel12", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
