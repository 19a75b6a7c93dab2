' Wizard page that runs the authentication restore and shows its progress. On load it builds a
' writer from the shared AuthRestoreSetting, either for a local file or as a device sequence, and
' sizes the progress bar. It then starts a thread-pool timer that first fires after 300 ms and
' repeats every 500 ms. taskEnd copies results from the writer back into the setting and only then
' sets myTaskEnd. progressByTimer runs on timer threads, watches that flag, finishes the bar and
' raises OnNextEvent at most once through the UI thread. While the page is shown, Back, Next and
' Cancel are disabled and Alt+F4 is swallowed.
Imports DRADEVIO.bt.psa.v4.SdkLibV751.ComSequence
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl.CLocalFileConctol
Imports System.Threading
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.CBackupProgressBarForm
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports System.Globalization

Namespace GUI.Main.AuthRestore
Public Class AuthRestoreProgressPanel
    Implements IWizardPanel

    Private Const TIMER_INTERVAL As Integer = 100

    Public ComExecutable As IComExecutable
    ''' <summary>
    ''' Serves both as the per-tick bar increment and as a factor of the bar maximum.
    ''' </summary>
    Private Const PROGRESS_VALUE As Integer = 10

    Private myThread As Thread
    Private myTaskEnd As Boolean
    ''' <summary>
    ''' Set to 1 by Interlocked.Exchange on the first completion path, so overlapping timer
    ''' callbacks cannot raise OnNextEvent twice. It is reset to 0 on each Load.
    ''' </summary>
    Private m_CompletionRaised As Integer
    Private m_ProgressTimer As System.Threading.Timer
    Private m_StartTimer As System.Threading.Timer
    ''' <summary>
    ''' Target bar value set by onNextProgress; regular ticks advance the bar only up to this value.
    ''' </summary>
    Private m_NextProgressValue As Integer
    Private m_AuthRestoreSetting As AuthRestoreSetting
    Private culture As CultureInfo

    Private m_StepValue As Integer
    ''' <summary>
    ''' Expected duration factor used to size the bar maximum: 30 × 10 × 10 = 3000.
    ''' </summary>
    Private m_ProcessingTime As Integer = 30

    Public Sub New()
        ' このメソッド呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call Me.initControl()

    End Sub

#Region "メンバー変数 実装"
    Private Sub AuthRestoreProgressPanel_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Suppresses Alt+F4 so the dialog cannot be closed from the keyboard while the restore
        ' runs.
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' ウィザード時、このPanelが表示されたとき
    ''' 終了処理をする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub AuthRestoreProgressPanel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'タスク終了
        myTaskEnd = False
        ' Reset before any timer starts, so a re-shown page can raise OnNextEvent again.
        m_CompletionRaised = 0

        Dim currentCulture As CultureInfo = New CultureInfo(CultureInfo.CurrentUICulture.Name)
        Try
            culture = currentCulture
        Catch
        End Try

        ' Local-file management uses CAuthRestoreWriteLocal. Any other kind uses
        ' CAuthRestoreWriteSequence, which also receives the VLAN flag. Both take the same restore
        ' switches from the setting.
        If Me.m_AuthRestoreSetting.ManagementInfo.IsLocalFileManagement Then
            Me.ComExecutable = New CAuthRestoreWriteLocal _
                                            (Me.m_AuthRestoreSetting.Device, _
                                             Me.m_AuthRestoreSetting.LogFolderPath, _
                                             Me.m_AuthRestoreSetting.DataFolderPath, _
                                             Me.m_AuthRestoreSetting.CryptoKey, _
                                             Me.m_AuthRestoreSetting.CanRestoreAuthCounter, _
                                             Me.m_AuthRestoreSetting.CanRestoreReferLicence, _
                                             Me.m_AuthRestoreSetting.CanRestoreAuthDevice, _
                                             Me.m_AuthRestoreSetting.CanUseAuthDevice)
        Else
            Me.ComExecutable = New CAuthRestoreWriteSequence _
                                            (Me.m_AuthRestoreSetting.Device, _
                                             Me.m_AuthRestoreSetting.LogFolderPath, _
                                             Me.m_AuthRestoreSetting.DataFolderPath, _
                                             Me.m_AuthRestoreSetting.CryptoKey, _
                                             Me.m_AuthRestoreSetting.CanRestoreAuthCounter, _
                                             Me.m_AuthRestoreSetting.CanRestoreReferLicence, _
                                             Me.m_AuthRestoreSetting.CanRestoreAuthDevice, _
                                             Me.m_AuthRestoreSetting.CanUseAuthDevice, _
                                             Me.m_AuthRestoreSetting.IsVLANAuthRestore)
        End If
        ' The writer works on this management info; taskEnd later reads it back through Copy().
        Me.ComExecutable.DeviceManagementInfo = Me.m_AuthRestoreSetting.ManagementInfo

        ProgressBar1.Maximum = m_ProcessingTime * PROGRESS_VALUE * PROGRESS_VALUE
        ' The bar range must be set before this timer starts, because the timer callbacks compare
        ' Value against Maximum.
        m_StartTimer = New System.Threading.Timer(AddressOf startTimer, Nothing, 300, 500)

    End Sub

