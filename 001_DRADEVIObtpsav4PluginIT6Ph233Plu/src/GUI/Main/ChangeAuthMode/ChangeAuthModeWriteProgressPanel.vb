' Runs the authentication-mode write behind a progress bar and fires OnNextEvent so the host
' leaves the page once the write has finished. On Load it builds either a local-file executor or a
' device-sequence executor from the shared CWizardSetting and starts a start timer. TaskEnd copies
' the executor's results back into the setting and sets myTaskEnd last. progressByTimer runs on
' thread-pool timer threads. It moves the bar toward m_NextProgressValue, and once the work is
' done it fills the bar and raises the event only once, guarded by m_FinishState. All control
' updates go through Me.Invoke because none of these callbacks run on the UI thread.
Imports DRADEVIO.bt.psa.v4.SdkLibV751.ComSequence
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine

Namespace GUI.Main.ChangeAuthMode
Public Class ChangeAuthModeWriteProgressPanel
    Implements IWizardPanel


    ''' <summary>
    ''' Executor chosen on Load; TaskEnd reads its Device, result, log file name and error detail.
    ''' </summary>
    Public ComExecutable As SdkLibV751.ComSequence.IComExecutable
    Private myThread As Threading.Thread '実行スレッド
    Private Const TIMER_INTERVAL As Integer = 100
    Private Const PROGRESS_VALUE As Integer = 10
    Private myTaskEnd As Boolean '処理終了
    ' 0 until one timer callback has taken a finishing branch, then 1.
    Private m_FinishState As Integer
    Private m_ProgressTimer As System.Threading.Timer
    Private m_StartTimer As System.Threading.Timer
    Private m_WizardSetting As CWizardSetting
    Private culture As Globalization.CultureInfo
    ''' <summary>
    ''' Target value set by OnNextProgress; the timer stops adding steps once the bar reaches it.
    ''' </summary>
    Private m_NextProgressValue As Integer   'PROGRESS_VALUE分の増分
    Private m_StepValue As Integer   'PROGRESS_VALUE分の増分

    Private Delegate Sub CallDelegate()
    Private Delegate Sub OnNextEventDelegate()

    ''' <summary>
    ''' With PROGRESS_VALUE 10 this gives a bar Maximum of 30*10*10 = 3000. That is 300 steps of 10
    ''' at one per 100 ms tick, about 30 seconds of steady climb.
    ''' </summary>
    Private m_ProcessingTime As Integer = 30


    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        InitControl()

    End Sub

#Region "Implements IWizardPanel"

    Private Sub InitControl()
        CFormUtility.SetControlStyle(Me, ToolTip1)
    End Sub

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
    Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent
    Public Event OnButtonEnableChanged() Implements IWizardPanel.OnButtonEnableChanged
    Private Property WizardSetting() As CWizardSetting Implements IWizardPanel.WizardSetting
        Get
            Return m_WizardSetting
        End Get
        Set(ByVal Value As CWizardSetting)
            m_WizardSetting = Value
        End Set
    End Property
    Private Property AuthRestoreSetting() As AuthRestore.AuthRestoreSetting
    Private Property SuperRestoreSetting() As SuperRestore.CSuperRestoreSetting
