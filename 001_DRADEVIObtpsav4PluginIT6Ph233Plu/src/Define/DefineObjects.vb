' Define tree of the plugin (limits of each device setting item, read by Define.Validater.Init),
' mirroring plugin 004's Define.Objects classes: the same class and member names, each member a
' CDefineItem or a node, without 004's copy/compare code that this plugin does not call.

Namespace Define.Objects.Address
    Public Class CAbbr
        Public Property AbbrNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Name As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Furigana As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Language As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchKey As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property WellUse As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SendConfiguration As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CSendConfiguration = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CSendConfiguration
        Public Property FaxConfiguration As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CFaxConfiguration = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CFaxConfiguration
        Public Property ReferLicence As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CReferLicence = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CReferLicence
    End Class
    Public Class CGroupAbbr
        Public Property GroupAbbrNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Name As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Furigana As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SendGroup As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Model As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AbbrNoList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.GroupAbbr.CAbbrNoList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.GroupAbbr.CAbbrNoList
    End Class
    Public Class CProgramKey
        Public Property KeyNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Name As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property EnableScanSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property EnableCommunicationSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property JobCommonConfiguration As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CJobCommonConfiguration = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CJobCommonConfiguration
        Public Property ScanConfiguration As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CScanConfiguration = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CScanConfiguration
        Public Property PrintConfiguration As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPrintConfiguration = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPrintConfiguration
        Public Property SendConfiguration As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CSendConfiguration = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CSendConfiguration
        Public Property FaxConfiguration As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFaxConfiguration = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFaxConfiguration
        Public Property ReferLicence As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CReferLicence = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CReferLicence
    End Class
    Public Class CProgramPageName
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Name As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
End Namespace

Namespace Define.Objects.Address.Parameter.Abbr
    Public Class CAddressInfo
        Public Property SendMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property EmailMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CEmailMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CEmailMode
        Public Property FtpServerMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CFtpServerMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CFtpServerMode
        Public Property SmbMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CSmbMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CSmbMode
        Public Property BoxMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CBoxMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CBoxMode
        Public Property FaxMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CFaxMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CFaxMode
        Public Property IfaxMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CIfaxMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CIfaxMode
        Public Property SipFaxMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CSipFaxMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CSipFaxMode
        Public Property IPAddressFaxMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CIPAddressFaxMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CIPAddressFaxMode
        Public Property AbbrNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property GroupAbbrNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property WebDavMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CWebDavMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CWebDavMode
        Public Property IPFaxT38 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CIPFaxT38 = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CIPFaxT38
    End Class
    Public Class CBoxMode
        Public Property Name As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property BoxID As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CCapability
        Public Property IfaxCapability As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ResolutionCapability As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CResolutionCapability = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CResolutionCapability
        Public Property PaperCapability As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CPaperCapability = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CPaperCapability
        Public Property Compression As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CCompression = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CCompression
    End Class
    Public Class CCommLine
        Public Property AutoInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Line As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CCompression
        Public Property Mh As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Mr As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Mmr As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Jbig As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CDirectMethod
        Public Property IPAddressURI As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PortNumber As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CEmailInfo
        Public Property SubjectNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ContentsNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CEmailMode
        Public Property ToInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CFaxCommonMode
        Public Property FaxCapability As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CommLine As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CCommLine = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CCommLine
        Public Property Overseas As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Ecm As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property V34Modem As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property InOutSide As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CInOutSide = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CInOutSide
        Public Property NumberOfOriginal As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Check As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CFaxConfiguration
        Public Property FaxCommonMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CFaxCommonMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CFaxCommonMode
        Public Property FaxSendMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CFaxSendMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CFaxSendMode
        Public Property NetworkFaxMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CNetworkFaxMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CNetworkFaxMode
        Public Property IfaxMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CIfaxCapability = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CIfaxCapability
    End Class
    Public Class CFaxMode
        Public Property PhoneNumber As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CFaxSendMode
        Public Property QuickSend As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PasswordSend As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PollingSend As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FCode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property IdSend As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Timer As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CTimer = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CTimer
        Public Property TxSUB As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TxPWD As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TxSEP As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CFtpServerMode
        Public Property User As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Password As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Folder As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Address As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PortNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Proxy As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Anonymous As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Passive As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CIPAddressFaxMode
        Public Property Host As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PortNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CIPFaxT38
        Public Property LineSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ConnectionMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SipServerMethod As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CSipServerMethod = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CSipServerMethod
        Public Property DirectMethod As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CDirectMethod = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CDirectMethod
    End Class
    Public Class CIfaxCapability
        Public Property Capability As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CCapability = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CCapability
    End Class
    Public Class CIfaxMode
        Public Property ToInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CInOutSide
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Side As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CNetworkFaxMode
        Public Property Model As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CNotificationMode
        Public Property Notification As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property EmailMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CEmailMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CEmailMode
    End Class
    Public Class CPaperCapability
        Public Property FaxOriginalWidth1 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FaxOriginalWidth2 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FaxOriginalWidth3 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CReferLicence
        Public Property UseReferLicence As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ReferGroupNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ReferPossibleLevel As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CResolutionCapability
        Public Property Resol200_100 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Resol200_200 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Resol300_300 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Resol400_400 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Resol600_600 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CSendConfiguration
        Public Property SendGroup As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property NotificationMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CNotificationMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CNotificationMode
        Public Property EmailInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CEmailInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CEmailInfo
        Public Property AddressInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CAddressInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CAddressInfo
    End Class
    Public Class CSipFaxMode
        Public Property PhoneNumber As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CSipServerMethod
        Public Property SipUserName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CSmbMode
        Public Property Host As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property User As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Password As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Folder As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CTimeAccessValue
        Public Property Hour As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Minute As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CTimer
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TimeAccessValue As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CTimeAccessValue = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CTimeAccessValue
    End Class
    Public Class CWebDavMode
        Public Property User As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Password As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Folder As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Address As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PortNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Proxy As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Ssl As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