#End Region

#Region "IWIZARDPANEL実装"
    ''' <summary>
    ''' The wizard assigns the shared setting here before the page loads, since Load dereferences
    ''' m_AuthRestoreSetting.
    ''' </summary>
    Private Property AuthRestoreSetting() As AuthRestoreSetting Implements IWizardPanel.AuthRestoreSetting
        Get
            AuthRestoreSetting = Me.m_AuthRestoreSetting
        End Get
        Set(ByVal Value As AuthRestoreSetting)
            Me.m_AuthRestoreSetting = Value
        End Set
    End Property

    Private ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
        Get
            CaptionCancel = ""
        End Get
    End Property

    Private ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
        Get
            CaptionNext = CResource.GetResource("btnProcessStart_AcsD", "", "")
        End Get
    End Property

    ''' <summary>
    ''' Back, Cancel and Next all return False, so the user cannot leave the page mid-restore. The
    ''' page advances only through OnNextEvent.
    ''' </summary>
    Private ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            EnableBack = False
        End Get
    End Property

    Private ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            EnableCancel = False
        End Get
    End Property

    Private ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            EnableNext = False
        End Get
    End Property

#End Region

#Region "CONTROLS CONFIGURATION"

    Private Sub initControl()
        CFormUtility.SetControlStyle(Me, ToolTip1)
    End Sub

#End Region

