' Contract for change-counter-area wizard pages; it matches the change-auth-mode contract except
' that it has no DoNext.
Namespace GUI.Main.ChangeCounterArea

    Public Interface IWizardPanel

        ''' <summary>
        ''' Uses CWizardSetting from the ChangeAuthMode namespace, so both wizards share one setting
        ''' type.
        ''' </summary>
        Property WizardSetting() As ChangeAuthMode.CWizardSetting
        ReadOnly Property EnableNext() As Boolean
        ReadOnly Property EnableBack() As Boolean
        ReadOnly Property EnableCancel() As Boolean
        ReadOnly Property CaptionNext() As String
        ReadOnly Property CaptionCancel() As String

        Event OnNextEvent()
        Event OnButtonEnableChanged()

    End Interface

End Namespace