End Namespace

Namespace Define.Objects.Address.Parameter.GroupAbbr
    Public Class CAbbrNoList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AbbrNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
End Namespace

Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CA4WithLetter
    End Class
    Public Class CAddressInfo
        Public Property SendMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AbbrNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FtpServerMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFtpServerMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFtpServerMode
        Public Property SmbMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CSmbMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CSmbMode
        Public Property BoxMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBoxMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBoxMode
        Public Property FaxMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFaxMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFaxMode
        Public Property GroupAbbrNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property IPAddressFaxMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CIPAddressFaxMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CIPAddressFaxMode
        Public Property SipFaxMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CSipFaxMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CSipFaxMode
        Public Property WebDavMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CWebDavMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CWebDavMode
        Public Property EmailMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CEmailMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CEmailMode
        Public Property IfaxMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CIfaxMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CIfaxMode
        Public Property IPFaxT38 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CIPFaxT38 = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CIPFaxT38
    End Class
    Public Class CAuthorizeSetting
        Public Property EnableAuthority As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ChangeAuthorizePassword As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PermitPrintLevel As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PermitChangeLevel As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ExtractImage As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CBackShiftValue
    End Class
    Public Class CBalance
        Public Property Yellow As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Magenta As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Cyan As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Black As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CBaseColor
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Color As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CBind
        Public Property AutoInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Direction As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Value As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CBindCreate
    End Class
    Public Class CBookCopy
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property BookCopyType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Bind As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CBookletMode
    End Class
    Public Class CBoxAttribute
        Public Property Category As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Type As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Attribute As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CBoxJobIDList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property BoxJobID As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CBoxMode
        Public Property Name As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property BoxID As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CCapability
        Public Property IfaxCapability As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ResolutionCapability As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CResolutionCapability = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CResolutionCapability
        Public Property PaperCapability As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPaperCapability = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPaperCapability
        Public Property Compression As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CCompression = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CCompression
    End Class
    Public Class CChapter
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CopyInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PaperSource As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PageList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPageList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPageList
    End Class
    Public Class CColorInfo
        Public Property AutoInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Mode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property BiColor As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property GlossMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TextLevel As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property MonoColor As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CMonoColor = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CMonoColor
        Public Property BaseColor As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBaseColor = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBaseColor
    End Class
    Public Class CCommLine
        Public Property AutoInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Line As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CCompression
        Public Property Mh As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Mr As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Mmr As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Jbig As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CContentsID
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CDateStamp
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Only1stPage As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DateType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TimeType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CharacterSize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CharacterPoint As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Position As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PositionAdjust As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPositionAdjust = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPositionAdjust
        Public Property Color As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CDateTime
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DateType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TimeType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CDateTimeInf
        Public Property DateType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TimeType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CDimension2
        Public Property X As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Y As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CDistributionNumber
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FormNumber As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property StartNumber As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CDistributionNumberInf
        Public Property NumberString As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FormNumber As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property StartNumber As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CDpi
        Public Property X As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Y As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CEmailInfo
        Public Property SubjectNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ContentsNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CEmailMode
        Public Property ToInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CEncipherPdfSetting
        Public Property EncipherLevel As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property OpenPassword As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AuthorizeSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CAuthorizeSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CAuthorizeSetting
    End Class
    Public Class CFaxCommonMode
        Public Property FaxCapability As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CommLine As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CCommLine = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CCommLine
        Public Property Overseas As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Ecm As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property V34Modem As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property InOutSide As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CInOutSide = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CInOutSide
        Public Property NumberOfOriginal As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Check As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CFaxConfiguration
        Public Property FaxCommonMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFaxCommonMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFaxCommonMode
        Public Property FaxSendMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFaxSendMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFaxSendMode
        Public Property NetworkFaxMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CNetworkFaxMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CNetworkFaxMode
        Public Property IfaxMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CIfaxCapability = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CIfaxCapability
    End Class
    Public Class CFaxMode
        Public Property PhoneNumber As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CFaxSendMode
        Public Property QuickSend As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PasswordSend As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PollingSend As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FCode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property IdSend As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Timer As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CTimer = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CTimer
        Public Property TxSUB As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TxPWD As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TxSEP As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CFinishing
        Public Property Offset As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CrossSort As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property OffsetBetweenJobs As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Face As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Staple As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CStaple = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CStaple
        Public Property Punch As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPunch = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPunch
        Public Property Folding As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFolding = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFolding
        Public Property BindCreate As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBindCreate = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBindCreate
    End Class
    Public Class CFixationString
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FixedID As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CFolding
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Type As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CFooter
        Public Property CharacterString As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DistributionNumber As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CHeaderFooterDistributionNumber = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CHeaderFooterDistributionNumber
        Public Property DateTime As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CHeaderFooterDateTime = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CHeaderFooterDateTime
        Public Property UserTrackName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CHeaderFooterUserTrackName = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CHeaderFooterUserTrackName
        Public Property SerialNumber As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CHeaderFooterSerialNumber = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CHeaderFooterSerialNumber
        Public Property JobNumber As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CHeaderFooterJobNumber = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CHeaderFooterJobNumber
    End Class
    Public Class CFrontShiftValue
        Public Property Horizontal As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CHorizontal = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CHorizontal
        Public Property Vertical As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CVertical = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CVertical
    End Class
    Public Class CFtpServerMode
        Public Property User As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Password As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Folder As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Address As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PortNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Proxy As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Anonymous As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Passive As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CHeaderFooterDateTime
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CHeaderFooterDistributionNumber
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CHeaderFooterJobNumber
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CHeaderFooterSerialNumber
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CHeaderFooterStamp
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property HeaderFooterID As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Only1stPage As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Color As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CharacterSize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DistributionNumberInf As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CDistributionNumberInf = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CDistributionNumberInf
        Public Property DateTimeInf As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CDateTimeInf = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CDateTimeInf
        Public Property Header As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFooter = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFooter
        Public Property Footer As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFooter = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFooter
    End Class
    Public Class CHeaderFooterUserTrackName
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CHorizontal
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Direction As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Value As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CIfaxCapability
        Public Property Capability As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CCapability = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CCapability
    End Class
    Public Class CIfaxMode
        Public Property ToInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CImageAdjust
        Public Property AutoExpo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Brightness As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Contrast As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Saturation As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Red As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Green As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Blue As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Hue As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Density As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property MonochromeDensity As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property BackGroundDensity As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Sharpness As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Balance As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBalance = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBalance
        Public Property CreateMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CImageAdjustInfo
        Public Property ImageShift As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CImageShift = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CImageShift
    End Class
    Public Class CImagePrintPositionInfo
        Public Property Nup As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CNup = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CNup
        Public Property BookletMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBookletMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBookletMode
        Public Property ImageTrimming As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CImageTrimming = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CImageTrimming
        Public Property Repeat As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CRepeat = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CRepeat
    End Class
    Public Class CImageShift
        Public Property Front As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFrontShiftValue = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFrontShiftValue
        Public Property Back As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBackShiftValue = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBackShiftValue
        Public Property Interval As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Centering As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CImageTrimming
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Mode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CInOutSide
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Side As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CInsertImage
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property InsertImagePageList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CInsertImagePageList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CInsertImagePageList
    End Class
    Public Class CInsertImagePageList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Page As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CInterSheet
    End Class
    Public Class CJobCommonConfiguration
        Public Property ColorInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CColorInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CColorInfo
        Public Property ImageAdjust As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CImageAdjust = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CImageAdjust
        Public Property JobInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CJobInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CJobInfo
    End Class
    Public Class CJobInfo
        Public Property JobType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property JobName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property BoxID As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property BoxAttribute As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBoxAttribute = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBoxAttribute
        Public Property Password As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property BoxJobIDList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBoxJobIDList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBoxJobIDList
        Public Property ProofPrint As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TrackInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CTrackInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CTrackInfo
        Public Property LockJobInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CLockJobInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CLockJobInfo
    End Class
    Public Class CJobNumber
    End Class
    Public Class CLockJobInfo
        Public Property LockJobID As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property LockPassword As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CMonoColor
        Public Property Mode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Color As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CNetworkFaxMode
    End Class
    Public Class CNotificationMode
        Public Property Notification As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property EmailMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CEmailMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CEmailMode
    End Class
    Public Class CNumbering
    End Class
    Public Class CNup
    End Class
    Public Class COhpInterleaving
    End Class
    Public Class COriginalErase
        Public Property FrameErase As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Center As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Top As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Bottom As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Left As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Right As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class COriginalImage
        Public Property Type As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class COriginalOrientation
        Public Property Direction As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class COriginalSize
        Public Property AutoInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SizeCode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Dimension2 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CDimension2 = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CDimension2
        Public Property FeedDirection As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class COutputTrayInfo
        Public Property AutoInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property OutputTrayID As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class COverlay
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property OverlayID As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Only1stPage As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Color As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CPageEditInfo
        Public Property OhpInterleaving As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.COhpInterleaving = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.COhpInterleaving
        Public Property InterSheet As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CInterSheet = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CInterSheet
        Public Property Chapter As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CChapter = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CChapter
        Public Property InsertImage As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CInsertImage = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CInsertImage
    End Class
    Public Class CPageList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Page As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CPageStamp
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Type As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property StartPage As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property StartChapter As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Position As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PositionAdjust As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPositionAdjust = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPositionAdjust
        Public Property StampCover As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property StampCopyInsert As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property StampBlankPageInsert As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Color As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CharacterPoint As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CPaperCapability
        Public Property FaxOriginalWidth1 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FaxOriginalWidth2 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FaxOriginalWidth3 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CPaperConfiguration
        Public Property A4WithLetter As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CA4WithLetter = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CA4WithLetter
        Public Property PrintPaperInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPrintPaperInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPrintPaperInfo
    End Class
    Public Class CPositionAdjust
        Public Property Horizontal As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CHorizontal = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CHorizontal
        Public Property Vertical As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CVertical = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CVertical
    End Class
    Public Class CPrintCommon
        Public Property Copies As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PaperSource As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property OutputTrayInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.COutputTrayInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.COutputTrayInfo
        Public Property DuplexMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Sort As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CSort = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CSort
    End Class
    Public Class CPrintConfiguration
        Public Property PrintCommon As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPrintCommon = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPrintCommon
        Public Property Finishing As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFinishing = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFinishing
        Public Property ImagePrintPositionInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CImagePrintPositionInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CImagePrintPositionInfo
        Public Property PageEditInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPageEditInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPageEditInfo
        Public Property TextPrintInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CTextPrintInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CTextPrintInfo
        Public Property ImageAdjustInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CImageAdjustInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CImageAdjustInfo
        Public Property PaperConfiguration As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPaperConfiguration = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPaperConfiguration
    End Class
    Public Class CPrintPaperInfo
        Public Property Type As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Color As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Feed2ndSidedPaper As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property WidePaperImagePosition As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CPunch
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Hole As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Direction As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CReferLicence
        Public Property UseReferLicence As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ReferGroupNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ReferPossibleLevel As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CRepeat
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FullPaperSize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FixedRepeat As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Width As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Space As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CResolution
        Public Property Dpi As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CDpi = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CDpi
        Public Property Type As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CResolutionCapability
        Public Property Resol200_100 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Resol200_200 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Resol300_300 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Resol400_400 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Resol600_600 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CScanConfiguration
        Public Property DuplexMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CoverAndDuplex As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DividedReading As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TwoUp As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Thick As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Mirror As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property NegPosReverse As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property NoImageAreaErase As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FullRangeImage As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DoneStamp As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property OriginalOrientation As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.COriginalOrientation = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.COriginalOrientation
        Public Property OriginalImage As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.COriginalImage = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.COriginalImage
        Public Property OriginalSize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.COriginalSize = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.COriginalSize
        Public Property SpecialOriginModeType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Resolution As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CResolution = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CResolution
        Public Property FileFormat As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property EncipherPdfSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CEncipherPdfSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CEncipherPdfSetting
        Public Property PdfMergeType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property OutputPageMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Zoom As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CZoom = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CZoom
        Public Property OriginalErase As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.COriginalErase = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.COriginalErase
        Public Property Bind As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBind = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBind
        Public Property BookCopy As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBookCopy = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CBookCopy
        Public Property CatalogShot As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property WithPrint As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CWithPrint = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CWithPrint
        Public Property Smime As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CSmime = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CSmime
        Public Property PageUnit As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CSendConfiguration
        Public Property SendGroup As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property NotificationMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CNotificationMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CNotificationMode
        Public Property EmailInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CEmailInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CEmailInfo
        Public Property AddressInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CAddressInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CAddressInfo
    End Class
    Public Class CSerialNumber
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CSipFaxMode
        Public Property PhoneNumber As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CSmbMode
        Public Property Host As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property User As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Password As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Folder As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CSmime
        Public Property Encryption As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Signature As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CSort
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Type As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CStamp
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Only1stPage As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TypeSelect As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Type As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DownloadFileID As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Position As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PositionAdjust As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPositionAdjust = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPositionAdjust
        Public Property CharacterSize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Color As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CStaple
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Type As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Direction As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CTextPrintInfo
        Public Property Stamp As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CStamp = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CStamp
        Public Property Numbering As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CNumbering = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CNumbering
        Public Property DateStamp As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CDateStamp = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CDateStamp
        Public Property PageStamp As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPageStamp = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CPageStamp
        Public Property Watermark As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CWatermark = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CWatermark
        Public Property TintBlockWatermark As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CTintBlockWatermark = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CTintBlockWatermark
        Public Property Overlay As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.COverlay = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.COverlay
        Public Property HeaderFooterStamp As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CHeaderFooterStamp = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CHeaderFooterStamp
    End Class
    Public Class CTimeAccessValue
        Public Property Hour As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Minute As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CTimer
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TimeAccessValue As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CTimeAccessValue = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CTimeAccessValue
    End Class
    Public Class CTintBlock
        Public Property Effect As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TintBlckPriority As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Pattern As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Contrast As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CTintBlockWatermark
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property HidePrinting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FixationString As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFixationString = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CFixationString
        Public Property UserString As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CUserString = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CUserString
        Public Property DateTime As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CDateTime = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CDateTime
        Public Property SerialNumber As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CSerialNumber = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CSerialNumber
        Public Property DistributionNumber As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CDistributionNumber = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CDistributionNumber
        Public Property JobNumber As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CJobNumber = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CJobNumber
        Public Property ContentsID As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CContentsID = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CContentsID
        Public Property Color As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Density As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Angle As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Style As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TintBlock As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CTintBlock = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CTintBlock
        Public Property Watermark As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CWatermark = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CWatermark
    End Class
    Public Class CTrackInfo
        Public Property TrackName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TrackPassword As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CUserString
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DownloadFileID As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CVertical
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Direction As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Value As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CWatermark
        Public Property WatermarkPriority As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CWebDavMode
        Public Property User As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Password As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Folder As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Address As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PortNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Proxy As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Ssl As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CWithPrint
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CXYZoom
        Public Property X As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Y As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CZoom
        Public Property AutoInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property XYZoom As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CXYZoom = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.ProgramKey.CXYZoom
    End Class
