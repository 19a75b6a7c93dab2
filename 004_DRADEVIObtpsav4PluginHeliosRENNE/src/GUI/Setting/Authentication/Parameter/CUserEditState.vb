Namespace GUI.Setting.Authentication.Parameter
    ''' <summary>
    ''' What the users chosen for one batch edit have in common, item by item (built by
    ''' MfpUserSetting.GetList with Compare, handed to the user edit dialog, and applied back to
    ''' each user by SetList with Move): a mixed item is shown blank or indeterminate and left as
    ''' it is. The user counterpart of CTrackEditState; items held as text on the device (the
    ''' "...2" function limits, upload/download, manual address input) merge as text.
    ''' </summary>
    Public Class CUserEditState
        Public Property PasswordText As New CTextBox
        Public Property MailAddressText As New CTextBox
        Public Property PINCode As New CTextBox
        Public Property TrackCombo As New CComboBox
        Public Property ReferSetting As New CReferSetting
        Public Property LimitSetting As New CLimitSetting
        Public Property BoxLimitSetting As New CBoxLimitSetting
        Public Property AccountStopSetting As New CCheckBox
        Public Property SynchronizedTrackEnable As New CCheckBox
        Public Property ColorEnabledCheck As New CCheckBox
        Public Property BwEnabledCheck As New CCheckBox
        Public Property ColorSendEnabledCheck As New CCheckBox
        Public Property CopyEnabledCheck As New CCheckBox
        Public Property FaxEnabledCheck As New CCheckBox
        Public Property PrintEnabledCheck As New CCheckBox
        Public Property ScanEnabledCheck As New CCheckBox
        Public Property PrintSendEnabledCheck As New CCheckBox
        Public Property BoxEnabledCheck As New CCheckBox
        Public Property ScanToUSBEnabledCheck As New CCheckBox
        Public Property CopyEnabledCheck2 As New CComboBox
        Public Property FaxEnabledCheck2 As New CComboBox
        Public Property PrintEnabledCheck2 As New CComboBox
        Public Property ScanEnabledCheck2 As New CComboBox
        Public Property PrintSendEnabledCheck2 As New CComboBox
        Public Property AddressManualInputEnabled As New CComboBox
        Public Property EnableFileUpload As New CComboBox
        Public Property EnableFileDownload As New CComboBox
        Public Property EnableWebBrowser As New CCheckBox
        Public Property EnableMobilePrint As New CCheckBox
        Public Property EnableUsbRead As New CCheckBox
        Public Property EnableAuthDevice As New CCheckBox
        Public Property CopyCustomPatternEnable As New CCheckBox
        Public Property ScanCustomPatternEnable As New CCheckBox
        Public Property CopyCustomPattern As New CTextBox
        Public Property ScanCustomPattern As New CTextBox
        Public Property EmpowermentAuthorityAdminSetting As New CCheckBox
        Public Property EmpowermentAuthorityEditAdminTypeSetting As New CCheckBox
        Public Property EmpowermentAuthorityBoxAdminSetting As New CCheckBox
        Public Property EmpowermentAuthoritySecuritySetting As New CCheckBox
        Public Property EmpowermentAuthorityNetworkSetting As New CCheckBox
        Public Property EmpowermentAuthorityAuthenticationSetting As New CCheckBox
        Public Property EmpowermentAuthorityAdminTypeSetting As New CComboBox
        ''' <summary>True when the admin type the batch starts from is the intermediate default.</summary>
        Public Property EmpowermentAuthorityAdminType_IntermediateDefault As Boolean
    End Class
End Namespace
