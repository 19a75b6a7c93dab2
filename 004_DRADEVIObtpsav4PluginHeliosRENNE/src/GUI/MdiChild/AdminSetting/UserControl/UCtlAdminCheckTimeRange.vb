' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AdminSetting.UserControl
    ''' <summary>
    ''' Edits an on/off time range behind an enable checkbox. It serves lunch time, weekly timer and
    ''' learning timer settings through the SetData, GetData and CreateValueList overloads.
    ''' </summary>
    Public Class UCtlAdminCheckTimeRange
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Private myDisableValue As String
        Private myParameterInfo As CParameterInfo
        Private myDispSpread As CConst.DoDispValueOnSpread
        ''' <summary>
        ''' Holds the checkbox state passed to SetData. GetData reports this value instead of the
        ''' checkbox while the whole control is disabled.
        ''' </summary>
        Private myCheckInit As Boolean
        ''' <summary>
        ''' Baseline taken in the weekly SetData. The weekly GetData compares against it to decide
        ''' IsEditFlag.
        ''' </summary>
        Private myInitWeeklyTimerSetting As CWeeklyTimerSetting
        Private myInitLearningTimer As DataObjectV719.Device.Common.CLearningTimer

        Public Sub New()
            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            Call myInit()
        End Sub

        Private Sub myInit()
        End Sub

        Public Property CheckText() As String
            Get
                Return Me.chkData_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.chkData_Acs.Text = Value
            End Set
        End Property

        Public Property TitleOnTime() As String
            Get
                Return Me.ctlTimeRange.lblOnTime_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.ctlTimeRange.lblOnTime_Acs.Text = Value
            End Set
        End Property

        Public Property TitleOffTime() As String
            Get
                Return Me.ctlTimeRange.lblOffTime_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.ctlTimeRange.lblOffTime_Acs.Text = Value
            End Set
        End Property

        Public Property HelpText() As String
            Get
                Return Me.lblDetail.Text
            End Get
            Set(ByVal Value As String)
                Me.lblDetail.Text = Value
            End Set
        End Property

        Public Overloads Sub SetData(ByVal _LunchTime As CLunchTime)
            'Check Box
            Me.chkData_Acs.Checked = _LunchTime.IsEnable
            myCheckInit = _LunchTime.IsEnable

            Call Me.ctlTimeRange.SetData(_LunchTime)

            ' The time range is greyed out whenever the setting arrives disabled.
            Call Me.SetControlEnabled(_LunchTime.IsEnable)
        End Sub

        Public Overloads Sub SetData(ByVal _WeeklyTimerSetting As CWeeklyTimerSetting)
            'Check Box
            Me.chkData_Acs.Checked = _WeeklyTimerSetting.IsEnable
            myCheckInit = _WeeklyTimerSetting.IsEnable
            myInitWeeklyTimerSetting = _WeeklyTimerSetting.Copy

            Call Me.ctlTimeRange.SetData(_WeeklyTimerSetting)

            Call Me.SetControlEnabled(_WeeklyTimerSetting.IsEnable)
        End Sub

        Public Overloads Sub SetData(ByVal _LearningTimer As DataObjectV719.Device.Common.CLearningTimer)
            ' コピーする
            myInitLearningTimer = _LearningTimer.Copy()

            ' Time設定
            Call Me.ctlTimeRange.SetData(_LearningTimer)

            ' Learning timers do not use the checkbox, so the time range is always editable.
            Call Me.SetControlEnabled(True)
        End Sub

        ''' <summary>
        ''' The time range is always read from the inner control, even while this control is
        ''' disabled. Only the enable flag falls back to the value from SetData.
        ''' </summary>
        Public Overloads Sub GetData(ByRef _LunchTime As CLunchTime)
            'CheckBox
            If Me.Enabled Then
                'Enable
                _LunchTime.IsEnable = Me.chkData_Acs.Checked
            Else
                'Disable
                _LunchTime.IsEnable = myCheckInit
            End If
            Call Me.ctlTimeRange.GetData(_LunchTime)
        End Sub

        Public Overloads Sub GetData(ByVal _WeeklyTimerSetting As CWeeklyTimerSetting)
            'CheckBox
            If Me.Enabled Then
                'Enable
                _WeeklyTimerSetting.IsEnable = Me.chkData_Acs.Checked
            Else
                'Disable
                _WeeklyTimerSetting.IsEnable = myCheckInit
            End If
            Call Me.ctlTimeRange.GetData(_WeeklyTimerSetting)

            ' IsEnable and both times are written before this comparison, so a change to any of
            ' them marks the setting as edited.
            If (_WeeklyTimerSetting.Equals(myInitWeeklyTimerSetting)) Then
                _WeeklyTimerSetting.IsEditFlag = False
            Else
                _WeeklyTimerSetting.IsEditFlag = True
            End If
        End Sub

        Public Overloads Function GetData(ByVal _LearningTimerSetting As DataObjectV719.Device.Common.CLearningTimer) As DataObjectV719.Device.Common.CLearningTimer
            ' TimeRange
            Call Me.ctlTimeRange.GetData(_LearningTimerSetting)

            ' Fills and returns the same object that was passed in.
            Return _LearningTimerSetting
        End Function

        Public Overloads Function GetText() As String
            ' Both sides are always evaluated. When the control is disabled and spread display is
            ' off, the no-setting message is returned, which needs InitControl to have run. An
            ' unchecked box returns the disable text given to InitControl.
            If (Me.Enabled Or CConst.GetDoDispValueOnSpread(myDispSpread)) Then

                'Enable or non Spread
                If (Me.chkData_Acs.Checked = True) Then
                    'CheckBox is check
                    Return Me.ctlTimeRange.GetText()
                Else
                    'CheckBox is unch
                    Return myDisableValue
                End If
            Else

                'Disable and on Spread
                Return myParameterInfo.GetNoSettingMessage()
            End If
        End Function

        ''' <summary>
        ''' Only the spread display option decides here. Enabled state and checkbox are ignored.
        ''' </summary>
        Public Overloads Function GetTextLearningTimer() As String
            If (CConst.GetDoDispValueOnSpread(myDispSpread)) Then
                'Disable on Spread

                Return Me.ctlTimeRange.GetText()
            Else
                'Enable or Disable and non Spread
                Return myParameterInfo.GetNoSettingMessage()
            End If
        End Function


        ''' <summary>
        ''' A disabled setting gives "False" alone. An enabled one gives "True," followed by the
        ''' on/off range text.
        ''' </summary>
        Public Overloads Function CreateValueList(ByVal _LunchTime As CLunchTime) As String
            'CheckBox
            If (_LunchTime.IsEnable = True) Then
                'True
                Dim strOnTime As String = UCtlAdminTimeSetting.CreateValueList(_LunchTime.OnTime.HourValue, _LunchTime.OnTime.MinuteValue)
                Dim strOffTime As String = UCtlAdminTimeSetting.CreateValueList(_LunchTime.OffTime.HourValue, _LunchTime.OffTime.MinuteValue)

                Return Convert.ToString(_LunchTime.IsEnable) & "," & UCtlAdminTimeRangeSetting.CreateValueList(strOnTime, strOffTime)
            Else
                'False
                Return Convert.ToString(_LunchTime.IsEnable)
            End If

        End Function

        Public Overloads Function CreateValueList(ByVal _WeeklyTimerSetting As CWeeklyTimerSetting) As String
            'CheckBox
            If (_WeeklyTimerSetting.IsEnable = True) Then
                'True
                Dim strOnTime As String = UCtlAdminTimeSetting.CreateValueList(_WeeklyTimerSetting.OnTime.HourValue, _WeeklyTimerSetting.OnTime.MinuteValue)
                Dim strOffTime As String = UCtlAdminTimeSetting.CreateValueList(_WeeklyTimerSetting.OffTime.HourValue, _WeeklyTimerSetting.OffTime.MinuteValue)

                Return Convert.ToString(_WeeklyTimerSetting.IsEnable) & "," & UCtlAdminTimeRangeSetting.CreateValueList(strOnTime, strOffTime)
            Else
                'False
                Return Convert.ToString(_WeeklyTimerSetting.IsEnable)
            End If

        End Function

        ''' <summary>
        ''' There is no enable prefix here, only the range text.
        ''' </summary>
        Public Overloads Function CreateValueList(ByVal _LearningTimerSetting As DataObjectV719.Device.Common.CLearningTimer) As String
            ' On
            Dim strOnTime As String = UCtlAdminTimeSetting.CreateValueList(_LearningTimerSetting.OnTime.HourValue, _LearningTimerSetting.OnTime.MinuteValue)
            ' Off
            Dim strOffTime As String = UCtlAdminTimeSetting.CreateValueList(_LearningTimerSetting.OffTime.HourValue, _LearningTimerSetting.OffTime.MinuteValue)

            Return UCtlAdminTimeRangeSetting.CreateValueList(strOnTime, strOffTime)

        End Function

        Private Sub SetControlEnabled(ByVal blnEnabled As Boolean)
            Me.ctlTimeRange.Enabled = blnEnabled
        End Sub

        ''' <summary>
        ''' Builds a fresh object from the current controls, so the stored setting is not touched.
        ''' On the weekly path, IsEditFlag is also set on the temporary object.
        ''' </summary>
        Public Function GetValue(ByVal blnLunchTime As Boolean) As String
            If blnLunchTime Then
                Dim lunchTime As New CLunchTime
                Call Me.GetData(lunchTime)

                Return Me.CreateValueList(lunchTime)
            Else
                Dim weeklyTimerSetting As New CWeeklyTimerSetting
                Call Me.GetData(weeklyTimerSetting)

                Return Me.CreateValueList(weeklyTimerSetting)
            End If
        End Function

        Public Function GetValueLearningTimer() As String
            Dim sLearningTimerSetting As New DataObjectV719.Device.Common.CLearningTimer
            Call Me.GetData(sLearningTimerSetting)

            Return Me.CreateValueList(sLearningTimerSetting)
        End Function

        ''' <summary>
        ''' Setting Checked from SetData also fires this when the value changes, so DataChanged can
        ''' be raised while data is being loaded.
        ''' </summary>
        Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
            Call Me.SetControlEnabled(Me.chkData_Acs.Checked)
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub ctlTimeRange_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctlTimeRange.DataChanged
            ' Re-raised with this control as sender, so listeners need to handle only this
            ' control.
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' Call before GetText, because the disable text and the parameter info are both read
        ''' there.
        ''' </summary>
        Public Sub InitControl(ByVal strDisableValue As String, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
            myDisableValue = strDisableValue
            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread

            Call CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
            Call Me.ctlTimeRange.InitControl(objToolTip, myParameterInfo, myDispSpread)
        End Sub
    End Class
End Namespace
