' Runs the super restore sequence and animates a progress bar while it works. The load handler
' builds a CSuperRestoreSequence from the setting's log and data paths and hands it the first
' device and the management info. It then sizes the progress bar and starts a timer that calls
' startByTimer after 300 ms and every 500 ms after that. progressByTimer runs on thread-pool timer
' threads. While the task runs, it grows the bar toward the target set by OnNextProgress. Once
' TaskEnd has set the end flag, it stops the timer, fills the bar and raises OnNextEvent. Every
' control update goes through Invoke.
Imports DRADEVIO.bt.psa.v4.SdkLibV751.ComSequence
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library.CResource
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Namespace GUI.Main.SuperRestore
Public Class SuperRestoreProgressPanel
    Implements IWizardPanel
    '-----------------------------------------------------------
    '  定数
    '-----------------------------------------------------------
    Private Delegate Sub CallDelegate()
    ''' <summary>
    ''' Parameterless delegates used with Invoke to run UI code on the control's thread from timer
    ''' callbacks.
    ''' </summary>
    Private Delegate Sub OnNextEventDelegate()

    '  処理スレッド
    Public ComExecutable As SdkLibV751.ComSequence.IComExecutable '  処理スレッド
    ''' <summary>
    ''' progressByTimer treats a Nothing reference as a finished task.
    ''' </summary>
    Private myThread As System.Threading.Thread '  処理スレッド

    Private Const TIMER_INTERVAL As Integer = 100 '  タイマー間隔(m秒)
    ''' <summary>
    ''' Used both as the tick step and twice in the bar maximum: 30 * 10 * 10 = 3000. At 10 per 100
    ''' ms tick, that is 300 ticks, so the bar fills in 30 seconds.
    ''' </summary>
    Private Const PROGRESS_VALUE As Integer = 10 '  プログレスバーの増分(%)
    '  処理終了フラグ
    Private myTaskEnd As Boolean
    ' 0 until one timer callback has taken a finishing branch, then 1.
    Private m_FinishState As Integer

    '  Timer
    Private m_ProgressTimer As System.Threading.Timer '  プログレスバーを更新
    Private m_StartTimer As System.Threading.Timer '  処理を開始
    Private m_Started As Boolean

    '実行環境のカルチャー設定
    Private culture As Globalization.CultureInfo

    ''' <summary>
    ''' Upper limit the bar may reach while the task runs. Ticks stop adding once the value reaches
    ''' it.
    ''' </summary>
    Private m_NextProgressValue As Integer

    Private m_SuperRestoreSetting As CSuperRestoreSetting

    '-----------------------------------------------------------
    '  変数定義
    '-----------------------------------------------------------
    Private m_ProcessingTime As Integer = 30
 
    ''' <summary>
    ''' Step handed to SetProgressValue through a field because CallDelegate takes no arguments. It
    ''' is set just before each Invoke.
    ''' </summary>
    Private m_StepValue As Integer

    Public Sub New()
        MyBase.New()

        InitializeComponent()
        InitControl()

    End Sub

    Private Sub FCommonProgress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Swallows Alt+F4 so the progress screen cannot be closed from the keyboard during
        ' processing.
        If e.Alt AndAlso e.KeyCode = Windows.Forms.Keys.F4 Then
            e.Handled = True
        End If
    End Sub

    Private Sub FCommonProgress_Load(ByVal sender As Object, ByVal e As System.EventArgs)


        '実行環境のカルチャーを設定
        Dim newCulture As New System.Globalization.CultureInfo(System.Globalization.CultureInfo.CurrentUICulture.Name)
        Try
            culture = newCulture
        Catch
        End Try

        InitControl()

        ' Only the first MfpDataList entry is used. An empty list would throw here.
        Dim Device As DataObjectV751.CDevice = m_SuperRestoreSetting.CommonBackupContainer.MfpDataList(0).IntegratedMfpData.Device

        Dim mylogfilename As String = m_SuperRestoreSetting.LogFilename

        '処理開始フラグ
        myTaskEnd = False
        m_FinishState = 0

        '-- COM処理を宣言
        ComExecutable = New SdkLibV751.ComSequence.CSuperRestoreSequence( _
                                    m_SuperRestoreSetting.LogFolderPath, mylogfilename, m_SuperRestoreSetting.DataFolderPath)

        '-- 処理に必要なデータを受け渡し
        ComExecutable.Device = Device
        ' The result is read back from this property in TaskEnd.
        ComExecutable.DeviceManagementInfo = m_SuperRestoreSetting.ManagementInfo

        '進行状況を表示するProgressBarの初期化 
        ProgressBar1.Maximum = m_ProcessingTime * PROGRESS_VALUE * PROGRESS_VALUE

        '   処理Timer セット
        m_StartTimer = New System.Threading.Timer(AddressOf startByTimer, Nothing, 300, 500)

    End Sub

    '-- 一時停止ボタン
    private sub OnPauseProgress( onOff as boolean)
        ' True restarts ticks at once every 100 ms. False passes -1, -1, which stops the timer
        ' without disposing it.
        if onoff = true then
            '   Timer 開始
            m_ProgressTimer.Change(0, TIMER_INTERVAL)
        else
            '   Timer 停止
            m_ProgressTimer.Change(-1, -1)
        end if
    End sub

    '   時間進行度
    private sub progressByTimer(sender as Object)

        '   処理を終わったのか？
        If myThread Is Nothing OrElse (Not myThread.IsAlive AndAlso myTaskEnd = True) Then
            ' Interlocked.Exchange returns the old value, so only the first callback to get here
            ' sees 0 and finishes. Overlapping timer callbacks return.
            If System.Threading.Interlocked.Exchange(m_FinishState, 1) <> 0 Then Return
            '   進行度を完了に
            Try
                If Not (m_ProgressTimer Is Nothing) Then
                    m_ProgressTimer.Change(-1, -1)
                    m_ProgressTimer.Dispose()
                End If
            Catch
            End Try
            Dim remain As Integer = ProgressBar1.Maximum - ProgressBar1.Value
            ' The bar is animated only when more than 10% is left. For example, at 1500 of 3000,
            ' 1500 remains, above 300, so up to 101 steps of 15 are added with 20 ms pauses.
            If remain > ProgressBar1.Maximum * 0.1 Then
                Dim step2 As Double = remain / 100
                For i As Integer = 0 To TIMER_INTERVAL
                    System.Threading.Thread.Sleep(20)
                    ' Stops before a step would reach the maximum, so the bar ends just short of
                    ' full. In the example, it stops at 2985.
                    If ProgressBar1.Value + CInt(step2) >= ProgressBar1.Maximum Then
                        Exit For
                    End If
                    m_StepValue = CInt(step2)
                    Me.Invoke(New CallDelegate(AddressOf SetProgressValue))
                Next
            End If
            '結果画面にNext
            Dim d1 As OnNextEventDelegate = New OnNextEventDelegate(AddressOf InvokeOnNextEvent)
            ' Invoke raises OnNextEvent on the UI thread, so wizard handlers can touch controls.
            Invoke(d1)
        Else
            '   正常終了したのか？
            If (myTaskEnd = True) Then
                ' Same once-only guard as the other finishing branch. The two branches share
                ' m_FinishState.
                If System.Threading.Interlocked.Exchange(m_FinishState, 1) <> 0 Then Return
                '   Timer 停止
                Try
                    If Not (m_ProgressTimer Is Nothing) Then
                        m_ProgressTimer.Change(-1, -1)
                        m_ProgressTimer.Dispose()
                    End If
                Catch
                End Try
                '   処理スレッドを停止
                If Not (myThread Is Nothing) Then
                    Try
                        ' Exceptions from aborting or clearing the thread are ignored so the panel
                        ' still advances.
                        myThread.Abort()
                        myThread = Nothing
                    Catch
                    End Try
                End If
                '結果画面にNext
                Dim d1 As OnNextEventDelegate = New OnNextEventDelegate(AddressOf InvokeOnNextEvent)
                Invoke(d1)
            Else
                '   処理中なら いっぱいまでプログレスを
                If (ProgressBar1.Value < ProgressBar1.Maximum AndAlso ProgressBar1.Value < m_NextProgressValue) Then
                    m_StepValue = PROGRESS_VALUE
                    Me.Invoke(New CallDelegate(AddressOf SetProgressValue))
                End If
            End If
        End If
    End sub

    Private Sub InvokeOnNextEvent()
        RaiseEvent OnNextEvent()
    End Sub


    '指定された％まで進める
    Private Sub OnNextProgress(ByVal percent As Double)
        ' Converts a percentage to a bar value. For example, 50% of 3000 gives 1500.
        m_NextProgressValue = CInt(ProgressBar1.Maximum * percent / 100)
    End Sub

    '   処理終了
    Private Sub TaskEnd()
        ' The results are copied into the setting before the end flag is set. The timer branch
        ' that sees the flag therefore finds the setting already filled.
        m_SuperRestoreSetting.ManagementInfo = Me.ComExecutable.DeviceManagementInfo.Copy()
        '実行結果をセット
        m_SuperRestoreSetting.EndWithSuccess = ComExecutable.ExecuteResult

        myTaskEnd = True
    End Sub

    Private Property SuperRestoreSetting() As CSuperRestoreSetting Implements IWizardPanel.SuperRestoreSetting
        Get
            Return m_SuperRestoreSetting
        End Get
        Set(ByVal Value As CSuperRestoreSetting)
            m_SuperRestoreSetting = Value
        End Set
    End Property

    Private ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' All navigation stays disabled while the restore runs. Leaving the panel happens only through
    ''' OnNextEvent.
    ''' </summary>
    Private ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return False
        End Get
    End Property

    Private ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
        Get
            Return ""
        End Get
    End Property

    Private ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
        Get
            ' The Next caption is looked up from the resource key rather than left empty.
            Return GetResource("btnProcessStart_AcsD", "", "")
        End Get
    End Property

    Private ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return False
        End Get
    End Property

    Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent

    Private Sub InitControl()
        CFormUtility.SetControlStyle(Me, ToolTip1)
    End Sub

    Private Sub SetProgressValue()
        ' A step that would pass the maximum is skipped entirely. For example, 2995 + 10 is
        ' ignored, so the value never exceeds Maximum.
        If ProgressBar1.Value + m_StepValue <= ProgressBar1.Maximum Then
            ProgressBar1.Value += m_StepValue
        End If
    End Sub

End Class
End Namespace
