' Runs the change-counter write on a worker thread while animating a progress bar, then copies the
' results into the shared wizard setting and moves the wizard on. FCommonProgress_Load builds the
' sequence and a start timer. startByTimer subscribes to NextProgress and PauseProgress, starts a
' 100 ms progress timer and runs Execute, with TaskEnd called in a Finally. OnNextProgress sets a
' target that the ticks creep toward, and once TaskEnd sets myTaskEnd a tick completes the bar and
' raises OnNextEvent. The worker, the timer callbacks and the UI thread share m_WizardSetting,
' myTaskEnd and the progress fields.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.SdkLibV719.ComSequence
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Namespace GUI.Main.ChangeCounterArea
Partial Public Class ChangeCounterAreaWriteProgressPanel
    Implements IWizardPanel

    ''' <summary>
    ''' Chosen in Load. startByTimer subscribes to its events and runs Execute on myThread, and
    ''' TaskEnd reads its results.
    ''' </summary>
    Public ComExecutable As IComExecutable

    Private myThread As Threading.Thread

    ''' <summary>
    ''' Progress timer period in milliseconds; it also bounds the final fill-in loop.
    ''' </summary>
    Private Const TIMER_INTERVAL As Integer = 100
    ''' <summary>
    ''' Bar units added per normal tick, and a factor of the bar maximum.
    ''' </summary>
    Private Const PROGRESS_VALUE As Integer = 10

    ''' <summary>
    ''' Set by TaskEnd after all results are copied; progressByTimer takes it as the signal to
    ''' finish.
    ''' </summary>
    Private myTaskEnd As Boolean

    Private m_ProgressTimer As System.Threading.Timer
    Private m_StartTimer As System.Threading.Timer

    Private m_WizardSetting As ChangeAuthMode.CWizardSetting

    Private Delegate Sub CallDelegate()

    Private culture As System.Globalization.CultureInfo

    ''' <summary>
    ''' Target bar value from the latest NextProgress percentage; ticks advance toward it.
    ''' </summary>
    Private m_NextProgressValue As Integer
    ''' <summary>
    ''' Step read by SetProgressValue, written just before each synchronous Invoke.
    ''' </summary>
    Private m_StepValue As Integer

    ''' <summary>
    ''' Gives a bar maximum of 30 × 10 × 10 = 3000. At 10 units per 100 ms tick, crossing the whole
    ''' bar takes 30 s.
    ''' </summary>
    Private m_ProcessingTime As Integer = 30

