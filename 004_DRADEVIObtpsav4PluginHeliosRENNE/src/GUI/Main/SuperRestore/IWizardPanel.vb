' Contract for each super-restore wizard page: it holds a CSuperRestoreSetting, reports
' navigation-button states and captions, and raises only OnNextEvent.
Namespace GUI.Main.SuperRestore

    Public Interface IWizardPanel

        Property SuperRestoreSetting() As CSuperRestoreSetting
        ReadOnly Property EnableNext() As Boolean
        ReadOnly Property EnableBack() As Boolean
        ReadOnly Property EnableCancel() As Boolean
        ReadOnly Property CaptionNext() As String
        ReadOnly Property CaptionCancel() As String

        Event OnNextEvent()

    End Interface

End Namespace