End Namespace

Namespace Define.Objects.Auth
    Public Class CAuthUserSetting
        Public Property AuthNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property UserType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property UserName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Password As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PINCode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Address As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TrackName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FunctionLimit As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CFunctionLimit = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CFunctionLimit
        Public Property BoxNumberLimit As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CBoxNumberLimit = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CBoxNumberLimit
        Public Property TotalPrint As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CTotalPrint = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CTotalPrint
        Public Property ColorPrint As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CColorPrint = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CColorPrint
        Public Property BwPrint As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CBwPrint = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CBwPrint
        Public Property ColorSend As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CColorSend = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CColorSend
        Public Property ReferLicence As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CReferLicence = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CReferLicence
        Public Property EmpowermentAuthority As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthUserSetting.CEmpowermentAuthority = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthUserSetting.CEmpowermentAuthority
    End Class
    Public Class CBoxNumberLimit
        Public Property LimitOn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Limit As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CBwPrint
        Public Property LimitOn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Limit As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Print As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CColorPrint
        Public Property LimitOn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Limit As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Print As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CColorSend
        Public Property Send As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CFunctionLimit
        Public Property EnablePrint As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property EnableScan As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property EnablePrintSend As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property EnableCopy As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property EnableFaxSend As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property EnableBox As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property EnableScanToUsb As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CReferGroupList
        Public Property ReferLicenceGroup As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CReferLicenceGroup = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CReferLicenceGroup
    End Class
    Public Class CReferGroupSetting
        Public Property EnableReferGroup As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ReferGroupList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CReferGroupList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CReferGroupList
    End Class
    Public Class CReferLevelSetting
        Public Property EnableReferLevel As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ReferLevel As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CReferLicence
        Public Property ReferLevelSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CReferLevelSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CReferLevelSetting
        Public Property ReferGroupSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CReferGroupSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.CReferGroupSetting
    End Class
    Public Class CReferLicenceGroup
        Public Property ReferGroupNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CTotalPrint
        Public Property LimitOn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Limit As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CTrackSetting
        Public Property TrackID As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TrackName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TrackInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TrackPassword As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TotalPrint As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.TrackSetting.CTotalPrint = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.TrackSetting.CTotalPrint
        Public Property BwPrint As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.TrackSetting.CBwPrint = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.TrackSetting.CBwPrint
        Public Property ColorPrint As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.TrackSetting.CColorPrint = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.TrackSetting.CColorPrint
        Public Property BwSend As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.TrackSetting.CTrackBwSend = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.TrackSetting.CTrackBwSend
        Public Property ColorSend As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.TrackSetting.CTrackColorSend = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.TrackSetting.CTrackColorSend
        Public Property BoxNumberLimit As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.TrackSetting.CTrackBoxLimit = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.TrackSetting.CTrackBoxLimit
    End Class
