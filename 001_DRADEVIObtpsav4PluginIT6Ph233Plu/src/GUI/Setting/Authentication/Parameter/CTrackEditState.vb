Namespace GUI.Setting.Authentication.Parameter
    ''' <summary>
    ''' What the accounts chosen for one track edit have in common, item by item (built by
    ''' MfpTrackSetting.GetList with Compare, handed to the edit dialog, and applied back to each
    ''' account by SetList with Move): a mixed item is shown blank or indeterminate and left as it is.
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
        Public Property CopyEnabledCheck As New CCheckBox
        Public Property FaxEnabledCheck As New CCheckBox
        Public Property PrintEnabledCheck As New CCheckBox
        Public Property ScanEnabledCheck As New CCheckBox
        Public Property PrintSendEnabledCheck As New CCheckBox
    End Class
End Namespace
