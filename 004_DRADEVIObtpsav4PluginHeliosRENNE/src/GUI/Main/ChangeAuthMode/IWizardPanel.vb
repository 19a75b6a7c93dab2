' Contract for change-auth-mode wizard pages: each holds a CWizardSetting, reports
' navigation-button states and captions, and raises events for next-step and button-state changes.
Namespace GUI.Main.ChangeAuthMode

    Public Interface IWizardPanel

        Property WizardSetting() As CWizardSetting
        ReadOnly Property EnableNext() As Boolean
        ReadOnly Property EnableBack() As Boolean
        ReadOnly Property EnableCancel() As Boolean
        ReadOnly Property CaptionNext() As String
        ReadOnly Property CaptionCancel() As String
        ''' <summary>
        ''' Among these wizard contracts, only this one declares a next-step method returning
        ''' Boolean.
        ''' </summary>
        Function DoNext(ByVal strMessageBoxTitle As String) As Boolean

        Event OnNextEvent()
        Event OnButtonEnableChanged()

    End Interface

End Namespace