End Namespace

Namespace Define.Objects.Auth.Parameter.AuthSetting
    Public Class CActiveDirectoryInfo
        Public Property SPNEGOAuthServerName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ActiveDirectoryDomain As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ActiveDirectoryTimeout As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ActiveDirectorySRVReord As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ActiveDirectoryDCHostName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ActiveDirectorySiteName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CAuthenticationServerInfo
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Entry As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ActiveDirectoryInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CActiveDirectoryInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CActiveDirectoryInfo
        Public Property NtlmInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CNtlmInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CNtlmInfo
        Public Property LdapServerInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CLdapServerInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CLdapServerInfo
    End Class
    Public Class CCardInformationWriteSetting
        Public Property UserName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Server1UserName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Server2UserName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property UserNameSelect As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property RegistIccInfoServer As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CIccServerGroupInfo
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Entry As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerGroupName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerSelect1 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerSelect2 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SynchronizedServer As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CardSearchAttribute As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerReconnectSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CServerReconnectSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CServerReconnectSetting
        Public Property CardInformationWriteSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CCardInformationWriteSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CCardInformationWriteSetting
    End Class
    Public Class CIccServerGroupServerInfo
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Entry As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TimeOut As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerKind As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerAddress As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PINCodeSearch As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchBase As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchRange As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchBase2 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchRange2 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchBase3 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchRange3 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchAttribute As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property GetUserName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property UserNameAttribute As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SslOn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CVerificationStrength
        Public Property PortNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SslPortNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AuthenticationMethod As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property LdapUser As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CLdapUser = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CLdapUser
        Public Property Referral As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CLdapServerInfo
        Public Property ServerAddress As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SslOn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PortNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SslPortNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AuthenticationMethod As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TimeOut As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchBase As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchBase2 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchBase3 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchAttribute As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchAttributeAuth As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CSearchAttributeAuth = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CSearchAttributeAuth
    End Class
    Public Class CAuthDataSearchServerSetting
        Public Property AuthenticationMethod As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property LdapUser As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CLdapUser = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CLdapUser
    End Class
    Public Class CPrintEasyAuthServerSetting
        Public Property AuthenticationMethod As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property LdapUser As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CLdapUser = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CLdapUser
    End Class
    Public Class CLdapUser
        Public Property User As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Password As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DomainName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CNtlmInfo
        Public Property NtlmDomain As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CSearchAttributeAuth
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property User As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Password As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CServerGroupInfo
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Entry As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerGroupName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerSelect1 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerSelect2 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerGroupConnectSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerReconnectSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CServerReconnectSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CServerReconnectSetting
    End Class
    Public Class CServerReconnectSetting
        Public Property ServerReconnect As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property IntervalTime As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CSimpleServerGroupInfo
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Entry As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerGroupName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerSelect1 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerSelect2 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerGroupConnectSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SynchronizedServer As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerReconnectSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CServerReconnectSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CServerReconnectSetting
    End Class
    Public Class CSimpleServerGroupServerInfo
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Entry As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TimeOut As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerKind As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerAddress As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PortNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchBase As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchRange As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchBase2 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchRange2 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchBase3 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchRange3 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchAttribute As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SslOn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CVerificationStrength
        Public Property SslPortNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AuthenticationMethod As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Referral As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property LdapUser As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CLdapUser = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CLdapUser
    End Class
    Public Class CVerificationStrength
        Public Property ExpirationDate As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CN As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property KeyDirections As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Chain As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property LapseConfirmation As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