#Region "制御"

    'OnNextEventデリゲート
    Private Delegate Sub OnNextEventDelegate()

    ''' <summary>
    ''' OnNextEventハンドラ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InvokeOnNextEvent()
        ' Called only through Invoke from the timer callbacks, so the wizard handles the event on
        ' the UI thread.
        RaiseEvent OnNextEvent()
    End Sub

    ''' <summary>
    ''' OnNextイベント
    ''' </summary>
    ''' <remarks></remarks>
    Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent


    ''' <summary>
    ''' 進捗表示をNextする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub onNextProgress(ByVal percent As Double)
        ' Converts a percentage into a bar target. For example, 40 percent of a 3000 maximum gives
        ' 1200.
        m_NextProgressValue = Convert.ToInt32(ProgressBar1.Maximum * percent / 100)
    End Sub

    ''' <summary>
    ''' 処理中断の場合
    ''' </summary>
    ''' <param name="onOff"></param>
    ''' <remarks></remarks>
    Private Sub OnPauseProgress(ByVal onOff As Boolean)

    End Sub

    ''' <summary>
    ''' プログレスバーを進捗表示する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <remarks></remarks>
    Private Sub progressByTimer(ByVal sender As Object)

        '終了
        If myThread Is Nothing OrElse Not myThread.IsAlive Then
            'スレッド処理が完了した直後
            If myTaskEnd Then
                ' The first callback to get here swaps in 1; any later callback sees 1 and leaves,
                ' so the completion work runs once.
                If Interlocked.Exchange(m_CompletionRaised, 1) = 1 Then Exit Sub

                ' Stops the progress timer before the closing animation so no regular tick steps
                ' the bar concurrently. Disposal errors are ignored.
                Try
                    If m_ProgressTimer IsNot Nothing Then
                        m_ProgressTimer.Change(Timeout.Infinite, Timeout.Infinite)
                        m_ProgressTimer.Dispose()
                        m_ProcessingTime = 0
                    End If
                Catch
                End Try

                Dim progressValue As Integer = ProgressBar1.Maximum - ProgressBar1.Value
                ' Animates only if more than 10 percent remains. For example, with maximum 3000
                ' and value 1000, the remainder of 2000 exceeds 300, so stepNum is 20.
                If ProgressBar1.Maximum * 0.1 < progressValue Then
                    Dim stepNum As Double = progressValue / 100

                    ' Loops up to 101 times, 20 ms apart. Continuing the example, it stops once
                    ' value + 20 would reach 3000, which is about 100 steps or 2 seconds.
                    For i As Integer = 0 To TIMER_INTERVAL
                        System.Threading.Thread.Sleep(20)
                        If ProgressBar1.Value + Convert.ToInt32(stepNum) >= ProgressBar1.Maximum Then
                            Exit For
                        End If

                        ' The step goes through the shared field because SetProgressValue takes no
                        ' argument when invoked on the UI thread.
                        m_StepValue = Convert.ToInt32(stepNum)
                        Invoke(New CallDelegate(AddressOf SetProgressValue))
                    Next
                End If

                ' Hands control to the wizard via OnNextEvent on the UI thread once the bar has
                ' been filled.
                Dim d As New OnNextEventDelegate(AddressOf InvokeOnNextEvent)
                Me.Invoke(d)
                Exit Sub
            End If
        End If

        '処理中
        If myTaskEnd Then
            ' Reached when the task ended but the worker thread is still alive. The same one-shot
            ' guard applies, and no fill animation is shown on this path.
            If Interlocked.Exchange(m_CompletionRaised, 1) = 1 Then Exit Sub
            'スレッド処理が完了した場合
            Try
                If m_ProgressTimer IsNot Nothing Then
                    m_ProgressTimer.Change(Timeout.Infinite, Timeout.Infinite)
                    m_ProgressTimer.Dispose()
                    m_ProgressTimer = Nothing
                End If
            Catch
            End Try
            If myThread IsNot Nothing Then
                Try
                    ' The worker's results are already stored because taskEnd sets myTaskEnd last.
                    ' The thread is aborted, and any failure is ignored.
                    myThread.Abort()
                    myThread = Nothing
                Catch
                End Try

            End If
            Dim OnNext As New OnNextEventDelegate(AddressOf InvokeOnNextEvent)
            Me.Invoke(OnNext)
            Return
        End If
        ' Normal tick: adds PROGRESS_VALUE (10) while the bar is below both its maximum and the
        ' current target. For example, with target 1200, a value of 1195 still steps to 1205.
        If ProgressBar1.Value < ProgressBar1.Maximum _
        AndAlso ProgressBar1.Value < m_NextProgressValue Then
            m_StepValue = PROGRESS_VALUE
            Invoke(New CallDelegate(AddressOf SetProgressValue))
        End If
    End Sub

    ''' <summary>
    ''' Copies the writer's outcome into the shared setting so later wizard pages and the caller see
    ''' it. myTaskEnd is set only at the end, so the timer never acts on half-copied data.
    ''' </summary>
    Private Sub taskEnd()
        Me.m_AuthRestoreSetting.ManagementInfo = Me.ComExecutable.DeviceManagementInfo.Copy()
        Me.m_AuthRestoreSetting.EndWithSuccess = Me.ComExecutable.ExecuteResult
        Me.m_AuthRestoreSetting.LogFilename = Me.ComExecutable.LogFileName

        'SDKライブラリ内の中でデバイス情報は書き換えられているので、呼び出し元に返却する
        Me.m_AuthRestoreSetting.Device.DeviceDataB01.Authentication = Me.ComExecutable.Device.DeviceDataB01.Authentication.Copy()
        ' DeviceData is filled from the writer's DeviceDataB02, not from a separate source, so it
        ' mirrors B02 after the restore. The same pattern repeats for each copied block.
        Me.m_AuthRestoreSetting.Device.DeviceData.Authentication = Me.ComExecutable.Device.DeviceDataB02.Authentication.Copy()
        Me.m_AuthRestoreSetting.Device.DeviceDataB02.Authentication = Me.ComExecutable.Device.DeviceDataB02.Authentication.Copy()

        Me.m_AuthRestoreSetting.Device.DeviceDataB01.DeviceBox = Me.ComExecutable.Device.DeviceDataB01.DeviceBox.Copy()
        Me.m_AuthRestoreSetting.Device.DeviceData.DeviceBox = Me.ComExecutable.Device.DeviceDataB02.DeviceBox.Copy()
        Me.m_AuthRestoreSetting.Device.DeviceDataB02.DeviceBox = Me.ComExecutable.Device.DeviceDataB02.DeviceBox.Copy()

        Me.m_AuthRestoreSetting.Device.DeviceDataB01.Address = Me.ComExecutable.Device.DeviceDataB01.Address.Copy()
        Me.m_AuthRestoreSetting.Device.DeviceData.Address = Me.ComExecutable.Device.DeviceDataB02.Address.Copy()
        Me.m_AuthRestoreSetting.Device.DeviceDataB02.Address = Me.ComExecutable.Device.DeviceDataB02.Address.Copy()

        Me.m_AuthRestoreSetting.Device.DeviceDataB01.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = Me.ComExecutable.Device.DeviceDataB01.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy()
        Me.m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = Me.ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy()
        Me.m_AuthRestoreSetting.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = Me.ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy()

        ' The full admin setting is replaced only when the management info reports that function
        ' as loaded; otherwise only the AuthDeviceSetting copied above is updated.
        If Me.m_AuthRestoreSetting.ManagementInfo.IsLoadFunction(EFunction.LoadDeviceAdminSetting) Then
            Me.m_AuthRestoreSetting.Device.DeviceDataB01.DeviceAdminSetting = Me.ComExecutable.Device.DeviceDataB01.DeviceAdminSetting.Copy()
            Me.m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting = Me.ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.Copy()
            Me.m_AuthRestoreSetting.Device.DeviceDataB02.DeviceAdminSetting = Me.ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.Copy()
        End If

        ' Licence settings are brought back only when licence restore was enabled in the setting.
        If Me.m_AuthRestoreSetting.CanRestoreReferLicence Then
            Me.m_AuthRestoreSetting.Device.DeviceDataB01.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = Me.ComExecutable.Device.DeviceDataB01.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.Copy()
            Me.m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = Me.ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.Copy()
            Me.m_AuthRestoreSetting.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = Me.ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.Copy()
        End If

        ' VLAN blocks are copied only for a VLAN restore, mirroring the B02 pattern above.
        If Me.m_AuthRestoreSetting.IsVLANAuthRestore Then
            'SDKライブラリ内の中でデバイス情報は書き換えられているので、呼び出し元に返却する
            Me.m_AuthRestoreSetting.Device.DeviceDataB01VLAN.Authentication = Me.ComExecutable.Device.DeviceDataB01VLAN.Authentication.Copy()
            Me.m_AuthRestoreSetting.Device.DeviceDataVLAN.Authentication = Me.ComExecutable.Device.DeviceDataB02VLAN.Authentication.Copy()
            Me.m_AuthRestoreSetting.Device.DeviceDataB02VLAN.Authentication = Me.ComExecutable.Device.DeviceDataB02VLAN.Authentication.Copy()

            Me.m_AuthRestoreSetting.Device.DeviceDataB01VLAN.Address = Me.ComExecutable.Device.DeviceDataB01VLAN.Address.Copy()
            Me.m_AuthRestoreSetting.Device.DeviceDataVLAN.Address = Me.ComExecutable.Device.DeviceDataB02VLAN.Address.Copy()
            Me.m_AuthRestoreSetting.Device.DeviceDataB02VLAN.Address = Me.ComExecutable.Device.DeviceDataB02VLAN.Address.Copy()

            Me.m_AuthRestoreSetting.Device.DeviceDataB01VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = Me.ComExecutable.Device.DeviceDataB01VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy()
            Me.m_AuthRestoreSetting.Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = Me.ComExecutable.Device.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy()
            Me.m_AuthRestoreSetting.Device.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = Me.ComExecutable.Device.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy()
        End If

        'ローカルファイルのキャッシュファイルの書き込み
        If Me.m_AuthRestoreSetting.EndWithSuccess Then
            ' On success, the updated device is written to the local cache file in DataFolderPath,
            ' named by the management info's LocalFileName.
            WriteToCacheFile(Me.m_AuthRestoreSetting.ManagementInfo, Me.m_AuthRestoreSetting.Device, Me.m_AuthRestoreSetting.DataFolderPath & "\" & Me.m_AuthRestoreSetting.ManagementInfo.LocalFileName, Me.m_AuthRestoreSetting.CryptoKey)
        Else
            ' On failure, the error is recorded only if the writer reports one, so a "no error"
            ' code never overwrites the setting's LastErrorInfo.
            If Me.ComExecutable.LastErrorInfo <> CSdkSequence.ESDKLIBERROR.SDKLIBERROR_NO_ERROR Then
                Me.m_AuthRestoreSetting.LastErrorInfo = Me.ComExecutable.LastErrorInfo
            End If
        End If

        myTaskEnd = True
    End Sub

    '
    'プロダクトバーを割合増加してく
    '
    Private Delegate Sub CallDelegate()

    ''' <summary>
    ''' The bounds check keeps Value from passing Maximum, which a ProgressBar rejects with an
    ''' exception. A step that would overshoot is dropped rather than clamped.
    ''' </summary>
    Private Sub SetProgressValue()
        If ProgressBar1.Value + m_StepValue <= ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Value + m_StepValue
        End If
    End Sub
#End Region
End Class
End Namespace
