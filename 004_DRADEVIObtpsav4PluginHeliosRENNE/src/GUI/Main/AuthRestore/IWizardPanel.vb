' Contract for each auth-restore wizard page: it holds an AuthRestoreSetting and reports
' navigation-button states and captions to its host.
Namespace GUI.Main.AuthRestore

    Public Interface IWizardPanel

        Property AuthRestoreSetting() As AuthRestoreSetting
        ReadOnly Property EnableNext() As Boolean
        ReadOnly Property EnableBack() As Boolean
        ReadOnly Property EnableCancel() As Boolean
        ReadOnly Property CaptionNext() As String
        ReadOnly Property CaptionCancel() As String

        Event OnNextEvent()

    End Interface

End Namespace
