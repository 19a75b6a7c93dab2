' Declares the page contract for the counter-area change wizard. Its settings property uses the
' CWizardSetting type from the ChangeAuthMode namespace, so pages of both wizards work on the same
' settings type, and any change to that class affects both contracts.
Namespace GUI.Main.ChangeCounterArea
    ''' <summary>
    ''' The members match the ChangeAuthMode contract except that there is no DoNext check, so
    ''' nothing in this contract lets a page block the move forward. Pages can still report
    ''' button-state changes through OnButtonEnableChanged, an event with no arguments, after which
    ''' the Enable properties must be read again. This interface is a separate type from the other
    ''' IWizardPanel interfaces of the same name, so a page built for one wizard does not satisfy
    ''' another wizard's contract.
    ''' </summary>
    Public Interface IWizardPanel
#Region "Property"
        '''******************************************************************************
        ''' <summary>
        ''' クイック設定プロパティ
        ''' </summary>
        ''' <remarks></remarks>
        '''******************************************************************************
        Property WizardSetting As ChangeAuthMode.CWizardSetting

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

        '''******************************************************************************
        ''' <summary>ボタン有効・無効の変更通知イベント</summary>
        ''' <remarks></remarks>
        '''******************************************************************************
        Event OnButtonEnableChanged()
#End Region
    End Interface
End Namespace
