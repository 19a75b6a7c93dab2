' Opening page of the counter-area change wizard. It holds the shared wizard setting without
' showing or changing it, and it offers Next and Cancel but never Back.
Namespace GUI.Main.ChangeCounterArea
Public Class ChangeCounterAreaStartPanel
    Implements IWizardPanel

    ''' <summary>
    ''' Kept only to be handed back unchanged through WizardSetting.
    ''' </summary>
    Private m_WizardSetting As ChangeAuthMode.CWizardSetting

    '**********************<Constructor>**********************

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        InitControl()
    End Sub

    Private Sub InitControl()
        'コントロールの見た目を設定する
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)

    End Sub
    '**********************************************************



    '**********************<Begin PropertyC>**********************

    ''' <summary>
    ''' キャンセルボタンのキャプション
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
        Get
            ' An empty caption, as the edit and progress panels return, unlike the resource
            ' caption on the complete page.
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' 次のページへボタンのキャプション
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
        Get
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' 戻るボタンの活性可否
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            ' Back is always False and Cancel and Next are always True. OnButtonEnableChanged is
            ' never raised, since these values cannot change.
            Return False
        End Get
    End Property

    ''' <summary>
    ''' キャンセルボタンの活性可否
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' 次のページへボタンの活性可否
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' 次のページへボタンに関連するイベント
    ''' </summary>
    ''' <remarks></remarks>
    Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent


    ''' <summary>
    ''' Unlike the edit and complete panels, neither accessor refreshes anything: the setter only
    ''' stores the value and the getter returns what was stored.
    ''' </summary>
    Private Property WizardSetting() As ChangeAuthMode.CWizardSetting Implements IWizardPanel.WizardSetting
        Set(ByVal setting As ChangeAuthMode.CWizardSetting)
            m_WizardSetting = setting

        End Set
        Get
            Return (Me.m_WizardSetting)
        End Get
    End Property

    ''' <summary>
    ''' ボタンの活性関連イベント
    ''' </summary>
    ''' <remarks></remarks>
    Public Event OnButtonEnableChanged() Implements IWizardPanel.OnButtonEnableChanged
End Class
End Namespace