End Namespace

Namespace Define.Objects.Auth.Parameter.AuthUserSetting
    Public Class CAdminEx
        Public Property AdminType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DetailMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthUserSetting.CDetailMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthUserSetting.CDetailMode
    End Class
    Public Class CDetailMode
        Public Property Security As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Network As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Authentication As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CEmpowermentAuthority
        Public Property Admin As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property BoxAdmin As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AdminEx As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthUserSetting.CAdminEx = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthUserSetting.CAdminEx
    End Class
End Namespace

Namespace Define.Objects.Auth.Parameter.TrackSetting
    Public Class CBwPrint
        Public Property LimitOn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Print As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Limit As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CColorPrint
        Public Property LimitOn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Print As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Limit As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CTotalPrint
        Public Property Limit As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property LimitOn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CTrackBoxLimit
        Public Property LimitOn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Limit As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CTrackBwSend
        Public Property Send As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property LimitOn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Limit As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CTrackColorSend
        Public Property Send As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property LimitOn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Limit As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
End Namespace

Namespace Define.Objects.DeviceInfoDetail
    Public Class CAuthentication
        Public Property Type As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SmtpAuthSettingList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CSmtpAuthSettingList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CSmtpAuthSettingList
        Public Property AuthenticationMethod As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CAuthenticationMethod = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CAuthenticationMethod
    End Class
    Public Class CMailReceiveSmtp
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SslType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PortNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SslPortNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TimeOut As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Authentication As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.CAuthentication = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.CAuthentication
        Public Property DomainFilter As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CDomainFilter = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CDomainFilter
        Public Property DsnResult As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property MaxConnectCount As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CTcpipGeneral
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Ipv6Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Address As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CAddress = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CAddress
        Public Property Dns As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CDns = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CDns
        Public Property Ipv6Address As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CTcpipIpv6Address = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CTcpipIpv6Address
        Public Property Ipsec As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsec = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsec
    End Class
