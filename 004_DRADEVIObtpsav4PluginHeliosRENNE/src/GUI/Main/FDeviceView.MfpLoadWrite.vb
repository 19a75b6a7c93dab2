' Runs the load, reload and write actions that move device settings between this form and a
' device. Each begin method stops any running worker thread, raises the edit-lock and access-start
' events, and arms a one-shot 300 ms timer. The workers build a CMfpLoadControl, fetch the device
' settings and pass UI steps through Invoke. They then leave their outcome in the shared fields
' m_ErrorLevel, m_ErrorMessage, m_Discription1, myAccessStatus and m_DeviceInfo. The matching end
' method reads those fields to fill m_AccessInfoBean, raises the access-end event, remaps panel
' keys when no HDD is reported and refreshes the views, so each worker must finish before its end
' method runs.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports DRADEVIO.bt.psda.Core.PluginAppInterface.pluginEvent

Namespace GUI.Main
	Partial Public Class FDeviceView
		Inherits System.Windows.Forms.Form
		Implements DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction, DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface.IAction

#Region " Define field "

#End Region

#Region " class method "

#Region " Load action "
        ''' <summary>
        ''' 1st loadアクションを完了するためのコードを記述します。
        ''' </summary>
        Private Sub endLoad()
            ' On success the access record gets status 0, and password settings may be pushed into
            ' the target device bean. On failure the else branch records myAccessStatus from the
            ' worker and skips the password step.
            If m_ErrorLevel = DEF_LASTERRORLEVEL_INFOMATION Then
                m_AccessInfoBean.SetValue("EndDatetime", Date.Now)
                m_AccessInfoBean.SetValue("Status", 0)
                m_AccessInfoBean.SetValue("Description1", m_Discription1)
                ' Any exception in the password step is caught here, so the access-end event below
                ' is still raised. An exception thrown partway means no DeviceInfoChanged event
                ' for this load.
                Try
                    'パスワード関連
                    If m_DeviceManagementInfo.IsLocalFileManagement = False Then
                        '比較してから設定する
                        If Not m_DeviceManagementInfo.Equals(bkDeviceManagementInfo) Then

                            ' Collects the name of each device property written in this pass, so a
                            ' single DeviceInfoChanged event reports all of them. For example, if
                            ' only the admin password differs from the backup, the list holds just
                            ' "AdministratorPassword".
                            Dim m_IsDeviceInfoNotifiered As Boolean = False
                            Dim m_NotifyPropertyNames As New Specialized.StringCollection()

                            '管理者パスワード
                            If m_DeviceManagementInfo.AdminInfo.SavePassword Then
                                ' This block is entered only while SavePassword is True, so the
                                ' flag is written only when the backup held False. If saving was
                                ' turned off, nothing is written to the device here.
                                If Not m_DeviceManagementInfo.AdminInfo.SavePassword.Equals(bkDeviceManagementInfo.AdminInfo.SavePassword) Then
                                    m_TargetDevice.SetValue("IsAdminPasswordSaved", m_DeviceManagementInfo.AdminInfo.SavePassword)
                                    m_NotifyPropertyNames.Add("IsAdminPasswordSaved")
                                    m_IsDeviceInfoNotifiered = True
                                End If
                                ' The password is compared on its own, so a changed password is
                                ' written even when the save flag did not change. If Password is
                                ' Nothing, Equals throws and the catch at the Try above ends the
                                ' whole password step.
                                If Not m_DeviceManagementInfo.AdminInfo.Password.Equals(bkDeviceManagementInfo.AdminInfo.Password) Then
                                    m_TargetDevice.SetValue("AdministratorPassword", m_DeviceManagementInfo.AdminInfo.Password)
                                    m_NotifyPropertyNames.Add("AdministratorPassword")
                                    m_IsDeviceInfoNotifiered = True
                                End If
                            End If

                            '開局パスワード
                            If m_DeviceManagementInfo.OpenApiInfo.SaveOpenApiUserPassword Then
                                ' OpenAPI values live in a nested bean of the target device. Its
                                ' changed names are reported with an "OpenAPI." prefix to show the
                                ' path inside the device bean.
                                Dim OpenApiInfo As bt.psda.Core.DataContainer.BeanDefine.Bean = m_TargetDevice.GetValueAsBean("OpenAPI")
                                If Not m_DeviceManagementInfo.OpenApiInfo.SaveOpenApiUserPassword.Equals(bkDeviceManagementInfo.OpenApiInfo.SaveOpenApiUserPassword) Then
                                    OpenApiInfo.SetValue("IsOpenApiPasswordSaved", m_DeviceManagementInfo.OpenApiInfo.SaveOpenApiUserPassword)
                                    m_NotifyPropertyNames.Add("OpenAPI.IsOpenApiPasswordSaved")
                                    m_IsDeviceInfoNotifiered = True
                                End If
                                ' The login name and password are each compared with the backup on
                                ' their own, as with the admin password. This happens only while
                                ' SaveOpenApiUserPassword is True.
                                If Not m_DeviceManagementInfo.OpenApiInfo.OpenApiUserName.Equals(bkDeviceManagementInfo.OpenApiInfo.OpenApiUserName) Then
                                    OpenApiInfo.SetValue("OpenApiLoginName", m_DeviceManagementInfo.OpenApiInfo.OpenApiUserName)
                                    m_NotifyPropertyNames.Add("OpenAPI.OpenApiLoginName")
                                    m_IsDeviceInfoNotifiered = True
                                End If
                                If Not m_DeviceManagementInfo.OpenApiInfo.OpenApiPassword.Equals(bkDeviceManagementInfo.OpenApiInfo.OpenApiPassword) Then
                                    OpenApiInfo.SetValue("OpenApiPassword", m_DeviceManagementInfo.OpenApiInfo.OpenApiPassword)
                                    m_NotifyPropertyNames.Add("OpenAPI.OpenApiPassword")
                                    m_IsDeviceInfoNotifiered = True
                                End If
                            End If

                            'パスワードの変更があるかどうか
                            If m_IsDeviceInfoNotifiered Then
                                ' The event carries the target device bean together with the
                                ' collected property names. It is raised once, and only when at
                                ' least one value was written.
                                Dim eventArgs As bt.psda.Core.PluginAppInterface.pluginEvent.DeviceInfoChangedEventArgs = _
                                    New bt.psda.Core.PluginAppInterface.pluginEvent.DeviceInfoChangedEventArgs(Me.m_TargetDevice, m_NotifyPropertyNames)

                                RaiseEvent OnDeviceInfoChanged(Me, eventArgs)
                            End If
                        End If
                    End If

                Catch

                End Try
            Else
                ' The failure path stores myAccessStatus, which the worker set to -1 or to the
                ' numeric SDK error, so listeners can tell the cause apart.
                m_AccessInfoBean.SetValue("EndDatetime", Date.Now)
                m_AccessInfoBean.SetValue("Status", myAccessStatus)
                m_AccessInfoBean.SetValue("Description1", m_Discription1)
            End If

            ' Raised on both paths with IsEnd = True, pairing with the start event that was raised
            ' with IsEnd = False.
            Dim end_e As DeviceAccessEventArgs = New DeviceAccessEventArgs(m_AccessInfoBean)
            end_e.IsEnd = True
            RaiseEvent OnAccess(Me, end_e)

            ' Any exception while restoring the UI drops into the catch, which closes the form
            ' instead of leaving it half refreshed.
            Try
                Me.prgSequence.Visible = False
                Me.CanClose = True
                ' Pairs with the SetLock(False) call made when an action begins.
                SetLock(True)
                '管理者画面情報の再設定
                If DoAdminSetting() Then
                    ' When the HDD Installed text equals "False" in any letter case (both sides
                    ' are upper-cased, so "false" and "FALSE" match), any of the first five soft
                    ' keys set to "Box" or "VoiceGuidance" becomes "Menu". The loop always visits
                    ' indexes 0 to 4.
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList.Count > 0 Then
                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper.Equals(System.Boolean.FalseString.ToUpper) Then
                            For i As Integer = 0 To 4
                                If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(i).Key.Equals("Box") _
                                    Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(i).Key.Equals("VoiceGuidance")) Then
                                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(i).Key = "Menu"
                                End If
                            Next
                        End If
                    End If
                    ' Applies the same HDD test to the four application keys. Each key set to
                    ' "Box" or "VoiceGuidance" is replaced by "Menu", and every other value is
                    ' left as it is.
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper.Equals(System.Boolean.FalseString.ToUpper) Then
                        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key1.Equals("Box") _
                            Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key1.Equals("VoiceGuidance")) Then
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key1 = "Menu"
                        End If
                        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key2.Equals("Box") _
                            Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key2.Equals("VoiceGuidance")) Then
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key2 = "Menu"
                        End If
                        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key3.Equals("Box") _
                            Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key3.Equals("VoiceGuidance")) Then
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key3 = "Menu"
                        End If
                        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key4.Equals("Box") _
                            Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key4.Equals("VoiceGuidance")) Then
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key4 = "Menu"
                        End If
                    End If
                End If
                ' A successful load keeps the form open and builds its views. A failed load closes
                ' the form.
                If m_ErrorLevel = DEF_LASTERRORLEVEL_INFOMATION Then
                    Me.btnLoad_AcsD.Enabled = True
                    Me.btnCancel_AcsD.Enabled = False
                    Me.btnCancel_AcsD.Visible = False

                    Try
                        ' SysObjectId is copied before the parameters are created. CreateParameter
                        ' runs before the tree refresh and before ButtonsEnabled. Any exception
                        ' here is caught and the form stays open.
                        m_DeviceInfo.SysObjectId = m_DeviceManagementInfo.SysObjectId
                        CreateParameter()
                        FormRefrash(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceInfoRootType)
                        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
                        AbstractMfpView.ButtonsEnabled(Me.GetTargetView(), Me.SelectedFunction())
                    Catch

                    End Try
                Else
                    ' The disposal checks keep Close from being called on a form that is already
                    ' disposed or being disposed.
                    If Not Me.IsDisposed AndAlso Not Me.Disposing Then
                        Me.Close()
                    End If
                End If
            Catch
                If Not Me.IsDisposed AndAlso Not Me.Disposing Then
                    Me.Close()
                End If
            End Try


        End Sub

        ''' <summary>
        ''' Reloadアクションを開始するためのコードを記述します。
        ''' </summary>
        Private Sub beginReLoad()
            ' Any worker still alive from an earlier action is aborted first, so two workers never
            ' write the shared result fields at once. Exceptions from the abort are caught and
            ' ignored.
            Try
                If myThread IsNot Nothing AndAlso myThread.IsAlive Then
                    myThread.Abort()
                    myThread = Nothing
                End If
            Catch ex As System.Threading.ThreadAbortException
            Catch ex As Exception
            End Try
            ' Clears the cancel flag and forbids closing the form until endReLoad sets CanClose
            ' back to True.
            myCancelEnd = False
            Me.CanClose = False
            SetLock(False)

            '編集ロック
            Dim lock_e As EditLockEventArgs = New EditLockEventArgs(m_TargetDevice.GetValueAsString("Key"), _
                                                             m_PluginID, m_ExtensionID, m_ActionID, False)
            ' Listeners receive the device Key, the plugin, extension and action IDs, and False.
            RaiseEvent OnDeviceInfoEditLock(Me, lock_e)

            ' The start time is stamped before the start event, so listeners see it in the bean.
            ' The end methods later add EndDatetime to the same bean.
            m_AccessInfoBean.SetValue("StartDatetime", Date.Now)
            Dim start_e As DeviceAccessEventArgs = New DeviceAccessEventArgs(m_AccessInfoBean)
            start_e.IsEnd = False
            RaiseEvent OnAccess(Me, start_e)

            ' Clears the task-end flag and the error-end flag before the worker starts, so nothing
            ' left over from an earlier action is read.
            myTaskEnd = False
            m_MfpAccessIsErrorEnd = False
            ' A due time of 300 ms with period -1 (Timeout.Infinite) fires startByTimerReLoad once
            ' on a thread-pool thread. Keeping the timer in m_StartTimer keeps it referenced until
            ' it fires.
            m_StartTimer = New System.Threading.Timer(New System.Threading.TimerCallback(AddressOf startByTimerReLoad), Nothing, 300, -1)
        End Sub

        ''' <summary>
        ''' Writeアクションを開始するためのコードを記述します。
        ''' </summary>
        Private Sub beginWrite()
            ' Same steps as beginReLoad, except the start event is wrapped in a Try and the box
            ' auto-create options are read before the timer is armed.
            Try
                If myThread IsNot Nothing AndAlso myThread.IsAlive Then
                    myThread.Abort()
                    myThread = Nothing
                End If
            Catch ex As System.Threading.ThreadAbortException
            Catch ex As Exception
            End Try
            myCancelEnd = False
            Me.CanClose = False
            SetLock(False)

            '編集ロック
            Dim lock_e As EditLockEventArgs = New EditLockEventArgs(m_TargetDevice.GetValueAsString("Key"), _
                                                             m_PluginID, m_ExtensionID, m_ActionID, False)
            RaiseEvent OnDeviceInfoEditLock(Me, lock_e)

            Try
                m_AccessInfoBean.SetValue("StartDatetime", Date.Now)
                Dim start_e As DeviceAccessEventArgs = New DeviceAccessEventArgs(m_AccessInfoBean)
                start_e.IsEnd = False
                RaiseEvent OnAccess(Me, start_e)
            Catch
            End Try

            'ボックス自動作成オプション
            Try
                ' Reads the box auto-create setting from the plugin's application options for use
                ' during the write.
                Dim appOption As bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption = m_HeliosRENNEVOPh21MRPlugin.AppOptionInfo
                If appOption.BoxCreateOption = bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption.EBoxCreateOption.AutoCreate Then
                    m_autoCreate = True
                    ' UserID sets m_boxNameToUserName to False and UserName sets it to True. Any
                    ' other BoxName value leaves the flag as an earlier write left it.
                    If appOption.BoxName = bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption.EBoxName.UserID Then
                        m_boxNameToUserName = False
                    ElseIf appOption.BoxName = bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption.EBoxName.UserName Then
                        m_boxNameToUserName = True
                    End If
                Else
                    m_autoCreate = False
                End If
            Catch
                ' If the options cannot be read, auto-create is turned off so the write still goes
                ' ahead.
                m_autoCreate = False
            End Try

            myTaskEnd = False
            m_MfpAccessIsErrorEnd = False
            ' Arms a one-shot timer for startByTimerWrite with the same 300 ms delay.
            m_StartTimer = New System.Threading.Timer(New System.Threading.TimerCallback(AddressOf startByTimerWrite), Nothing, 300, -1)
        End Sub

        ''' <summary>
        ''' 対象の機能種別を取得/設定します。
        ''' </summary>
        Private Property TargetFunction() As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType
            Get
                ' endReLoad and endWrite pass this value to FormRefrash, so it decides which page
                ' those methods refresh.
                Return myTargetFunction
            End Get
            Set(ByVal value As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType)
                myTargetFunction = value
            End Set
        End Property

        ''' <summary>
        ''' フォームを閉じても良いかフラグの取得/設定します。
        ''' </summary>
        Public Property CanClose() As Boolean Implements bt.psda.Core.PluginAppInterface.pluginInterface.IAction.CanClose
            Get
                ' Implements IAction.CanClose. The begin methods set it to False, and every end
                ' method sets it back to True, including its catch paths.
                Return myCanClose
            End Get
            Set(ByVal value As Boolean)
                myCanClose = value
            End Set
        End Property

        ''' <summary>
        ''' Reloadアクションを完了するためのコードを記述します。
        ''' </summary>
        Private Sub endReLoad()
            ' The end time is stamped before the branch, so it is set whatever the outcome.
            ' Description1 is written on both paths.
            m_AccessInfoBean.SetValue("EndDatetime", Date.Now)
            If m_ErrorLevel = DEF_LASTERRORLEVEL_INFOMATION Then
                m_AccessInfoBean.SetValue("Status", 0)
                m_AccessInfoBean.SetValue("Description1", m_Discription1)
            Else
                m_AccessInfoBean.SetValue("Status", myAccessStatus)
                m_AccessInfoBean.SetValue("Description1", m_Discription1)
            End If

            Dim end_e As DeviceAccessEventArgs = New DeviceAccessEventArgs(m_AccessInfoBean)
            end_e.IsEnd = True
            RaiseEvent OnAccess(Me, end_e)


            Try
                ' On a failed reload the worker leaves m_DeviceInfo as it was, so the steps below
                ' work on the data loaded earlier.
                m_DeviceInfo.SysObjectId = m_DeviceManagementInfo.SysObjectId

                Me.btnLoad_AcsD.Enabled = True
                Me.btnCancel_AcsD.Enabled = False
                Me.btnCancel_AcsD.Visible = False

                ' Matches the SetLock(False) call in beginReLoad.
                SetLock(True)

                '管理者画面情報の再設定
                If DoAdminSetting() Then
                    '設定最終化前
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper.Equals(System.Boolean.FalseString.ToUpper) Then
                        ' Performs the same soft-key remap as endLoad. Here it is gated only by
                        ' the HDD test and DoAdminSetting.
                        For i As Integer = 0 To 4
                            If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(i).Key.Equals("Box") _
                                Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(i).Key.Equals("VoiceGuidance")) Then
                                m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(i).Key = "Menu"
                            End If
                        Next
                    End If
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper.Equals(System.Boolean.FalseString.ToUpper) Then
                        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key1.Equals("Box") _
                            Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key1.Equals("VoiceGuidance")) Then
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key1 = "Menu"
                        End If
                        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key2.Equals("Box") _
                            Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key2.Equals("VoiceGuidance")) Then
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key2 = "Menu"
                        End If
                        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key3.Equals("Box") _
                            Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key3.Equals("VoiceGuidance")) Then
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key3 = "Menu"
                        End If
                        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key4.Equals("Box") _
                            Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key4.Equals("VoiceGuidance")) Then
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key4 = "Menu"
                        End If
                    End If
                End If

                ' initDefines runs after the key remap and before the admin validator and the
                ' column rebuild.
                initDefines()

                '管理者画面情報チェック
                If DoAdminSetting() Then
                    ' Validates every admin setting, using the AdminAll node type, against the
                    ' newly loaded device data.
                    DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CAdmin.AllValidator(m_DeviceInfo.DeviceData.DeviceAdminSetting, m_ParameterInfo, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll, m_DeviceInfo)
                End If
                ' When DoAuthSetting is true, IsTrackTypePassword runs the password check for the
                ' track type.
                If DoAuthSetting() Then
                    'Trackタイプ　Passwordチェック
                    Me.IsTrackTypePassword()
                End If
                'ListViewのカラム情報作成
                Dim wTrackListColumn As CListView.CListColumnCollection = m_ParameterInfo.TrackListColumn
                ' The existing column collections are saved before CreateListColumn and put back
                ' afterwards. This keeps the current track and user column layouts across the
                ' rebuild.
                Dim wUserListColumn As CListView.CListColumnCollection = m_ParameterInfo.UserListColumn
                m_ParameterInfo.CreateListColumn(m_DeviceInfo)
                m_ParameterInfo.TrackListColumn = wTrackListColumn
                m_ParameterInfo.UserListColumn = wUserListColumn
                ' The freshly loaded data matches the device, so the write button starts disabled.
                m_ParameterInfo.SetEnabledWriteButton(False)

                ''デバイス管理情報変更があった場合は、各ページに反映する
                FormRefrash(TargetFunction)
                ' Rebuilds the function tree from m_DeviceInfo once the page for TargetFunction
                ' has been refreshed.
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
                ' Clears the delete flag once the refresh is done.
                m_ParameterInfo.UserTrackBoxDeleteON = False
                Me.prgSequence.Visible = False
                ' Marks the end of the action, so the form may close again.
                Me.CanClose = True


                ' Forces a collection of every generation, from 0 up to GC.MaxGeneration, after
                ' the refresh.
                Dim gen As Integer
                For gen = 0 To GC.MaxGeneration
                    GC.Collect(gen)
                Next

            Catch
                ' Even when the refresh fails, the progress bar is hidden and closing is allowed
                ' again, so the form is not left locked.
                Me.prgSequence.Visible = False
                Me.CanClose = True
            End Try

        End Sub

        ''' <summary>
        ''' Writeアクションを完了するためのコードを記述します。
        ''' </summary>
        Private Sub endWrite()
            ' Fills the access record the same way endReLoad does, using the outcome left by the
            ' write worker.
            m_AccessInfoBean.SetValue("EndDatetime", Date.Now)
            If m_ErrorLevel = DEF_LASTERRORLEVEL_INFOMATION Then
                m_AccessInfoBean.SetValue("Status", 0)
                m_AccessInfoBean.SetValue("Description1", m_Discription1)
            Else
                m_AccessInfoBean.SetValue("Status", myAccessStatus)
                m_AccessInfoBean.SetValue("Description1", m_Discription1)
            End If

            Dim end_e As DeviceAccessEventArgs = New DeviceAccessEventArgs(m_AccessInfoBean)
            end_e.IsEnd = True
            RaiseEvent OnAccess(Me, end_e)

            ' The UI steps sit in a Try. Its catch hides the progress bar and allows closing.
            Try
                Me.btnLoad_AcsD.Enabled = True
                Me.btnCancel_AcsD.Enabled = False
                Me.btnCancel_AcsD.Visible = False

                ' Matches the SetLock(False) call in beginWrite.
                SetLock(True)


                '設定最終化前
                If DoAdminSetting() Then
                    ' Performs the same HDD-gated key remap as the load and reload paths.
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper.Equals(System.Boolean.FalseString.ToUpper) Then
                        For i As Integer = 0 To 4
                            If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(i).Key.Equals("Box") _
                                Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(i).Key.Equals("VoiceGuidance")) Then
                                m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(i).Key = "Menu"
                            End If
                        Next
                    End If
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper.Equals(System.Boolean.FalseString.ToUpper) Then
                        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key1.Equals("Box") _
                            Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key1.Equals("VoiceGuidance")) Then
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key1 = "Menu"
                        End If
                        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key2.Equals("Box") _
                            Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key2.Equals("VoiceGuidance")) Then
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key2 = "Menu"
                        End If
                        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key3.Equals("Box") _
                            Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key3.Equals("VoiceGuidance")) Then
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key3 = "Menu"
                        End If
                        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key4.Equals("Box") _
                            Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key4.Equals("VoiceGuidance")) Then
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key4 = "Menu"
                        End If
                    End If
                End If

                '入力チェック管理者画面
                If m_ErrorLevel = DEF_LASTERRORLEVEL_INFOMATION Then
                    ' Validation, the column rebuild and the completion message run only after a
                    ' successful write.
                    If DoAdminSetting() Then
                        DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CAdmin.AllValidator(m_DeviceInfo.DeviceData.DeviceAdminSetting, m_ParameterInfo, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll, m_DeviceInfo)
                    End If
                    'ParameterInfoにカラム情報を書き戻す
                    Dim wUserVLANListColumn As CListView.CListColumnCollection = m_ParameterInfo.UserVLANListColumn
                    Dim wTrackListColumn As CListView.CListColumnCollection = m_ParameterInfo.TrackListColumn
                    Dim wSysIDListColumn As CListView.CListColumnCollection = m_ParameterInfo.UserListColumn
                    'ListViewのカラム情報作成
                    m_ParameterInfo.CreateListColumn(m_DeviceInfo)
                    m_ParameterInfo.TrackListColumn = wTrackListColumn
                    m_ParameterInfo.UserListColumn = wSysIDListColumn
                    m_ParameterInfo.UserVLANListColumn = wUserVLANListColumn
                    ' After a successful write the data matches the device, so the write button is
                    ' turned off.
                    m_ParameterInfo.SetEnabledWriteButton(False)
                    ''デバイス管理情報変更があった場合は、各ページに反映する
                    FormRefrash(TargetFunction)
                    m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
                    ' Shows the write-complete message only after the tree has been refreshed.
                    m_MessageBox.ShowUpdateConfirmMsg("Message_WriteComplete")
                    '終了時最終化確認メッセージは別の場所で行うため、ここではフラグをリセットするのみ
                    m_ParameterInfo.UserTrackBoxDeleteON = False
                Else
                    ' After a failed write the button is turned back on, so the user can retry
                    ' with the same edits.
                    m_ParameterInfo.SetEnabledWriteButton(True)
                End If
                Me.prgSequence.Visible = False
                Me.CanClose = True

                ' Forces a collection of every generation, as at the end of a reload.
                Dim gen As Integer
                For gen = 0 To GC.MaxGeneration
                    GC.Collect(gen)
                Next

            Catch
                ' Even when a UI step throws, the progress bar is hidden and closing is allowed
                ' again.
                Me.prgSequence.Visible = False
                Me.CanClose = True
            End Try
        End Sub
#End Region

#Region " MFP load/write "
        ''' <summary>
        ''' MFPアクセスタスクを行う処理を記述します。
        ''' </summary>
        ''' <remarks>デバイス情報取得</remarks>
        Private Sub MfpLoad1st_Worker()

            Try
                ' Gives this worker thread the form's UI culture, so resources looked up here use
                ' the chosen language.
                Threading.Thread.CurrentThread.CurrentUICulture = myCulture
            Catch
            End Try
            ' Starts as OK and is overwritten only when the load fails.
            myAccessStatus = bt.psa.v4.SdkLibV719.ComSequence.CSdkSequence.ESDKLIBERROR.SDKLIB_OK
            Dim sequence As CMfpLoadControl
            ' The last argument is False here, while the reload worker passes True.
            sequence = New CMfpLoadControl(m_DeviceManagementInfo, m_HeliosRENNEVOPh21MRPlugin.DataFolderPath, m_LogFolderPath, m_HeliosRENNEVOPh21MRPlugin.HelpFolderPath, m_HeliosRENNEVOPh21MRPlugin, Me, False)

            myTaskEnd = False
            ' Turns off the cancel flag at the start of the load.
            m_EnableCancelBtn = False

            ' These form steps go through Invoke, so they run on the form's thread and the worker
            ' waits for each one.
            Invoke(New CallDelegate(AddressOf SetProgressMaxValue))
            Invoke(New CallDelegate(AddressOf setMenuDisable))

            m_MfpAccessIsErrorEnd = False

            Try
                ' An exception during the load is turned into Nothing, which the check below
                ' treats as an error.
                m_DeviceInfo = sequence.LoadDeviceSetting()

            Catch
                m_DeviceInfo = Nothing
            End Try

            ' Runs DisableCancelBotton through Invoke once the load call has returned.
            Invoke(New CallDelegate(AddressOf DisableCancelBotton))

            '機種別情報ファイル取得エラー処理
            If m_DeviceInfo Is Nothing OrElse sequence.LastError <> bt.psa.v4.SdkLibV719.ComSequence.CSdkSequence.ESDKLIBERROR.SDKLIB_OK Then

                m_ErrorLevel = DEF_LASTERRORLEVEL_ERROR
                m_ErrorMessage = sequence.LastError.ToString
                m_MfpAccessIsErrorEnd = True

                m_Discription1 = CResource.GetResource("Message_LoadError", "", "")

                ' SDKLIB_ERR_NOTCONNECTED is recorded as -1, and any other error as its numeric
                ' code. For example, a cancel is stored as CInt of SDKLIB_ERR_CANCELED.
                If sequence.LastError = bt.psa.v4.SdkLibV719.ComSequence.CSdkSequence.ESDKLIBERROR.SDKLIB_ERR_NOTCONNECTED Then 'Liteオプション未導入
                    myAccessStatus = -1
                Else
                    myAccessStatus = CInt(sequence.LastError)
                End If
            Else

                '各ページに自情報をリフレッシュ
                m_ErrorLevel = DEF_LASTERRORLEVEL_INFOMATION
                ' Success clears the error text and description, which endLoad then writes into
                ' the access record.
                m_ErrorMessage = ""
                m_Discription1 = ""
                'success,管理情報
                m_DeviceManagementInfo = sequence.DeviceManagementInfo
            End If

            ' Polls every 1 ms until the progress bar reaches its maximum or is hidden, giving up
            ' after 30 seconds, so the worker never waits longer than that.
            Dim st As DateTime = Date.Now, ed As DateTime, tm As New TimeSpan(0, 0, 30)
            While Me.prgSequence.Value < Me.prgSequence.Maximum
                System.Threading.Thread.Sleep(1)
                ed = Date.Now
                If ed.Subtract(st) > tm OrElse Me.prgSequence.Visible = False Then Exit While
            End While
        End Sub

        ''' <summary>
        ''' MFPアクセスタスクを行う処理を記述します。
        ''' </summary>
        Private Sub MfpReLoad_Worker()

            Try
                ' Gives this worker thread the form's UI culture, as the first-load worker does.
                Threading.Thread.CurrentThread.CurrentUICulture = myCulture
            Catch
            End Try

            ' Starts as OK and is overwritten only when no device data comes back.
            myAccessStatus = bt.psa.v4.SdkLibV719.ComSequence.CSdkSequence.ESDKLIBERROR.SDKLIB_OK
            Dim error_flg As Boolean = True

            '本体読込 2.0 ------------------------------------------
            Dim sequence As CMfpLoadControl
            ' Same setup as the first load, except the last argument is True.
            sequence = New CMfpLoadControl(m_DeviceManagementInfo, m_HeliosRENNEVOPh21MRPlugin.DataFolderPath, m_LogFolderPath, m_HeliosRENNEVOPh21MRPlugin.HelpFolderPath, Me.m_HeliosRENNEVOPh21MRPlugin, Me, True)

            m_EnableCancelBtn = False

            Invoke(New CallDelegate(AddressOf SetProgressMaxValue))
            ' Also resets the progress value, which the first-load worker does not do.
            Invoke(New CallDelegate(AddressOf SetProgressValueInit))

            Invoke(New CallDelegate(AddressOf setMenuDisable))

            ' Unlike the first load, there is no Try around this call, so an exception here leaves
            ' the worker.
            Dim l_DeviceInfo As bt.psa.v4.DataObjectV719.CDevice = sequence.LoadDeviceSetting()

            Invoke(New CallDelegate(AddressOf DisableCancelBotton))


            '機種別情報ファイル取得エラー処理
            If l_DeviceInfo Is Nothing Then
                error_flg = False
                m_MfpAccessIsErrorEnd = True

                '' デバイス無応答エラー、Securityバージョンエラー時
                Select Case sequence.LastError
                    '' 正常終了
                    Case bt.psa.v4.SdkLibV719.ComSequence.CSdkSequence.ESDKLIBERROR.SDKLIB_OK
                        '' ユーザキャンセル
                    Case bt.psa.v4.SdkLibV719.ComSequence.CSdkSequence.ESDKLIBERROR.SDKLIB_ERR_CANCELED
                        '' デバイス無応答エラー
                    Case Else
                        m_MessageBox.ShowErrorMsgEx(Me, "Message_LoadError", sequence.LogFile)
                End Select
                'エラーメッセージ
                m_Discription1 = CResource.GetResource("Message_LoadError", "", "")

                'ViewにはError Messageをセットする
                m_ErrorMessage = sequence.LastError.ToString

                m_ErrorLevel = DEF_LASTERRORLEVEL_ERROR
                ' The error code is stored as the access status that endReLoad writes.
                myAccessStatus = sequence.LastError
                ' Leaving here skips the progress wait and keeps the earlier m_DeviceInfo.
                Exit Sub

            End If
            If error_flg = True Then

                'XML-Domをメンバーに移し変え
                m_DeviceInfo = l_DeviceInfo

                '最終アクセス日時をコネクションマネージャーに伝える
                m_HeliosRENNEVOPh21MRPlugin.NotifyLastAccessDate(m_DeviceManagementInfo)

                m_Discription1 = ""
                m_ErrorMessage = ""
                m_ErrorLevel = DEF_LASTERRORLEVEL_INFOMATION
            End If

            ' Uses the same bounded wait as the first load: it stops when the bar reaches its
            ' maximum, when the bar is hidden, or after 30 seconds.
            Dim st As DateTime = Date.Now, ed As DateTime, tm As New TimeSpan(0, 0, 30)
            While Me.prgSequence.Value < Me.prgSequence.Maximum
                System.Threading.Thread.Sleep(1)
                ed = Date.Now
                If ed.Subtract(st) > tm OrElse Me.prgSequence.Visible = False Then Exit While
            End While

        End Sub

#End Region

#End Region

    End Class
End Namespace
