' Counterpart of plugin 001's class of the same name; the function limits merge as text on V719.
Namespace GUI.Setting.Authentication.Parameter
    ''' <summary>
    ''' What the accounts chosen for one track edit have in common, item by item (built by
    ''' MfpTrackSetting.GetList with Compare, handed to the edit dialog, and applied back to each
    ''' account by SetList with Move): a mixed item is shown blank or indeterminate and left as it is.
    ''' The function limits are held as text on this device (EnableCopy2 ...), so they merge as text.
    ''' </summary>
    Public Class CTrackEditState
        Public Property PasswordText As New CTextBox
        Public Property TrackInfoText As New CTextBox
        Public Property ColorEnabledCheck As New CCheckBox
        Public Property BwEnabledCheck As New CCheckBox
        Public Property ColorSendEnabledCheck As New CCheckBox
        Public Property LimitSetting As New CLimitSetting
        Public Property BoxLimitSetting As New CBoxLimitSetting
        Public Property AccountStopSetting As New CCheckBox
        Public Property CopyCustomPatternEnable As New CCheckBox
        Public Property ScanCustomPatternEnable As New CCheckBox
        Public Property CopyCustomPattern As New CTextBox
        Public Property ScanCustomPattern As New CTextBox
        Public Property CopyEnabledCheck As New CComboBox
        Public Property FaxEnabledCheck As New CComboBox
        Public Property PrintEnabledCheck As New CComboBox
        Public Property ScanEnabledCheck As New CComboBox
        Public Property PrintSendEnabledCheck As New CComboBox
    End Class
End Namespace