End Namespace

Namespace Define.Objects.DeviceInfoDetail.Parameter.Ipp
    Public Class CIppAuthentication
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AuthenticationType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property UserAuthLogin As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property UserName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Password As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Realm As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ExpirationDate As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
End Namespace

Namespace Define.Objects.DeviceInfoDetail.Parameter.Ldap
    Public Class CServer
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerAddress As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SslOn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PortNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SslPortNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AuthenticationMethod As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerAuthenticationMethod As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property LdapSearch As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Referral As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TimeOut As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SearchBase As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property MaxResult As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AuthenticationUserList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.Ldap.CAuthenticationUserList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.Ldap.CAuthenticationUserList
    End Class
    Public Class CAuthenticationUserList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AuthenticationUser As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.Ldap.CAuthenticationUser = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.Ldap.CAuthenticationUser
    End Class
    Public Class CAuthenticationUser
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property User As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Password As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DomainName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
End Namespace

Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
    Public Class CAdmissionDomain
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DomainInfoList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CDomainInfoList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CDomainInfoList
    End Class
    Public Class CAuthenticationMethod
        Public Property Login As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Plain As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CramMd5 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DigestMd5 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CDomainFilter
        Public Property AdmissionDomain As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CAdmissionDomain = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CAdmissionDomain
        Public Property RejectionDomain As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CRejectionDomain = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CRejectionDomain
    End Class
    Public Class CDomainInfo
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Entry As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DomainName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CDomainInfoList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DomainInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CDomainInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CDomainInfo
    End Class
    Public Class CMailFromSetting
        Public Property Type As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property MailFromAddress As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CRejectionDomain
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DomainInfoList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CDomainInfoList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CDomainInfoList
    End Class
    Public Class CSmtpAuthSetting
        Public Property User As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Password As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Realm As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property MailFromSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CMailFromSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CMailFromSetting
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Entry As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CSmtpAuthSettingList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SmtpAuthSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CSmtpAuthSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CSmtpAuthSetting
    End Class