#Region "<Constructor>"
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
#End Region
#Region "<Property>"

    Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent
    Public Event OnButtonEnableChanged() Implements IWizardPanel.OnButtonEnableChanged

    ''' <summary>
    ''' Every button is disabled on this page while the write runs.
    ''' </summary>
    Private ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            Return False
        End Get
    End Property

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
            Return ""
        End Get
    End Property

    Private ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return False
        End Get
    End Property

    Public Property WizardSetting() As ChangeAuthMode.CWizardSetting Implements IWizardPanel.WizardSetting
        Get
            Return (Me.m_WizardSetting)
        End Get
        Set(ByVal value As ChangeAuthMode.CWizardSetting)
            m_WizardSetting = value

        End Set
    End Property

#End Region


    ''' <summary>
    ''' Marks Alt+F4 as handled, so the key press is not passed on.
    ''' </summary>
    Private Sub FCommonProgress_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        If e.Alt = True AndAlso e.KeyCode = Keys.F4 Then
            e.Handled = True
        End If
    End Sub

    Public Sub SetStatusString(_text As String)
        lblDescription.Text = _text
    End Sub

    ''' <summary>
    ''' Picks the local-file or the device write sequence by management mode and gives it the
    ''' management info. It then sizes the bar and schedules startByTimer after 300 ms, repeating
    ''' every 500 ms until startByTimer stops that timer.
    ''' </summary>
    Private Sub FCommonProgress_Load(sender As Object, e As EventArgs)
        Dim cultureParent As New Globalization.CultureInfo(Globalization.CultureInfo.CurrentUICulture.Name)
        Try
            culture = cultureParent
        Catch ex As Exception
        End Try


        myTaskEnd = False
        If m_WizardSetting.ManagementInfo.IsLocalFileManagement Then
            ComExecutable = New SdkLibV719.ComSequence.CChangeCounterWriteLocal(m_WizardSetting.Device, m_WizardSetting.LogFolderPath, m_WizardSetting.DataFolderPath, m_WizardSetting.CryptoKey)
        Else
            ComExecutable = New SdkLibV719.ComSequence.CChangeCounterWriteSequence(m_WizardSetting.Device, m_WizardSetting.LogFolderPath, m_WizardSetting.DataFolderPath, m_WizardSetting.CryptoKey)
        End If
        ComExecutable.DeviceManagementInfo = m_WizardSetting.ManagementInfo

        ProgressBar1.Maximum = m_ProcessingTime * PROGRESS_VALUE * PROGRESS_VALUE

        m_StartTimer = New System.Threading.Timer(AddressOf startByTimer, Nothing, 300, 500) 'Start処理実行
    End Sub

    ''' <summary>
    ''' True restarts the ticks immediately at TIMER_INTERVAL; False halts them until called with
    ''' True, freezing the bar.
    ''' </summary>
    Private Sub OnPauseProgress(onOff As Boolean)
        If onOff Then
            m_ProgressTimer.Change(0, TIMER_INTERVAL)
        Else
            m_ProgressTimer.Change(System.Threading.Timeout.Infinite, System.Threading.Timeout.Infinite) 'プログレスを止める
        End If
    End Sub

    Private Sub progressByTimer(sender As Object)

        ' The worker has exited and TaskEnd has run, or no thread exists yet.
        If (Me.myThread Is Nothing) OrElse (Not Me.myThread.IsAlive AndAlso myTaskEnd) Then

            Try
                If m_ProgressTimer IsNot Nothing Then
                    m_ProgressTimer.Change(System.Threading.Timeout.Infinite, System.Threading.Timeout.Infinite)
                    m_ProgressTimer.Dispose()
                End If
            Catch ex As Exception
                '握りつぶし
            End Try

            ' 残っている処理を一気に処理する
            Dim stepValue As Integer = ProgressBar1.Maximum - ProgressBar1.Value
            ' If more than 10% of the bar remains, it is filled in hundredths every 20 ms. Value
            ' 1200 of 3000 leaves 1800, which exceeds 300, so the steps are 18. The loop stops
            ' before a step would reach the maximum and runs at most 101 times, about 2 s.
            If stepValue > ProgressBar1.Maximum * 0.1 Then
                Dim stepDbl As Double = (stepValue / 100)
                For i As Integer = 0 To TIMER_INTERVAL Step 1
                    System.Threading.Thread.Sleep(20)
                    If ProgressBar1.Value + Convert.ToInt32(stepDbl) >= ProgressBar1.Maximum Then
                        Exit For
                    Else
                        m_StepValue = Convert.ToInt32(stepDbl)
                        Me.Invoke(New CallDelegate(AddressOf SetProgressValue))
                    End If
                Next
            End If

            ' OnNextEvent is raised through Invoke so that subscribers run on the UI thread.
            Dim OnNextDelegate As OnNextEventDelegate = AddressOf Me.InvokeOnNextEvent
            Me.Invoke(OnNextDelegate)

        ElseIf myTaskEnd Then
            Try
                If m_ProgressTimer IsNot Nothing Then
                    m_ProgressTimer.Change(System.Threading.Timeout.Infinite, System.Threading.Timeout.Infinite)
                    m_ProgressTimer.Dispose()
                End If
            Catch ex As Exception
                '握りつぶし
            End Try

            If myThread IsNot Nothing Then
                Try
                    myThread.Abort()
                    myThread = Nothing
                Catch ex As Exception
                    '握りつぶし
                End Try
            End If

            Dim OnNextDelegate As OnNextEventDelegate = AddressOf Me.InvokeOnNextEvent
            Me.Invoke(OnNextDelegate)
        Else
            ' Normal tick: advances 10 units only while the bar is below the last reported target
            ' and the maximum.
            If ProgressBar1.Value < ProgressBar1.Maximum Then
                If ProgressBar1.Value < m_NextProgressValue Then
                    m_StepValue = PROGRESS_VALUE
                    Me.Invoke(New CallDelegate(AddressOf SetProgressValue))
                End If
            End If

        End If
    End Sub
    Private Delegate Sub OnNextEventDelegate()
    Private Sub InvokeOnNextEvent()
        RaiseEvent OnNextEvent()
    End Sub

    ''' <summary>
    ''' Converts the sequence's percentage into bar units: 25% of 3000 is 750.
    ''' </summary>
    Private Sub OnNextProgress(percent As Double)
        m_NextProgressValue = Convert.ToInt32(ProgressBar1.Maximum * percent / 100)
    End Sub

    Private Sub TaskEnd()
        ' The executor's DeviceDataB02 authentication result goes into DeviceData, where the edit
        ' page reads its "after" counts, and into DeviceDataB02, the read copy a local file is opened
        ' with. Address and admin settings are copied only when those functions were loaded.
        m_WizardSetting.ManagementInfo = ComExecutable.DeviceManagementInfo.Copy()
        m_WizardSetting.Device.DeviceDataB01.Authentication = ComExecutable.Device.DeviceDataB01.Authentication.Copy()
        m_WizardSetting.Device.DeviceData.Authentication = ComExecutable.Device.DeviceDataB02.Authentication.Copy()
        m_WizardSetting.Device.DeviceDataB02.Authentication = ComExecutable.Device.DeviceDataB02.Authentication.Copy()
        If m_WizardSetting.ManagementInfo.IsLoadFunction(CEnumDefine.EFunction.Address) Then
            m_WizardSetting.Device.DeviceDataB01.Address = ComExecutable.Device.DeviceDataB01.Address.Copy()
            m_WizardSetting.Device.DeviceData.Address = ComExecutable.Device.DeviceDataB02.Address.Copy()
        End If
        If m_WizardSetting.ManagementInfo.IsLoadFunction(CEnumDefine.EFunction.Setting) Then
            m_WizardSetting.Device.DeviceDataB01.DeviceAdminSetting = ComExecutable.Device.DeviceDataB01.DeviceAdminSetting.Copy()
            m_WizardSetting.Device.DeviceData.DeviceAdminSetting = ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.Copy()
        End If

        ' The complete panel reads EndWithSuccess and LogFilename to choose its message and to
        ' open the log.
        m_WizardSetting.EndWithSuccess = ComExecutable.ExecuteResult
        m_WizardSetting.LogFilename = ComExecutable.LogFileName
        ' On success the whole device data is written to the cache file
        ' DataFolderPath\LocalFileName with the crypto key.
        If m_WizardSetting.EndWithSuccess Then
            '成功したらキャッシュフルを作成する
            Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl.CLocalFileConctol.WriteToCacheFile(m_WizardSetting.ManagementInfo, m_WizardSetting.Device, m_WizardSetting.DataFolderPath & "\" & m_WizardSetting.ManagementInfo.LocalFileName, m_WizardSetting.CryptoKey)
        Else
            ' On a failure under device management, a nonempty OpenAPI error detail is passed on
            ' for the complete panel to check against the over-inspect-log-limit case.
            If Not m_WizardSetting.ManagementInfo.IsLocalFileManagement Then
                If Not ComExecutable.LastOpenAPIErrorDetail = "" Then
                    m_WizardSetting.OpenApiErrorInfo = ComExecutable.LastOpenAPIErrorDetail
                End If
            End If
        End If

        ' Set last, so that progressByTimer on another thread never moves on before the setting
        ' holds the results.
        myTaskEnd = True
    End Sub

    Private Sub SetProgressValue()
        ' Skips any step that would pass Maximum, because a ProgressBar throws when Value exceeds
        ' Maximum. This runs on the UI thread through Invoke.
        If ProgressBar1.Value + m_StepValue <= ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Value + m_StepValue
        End If

    End Sub
End Class
End Namespace
