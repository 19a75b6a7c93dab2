Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' The weekly timer's on/off with the power mode used while it is off (a check box with its
    ''' combo, as UCtlAdminCheckCombo); the day editors of MfpWeeklyTimerSetting follow its check box.
    ''' </summary>
    Public Class UCtlAdminCheckComboWeeklyTimerSetting
        Inherits UCtlAdminCheckCombo
    End Class

End Namespace
