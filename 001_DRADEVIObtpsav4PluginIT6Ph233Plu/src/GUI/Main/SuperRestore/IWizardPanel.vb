' Declares the page contract for the super-restore wizard. Each page exchanges the restore
' settings through a CSuperRestoreSetting property, tells its host which navigation buttons to
' enable, and supplies the labels for the Next and Cancel buttons.
Namespace GUI.Main.SuperRestore
    ''' <summary>
    ''' Like the AuthRestore contract, this one offers only the OnNextEvent notification. There is
    ''' no check that can stop the wizard from leaving a page and no event for button-state changes,
    ''' so the Enable values are only accurate at the moment they are read. The settings property
    ''' can be both read and written, so the same setting object can be assigned to each page in
    ''' turn and read back after that page has filled it in.
    ''' </summary>
    Public Interface IWizardPanel
#Region "Property"

        '''******************************************************************************
        ''' <summary>
        ''' 復元設定プロパティ
        ''' </summary>
        ''' <remarks></remarks>
        '''******************************************************************************
        Property SuperRestoreSetting() As CSuperRestoreSetting

        '''******************************************************************************
        ''' <summary>
        ''' [次へ]ボタン有効・無効プロパティ
        ''' </summary>
        ''' <remarks></remarks>
        '''******************************************************************************
        ReadOnly Property EnableNext() As Boolean

        '''******************************************************************************
        ''' <summary>
        ''' [戻る]ボタン有効・無効プロパティ
        ''' </summary>
        ''' <remarks></remarks>
        '''******************************************************************************
        ReadOnly Property EnableBack() As Boolean

        '''******************************************************************************
        ''' <summary>
        ''' 「キャンセル」ボタン有効・無効プロパティ
        ''' </summary>
        ''' <remarks></remarks>
        '''******************************************************************************
        ReadOnly Property EnableCancel() As Boolean

        '''******************************************************************************
        ''' <summary>
        ''' 「次へ」ボタンのキャプションプロパティ
        ''' </summary>
        ''' <remarks></remarks>
        '''******************************************************************************
        ReadOnly Property CaptionNext() As String

        '''******************************************************************************
        ''' <summary>
        ''' 「キャンセル」ボタンのキャプションプロパティ
        ''' </summary>
        ''' <remarks></remarks>
        '''******************************************************************************
        ReadOnly Property CaptionCancel() As String

#End Region

#Region "Event"

        '''******************************************************************************
        ''' <summary>
        ''' 「次へ」押下時発生するイベント
        ''' </summary>
        ''' <remarks></remarks>
        '''******************************************************************************
        Event OnNextEvent()

#End Region

    End Interface
End Namespace
