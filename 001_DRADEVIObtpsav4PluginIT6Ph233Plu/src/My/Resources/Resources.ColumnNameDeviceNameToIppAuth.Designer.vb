Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DeviceName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DeviceName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DfsSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DfsSetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DialType() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DialType", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Digest_Md5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Digest_Md5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DirectHosting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DirectHosting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Direction() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Direction", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DisplayMethod() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DisplayMethod", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DistributedScanSettingEnable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DistributedScanSettingEnable", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DividedReading() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DividedReading", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DnsDomainAutoObtain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DnsDomainAutoObtain", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DnsDomainName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DnsDomainName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DnsHostName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DnsHostName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DnsSearchDomainAutoObtain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DnsSearchDomainAutoObtain", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DnsSearchDomainName1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DnsSearchDomainName1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DnsSearchDomainName2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DnsSearchDomainName2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DnsSearchDomainName3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DnsSearchDomainName3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DnsServerAutoObtain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DnsServerAutoObtain", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DNSServerSetting1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DNSServerSetting1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DNSServerSetting2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DNSServerSetting2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DNSServerSetting3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DNSServerSetting3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DomainName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DomainName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DpwsExtensionAddress() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DpwsExtensionAddress", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DpwsExtensionDirectory() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DpwsExtensionDirectory", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DpwsExtensionEnable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DpwsExtensionEnable", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DpwsExtensionPortNo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DpwsExtensionPortNo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DpwsExtensionUseSsl() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DpwsExtensionUseSsl", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DstPort() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DstPort", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Duplex() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Duplex", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DynamicDnsSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_DynamicDnsSetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ECM() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ECM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ElectrostaticSensor() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ElectrostaticSensor", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EmailContent() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EmailContent", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EmailContentsName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EmailContentsName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EmailDest() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EmailDest", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EmailSubjectName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EmailSubjectName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EmailTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EmailTitle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EnableHomeAddress() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EnableHomeAddress", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EncipherPdfSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EncipherPdfSetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EncipherPdfSetting_ChangeAuthorizePassword() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EncipherPdfSetting_ChangeAuthorizePassword", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EncipherPdfSetting_EncipherLevel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EncipherPdfSetting_EncipherLevel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EncipherPdfSetting_OpenPassword() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EncipherPdfSetting_OpenPassword", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EncipherPdfSetting_PermitChangeLevel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EncipherPdfSetting_PermitChangeLevel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EncryptionAlgorithm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EncryptionAlgorithm", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Erase() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Erase", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EspAuthAlgorithm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EspAuthAlgorithm", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EspEncryptionAlgorithm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_EspEncryptionAlgorithm", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ExpirationDate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ExpirationDate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ExtensionCounter() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ExtensionCounter", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ExternalPhoneSeparation() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ExternalPhoneSeparation", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ExtractImage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ExtractImage", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FaxCommonMode_NumberOfOriginal() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FaxCommonMode_NumberOfOriginal", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FaxResolution() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FaxResolution", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FaxScanPowerSave() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FaxScanPowerSave", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FaxSendCircuitSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FaxSendCircuitSetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FCode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FCode", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FCodePassWord() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FCodePassWord", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FileFormat() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FileFormat", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FileName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FileName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FillImage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FillImage", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FromAddressLock() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FromAddressLock", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FtpdEnable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FtpdEnable", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FtpEnable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FtpEnable", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FtpPortNo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FtpPortNo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FtpPrintPassword() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_FtpPrintPassword", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_GraphicOutline() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_GraphicOutline", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Group() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Group", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_GroupName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_GroupName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_HddEncipher() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_HddEncipher", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Id() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Id", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IdSend() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IdSend", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Ike() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_Ike", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ImageAdjust_Sharpness() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ImageAdjust_Sharpness", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ImageLogSendMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_ImageLogSendMode", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_InfoTempUseSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_InfoTempUseSetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_InputTwiceSend() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_InputTwiceSend", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPAddress() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPAddress", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringAdmissionEnable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringAdmissionEnable", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringAdmissionRange() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringAdmissionRange", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringAdmissionRange1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringAdmissionRange1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringAdmissionRange2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringAdmissionRange2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringAdmissionRange3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringAdmissionRange3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringAdmissionRange4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringAdmissionRange4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringAdmissionRange5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringAdmissionRange5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringRejectionEnable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringRejectionEnable", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringRejectionRange1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringRejectionRange1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringRejectionRange2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringRejectionRange2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringRejectionRange3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringRejectionRange3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringRejectionRange4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringRejectionRange4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringRejectionRange5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IPFilteringRejectionRange5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IppAcceptingJob() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IppAcceptingJob", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IppAuth() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ColumnName_IppAuth", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
