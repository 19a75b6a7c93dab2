' Define tree of the admin settings the fax, multi-line fax, SMTP send and sleep screens read
' (Common.Process.CFaxSetting, CMultiLineSetting2, CEmailSmtpSetting, CSleepSetting), in the style of
' DefineObjects.vb: each member a CDefineItem or a node. Validater keeps the roots.

Namespace Define
    Partial Public Class Validater
        Public Shared DefDevicePermanentSetting_Power As New Objects.DevicePermanentSetting.CPower
        Public Shared DefDeviceInfoDetail_MailSend As New Objects.DeviceInfoDetail.CMailSend
    End Class
End Namespace

Namespace Define.Objects.DevicePermanentSetting
    Partial Public Class CCircuitMonitorSound
        Public Property Volume As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Partial Public Class CSendReceiveMode
        Public Property ReceivePrintPermission As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CPower
        Public Property LowPower As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CPower.CLowPower = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CPower.CLowPower
        Public Property SleepMode As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CPower.CSleepMode = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CPower.CSleepMode
        Public Property SavePowerKey As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DeepSleep As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FaxPowerSave As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AutoPowerOff As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CPower.CAutoPowerOff = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CPower.CAutoPowerOff
        Public Property FaxScanPowerSave As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ManualStapleSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CPower.CManualStapleSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting.CPower.CManualStapleSetting
        Public Property ElectrostaticSensor As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Class CLowPower
            Public Property Value As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        End Class
        Public Class CSleepMode
            Public Property Value As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        End Class
        Public Class CAutoPowerOff
            Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        End Class
        Public Class CManualStapleSetting
            Public Property StapleStartTime As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        End Class
    End Class
End Namespace

Namespace Define.Objects.DeviceInfoDetail
    Public Class CMailSend
        Public Property Enable As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ScanSending As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ServerAddress As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PortNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SslTslPortNo As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property EncryptionSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property From As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TimeOut As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property StatusNotify As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TotalCounterNotify As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SMTPServerLoadReductionSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Authentication As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailSend.CAuthentication = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailSend.CAuthentication
        Public Property BinaryDivision As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailSend.CBinaryDivision = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailSend.CBinaryDivision
        Public Property ServerLimit As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailSend.CServerLimit = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailSend.CServerLimit
        Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth.Parameter.AuthSetting.CVerificationStrength
    End Class
End Namespace

Namespace Define.Objects.DeviceInfoDetail.Parameter.MailSend
    Public Class CBinaryDivision
        Public Property DivisionSize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class CServerLimit
        Public Property LimitSize As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
End Namespace
