' Declares the page contract for the authentication-mode change wizard. Each page exchanges a
' CWizardSetting object, publishes its button states and captions, and adds a check that runs
' before the wizard leaves the page. Unlike the AuthRestore and SuperRestore contracts, a page
' here can both announce that its button states changed and refuse to move forward.
Namespace GUI.Main.ChangeAuthMode
    ''' <summary>
    ''' DoNext takes a message-box title, so the page may show its own message box with that caption
    ''' while it checks its input. It returns True when the move to the next panel may go ahead and
    ''' False to stay on the current page. The Enable properties are read-only, so a page signals a
    ''' change by raising OnButtonEnableChanged instead of having its state set from outside. That
    ''' event carries no arguments, so listeners must read the Enable properties again to learn the
    ''' new values.
    ''' </summary>
    Public Interface IWizardPanel
#Region "Property"
        '''******************************************************************************
        ''' <summary>
        ''' クイック設定プロパティ
        ''' </summary>
        ''' <remarks></remarks>
        '''******************************************************************************
        Property WizardSetting As CWizardSetting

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

#Region "Function"
        '''******************************************************************************
        ''' <summary>
        ''' 次のパネルへ移行してよいか検証
        ''' </summary>
        ''' <param name="strMessageBoxTitle">メッセージボックスのタイトル</param>
        ''' <returns>実行可否</returns>
        ''' <remarks></remarks>
        '''******************************************************************************
        Function DoNext(ByVal strMessageBoxTitle As String) As Boolean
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
