Imports System.Threading
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psa.v4.SdkLibV719.ComSequence
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Main.AuthRestore
''' <summary>
''' Last wizard step. It runs ComExecutable on a background thread and polls it with a thread-pool
''' timer every 300 ms. The bar creeps toward the percentage reported by NextProgress, and
''' OnNextEvent is raised on the UI thread once TaskEnd has been handled.
''' </summary>
Public Class AuthRestoreProgressPanel
    Implements IWizardPanel

#Region "Private Members"
    ''' <summary>
    ''' Used as a loop bound in the final fill, not as a timer period: 0 To 100 is 101 steps of 20
    ''' ms, about 2 s at most.
    ''' </summary>
    Private Const TIMER_INTERVAL As Integer = 100
    ''' <summary>
    ''' Both the per-tick step and a factor of the bar maximum. With m_ProcessingTime 30, Maximum is
    ''' 30 * 10 * 10 = 3000, and each tick adds 10.
    ''' </summary>
    Private Const PROGRESS_VALUE As Integer = 10

    Private myThread As System.Threading.Thread     ' IComExecutable Thread
    Private myTaskEnd As Boolean                    ' IComExecutable is end.
    Private m_ProgressTimer As System.Threading.Timer
    Private m_StartTimer As System.Threading.Timer
    Private m_NextProgressValue As Integer
    Private m_AuthRestoreSetting As AuthRestoreSetting
    Private culture As System.Globalization.CultureInfo

#End Region

#Region "Properties"

    Public ComExecutable As IComExecutable

#End Region


#Region "Constructors"

    ''' <summary>
    ''' Constructor draw ComCommitPanel
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' Initial control
        InitializeComponent()
        Me.initControl()

    End Sub

#End Region


#Region "IWizardPanel Members"

    ''' <summary>
    ''' Raised only through Invoke, so wizard handlers run on the UI thread.
    ''' </summary>
    Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent

    ''' <summary>
    ''' Set/Get AuthRestoreSetting from parent to child and child to parent
    ''' </summary>
    ''' <value>AuthRestoreSetting type</value>
    ''' <returns>AuthRestoreSetting type</returns>
    ''' <remarks></remarks>
    Private Property AuthRestoreSetting() As AuthRestoreSetting Implements IWizardPanel.AuthRestoreSetting
        Set(ByVal Value As AuthRestoreSetting)
            m_AuthRestoreSetting = Value
        End Set
        Get
            Return m_AuthRestoreSetting
        End Get
    End Property

    ''' <summary>
    ''' Get caption Cancel button
    ''' </summary>
    ''' <value></value>
    ''' <returns>String type</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
        Get
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' Get caption Next button
    ''' </summary>
    ''' <value></value>
    ''' <returns>String type</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
        Get
            ' Return value
            Return CResource.GetResource("btnProcessStart_AcsD", "", "")
        End Get
    End Property

    ''' <summary>
    ''' Get enable Back button
    ''' </summary>
    ''' <value></value>
    ''' <returns>Boolean type</returns>
    ''' <remarks>Always return False</remarks>
    Private ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            ' With Back, Cancel and Next all disabled, OnNextEvent is the only way this step is
            ' left.
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Get enable Cancel button
    ''' </summary>
    ''' <value></value>
    ''' <returns>Boolean type</returns>
    ''' <remarks>Always return False </remarks>
    Private ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return False
        End Get
    End Property
    ''' <summary>
    ''' Get enable Next button
    ''' </summary>
    ''' <value></value>
    ''' <returns>Boolean type</returns>
    ''' <remarks>Always return False</remarks>
    Private ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return False
        End Get
    End Property

#End Region