End Namespace

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    Public Class CAddress
        Public Property IpDefinitionMethod As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AutoConfigList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CAutoConfigList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CAutoConfigList
        Public Property IpAddress As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Subnetmask As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Gateway As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CAutoConfig
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CAutoConfigList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AutoConfig As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CAutoConfig = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CAutoConfig
    End Class
    Public Class CCorrespondencePartAddress
        Public Property PfsInfoList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CPfsInfoList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CPfsInfoList
    End Class
    Public Class CDns
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property HostName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DomainName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DnsDomainAutoObtain As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DnsServerAutoObtain As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DynamicDnsSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DnsSearchDomainList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CDnsSearchDomainList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CDnsSearchDomainList
        Public Property ServerList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CServerList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CServerList
    End Class
    Public Class CDnsSearchDomain
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DomainName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CDnsSearchDomainList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DnsSearchDomain As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CDnsSearchDomain = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CDnsSearchDomain
    End Class
    Public Class CIkeInfoList
    End Class
    Public Class CIpsec
        Public Property Ike1 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.Cike = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.Cike
        Public Property Ike2 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.Cike = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.Cike
        Public Property CorrespondencePartAddress As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CCorrespondencePartAddress = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CCorrespondencePartAddress
        Public Property ProtocolAssign As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CProtocolAssign = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CProtocolAssign
        Public Property IpsecPolicy As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsecPolicy = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsecPolicy
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property IpsecSa As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsecSa = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsecSa
    End Class
    Public Class CIpsecManual
        Public Property SaManualRcvSaIndex As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SaManualSendSaIndex As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ManualRcvEncKey As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ManualSendEncKey As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ManualRcvAuthKey As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ManualSendAuthKey As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CIpsecPolicy
        Public Property IpsecPolicyList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsecPolicyList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsecPolicyList
    End Class
    Public Class CIpsecPolicyInfo
        Public Property Name As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CIpsecPolicyList
        Public Property IpsecPolicyInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsecPolicyInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsecPolicyInfo
    End Class
    Public Class CIpsecSa
        Public Property IpsecSaInfoList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsecSaInfoList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsecSaInfoList
    End Class
    Public Class CIpsecSaInfo
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Entry As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SecurityProtocol As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property EspEncryptionAlgorithm As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property EspAuthAlgorithm As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AhAuthAlgorithm As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Name As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ScrapTime As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property IpsecManual As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsecManual = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsecManual
    End Class
    Public Class CIpsecSaInfoList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property IpsecSaInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsecSaInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsecSaInfo
    End Class
    Public Class CPfsInfo
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Entry As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Name As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PerfectForwardSecrecy As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Address As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property IpsecAddrType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property IpAddress As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property IpAddressRange As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PreSharedKey As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property KeyId As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CapsuleMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CPfsInfoList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PfsInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CPfsInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CPfsInfo
    End Class
    Public Class CProtocolAssign
        Public Property ProtocolAssignList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CProtocolAssignList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CProtocolAssignList
    End Class
    Public Class CProtocolAssignInfo
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Entry As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Name As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ProtocolDiscrimination As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PortAssign As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SrcPortFrom As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SrcPortTo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DstPortFrom As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DstPortTo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CProtocolAssignList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ProtocolAssignInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CProtocolAssignInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CProtocolAssignInfo
    End Class
    Public Class CServer
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Priority As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property IpAddress As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CServerList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Server As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CServer = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CServer
    End Class
    Public Class CTcpipIpv6Address
        Public Property AutoInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property GlobalAddress As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PrefixLength As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property LinkLocalAddress As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property GatewayAddress As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class Cike
        Public Property IkeInfoList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIkeInfoList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIkeInfoList
        Public Property EffectiveTime As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DiffieHellmanGroup As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
End Namespace