#End Region

    Private Sub FCommonProgress_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Alt+F4 is marked handled, so the panel consumes that key press.
        If e.Alt AndAlso e.KeyCode = System.Windows.Forms.Keys.F4 Then
            e.Handled = True
        End If
    End Sub

    Public Sub SetStatusString(ByVal _text As String)
        lblDescription.Text = _text
    End Sub

    Private Sub FCommonProgress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim currentCulture As New Globalization.CultureInfo(Globalization.CultureInfo.CurrentUICulture.Name)
        Try
            culture = currentCulture
        Catch
            'Do not something (please displayed default culture)
        End Try

        myTaskEnd = False
        ' Reset on each load so the finishing branch can be taken again.
        m_FinishState = 0

        If m_WizardSetting.ManagementInfo.IsLocalFileManagement Then


            ComExecutable = New CChangeAuthModeWriteLocal(m_WizardSetting.Device, m_WizardSetting.LogFolderPath, m_WizardSetting.DataFolderPath, m_WizardSetting.CryptoKey, m_WizardSetting.IsVLAN_Detail)

            ' BoxDeleteOption is 1 only when the option is allowed and BoxOperation is exactly
            ' "Delete"; every other case sends 0. This local branch reads the VLAN device data,
            ' while the device branch below reads DeviceData.
            If m_WizardSetting.CanSetBoxDeleteOption Then
                If m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.BoxOperation = "Delete" Then
                    ComExecutable.BoxDeleteOption = 1 'Delete
                Else
                    ComExecutable.BoxDeleteOption = 0 '0:Nothing
                End If
            Else
                ComExecutable.BoxDeleteOption = 0 '0:Nothing
            End If

            ComExecutable.DeviceManagementInfo = m_WizardSetting.ManagementInfo
            ProgressBar1.Maximum = (m_ProcessingTime * PROGRESS_VALUE) * PROGRESS_VALUE
            ' The start callback first runs after 300 ms and then every 500 ms on a thread-pool
            ' thread.
            m_StartTimer = New System.Threading.Timer(AddressOf startByTimer, Nothing, 300, 500)
        Else
            ComExecutable = New CChangeAuthModeWriteSequence(m_WizardSetting.Device, m_WizardSetting.LogFolderPath, m_WizardSetting.DataFolderPath, m_WizardSetting.CryptoKey, m_WizardSetting.IsVLAN_Detail)

            If m_WizardSetting.CanSetBoxDeleteOption Then
                If m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.BoxOperation = "Delete" Then
                    ComExecutable.BoxDeleteOption = 1 'Delete
                Else
                    ComExecutable.BoxDeleteOption = 0 '0:Nothing
                End If
            Else
                ComExecutable.BoxDeleteOption = 0 '0:Nothing
            End If

            ComExecutable.DeviceManagementInfo = m_WizardSetting.ManagementInfo
            ProgressBar1.Maximum = (m_ProcessingTime * PROGRESS_VALUE) * PROGRESS_VALUE
            m_StartTimer = New System.Threading.Timer(AddressOf startByTimer, Nothing, 300, 500)
        End If
    End Sub
    ''' <summary>
    ''' True restarts the progress timer at once at the 100 ms interval; False suspends it without
    ''' disposing, so it can be resumed.
    ''' </summary>
    Private Sub OnPauseProgress(ByVal onOff As Boolean)
        If onOff Then
            m_ProgressTimer.Change(0, TIMER_INTERVAL)
        Else
            m_ProgressTimer.Change(System.Threading.Timeout.Infinite, System.Threading.Timeout.Infinite)
        End If
    End Sub

    Private Sub progressByTimer(ByVal sender As Object)
        ' The finishing branch runs when no worker thread is set, or when the worker has stopped
        ' and TaskEnd has flagged completion.
        If myThread Is Nothing OrElse (Not myThread.IsAlive AndAlso myTaskEnd) Then
            'myThread is not running OrElse myTask End
            If System.Threading.Interlocked.Exchange(m_FinishState, 1) <> 0 Then Return

            ' Exchange returns the old value, so only the first callback to arrive sees 0 and goes
            ' on, and overlapping timer callbacks return. The timer is then stopped and disposed,
            ' with any error ignored.
            Try
                If m_ProgressTimer IsNot Nothing Then
                    m_ProgressTimer.Change(System.Threading.Timeout.Infinite, System.Threading.Timeout.Infinite)
                    m_ProgressTimer.Dispose()
                End If
            Catch
            End Try

            ' If more than 10% of Maximum remains, the bar is filled in up to 101 slices of one
            ' hundredth of the gap, 20 ms apart, so it runs up visibly. Example: Maximum 3000 and
            ' Value 1200 leave 1800, giving a step of 18. The bar climbs to 2982, where the next
            ' step would reach 3000, and the loop exits.
            Dim Value As Integer = ProgressBar1.Maximum - ProgressBar1.Value
            If Value > ProgressBar1.Maximum * 0.1 Then
                Dim step2 As Double = Value / 100
                For i As Integer = 0 To TIMER_INTERVAL
                    System.Threading.Thread.Sleep(20)
                    If ProgressBar1.Value + Convert.ToInt32(step2) >= ProgressBar1.Maximum Then Exit For
                    m_StepValue = Convert.ToInt32(step2)
                    Me.Invoke(New CallDelegate(AddressOf SetProgressValue))
                Next
            End If

            ' OnNextEvent is raised on the UI thread, after the bar has been run up.
            Dim InvokeOnNextEventMethod As New OnNextEventDelegate(AddressOf InvokeOnNextEvent)
            Me.Invoke(InvokeOnNextEventMethod)

        Else
            ' Here the work is flagged done but the worker thread is still alive, so this path
            ' stops the timer, aborts the thread and moves on without running up the bar.
            If myTaskEnd Then
                If System.Threading.Interlocked.Exchange(m_FinishState, 1) <> 0 Then Return
                'Task End
                'myTimer, myThread stop!!
                Try
                    If m_ProgressTimer IsNot Nothing Then
                        m_ProgressTimer.Change(System.Threading.Timeout.Infinite, System.Threading.Timeout.Infinite)
                        m_ProgressTimer.Dispose()
                    End If
                Catch
                End Try

                If myThread IsNot Nothing Then
                    Try
                        myThread.Abort()
                        myThread = Nothing
                    Catch
                    End Try
                End If

                Dim InvokeOnNextEventMethod As New OnNextEventDelegate(AddressOf InvokeOnNextEvent)
                Me.Invoke(InvokeOnNextEventMethod)
            Else
                ' While work is still running, each tick adds 10 while the bar is below both
                ' Maximum and the target. The bar therefore waits at the target until
                ' OnNextProgress raises it.
                If ProgressBar1.Value < ProgressBar1.Maximum AndAlso ProgressBar1.Value < m_NextProgressValue Then
                    m_StepValue = PROGRESS_VALUE        '一気にPROGRESS_VALUE分増加
                    Me.Invoke(New CallDelegate(AddressOf SetProgressValue))
                End If
            End If
        End If
    End Sub

    Private Sub InvokeOnNextEvent()
        RaiseEvent OnNextEvent()
    End Sub

    ''' <summary>
    ''' 次のプログレス倍率
    ''' </summary>
    ''' <param name="percent">パーセント率 100%=100</param>
    Private Sub OnNextProgress(ByVal percent As Double)
        ' Example: percent 40 with Maximum 3000 gives 1200, which from 0 is 120 ticks of 10, about
        ' 12 seconds. A target above Maximum is capped by the Maximum check in progressByTimer.
        m_NextProgressValue = Convert.ToInt32(ProgressBar1.Maximum * percent / 100.0)
    End Sub

    ''' <summary>
    ''' Copies the executor's results into the shared setting. B01 data goes into the B01 slots, and
    ''' B02 data into both the B02 and the plain DeviceData slots, for VLAN and non-VLAN alike.
    ''' Authentication and DeviceBox are always copied. Address is copied only when the address book
    ''' function is loaded, from the set chosen by IsVLAN_Detail. Admin settings are copied only
    ''' with the security function.
    ''' </summary>
    Private Sub TaskEnd()
        'Task End
        m_WizardSetting.ManagementInfo = ComExecutable.DeviceManagementInfo.Copy
        m_WizardSetting.Device.DeviceDataB01.Authentication = ComExecutable.Device.DeviceDataB01.Authentication.Copy
        m_WizardSetting.Device.DeviceData.Authentication = ComExecutable.Device.DeviceDataB02.Authentication.Copy
        m_WizardSetting.Device.DeviceDataB02.Authentication = ComExecutable.Device.DeviceDataB02.Authentication.Copy

        m_WizardSetting.Device.DeviceDataB01.DeviceBox = ComExecutable.Device.DeviceDataB01.DeviceBox.Copy
        m_WizardSetting.Device.DeviceData.DeviceBox = ComExecutable.Device.DeviceDataB02.DeviceBox.Copy
        m_WizardSetting.Device.DeviceDataB02.DeviceBox = ComExecutable.Device.DeviceDataB02.DeviceBox.Copy

        m_WizardSetting.Device.DeviceDataB01VLAN.Authentication = ComExecutable.Device.DeviceDataB01VLAN.Authentication.Copy
        m_WizardSetting.Device.DeviceDataVLAN.Authentication = ComExecutable.Device.DeviceDataB02VLAN.Authentication.Copy
        m_WizardSetting.Device.DeviceDataB02VLAN.Authentication = ComExecutable.Device.DeviceDataB02VLAN.Authentication.Copy

        If m_WizardSetting.IsVLAN_Detail Then
            If m_WizardSetting.ManagementInfo.IsLoadFunction(EFunction.EAddressBook) Then
                m_WizardSetting.Device.DeviceDataB01VLAN.Address = ComExecutable.Device.DeviceDataB01VLAN.Address.Copy
                m_WizardSetting.Device.DeviceDataVLAN.Address = ComExecutable.Device.DeviceDataB02VLAN.Address.Copy
                m_WizardSetting.Device.DeviceDataB02VLAN.Address = ComExecutable.Device.DeviceDataB02VLAN.Address.Copy
            End If
        Else
            If m_WizardSetting.ManagementInfo.IsLoadFunction(EFunction.EAddressBook) Then
                m_WizardSetting.Device.DeviceDataB01.Address = ComExecutable.Device.DeviceDataB01.Address.Copy
                m_WizardSetting.Device.DeviceData.Address = ComExecutable.Device.DeviceDataB02.Address.Copy
                m_WizardSetting.Device.DeviceDataB02.Address = ComExecutable.Device.DeviceDataB02.Address.Copy
            End If
        End If

        If m_WizardSetting.ManagementInfo.IsLoadFunction(EFunction.ESecurity) Then
            m_WizardSetting.Device.DeviceDataB01.DeviceAdminSetting = ComExecutable.Device.DeviceDataB01.DeviceAdminSetting.Copy
            'AfterとBeforeがおかしくなる
            m_WizardSetting.Device.DeviceData.DeviceAdminSetting = ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.Copy
            m_WizardSetting.Device.DeviceDataB02.DeviceAdminSetting = ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.Copy
        End If


        ' The result and the log name drive the complete panel's message and its log button.
        m_WizardSetting.EndWithSuccess = ComExecutable.ExecuteResult
        m_WizardSetting.LogFilename = ComExecutable.LogFileName


        ' On success the updated device is written with CryptoKey to the cache file
        ' DataFolderPath\LocalFileName.
        If m_WizardSetting.EndWithSuccess Then
            '成功した場合 装置情報キャッシュ、ローカルバックアップファイル作成

            'ローカルファイル管理だったらローカルファイル作成
            v4.Plugin.IT6Ph233Plugin.MainControl.CLocalFileConctol.WriteToCacheFile(m_WizardSetting.ManagementInfo, m_WizardSetting.Device, m_WizardSetting.DataFolderPath & "\" & m_WizardSetting.ManagementInfo.LocalFileName, m_WizardSetting.CryptoKey)
        Else
            ' A non-local failure keeps the executor's last API error detail, unless it is empty,
            ' for the complete panel to check.
            If Not m_WizardSetting.ManagementInfo.IsLocalFileManagement Then
                If ComExecutable.LastOpenAPIErrorDetail <> ("") Then
                    m_WizardSetting.OpenApiErrorInfo = ComExecutable.LastOpenAPIErrorDetail
                End If
            End If
        End If

        ' Set last so the timer cannot finish the page before all of the copies above are in
        ' place.
        myTaskEnd = True
    End Sub

#Region "Implements IWizardPanel"
    ''' <summary>
    ''' Always True; Next is disabled on this page, which advances only through OnNextEvent.
    ''' </summary>
    Public Function DoNext(ByVal strMessageBoxTitle As String) As Boolean Implements IWizardPanel.DoNext

        Return True
    End Function
#End Region

    ''' <summary>
    ''' Runs on the UI thread through Invoke. A step that would pass Maximum is dropped rather than
    ''' clipped, so the bar can stay just short of full.
    ''' </summary>
    Private Sub SetProgressValue()
        If ProgressBar1.Value + m_StepValue <= ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Value + m_StepValue
        End If
    End Sub

End Class
End Namespace
