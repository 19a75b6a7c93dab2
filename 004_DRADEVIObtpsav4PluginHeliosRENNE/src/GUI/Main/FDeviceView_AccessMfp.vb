' Runs the device write for the device view form, drives the progress bar, cancel button and menus
' during a device access, and imports and exports authentication card data. A start timer callback
' launches a worker thread and a System.Threading.Timer. The worker and the IAction callbacks
' (OnNextProgress, OnNextDevice, TaskEnd, OnPauseProgress) update shared fields such as
' m_NextProgressValue, myTaskEnd and m_MfpAccessIsErrorEnd, and progressByTimer reads them on each
' tick. Control changes from those threads go through Me.Invoke with a parameterless CallDelegate,
' so values travel in fields like m_StepValue and myStatus. The import handlers match file rows to
' users by user name, rewrite their card data and revalidate them.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device 'V510
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine 'V510
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth

Namespace GUI.Main
Partial Public Class FDeviceView
    Inherits System.Windows.Forms.Form
    Implements DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction, DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface.IAction

    '/// <summary>
    '/// MFP書き込み処理を行います
    '/// </summary>
    Private Sub MfpWrite_Worker()
        ' Runs on the worker thread started by startByTimerWrite. It prepares the flags, resets
        ' the cancel state and progress bar, writes through CMfpWriteControl, records the outcome
        ' in m_Discription1, m_ErrorMessage, m_ErrorLevel and myAccessStatus, and then waits for
        ' the bar to fill. The UI culture is set first so resource lookups on this thread use
        ' myCulture; if that fails, the failure is ignored.
        Try
            System.Threading.Thread.CurrentThread.CurrentUICulture = myCulture
        Catch
        End Try

        ' myAccessStatus starts at 0. It takes the control's LastError only on failure, or the
        ' canceled code when the cancel button is clicked.
        myAccessStatus = 0
        Dim isSuccess As Boolean = False
        'V510
        Dim mfpControl As MainControl.CMfpWriteControl
        'V510
        Dim isAutoCreate As Boolean = False
        Dim isBoxNameToUserName As Boolean = False

        ' The options are copied to locals before the control is built. An exception in this block
        ' is swallowed, and the write still proceeds with whatever values were already copied.
        Try
            isAutoCreate = m_autoCreate
            isBoxNameToUserName = m_boxNameToUserName
            ' 読込完了フラグ・読込中断フラグ初期化
            m_MfpAccessIsErrorEnd = False

            ' V612
            ' V70
            SetAuthSettingEditFlag((m_DeviceInfo))
            ' The normal and the VLAN edit flags are both set on m_DeviceInfo before
            ' CMfpWriteControl receives it, so the write sees them.
            SetAuthSettingEditFlagVLAN((m_DeviceInfo))

        Catch
        End Try

        'V510
        mfpControl = New MainControl.CMfpWriteControl(m_DeviceManagementInfo, m_DeviceInfo, m_LogFolderPath, m_HeliosRENNEVOPh21MRPlugin.DataFolderPath, m_HeliosRENNEVOPh21MRPlugin.CryptoKey, isAutoCreate, isBoxNameToUserName, Me)

        ' 読込完了フラグ・読込中断フラグ初期化
        myTaskEnd = False
        ' 読込キャンセルボタン （初期状態）
        m_EnableCancelBtn = False

        ' ProgressMaxをセット ※Delegateを使用（呼び出し側スレッドがManagedスレッド以外のため）
        Me.Invoke(New CallDelegate(AddressOf SetProgressMaxValue))

        ' ProgressBar初期化 ※Delegateを使用（呼び出し側スレッドがManagedスレッド以外のため）
        Me.Invoke(New CallDelegate(AddressOf SetProgressValueInit))

        ' Disable ※Delegateを使用（呼び出し側スレッドがManagedスレッド以外のため）
        Me.Invoke(New CallDelegate(AddressOf setMenuDisable))

        'V510
        Dim tmpInfo As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice = mfpControl.WriteDeviceSetting(isSuccess)

        ' キャンセルボタン無効化
        Me.Invoke(New CallDelegate(AddressOf DisableCancelBotton))

        ' On success the device data returned by WriteDeviceSetting replaces m_DeviceInfo and the
        ' last access date is reported. On failure m_DeviceInfo is left as it was before the
        ' write.
        If isSuccess Then
            ' 書込成功
            m_DeviceInfo = tmpInfo
            m_HeliosRENNEVOPh21MRPlugin.NotifyLastAccessDate(m_DeviceManagementInfo)
            m_Discription1 = Library.CResource.GetResource("Message_WriteComplete", "", "")
            m_ErrorMessage = ""
            m_ErrorLevel = DEF_LASTERRORLEVEL_INFOMATION

            ' Failed abbreviation items from the normal and the VLAN address data are summed, and
            ' counts of zero or less add nothing. For example, 2 and 3 failures give one dialog
            ' reporting 5, and no dialog appears when both are 0.
            Dim failedItemCount As Integer = 0
            If m_DeviceInfo.DeviceData.Address.AbbrCollection.ItemFailedCount > 0 Then
                failedItemCount = failedItemCount + m_DeviceInfo.DeviceData.Address.AbbrCollection.ItemFailedCount
            End If
            If m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection.ItemFailedCount > 0 Then
                failedItemCount = failedItemCount + m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection.ItemFailedCount
            End If

            If failedItemCount > 0 Then
                m_MessageBox.ShowFailedItemCountMsg(Me, failedItemCount)
            End If

        Else

            ' On failure the API error text and error level are stored, and LastError picks the
            ' message key. The same key feeds both the dialog and m_Discription1.
            ' m_MfpAccessIsErrorEnd is raised afterwards so that progressByTimer fills the bar.
            m_ErrorMessage = mfpControl.LastOpenApiError
            m_ErrorLevel = DEF_LASTERRORLEVEL_ERROR

            myAccessStatus = mfpControl.LastError
            ' A user cancel shows no dialog, only the description. Device lock and data conflict
            ' get their own messages, and ESDKFILEFORMAT and ESDKDATAALREADYEXIST share the
            ' conflict message. Every other code falls back to the generic write error. Each
            ' dialog receives mfpControl.LogFile.
            Select Case mfpControl.LastError
                Case SdkLibV719.ComSequence.CSdkSequence.ESDKLIBERROR.ESDKCANCELED
                    ' ユーザーキャンセル
                    m_Discription1 = Library.CResource.GetResource("Error_UserCancel", "", "")
                Case SdkLibV719.ComSequence.CSdkSequence.ESDKLIBERROR.ESDKDEVICELOCKED
                    ' デバイスロック中
                    m_MessageBox.ShowErrorMsgEx(Me, "Message_LoadError_DeviceLock", mfpControl.LogFile)
                    m_Discription1 = Library.CResource.GetResource("Message_LoadError_DeviceLock", "", "")
                Case SdkLibV719.ComSequence.CSdkSequence.ESDKLIBERROR.ESDKFILEFORMAT, SdkLibV719.ComSequence.CSdkSequence.ESDKLIBERROR.ESDKDATAALREADYEXIST
                    ' データあり(1台のデバイス内部)
                    m_MessageBox.ShowErrorMsgEx(Me, "Message_LoadError_DataConflict", mfpControl.LogFile)
                    m_Discription1 = Library.CResource.GetResource("Message_LoadError_DataConflict", "", "")
                Case Else
                    m_MessageBox.ShowErrorMsgEx(Me, "Message_WriteError", mfpControl.LogFile)
                    m_Discription1 = Library.CResource.GetResource("Message_WriteError", "", "")
                    'コンフリクトの場合にログが出力されている場合はメッセージを表示することで出力されたことを通知する
            End Select

            ' 読込完了フラグ・読込中断フラグON
            m_MfpAccessIsErrorEnd = True

        End If

        ' Waits, polling every millisecond, until the bar reaches Maximum, so the worker does not
        ' end while the timer is still filling it. The loop stops early after 30 seconds, or when
        ' the bar is hidden, which the cancel button does.
        Dim sEng As DateTime = System.DateTime.Now
        Dim sProc As DateTime
        Dim span As New TimeSpan(0, 0, 30)
        While (prgSequence.Value < prgSequence.Maximum)
            System.Threading.Thread.Sleep(1)
            sProc = DateTime.Now
            If sProc.Subtract(sEng) > span OrElse prgSequence.Visible = False Then
                Exit While
            End If
        End While
    End Sub

    ''' <summary>
    ''' Progressdを100%まで進捗させる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub waitProgress()
        ' Animates the bar towards full, but only when more than a tenth of Maximum remains. The
        ' remainder is split into hundredths and added every 20 ms through SetProgressValue, for
        ' up to TIMER_INTERVAL + 1 steps, stopping before a step would reach Maximum. With Maximum
        ' 1000 and Value 700, the remainder 300 exceeds 100, so the bar steps by 3.
        If prgSequence.Maximum > prgSequence.Value Then
            Dim Value As Integer = prgSequence.Maximum - prgSequence.Value
            If Value > prgSequence.Maximum * 0.1 Then
                Dim StepVal As Double = Value / 100
                For cnt As Integer = 0 To TIMER_INTERVAL
                    System.Threading.Thread.Sleep(20)
                    If prgSequence.Value + Convert.ToInt32(StepVal) >= prgSequence.Maximum Then
                        Exit For
                    End If
                    m_StepValue = Convert.ToInt32(StepVal)
                    ' Delegateを介してプログレスバー値をセットする
                    Me.Invoke(New CallDelegate(AddressOf SetProgressValue))
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' プログレスバーmaxValueセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetProgressMaxValue()
        ' The bar's scale is m_ProcessingTime times PROGRESS_VALUE squared. For example, a
        ' processing time of 3 with PROGRESS_VALUE 10 would give Maximum 300. The worker calls
        ' this through Invoke before the write starts.
        prgSequence.Maximum = m_ProcessingTime * PROGRESS_VALUE * PROGRESS_VALUE
    End Sub

    ''' <summary>
    ''' プログレスバー初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetProgressValueInit()
        ' Resets and shows the bar. The worker's final wait loop ends when Visible turns False,
        ' which is how a cancel releases it.
        prgSequence.Value = 0
        prgSequence.Visible = True
    End Sub

    ''' <summary>
    ''' プログレスバーSet
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetProgressValue()
        ' Adds m_StepValue only when the result stays within Maximum; a step that would overshoot
        ' is dropped, not clamped. With Maximum 1000, Value 995 and step 10, the value stays 995,
        ' which is why callers top up with the exact remainder. The step travels in m_StepValue
        ' because the delegate takes no argument.
        If prgSequence.Value + m_StepValue <= prgSequence.Maximum Then
            prgSequence.Value = prgSequence.Value + m_StepValue
        End If
    End Sub
    ''' <summary>
    ''' プログレス中断・再開
    ''' </summary>
    ''' <param name="onOff"></param>
    ''' <remarks></remarks>
    Public Sub OnPauseProgress(ByVal onOff As Boolean) Implements DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface.IAction.OnPauseProgress
        ' The progress timer is created by the startByTimer methods, so this polls every 300 ms,
        ' at most TIMER_INTERVAL + 1 times, for it to exist. Resuming fires the callback at once
        ' and then every TIMER_INTERVAL milliseconds. Pausing passes -1, which stops the timer
        ' until the next Change.
        Dim cnt As Integer = 0
        While m_ProgressTimer Is Nothing
            cnt = cnt + 1
            System.Threading.Thread.Sleep(300)
            If cnt > TIMER_INTERVAL Then
                Exit While
            End If
        End While
        If (onOff) Then
            m_ProgressTimer.Change(0, TIMER_INTERVAL)
        Else
            m_ProgressTimer.Change(-1, -1)
        End If
    End Sub

    ''' <summary>
    ''' 読込進捗
    ''' </summary>
    ''' <param name="percent">0%～100%</param>
    ''' <remarks></remarks>
    Public Sub OnNextProgress(ByVal percent As Double) Implements DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface.IAction.OnNextProgress

        ' The cancel button is enabled once reported progress reaches 30 percent, only if the
        ' button is visible and not yet enabled in this run; the worker resets m_EnableCancelBtn
        ' at its start. The percent is then scaled to the bar: 45 percent of Maximum 1000 gives an
        ' m_NextProgressValue of 450, the ceiling that progressByTimer advances towards.
        If btnCancel_AcsD.Visible = True AndAlso _
           m_EnableCancelBtn = False AndAlso _
           percent >= 30 Then
            ' キャンセルボタン
            Me.Invoke(New CallDelegate(AddressOf EnableCancelBotton))
            ' キャンセルボタン（有効化済み）
            m_EnableCancelBtn = True
        End If

        ' 読込途中のセットするプログレスバー値
        m_NextProgressValue = Convert.ToInt32(prgSequence.Maximum * percent / 100)
    End Sub

    ''' <summary>
    ''' キャンセルボタンを有効化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnableCancelBotton()
        ' Reached through Invoke, because OnNextProgress runs off the UI thread.
        btnCancel_AcsD.Enabled = True
    End Sub

    ''' <summary>
    ''' キャンセルボタンを無効化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisableCancelBotton()
        ' Under local file management the button stays enabled after the write; otherwise it is
        ' disabled once WriteDeviceSetting returns.
        If m_DeviceManagementInfo.IsLocalFileManagement = False Then
            btnCancel_AcsD.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' 読込処理終了を設定する（MFPアクセス処理より呼び出し）
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub TaskEnd() Implements DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface.IAction.TaskEnd
        ' With this flag set, the next progressByTimer tick stops the timer and aborts the worker
        ' thread. The startByTimer methods also skip disposing the timer when they find it set.
        myTaskEnd = True
    End Sub

    ''' <summary>
    ''' プログレスバー操作
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <remarks></remarks>
    Private Sub progressByTimer(ByVal sender As Object)

        ' Each tick takes one of three paths. After a failed access it stops the timer and fills
        ' the bar; after TaskEnd or a cancel it stops the timer and aborts the worker thread;
        ' otherwise it nudges the bar forward. The error path is checked first, so it wins when
        ' both flags are set. Any exception ends the tick silently.
        Try
            If (m_MfpAccessIsErrorEnd = True) Then

                ' Timer停止処理
                Try
                    If m_ProgressTimer IsNot Nothing Then
                        m_ProgressTimer.Change(-1, -1)
                    End If
                Catch
                    ' If stopping the timer throws, the tick returns without animating.
                    Return
                End Try

                ' This is the same fill as waitProgress: with more than a tenth of Maximum left,
                ' the remainder is added in hundredths every 20 ms. If an Invoke throws, for
                ' example once the form is gone, the loop stops.
                Dim Value As Integer = prgSequence.Maximum - prgSequence.Value
                If Value > prgSequence.Maximum * 0.1 Then
                    Dim StepVal As Double = Value / 100
                    For cnt As Integer = 0 To TIMER_INTERVAL
                        System.Threading.Thread.Sleep(20)
                        If prgSequence.Value + Convert.ToInt32(StepVal) >= prgSequence.Maximum Then
                            Exit For
                        End If
                        m_StepValue = Convert.ToInt32(StepVal)
                        Try
                            ' Delegateを介してプログレスバー値をセットする
                            Me.Invoke(New CallDelegate(AddressOf SetProgressValue))
                        Catch
                            Exit For
                        End Try
                    Next
                    ' Any remainder left by the stepped loop is added in one step, so the bar ends
                    ' exactly at Maximum and the worker's final wait loop is released.
                    If prgSequence.Value < prgSequence.Maximum Then
                        m_StepValue = prgSequence.Maximum - prgSequence.Value
                        Me.Invoke(New CallDelegate(AddressOf SetProgressValue))
                    End If
                End If

            ElseIf (myTaskEnd) Then

                ' Timer停止処理
                Try
                    If m_ProgressTimer IsNot Nothing Then
                        m_ProgressTimer.Change(-1, -1)
                    End If
                Catch
                End Try
                ' The worker thread is aborted and joined, then the field is cleared. The
                ' ThreadAbortException and any other exception raised here are swallowed.
                If (myThread IsNot Nothing) Then
                    Try
                        myThread.Abort()
                        myThread.Join()
                        myThread = Nothing
                    Catch te As Threading.ThreadAbortException
                    Catch
                    End Try
                End If

                If myCancelEnd = True AndAlso Me.IsDisposed = False AndAlso Me.Disposing = False Then
                End If

            Else

                ' On a normal tick the bar advances by PROGRESS_VALUE while it is below both
                ' Maximum and the ceiling set by OnNextProgress, so it trails the reported
                ' percent. With PROGRESS_VALUE 10, Value 440 and a ceiling of 450, one more tick
                ' reaches 450 and the bar then waits.
                If prgSequence.Value < prgSequence.Maximum AndAlso prgSequence.Value < m_NextProgressValue Then
                    m_StepValue = PROGRESS_VALUE
                    ' Delegateを介してプログレスバー値をセットする
                    Try
                        Me.Invoke(New CallDelegate(AddressOf SetProgressValue))
                    Catch
                    End Try
                End If

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' MDIチャイルドの外観設定
    ''' </summary>
    ''' <param name="childForm">MDIチャイルド</param>
    ''' <remarks></remarks>
    Private Sub setMDIChidStyle(ByVal childForm As Form)
        ' Places an MDI child at 10,10 with a manual start position, a resizable border and all
        ' caption buttons.
        childForm.StartPosition = FormStartPosition.Manual
        childForm.Left = 10
        childForm.Top = 10
        childForm.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        childForm.ControlBox = True
        childForm.MaximizeBox = True
        childForm.MinimizeBox = True
    End Sub

    ''' <summary>
    ''' タイマー起動開始
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <remarks></remarks>
    Private Sub startByTimer(ByVal sender As Object)
        ' Timer停止
        m_StartTimer.Change(-1, -1)
        ' Thread生成（読込処理起動）
        myThread = New Threading.Thread(New Threading.ThreadStart(AddressOf MfpLoad1st_Worker))
        ' Thread起動
        myThread.Start()
        ' プログレスバー処理生成
        m_ProgressTimer = New System.Threading.Timer(AddressOf progressByTimer, Nothing, 300, m_TimerInterVal)
        ' プログレスバー処理スレッドへの利用権を解放
        myThread.Join()
        ' Join blocks this timer thread until MfpLoad1st_Worker ends; the start timer was stopped
        ' first so it cannot launch a second worker. If TaskEnd was never called, the flag is set
        ' here and the progress timer disposed. endLoad then runs on the UI thread.
        If myTaskEnd = False Then
            myTaskEnd = True
            ' Timer停止
            m_ProgressTimer.Dispose()
        End If
        Me.Invoke(New CallDelegate(AddressOf endLoad))
    End Sub

    ''' <summary>
    ''' タイマー起動開始(内部読込）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <remarks></remarks>
    Private Sub startByTimerReLoad(ByVal sender As Object)
        ' Timer停止
        m_StartTimer.Change(-1, -1)
        ' Thread生成（読込処理起動）
        myThread = New Threading.Thread(New Threading.ThreadStart(AddressOf MfpReLoad_Worker))
        ' Thread起動
        myThread.Start()
        ' プログレスバー処理生成
        m_ProgressTimer = New System.Threading.Timer(AddressOf progressByTimer, Nothing, 300, m_TimerInterVal)
        ' プログレスバー処理スレッドへの利用権を解放
        myThread.Join()
        ' Same sequence as startByTimer, but with MfpReLoad_Worker as the worker and endReLoad as
        ' the end routine.
        If myTaskEnd = False Then
            myTaskEnd = True
            ' Timer停止
            m_ProgressTimer.Dispose()
        End If
        Me.Invoke(New CallDelegate(AddressOf endReLoad))
    End Sub

    ''' <summary>
    ''' タイマー起動開始(端末書込）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <remarks></remarks>
    Private Sub startByTimerWrite(ByVal sender As Object)
        ' Same sequence again, with MfpWrite_Worker and endWrite. Here any exception, including
        ' one from Invoke after the form has closed, is swallowed.
        Try
            ' Timer停止
            m_StartTimer.Change(-1, -1)
            ' Thread生成（読込処理起動）
            myThread = New Threading.Thread(New Threading.ThreadStart(AddressOf MfpWrite_Worker))
            ' Thread起動
            myThread.Start()
            ' プログレスバー処理生成
            m_ProgressTimer = New System.Threading.Timer(AddressOf progressByTimer, Nothing, 300, m_TimerInterVal)
            ' プログレスバー処理スレッドへの利用権を解放
            myThread.Join()
            If myTaskEnd = False Then
                myTaskEnd = True
                ' Timer停止
                m_ProgressTimer.Dispose()
            End If
            Me.Invoke(New CallDelegate(AddressOf endWrite))
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Cancel ボタンクリックイベント（MFPアクセス処理用）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_AcsD_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Timer停止
        m_StartTimer.Change(-1, -1)
        ' キャンセルボタン
        btnCancel_AcsD.Enabled = False
        ' Runs on the UI thread, so controls are set directly. Without m_ParameterInfo the cancel
        ' is recorded in myCancelEnd; otherwise the Load button is re-enabled. Hiding the progress
        ' bar ends the worker's final wait loop.
        btnCancel_AcsD.Visible = False
        ' m_ErrorLevelクリア
        m_ErrorLevel = Nothing
        ' ロードボタンを無効から有効にする
        If (m_ParameterInfo Is Nothing) Then
            ' キャンセルボタン押下
            myCancelEnd = True
        Else
            btnLoad_AcsD.Enabled = True
        End If

        prgSequence.Visible = False

        ' The panel is unlocked and closing is allowed, then the result is recorded as a canceled
        ' load error. Setting myTaskEnd makes the next progressByTimer tick stop the timer and
        ' abort the worker.
        SetLock(True)
        CanClose = True

        m_Discription1 = Library.CResource.GetResource("Message_LoadError", "", "")
        m_ErrorLevel = DEF_LASTERRORLEVEL_ERROR
        myAccessStatus = SdkLibV719.ComSequence.CSdkSequence.ESDKLIBERROR.ESDKCANCELED

        If myTaskEnd = False Then
            myTaskEnd = True
        End If

    End Sub

    ''' <summary>
    ''' Menu　Disable for MFPアクセス
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setMenuDisable()
        ' Disables the file, edit, list, setting and authentication menus for the duration of a
        ' device access. Nothing in this method re-enables them.
        mnuLoadFromDevice.Enabled = False
        mnuWriteToDevice.Enabled = False
        mnuFileImport.Enabled = False
        mnuFileExport.Enabled = False
        mnuFileClose.Enabled = False
        mnuEditAdd.Enabled = False
        mnuEditModify.Enabled = False
        mnuEditRemove.Enabled = False
        ' V34
        mnuListColumnSetting.Enabled = False
        mnuEditCopy.Enabled = False
        mnuEditPaste.Enabled = False
        mnuEditSearch.Enabled = False
        mnuEditSetDefault.Enabled = False
        ' V602
        mnuSettingLimit.Enabled = False
        mnuClearCounter.Enabled = False
        '/// <V43>
        mnuAuthSetting.Enabled = False
        mnuAbbrSetting.Enabled = False
        mnuAuthRestore.Enabled = False
        '/// </V43>

        'V47
        mnuFileExportAll.Enabled = False
        mnuFileImportFromFileAll.Enabled = False

    End Sub

    ''' <summary>
    ''' ロック制御(Panelを使用可・不可にする）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetLock(ByVal isEnable As Boolean)
        ' True enables the main panel and False disables it together with its child controls.
        pnlMain.Enabled = isEnable
    End Sub

    ''' <summary>
    ''' リモートユーザーアシストへのエクスポート
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub mnuFileExportRtua_Click(sender As System.Object, e As System.EventArgs)
        ' Builds one Hashtable per user for the RTUA writer, from a copy of the user collection
        ' chosen by the selected tree node. Any node other than the VLAN user node uses the normal
        ' device data.
        Dim userList As New List(Of Hashtable)
        Dim userRecord As Hashtable
        Dim CollectionUser As CUserInfoCollection

        Select Case SelectedFunction()
            Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserType
                CollectionUser = m_DeviceInfo.DeviceData.Authentication.UserCollection.Copy
            Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserTypeVLAN
                CollectionUser = m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Copy
            Case Else
                CollectionUser = m_DeviceInfo.DeviceData.Authentication.UserCollection.Copy
        End Select

        ' Every record has UserName, CardType, BioType, CardId, BioData and BioData2, and
        ' ReferLevel is added only when the reference level setting's text is On. Biometric users
        ' get their two data strings and an empty CardId. All other users get their card data as
        ' CardId and empty biometric fields.
        For i As Integer = 0 To CollectionUser.Count - 1
            userRecord = New Hashtable
            userRecord.Add("UserName", CollectionUser(i).AuthUserSetting.UserName)
            userRecord.Add("CardType", CollectionUser(i).UserAuthData.CardType)
            userRecord.Add("BioType", CollectionUser(i).UserAuthData.BiometricAuthDeviceType)
            ''/// <V43>
            If CollectionUser(i).AuthUserSetting.ReferLicence.ReferLevelSetting.EnableReferLevel.ToString() = "On" Then
                userRecord.Add("ReferLevel", CollectionUser(i).AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel)
            End If
            ''/// </V43>
            Dim DataType As String = CollectionUser(i).UserAuthData.AuthDataType.ToString()
            Dim data As String = CollectionUser(i).UserAuthData.AuthData
            Dim data2 As String = CollectionUser(i).UserAuthData.AuthData2
            If DataType = "Biometric" Then
                userRecord.Add("BioData", data)
                userRecord.Add("BioData2", data2)
                userRecord.Add("CardId", "")
            Else
                ' For the three kinds flagged here, the card data goes through
                ' getCardDataErieFormat, so data that is not exactly 544 characters long is
                ' exported as an empty CardId.
                If CollectionUser(i).UserAuthData.IsFcfGeneral OrElse CollectionUser(i).UserAuthData.IsFcfCampus OrElse CollectionUser(i).UserAuthData.IsSsfc Then
                    data = getCardDataErieFormat(data)
                End If
                userRecord.Add("CardId", data)
                userRecord.Add("BioData", "")
                userRecord.Add("BioData2", "")
            End If
            userList.Add(userRecord)
        Next
        Dim writerRTUA As New DRADEVIO.bt.psa.v4.Library.RTUAFileLib.Controller.WriteFileController(userList)
        writerRTUA.Execute2()
    End Sub

    ''' <summary>
    ''' リモートユーザーアシストファイルのインポート
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuFileImportRtua_Click(sender As System.Object, e As System.EventArgs)
        ' Imports card IDs from an RTUA file. The device's configured card type selects the
        ' CardTypeDA passed to the reader, and an unlisted type leaves it at 0. The CardType set
        ' here is replaced for every imported row by the file's type column.
        Dim CardTypeDA As Integer = 0
        Dim CardType As String = ""
        Dim authMode As String = "CardAuth"

        Select Case m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
            Case "Felica"
                CardTypeDA = &H8
                CardType = "Felica"
            Case "Mifare"
                CardTypeDA = &H4
                CardType = "Mifare"
            Case "Hid"
                CardTypeDA = &H10
                CardType = "Hid"
            Case "HidIClass" ''//V63
                CardTypeDA = &H10
                CardType = "HidIClass"
            Case "FcfGeneral"  ''//V67
                CardTypeDA = &H100
                CardType = "FcfGeneral"
            Case "FcfCampus"
                CardTypeDA = &H100
                CardType = "FcfCampus"
            Case "Ssfc"
                CardTypeDA = &H100
                CardType = "Ssfc"
            Case "LegicPid"
                CardTypeDA = &H10
                CardType = "LegicPid"
            Case "MifarePid"
                CardTypeDA = &H10
                CardType = "MifarePid"
            Case "FelicaPrivate"
                CardTypeDA = &H10
                CardType = "FelicaPrivate"
            Case "Android"     ''//#2505/V64
                CardTypeDA = &H10
                CardType = "Android"
        End Select

        ' Only users whose EditFlag is ModifiedChanged, NoChange or Deleted are offered to the
        ' reader, keyed by user name, so a repeated name keeps the last user's data. When the
        ' device flags one of the three kinds, card data goes through getCardDataErieFormat first.
        Dim userList As New Hashtable
        For Each item As CUserInfo In m_DeviceInfo.DeviceData.Authentication.UserCollection
            If (item.EditFlag = EEditFlag.ModifiedChanged) OrElse (item.EditFlag = EEditFlag.NoChange) OrElse (item.EditFlag = EEditFlag.Deleted) Then
                If (m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                    m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                    m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc) Then
                    userList(item.AuthUserSetting.UserName) = getCardDataErieFormat(item.UserAuthData.AuthData)
                Else
                    userList(item.AuthUserSetting.UserName) = item.UserAuthData.AuthData
                End If
            End If
        Next
        ' The map is flattened into rows of name and data. With no users, the first dimension's
        ' upper bound is -1, which means zero rows.
        Dim tableList(userList.Count - 1, 1) As String
        Dim i As Integer = 0
        For Each key As String In userList.Keys
            tableList(i, 0) = key
            tableList(i, 1) = Convert.ToString(userList.Item(key))
            i += 1
        Next
        ' CardType and CardType2 of the device setting are passed as filters. A Nothing result
        ' ends the import with no change and no message.
        Dim filterCastType As String = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
        Dim filterCastTypeOpt As String = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2
        Dim readerRTUA As New DRADEVIO.bt.psa.v4.Library.RTUAFileLib.Controller.ReadFileController(tableList, CardTypeDA, filterCastType, filterCastTypeOpt)
        readerRTUA.Execute()
        Dim dataTable As String(,) = readerRTUA.GetResultArray
        If (dataTable Is Nothing) Then
            Exit Sub
        End If


        ' Maps each user name to its collection index over the same three edit flags, skipping
        ' Nothing or empty names. With duplicate names the later index wins.
        Dim userTree As New Hashtable
        For u As Integer = 0 To m_DeviceInfo.DeviceData.Authentication.UserCollection.Count - 1
            If (m_DeviceInfo.DeviceData.Authentication.UserCollection(u).EditFlag = EEditFlag.ModifiedChanged) OrElse (m_DeviceInfo.DeviceData.Authentication.UserCollection(u).EditFlag = EEditFlag.NoChange) OrElse (m_DeviceInfo.DeviceData.Authentication.UserCollection(u).EditFlag = EEditFlag.Deleted) Then
                Dim hashKey As String = m_DeviceInfo.DeviceData.Authentication.UserCollection(u).AuthUserSetting.UserName
                If (hashKey IsNot Nothing) AndAlso (Not "".Equals(hashKey)) Then
                    userTree(hashKey) = u
                End If
            End If
        Next

        Dim countRow As Integer = 0
        Dim errorMsg As String = ""

        ' The result is indexed column first: for row r, (0, r) holds the name, (1, r) the card ID
        ' and (2, r) a card type label. Three labels are translated to the type names used in the
        ' device data, and any other label is used as is.
        For row As Integer = 0 To dataTable.GetUpperBound(1)
            Dim userName As String = dataTable(0, row)
            Dim cardId As String = dataTable(1, row)
            Select Case dataTable(2, row)
                Case "TypeA"
                    CardType = "Mifare"
                Case "FeliCa"
                    CardType = "Felica"
                ''/#2505 2013/03/21 ----------------------------
                Case "HID(Prox)"
                    CardType = "Hid"
                Case Else
                    CardType = dataTable(2, row)
                ''/#2505 ---------------------------- /2013/03/21
            End Select
            ' Rows whose name matches no listed user are ignored. For the three converted kinds
            ' the card ID is turned into the DA form. Then data, type and the CardAuth method are
            ' written into the live collection before validation.
            If (userTree.ContainsKey(userName)) Then
                Dim rowNum As Integer = Convert.ToInt32(userTree.Item(userName))
                If (CardType = "FcfCampus") Then
                    cardId = getCampusCardDataDAFormat(cardId)
                ElseIf (CardType = "FcfGeneral") Then
                    cardId = getCardDataDAFormat(cardId)
                ElseIf (CardType = "Ssfc") Then
                    cardId = getSsfcCardDataDAFormat(cardId)
                End If
                m_DeviceInfo.DeviceData.Authentication.UserCollection(rowNum).UserAuthData.AuthData = cardId
                m_DeviceInfo.DeviceData.Authentication.UserCollection(rowNum).UserAuthData.CardType = CardType
                m_DeviceInfo.DeviceData.Authentication.UserCollection(rowNum).UserAuthData.DeviceAuthMethod = authMode
                Dim targetUser As CUserInfo = m_DeviceInfo.DeviceData.Authentication.UserCollection(rowNum)
                ' A user that fails Utility.CUser.Validator is marked ValidationError. A user that
                ' passes keeps ModifiedChanged, and any other flag, Deleted included, becomes
                ' NoChange.
                If Not Utility.CUser.Validator(targetUser, _
                                       m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                       m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                                       rowNum, m_DeviceInfo.DeviceData.Authentication.UserCollection, _
                                       m_DeviceInfo.DeviceData.Authentication.TrackCollection, _
                                       Utility.CUser.IsVisibleTrackSetting(m_DeviceInfo), _
                                       errorMsg, _
                                       m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) Then
                    m_DeviceInfo.DeviceData.Authentication.UserCollection(rowNum).EditFlag = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ValidationError
                Else
                    ''/V61
                    If (m_DeviceInfo.DeviceData.Authentication.UserCollection(rowNum).EditFlag <> EEditFlag.ModifiedChanged) Then
                        m_DeviceInfo.DeviceData.Authentication.UserCollection(rowNum).EditFlag = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NoChange
                    End If
                End If
                ' countRow counts matched rows rather than successful validations, so it also
                ' includes users marked ValidationError.
                countRow = countRow + 1
            End If
        Next


        ' The list view and tree are refreshed only when at least one row matched. No message is
        ' shown in either case.
        If countRow > 0 Then
            GUI.MdiChild.AbstractMfpView.ListViewUser(Me.GetTargetView())
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End If
    End Sub

    ''' <V67>
    ''' <summary>
    ''' 一般的なカードなカードデータをファイルをDA保存形式へ変換する
    ''' </summary>
    ''' <param name="originalData">変換対象元データ</param>
    ''' <returns>変換済みDAデータ</returns>
    ''' <remarks>DRADEVIO.bt.Library.UserAuth.CFcfGenericCardPlugin class call</remarks>
    Private Function getCardDataDAFormat(ByVal originalData As String) As String
        ' Delegates to the library; mnuFileImportRtua_Click stores the returned text as AuthData.
        Return DRADEVIO.bt.Library.UserAuth.CFcfGenericCardPlugin.GetGeneralCardDataDAFormat(originalData)
    End Function


    ''' <summary>
    ''' カードファイルからインポートしたキャンパスカード一般データをDA保存形式へ変換する
    ''' </summary>
    ''' <param name="originalData">対象元データ</param>
    ''' <returns>変換済みDA保存用データ</returns>
    ''' <remarks>DRADEVIO.bt.Library.UserAuth.CFcfCampusCardPlugin.GetCampusCardDataDAFormat class call</remarks>
    Private Function getCampusCardDataDAFormat(ByVal originalData As String) As String
        Return DRADEVIO.bt.Library.UserAuth.CFcfCampusCardPlugin.GetCampusCardDataDAFormat(originalData)
    End Function

    ''' <summary>
    ''' カードファイルからインポートしたSSFCカード一般データをDA保存形式へ変換する
    ''' </summary>
    ''' <param name="originalData">対象元データ</param>
    ''' <returns>変換済みDA保存用データ</returns>
    ''' <remarks>DRADEVIO.bt.Library.UserAuth.CSsfcCard.GetSsfcCardDataDAFormat class call</remarks>
    Private Function getSsfcCardDataDAFormat(ByVal originalData As String) As String
        Return DRADEVIO.bt.Library.UserAuth.CSsfcCard.GetSsfcCardDataDAFormat(originalData)
    End Function
    ''' </V67>

    ''' <summary>
    ''' Erieカードデータをファイルをtrak1保存形式へ変換する
    ''' </summary>
    ''' <param name="originalData">変換対象元データ</param>
    ''' <returns>変換済みデータ</returns>
    Private Function getCardDataErieFormat(ByVal originalData As String) As String
        ' Returns the input without its first 32 characters only when it is exactly 544 characters
        ' long, which leaves 512 characters. Any other length gives an empty string.
        Dim CardDataErieFormat As String = ""
        ''#2907/2013.12.25 ----------------------------
        If (originalData.Length = 544) Then
            CardDataErieFormat = originalData.Substring(32)
        End If
        ''. ----------------------------/#2907/2013.12.25
        Return CardDataErieFormat
    End Function

    '/// <summary>
    '/// プログレスバーのステータス更新
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub SetProgressStatus()
        ' Runs on the UI thread through OnNextDevice and shows the text left in myStatus.
        lblDeviceStatus.Text = myStatus
    End Sub

    ''' <summary>
    ''' プログレスバーのステータス後処理（ステータスをブランクにする）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetProgressStatusFinal()
        lblDeviceStatus.Text = ""
    End Sub

    '/// <summary>
    '/// 状態の更新
    '/// </summary>
    '/// <param name="sStatus"></param>
    '/// <remarks></remarks>
    Public Sub OnNextDevice(ByVal sStatus As String) Implements DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface.IAction.OnNextDevice
        ' Called off the UI thread. The text is held in myStatus because the delegate takes no
        ' argument, and Invoke waits for the label update.
        myStatus = sStatus
        Me.Invoke(New CallDelegate(AddressOf SetProgressStatus))
    End Sub

    ''/#2754 2014/01/07 -------------------------
    ''' <summary>
    ''' H10301ファイルインポート
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuFileImportFromH10301File_Click(sender As System.Object, e As System.EventArgs)
        ' Follows the same flow as the RTUA import, with its own card type mapping covering four
        ' device types. Any other type leaves CardTypeDA at 0 and CardType empty, and that
        ' CardType is what gets written to every matched user.
        Dim CardTypeDA As Integer = 0
        Dim CardType As String = ""
        Dim authMode As String = "CardAuth"

        Select Case m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
            Case "Felica"
                CardTypeDA = &H8
                CardType = "Felica"
            Case "Mifare"
                CardTypeDA = &H4
                CardType = "Mifare"
            Case "Hid"
                CardTypeDA = &H20
                CardType = "Hid"
            Case "HidIClass" ''//V63
                CardTypeDA = &H20
                CardType = "HidIClass"
        End Select

        ' The raw AuthData is offered without format conversion, for users with the same three
        ' edit flags.
        Dim userList As New Hashtable
        For Each item As CUserInfo In m_DeviceInfo.DeviceData.Authentication.UserCollection
            If (item.EditFlag = EEditFlag.ModifiedChanged) OrElse (item.EditFlag = EEditFlag.NoChange) OrElse (item.EditFlag = EEditFlag.Deleted) Then
                userList(item.AuthUserSetting.UserName) = item.UserAuthData.AuthData
            End If
        Next
        Dim tableList(userList.Count - 1, 1) As String
        Dim i As Integer = 0
        For Each key As String In userList.Keys
            tableList(i, 0) = key
            tableList(i, 1) = Convert.ToString(userList.Item(key))
            i += 1
        Next

        ' V510
        ' 引数にカードタイプ毎のデータ形式を追加
        Dim readerH10301 As New DRADEVIO.bt.psa.v4.Library.H10301Import.CWizardControl(tableList, CardTypeDA)
        ' The reader runs in its H10301 mode. A Nothing result ends the import with no message.
        readerH10301.Execute(DRADEVIO.bt.psa.v4.Library.H10301Import.Utility.CConst.HIDCardTypes.H10301)
        Dim dataTable As String(,) = readerH10301.GetResultArray
        If (dataTable Is Nothing) Then
            Exit Sub
        End If


        Dim userTree As New Hashtable
        For u As Integer = 0 To m_DeviceInfo.DeviceData.Authentication.UserCollection.Count - 1
            If (m_DeviceInfo.DeviceData.Authentication.UserCollection(u).EditFlag = EEditFlag.ModifiedChanged) OrElse (m_DeviceInfo.DeviceData.Authentication.UserCollection(u).EditFlag = EEditFlag.NoChange) OrElse (m_DeviceInfo.DeviceData.Authentication.UserCollection(u).EditFlag = EEditFlag.Deleted) Then
                Dim hashKey As String = m_DeviceInfo.DeviceData.Authentication.UserCollection(u).AuthUserSetting.UserName
                If (hashKey IsNot Nothing) AndAlso (Not "".Equals(hashKey)) Then
                    userTree(hashKey) = u
                End If
            End If
        Next

        Dim countRow As Integer = 0
        Dim errorMsg As String = ""

        For row As Integer = 0 To dataTable.GetUpperBound(1)
            Dim userName As String = dataTable(0, row)
            Dim cardId As String = dataTable(1, row)
            ' Matched rows take the device's CardType and the CardAuth method unchanged.
            ' Validation and flag handling are the same as in the RTUA import.
            If (userTree.ContainsKey(userName)) Then
                Dim rowNum As Integer = Convert.ToInt32(userTree.Item(userName))
                m_DeviceInfo.DeviceData.Authentication.UserCollection(rowNum).UserAuthData.AuthData = cardId
                m_DeviceInfo.DeviceData.Authentication.UserCollection(rowNum).UserAuthData.CardType = CardType
                m_DeviceInfo.DeviceData.Authentication.UserCollection(rowNum).UserAuthData.DeviceAuthMethod = authMode
                Dim targetUser As CUserInfo = m_DeviceInfo.DeviceData.Authentication.UserCollection(rowNum)
                If Not Utility.CUser.Validator(targetUser, _
                                       m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                       m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                                       rowNum, m_DeviceInfo.DeviceData.Authentication.UserCollection, _
                                       m_DeviceInfo.DeviceData.Authentication.TrackCollection, _
                                       Utility.CUser.IsVisibleTrackSetting(m_DeviceInfo), _
                                       errorMsg, _
                                       m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) Then
                    m_DeviceInfo.DeviceData.Authentication.UserCollection(rowNum).EditFlag = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ValidationError
                Else
                    ''/V61
                    If (m_DeviceInfo.DeviceData.Authentication.UserCollection(rowNum).EditFlag <> EEditFlag.ModifiedChanged) Then
                        m_DeviceInfo.DeviceData.Authentication.UserCollection(rowNum).EditFlag = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NoChange
                    End If
                End If
                countRow = countRow + 1
            End If
        Next


        ' The outcome is reported: either the updated count, which includes rows that failed
        ' validation, or a not-match error when no row matched a user.
        If countRow > 0 Then
            GUI.MdiChild.AbstractMfpView.ListViewUser(Me.GetTargetView())
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            m_MessageBox.ShowConfirmMessage("Message_ICCardFileImport_UpdateCount", New Object() {countRow})
        Else
            m_MessageBox.ShowErrorMsg("Message_ICCardFileImport_NotMatch", "")
        End If
    End Sub
    ''. ----------------------------/#2754 

End Class
End Namespace