Namespace Define.Objects.DevicePermanentSetting
    Public Class CBoxError
        Public Property Over4Digit As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property UnregisteredBox As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CCircuitMonitorSound
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ReceiveVolume As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SendVolume As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CCircuitParameter
        Public Property DialType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ReceiveType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property RingPattern As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property NumberOfReceive As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TimeOfReceive As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property NumberOfReDial As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property IntervalOfReDial As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AutoCircuitChange As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property OuterTelephone As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.COuterTelephone = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.COuterTelephone
        Public Property AnsweringDevice As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CircuitMonitorSound As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CCircuitMonitorSound = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CCircuitMonitorSound
        Public Property ManualReceptionV34 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ExternalPhoneSeparation As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Pausetime As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property VoIPSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CVoIPSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CVoIPSetting
    End Class
    Public Class CCloseReceive
        Public Property CloseOn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Password As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CDialIn
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FaxNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TelNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PcFaxNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CFax
        Public Property FaxID As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CFaxID = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CFaxID
        Public Property FaxSender As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CFaxSender = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CFaxSender
        Public Property Information As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CInformation = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CInformation
        Public Property CircuitParameter As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CCircuitParameter = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CCircuitParameter
        Public Property SendReceiveMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CSendReceiveMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CSendReceiveMode
        Public Property Pbx As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CPbx = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CPbx
        Public Property Report As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CReport = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CReport
        Public Property FunctionInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CFunctionInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CFunctionInfo
        Public Property Forwarding As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CForwarding = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CForwarding
        Public Property DialIn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CDialIn = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CDialIn
        Public Property RemoteOn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CRemoteOn = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CRemoteOn
        Public Property MemoryReceive As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CMemoryReceive = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CMemoryReceive
        Public Property Resend As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CResend = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CResend
        Public Property CloseReceive As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CCloseReceive = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CCloseReceive
        Public Property MultiLinesSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CMultiLinesSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CMultiLinesSetting
    End Class
    Public Class CFaxID
        Public Property ID As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CFaxSender
        Public Property DefaultVal As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FaxSenderInfoList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CFaxSenderInfoList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CFaxSenderInfoList
    End Class
    Public Class CFaxSenderInfo
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Entry As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Name As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CFaxSenderInfoList
        Public Property FaxSenderInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CFaxSenderInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CFaxSenderInfo
    End Class
    Public Class CFunctionInfo
        Public Property FCode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property NumberDisplay As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property NameDisplay As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Bind As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SendAuthPassword As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CSendAuthPassword = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CSendAuthPassword
    End Class
    Public Class CReport
        Public Property CommunicationList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Result As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Sequential As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TimerReserve As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Confidential As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Board As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property RelayResult As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property RelayAccept As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PcFaxError As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Broadcast As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ShowSendResult As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property NetworkFaxError As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CResend
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property KeepTime As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CScan
        Public Property ContentInfoList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CContentInfoList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CContentInfoList
        Public Property SubjectInfoList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CSubjectInfoList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CSubjectInfoList
        Public Property PrefixInfoList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CPrefixInfoList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CPrefixInfoList
        Public Property SuffixInfoList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CSuffixInfoList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CSuffixInfoList
        Public Property FunctionInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CFunctionInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CFunctionInfo
        Public Property ScanDefault As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CScanDefault = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CScanDefault
        Public Property CompressMono As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CompressJpeg As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CompactPdfQuality As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CompactPDFOperationSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ADFSkewSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PrefixSuffixDefaultNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ScanToUsb As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CScanToUsb = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CScanToUsb
        Public Property OcrSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property GraphicOutline As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ScanFileNameSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CScanFileNameSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CScanFileNameSetting
        Public Property SearchablePdfFileNameCreate As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CSearchablePdfFileNameCreate = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CSearchablePdfFileNameCreate
    End Class
    Public Class CSendAuthPassword
        Public Property Password As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CSendReceiveMode
        Public Property SendMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ReceiveMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property OutputTray As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PowerSave As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property InchPaper As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PaperSelect As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CPaperSelect = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CPaperSelect
        Public Property MinimumMagnification As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PageSplit As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FeedTray As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DeleteAfterPolling As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Copies As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Refuse As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DuplexPrint As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property BoxError As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CBoxError = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CBoxError
        Public Property AddressCheckDisplay As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ProhibitMultiSend As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
End Namespace

Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
    Public Class CCircuitMonitorSound
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CCircuitParameter
        Public Property DialType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property RingPattern As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property NumberOfReceive As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TimeOfReceive As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CircuitMonitorSound As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CCircuitMonitorSound = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CCircuitMonitorSound
        Public Property Pausetime As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CForwarding
        Public Property LineType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Kind As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ToInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TargetNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Condition As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CFunctionInfo
        Public Property PcFaxSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property NumberDisplay As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property NameDisplay As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CInformation
        Public Property Tti As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FontHeight As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Rti As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PrintReceiversName As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CLine
        Public Property V8V34Protocol As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property V8V34ProtocolTx As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property V17TxMaxSpeed As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property V17RxMaxSpeed As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CordingAbility As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ECM As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CLineList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Line As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CLine = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CLine
    End Class
    Public Class CLineSetting
        Public Property Line2Setting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CMemoryReceive
        Public Property ReceiveOn As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CMultiLinesSetting
        Public Property CircuitParameter As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CCircuitParameter = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CCircuitParameter
        Public Property FunctionInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CFunctionInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CFunctionInfo
        Public Property LineSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CLineSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CLineSetting
        Public Property MultiLinesFaxID As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class COuterTelephone
        Public Property Sound As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CallTime As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CPaperSelect
        Public Property TypeInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SizeCode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CPbx
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property OutlineAccessCode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CRemoteOn
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property No As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property NoEx As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CVoIPSetting
        Public Property Line1 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Line2 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Line3 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Line4 As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DTS As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ErrorPageReDial As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ECMFunctionAdminDips As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DTSFunctionAdminDips As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property LineList As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CLineList = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CLineList
    End Class
End Namespace

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan
    Public Class CContentInfo
        Public Property ContentNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Entry As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Content As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CContentInfoList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ContentInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CContentInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CContentInfo
    End Class
    Public Class CEmail
        Public Property SubjectNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ContentNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CFunctionInfo
        Public Property RealTwainDefault As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CRealTwainDefault = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CRealTwainDefault
    End Class
    Public Class CPrefixInfo
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Prefix As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CPrefixInfoList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PrefixInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CPrefixInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CPrefixInfo
    End Class
    Public Class CRealTwainDefault
        Public Property PanelLockTimeOut As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CScanDefault
        Public Property SendDetailMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CSendDetailMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CSendDetailMode
    End Class
    Public Class CScanFileNameSetting
        Public Property FunctionInitial As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AddString As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AnyString As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CScanToUsb
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CSearchablePdfFileNameCreate
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property MaxLength As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FileNameConfirm As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CSendDetailMode
        Public Property Email As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CEmail = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CEmail
    End Class
    Public Class CSubjectInfo
        Public Property SubjectNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Entry As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SubjectTitle As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CSubjectInfoList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SubjectInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CSubjectInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CSubjectInfo
    End Class
    Public Class CSuffixInfo
        Public Property Index As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Suffix As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CSuffixInfoList
        Public Property ArraySize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SuffixInfo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CSuffixInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.Parameter.Scan.CSuffixInfo
    End Class
End Namespace
