Namespace GUI.MdiChild.AdminSetting.Common
''' <summary>
''' Kinds of the admin-setting controls (one per control on the screens, named as the control), and
''' the switches the user controls' InitControl take. (As plugin 004's AdminSetting.Common.CConst.)
''' </summary>
Public Class CConst

    ''' <summary>Whether a control's value is shown on the spread (list) even while the control is disabled.</summary>
    Public Enum DoDispValueOnSpread
        No
        Yes
    End Enum

    ''' <summary>Whether a control is shown read-only.</summary>
    Public Enum IsReadOnly
        No
        Yes
    End Enum

    ''' <summary>Whether a control's check box enables the controls under it.</summary>
    Public Enum DoControlEnable
        No
        Yes
    End Enum

    Public Shared Function GetDoDispValueOnSpread(ByVal enmDispSpread As DoDispValueOnSpread) As Boolean
        Return enmDispSpread = DoDispValueOnSpread.Yes
    End Function

    Public Shared Function GetReadOnly(ByVal enmReadOnly As IsReadOnly) As Boolean
        Return enmReadOnly = IsReadOnly.Yes
    End Function

    Public Shared Function GetDoControlEnable(ByVal enmDoControlEnable As DoControlEnable) As Boolean
        Return enmDoControlEnable = DoControlEnable.Yes
    End Function

    Public Enum TypeAdminSetting
        ctlAdminSendAuthPassword
        ctlAnsweringDevice
        ctlAutoCircuitChange
        ctlDeepSleep
        ctlDialType
        ctlDialType2nd
        ctlElectrostaticSensor
        ctlExternalPhoneSeparation
        ctlFaxID
        ctlFaxIDMulti2
        ctlFaxIdName
        ctlFaxIdName2
        ctlFaxIdNameList
        ctlFaxPowerSave
        ctlFaxScanPowerSave
        ctlFaxSendCircuitSetting
        ctlInputTwiceRegistration
        ctlInputTwiceSend
        ctlIntervalOfRedial
        ctlLine2Setting
        ctlLowPowerValue
        ctlMailSendAdminAuthSystemSetting
        ctlMailSendAuthSetting
        ctlMailSendBinaryDivision
        ctlMailSendCN
        ctlMailSendChain
        ctlMailSendCheckCertificate
        ctlMailSendEnable
        ctlMailSendExpirationDate
        ctlMailSendFrom
        ctlMailSendKeyDirections
        ctlMailSendLapseConfirmation
        ctlMailSendPortNo
        ctlMailSendScanSending
        ctlMailSendServerAddress
        ctlMailSendServerLimit
        ctlMailSendSslTslPortNo
        ctlMailSendStatusNotify
        ctlMailSendTimeOut
        ctlMailSendTotalCounterNotify
        ctlMailSendUserEncryption
        ctlManualReceptionV34
        ctlManualStapleSetting
        ctlNumberOfReceive
        ctlNumberOfReceive2nd
        ctlNumberOfRedial
        ctlPausetime
        ctlPausetime2nd
        ctlPowerOff
        ctlPrintReceiversName
        ctlReceivePrintPermission
        ctlReceiveType
        ctlRingPattern
        ctlRingPattern2nd
        ctlRtiInfo
        ctlSMTPServerLoadReductionSetting
        ctlSavePowerKey
        ctlSenderInfoApportion
        ctlSleepMode
        ctlSoundEnable
        ctlSoundEnable2nd
        ctlSoundVolume
        ctlSoundVolumeSR
        ctlTTIFontHeight
        ctlTimeOfReceive
        ctlTimeOfReceive2nd
        ctlTtiInfo
        ctlVoIPSetting
    End Enum

End Class
End Namespace
