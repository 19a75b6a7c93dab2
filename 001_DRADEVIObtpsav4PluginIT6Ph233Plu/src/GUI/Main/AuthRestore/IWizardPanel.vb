' Defines what each page of the authentication-restore wizard must expose so that one host can
' drive every page the same way. A page exchanges its settings through a read/write
' AuthRestoreSetting property, reports which navigation buttons should be active, and supplies the
' text for the Next and Cancel buttons. It also raises an event when its Next action fires. Button
' states and captions are read-only here, so only the implementing page decides them.
Namespace GUI.Main.AuthRestore
    ''' <summary>
    ''' No event here announces a change in button state, unlike the ChangeAuthMode and
    ''' ChangeCounterArea contracts, so the Enable and Caption values are only current at the moment
    ''' they are read. The Back button has only an enabled flag and no caption member.
    ''' </summary>
    Public Interface IWizardPanel

#Region "Property"

        '''******************************************************************************
        ''' <summary>
        ''' クイック設定プロパティ
        ''' </summary>
        ''' <remarks></remarks>
        '''******************************************************************************
        Property AuthRestoreSetting() As AuthRestoreSetting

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