#Region "Private Functions"

    ''' <summary>
    ''' Init control ToolTip
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub initControl()
        CFormUtility.SetControlStyle(Me, ToolTip1)
    End Sub

    ''' <summary>
    ''' Use Invoke call method doNext
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InvokeOnNextEvent()
        RaiseEvent OnNextEvent()
    End Sub

    ''' <summary>
    ''' Event change percent doing
    ''' </summary>
    ''' <param name="percent">double type, percent doing</param>
    ''' <remarks></remarks>
    Private Sub onNextProgress(ByVal percent As Double)

        ' Get next value of process bar
        m_NextProgressValue = Convert.ToInt32(Me.ProgressBar1.Maximum * percent / 100.0)

    End Sub

    ''' <summary>
    ''' Event Mouse click button
    ''' </summary>
    ''' <param name="onOff">True: Disable/False: Enable</param>
    ''' <remarks></remarks>
    Private Sub OnPauseProgress(ByVal onOff As Boolean)

    End Sub

    ''' <summary>
    ''' Method timer call by progress bar timer
    ''' </summary>
    ''' <param name="sender">Object call event</param>
    ''' <remarks></remarks>
    Private Sub progressByTimer(ByVal sender As Object)
        ' if mythread is not running and task end, Stop timer and exit
        If (Me.myThread Is Nothing) OrElse Not myThread.IsAlive Then
            ' Check task end and exit ProgressBar 
            If Me.myTaskEnd Then
                ' Reached when the worker thread has ended and taskEnd has set myTaskEnd. The
                ' timer is stopped before the final fill so that no further normal ticks add
                ' steps.
                Try
                    If Not m_ProgressTimer Is Nothing Then
                        'Stop ProgressTimer
                        m_ProgressTimer.Change(Timeout.Infinite, Timeout.Infinite)
                        m_ProgressTimer.Dispose()
                        m_ProcessingTime = 0
                    End If
                Catch ex As Exception
                End Try
                Dim remainProgress As Integer
                remainProgress = Me.ProgressBar1.Maximum - Me.ProgressBar1.Value
                ' Fills the rest smoothly only when more than 10% remains. For example, with
                ' Maximum 3000 and Value 1000, 2000 remains and each of up to 101 steps adds 20.
                ' Sleep runs on the timer thread, and each step is marshalled to the UI through
                ' Invoke.
                If Me.ProgressBar1.Maximum * 0.1 < remainProgress Then
                    Dim interval As Double
                    interval = remainProgress / 100
                    For i As Integer = 0 To TIMER_INTERVAL
                        System.Threading.Thread.Sleep(20)
                        ' Stops before reaching Maximum, so the bar may end just short of full.
                        If Me.ProgressBar1.Value + Convert.ToInt32(interval) >= Me.ProgressBar1.Maximum Then
                            Exit For
                        End If
                        m_StepValue = Convert.ToInt32(interval)
                        Me.Invoke(New CallDelegate(AddressOf SetProgressValue))
                    Next
                End If

                Dim od As New OnNextEventDelegate(AddressOf InvokeOnNextEvent)
                Me.Invoke(od)
                Exit Sub
            End If
        End If

        ' Stop ProgressBar if PConnection has been completed.
        If Me.myTaskEnd Then
            ' Reached when taskEnd has finished while the worker thread is still alive. The thread
            ' is aborted, failures are ignored, and the wizard advances without the final fill.
            Try
                If Not m_ProgressTimer Is Nothing Then
                    'Stop ProgressTimer
                    m_ProgressTimer.Change(Timeout.Infinite, Timeout.Infinite)
                    m_ProgressTimer.Dispose()
                    m_ProgressTimer = Nothing
                End If
            Catch ex As Exception
            End Try
            If Not Me.myThread Is Nothing Then
                Try
                    Me.myThread.Abort()
                    Me.myThread = Nothing
                Catch ex As Exception
                End Try
            End If
            Dim od As New OnNextEventDelegate(AddressOf InvokeOnNextEvent)
            Me.Invoke(od)
            Exit Sub
        End If
        ' Normal tick: add 10 only while the bar is below the last reported target. For example, a
        ' report of 50% sets the target to 1500 of 3000, which takes 150 ticks of 300 ms, about 45
        ' s, from zero.
        If Me.ProgressBar1.Value < Me.ProgressBar1.Maximum Then
            If ProgressBar1.Value < m_NextProgressValue Then
                m_StepValue = PROGRESS_VALUE
                Me.Invoke(New CallDelegate(AddressOf SetProgressValue))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Method call by thread
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub taskEnd()

        ' set return values to DevicePoller
        m_AuthRestoreSetting.ManagementInfo = Me.ComExecutable.DeviceManagementInfo.Copy()
        ' ManagementInfo is replaced first because the IsLoadFunction check and LocalFileName
        ' below read the new copy.
        m_AuthRestoreSetting.EndWithSuccess = Me.ComExecutable.ExecuteResult
        m_AuthRestoreSetting.LogFilename = Me.ComExecutable.LogFileName
        ' B01 takes B01 data. Both the unsuffixed DeviceData and DeviceDataB02 take B02 data. The
        ' same pairing is used for every block below, including VLAN.
        m_AuthRestoreSetting.Device.DeviceDataB01.Authentication = Me.ComExecutable.Device.DeviceDataB01.Authentication.Copy()
        m_AuthRestoreSetting.Device.DeviceData.Authentication = Me.ComExecutable.Device.DeviceDataB02.Authentication.Copy()
        m_AuthRestoreSetting.Device.DeviceDataB02.Authentication = Me.ComExecutable.Device.DeviceDataB02.Authentication.Copy() 'IDで区別

        m_AuthRestoreSetting.Device.DeviceDataB01.DeviceBox = Me.ComExecutable.Device.DeviceDataB01.DeviceBox.Copy()
        m_AuthRestoreSetting.Device.DeviceData.DeviceBox = Me.ComExecutable.Device.DeviceDataB02.DeviceBox.Copy()
        m_AuthRestoreSetting.Device.DeviceDataB02.DeviceBox = Me.ComExecutable.Device.DeviceDataB02.DeviceBox.Copy() 'IDで区別
        m_AuthRestoreSetting.Device.DeviceDataB01.Address = Me.ComExecutable.Device.DeviceDataB01.Address.Copy()
        m_AuthRestoreSetting.Device.DeviceData.Address = Me.ComExecutable.Device.DeviceDataB02.Address.Copy()
        m_AuthRestoreSetting.Device.DeviceDataB02.Address = Me.ComExecutable.Device.DeviceDataB02.Address.Copy() 'IDで区別

        'Return AuthDevice
        m_AuthRestoreSetting.Device.DeviceDataB01.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = Me.ComExecutable.Device.DeviceDataB01.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy()
        m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = Me.ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy()
        m_AuthRestoreSetting.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = Me.ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy() 'IDで区別

        'get all cache data
        If m_AuthRestoreSetting.ManagementInfo.IsLoadFunction(CEnumDefine.EFunction.AdminSetting) Then
            ' When AdminSetting is loaded, the whole DeviceAdminSetting is replaced. This
            ' supersedes the AuthDeviceSetting assigned just above with the same source's value.
            m_AuthRestoreSetting.Device.DeviceDataB01.DeviceAdminSetting = Me.ComExecutable.Device.DeviceDataB01.DeviceAdminSetting.Copy()
            m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting = Me.ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.Copy()
            m_AuthRestoreSetting.Device.DeviceDataB02.DeviceAdminSetting = Me.ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.Copy() 'IDで区別

        End If


        ' return about refer license setting
        If m_AuthRestoreSetting.CanRestoreReferLicence Then
            ' Runs after the full admin-setting copy, so the refer licence values land on the
            ' replaced objects.
            m_AuthRestoreSetting.Device.DeviceDataB01.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = Me.ComExecutable.Device.DeviceDataB01.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.Copy()
            m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = Me.ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.Copy()
            m_AuthRestoreSetting.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = Me.ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.Copy() 'IDで区別

        End If

        ' VLAN data is copied back only when the restore was a VLAN one; otherwise the VLAN
        ' members keep their previous values.
        If m_AuthRestoreSetting.IsVLANAuthRestore Then
            m_AuthRestoreSetting.Device.DeviceDataB01VLAN.Authentication = Me.ComExecutable.Device.DeviceDataB01VLAN.Authentication.Copy()
            m_AuthRestoreSetting.Device.DeviceDataVLAN.Authentication = Me.ComExecutable.Device.DeviceDataB02VLAN.Authentication.Copy()
            m_AuthRestoreSetting.Device.DeviceDataB02VLAN.Authentication = Me.ComExecutable.Device.DeviceDataB02VLAN.Authentication.Copy() 'IDで区別

            m_AuthRestoreSetting.Device.DeviceDataB01VLAN.Address = Me.ComExecutable.Device.DeviceDataB01VLAN.Address.Copy()
            m_AuthRestoreSetting.Device.DeviceDataVLAN.Address = Me.ComExecutable.Device.DeviceDataB02VLAN.Address.Copy()
            m_AuthRestoreSetting.Device.DeviceDataB02VLAN.Address = Me.ComExecutable.Device.DeviceDataB02VLAN.Address.Copy() 'IDで区別

            'Return AuthDevice
            m_AuthRestoreSetting.Device.DeviceDataB01VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = Me.ComExecutable.Device.DeviceDataB01VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy()
            m_AuthRestoreSetting.Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = Me.ComExecutable.Device.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy()
            m_AuthRestoreSetting.Device.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = Me.ComExecutable.Device.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy() 'IDで区別
        End If

        If m_AuthRestoreSetting.EndWithSuccess Then
            ' The cache file is written only on success, at DataFolderPath\LocalFileName from the
            ' refreshed ManagementInfo, encrypted with CryptoKey.
            CLocalFileConctol.WriteToCacheFile(m_AuthRestoreSetting.ManagementInfo, m_AuthRestoreSetting.Device, m_AuthRestoreSetting.DataFolderPath & "\" & m_AuthRestoreSetting.ManagementInfo.LocalFileName, m_AuthRestoreSetting.CryptoKey)
        Else
            ' A None error leaves LastErrorInfo at whatever value it already held.
            If Not Me.ComExecutable.LastErrorInfo.Equals(CSdkSequence.ESDKLIBERROR.None) Then
                m_AuthRestoreSetting.LastErrorInfo = Me.ComExecutable.LastErrorInfo
            End If
        End If

        ' Set last, because progressByTimer advances the wizard as soon as it sees this flag. All
        ' copies and the cache write must be done before then.
        Me.myTaskEnd = True
    End Sub

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' When form load process write and destination path process start to timer1
    ''' </summary>
    ''' <param name="sender">Object control</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks>TaskEnd is set to True(Write data to Device Fail or Success, Destinating path Fail or Success), Disable Back button, Cancel button, Help button and set Visible to True</remarks>
    Private Sub AuthRestoreProgressPanel_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Reset on each load so that a flag left from an earlier run cannot end the step at once.
        Me.myTaskEnd = False

        Dim culture As New System.Globalization.CultureInfo(System.Globalization.CultureInfo.CurrentUICulture.Name)

        Try
            Me.culture = culture
        Catch
        End Try

        ' Initialize parameters
        If m_AuthRestoreSetting.ManagementInfo.IsLocalFileManagement Then
            ' Local file management writes to the cache file and never receives the VLAN flag;
            ' only the device sequence takes it.
            Me.ComExecutable = New CAuthRestoreWriteLocal(m_AuthRestoreSetting.Device, m_AuthRestoreSetting.LogFolderPath, m_AuthRestoreSetting.DataFolderPath, m_AuthRestoreSetting.CryptoKey, m_AuthRestoreSetting.CanRestoreAuthCounter, m_AuthRestoreSetting.CanRestoreReferLicence, m_AuthRestoreSetting.CanRestoreAuthDevice, m_AuthRestoreSetting.CanUseAuthDevice)
        Else
            Me.ComExecutable = New CAuthRestoreWriteSequence(m_AuthRestoreSetting.Device, _
                      m_AuthRestoreSetting.LogFolderPath, _
                      m_AuthRestoreSetting.DataFolderPath, _
                      m_AuthRestoreSetting.CryptoKey, _
                      m_AuthRestoreSetting.CanRestoreAuthCounter, _
                      m_AuthRestoreSetting.CanRestoreReferLicence, _
                      m_AuthRestoreSetting.CanRestoreAuthDevice, _
                      m_AuthRestoreSetting.CanUseAuthDevice, _
                      m_AuthRestoreSetting.IsVLANAuthRestore)
        End If

        ' The executor works on the same ManagementInfo object; taskEnd later replaces it with a
        ' copy of the executor's.
        Me.ComExecutable.DeviceManagementInfo = m_AuthRestoreSetting.ManagementInfo

        ' Set Maximum value for progress bar
        Me.ProgressBar1.Maximum = m_ProcessingTime * PROGRESS_VALUE * PROGRESS_VALUE

        m_StartTimer = New System.Threading.Timer(New System.Threading.TimerCallback(AddressOf startTimer), Nothing, 300, 500)

    End Sub

    Private Sub startTimer()
        ' The start timer is periodic; the write runs once, so it is stopped at its first call.
        m_StartTimer.Change(System.Threading.Timeout.Infinite, System.Threading.Timeout.Infinite)
        '  start command execution
        myThread = New System.Threading.Thread( _
         New System.Threading.ThreadStart(AddressOf ComExecutable.Execute))
        ' Background, so the worker does not keep the process alive once the application exits.
        myThread.IsBackground = True

        ' Start progress timer
        m_ProgressTimer = New System.Threading.Timer( _
         New System.Threading.TimerCallback(AddressOf progressByTimer), Nothing, 300, 300)

        ' Remove-then-Add keeps each handler subscribed once, so taskEnd is not handled twice. The
        ' handlers are in place before the thread starts, so a write that ends at once is seen.
        RemoveHandler Me.ComExecutable.TaskEnd, AddressOf taskEnd
        AddHandler Me.ComExecutable.TaskEnd, AddressOf taskEnd

        RemoveHandler Me.ComExecutable.NextProgress, AddressOf onNextProgress
        AddHandler Me.ComExecutable.NextProgress, AddressOf onNextProgress

        RemoveHandler Me.ComExecutable.PauseProgress, AddressOf OnPauseProgress
        AddHandler Me.ComExecutable.PauseProgress, AddressOf OnPauseProgress
        myThread.Start()
    End Sub

    ''' <summary>
    ''' KeyDown event of progressPanel, if Key is Alt+F4 set event that cannot close progress
    ''' </summary>
    ''' <param name="sender">Object control</param>
    ''' <param name="e">KeyEventArgs</param>
    ''' <remarks></remarks>
    Private Sub AuthRestoreProgressPanel_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Swallows Alt+F4 when this control has focus, so the window is not closed by keyboard
        ' while the write runs.
        If e.Alt AndAlso e.KeyCode = Windows.Forms.Keys.F4 Then
            e.Handled = True
        End If
    End Sub

#End Region

#Region "Variables for progress bar changing"
    Private m_StepValue As Integer
    ''' <summary>
    ''' Gives Maximum 30 * 10 * 10 = 3000 in the load handler, replacing the designer's 10000.
    ''' </summary>
    Private m_ProcessingTime As Integer = 30
    Private Delegate Sub CallDelegate()
    Private Delegate Sub OnNextEventDelegate()
#End Region

#Region "Methods for progress bar changing"
    ''' <summary>
    ''' Method call by Timer1 tick and change Progress bar value with QuickStep value
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetProgressValue()
        ' A step that would pass Maximum is skipped whole rather than clipped, so Value never
        ' exceeds Maximum.
        If (Me.ProgressBar1.Value + m_StepValue) <= Me.ProgressBar1.Maximum Then
            Me.ProgressBar1.Value += m_StepValue
        End If
    End Sub

#End Region
End Class
End Namespace
