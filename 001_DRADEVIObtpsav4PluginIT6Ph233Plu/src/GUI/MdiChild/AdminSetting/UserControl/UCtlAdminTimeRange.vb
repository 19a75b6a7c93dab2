' Shows a weekday label above a nested on/off time range control and hands all data work to that
' control. Both SetData and GetData overloads pass a weekly timer setting or a lunch time object
' straight through. GetValue returns the nested value, and the nested DataChanged event is raised
' again with this control as sender. GetText uses the nested text, except when the control is
' disabled and spread display is off; then it returns the parameter's no-setting message.
' InitControl passes the tooltip, parameter info and spread flag down and appends a colon to the
' weekday label.
Namespace GUI.MdiChild.AdminSetting.UserControl

    Public Class UCtlAdminTimeRange

#Region "イベント"

        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

#Region "プロパティ"

        ''' <summary>
        ''' Stored by InitControl and needed by the disabled branch of GetText.
        ''' </summary>
        Private myParameterInfo As CParameterInfo

        ''' <summary>
        ''' Kept here for GetText and also handed to the nested control by InitControl, so both use
        ''' the same display rule.
        ''' </summary>
        Private myDispSpread As Common.CConst.DoDispValueOnSpread

#End Region

#Region " コンストラクタ "

        Public Sub New()

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            Me.InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化処理を追加します。
            myInit()

        End Sub

#End Region

        Private Sub myInit()

        End Sub

#Region "外部で使用するプロパティ"

        Public Property TitleWeekDay() As String
            Get
                Return Me.lblWeekDay.Text
            End Get
            Set(ByVal Value As String)
                Me.lblWeekDay.Text = Value
            End Set
        End Property

        ''' <summary>
        ''' These write directly to labels inside the nested control, so the captions live there and
        ''' not in this wrapper.
        ''' </summary>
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

#End Region

#Region "データセットメソッド"

        ''' <summary>
        ''' The overload is picked at compile time from the argument type. Both delegate the whole
        ''' loading step to the nested control.
        ''' </summary>
        Public Sub SetData(ByVal _WeeklyTimerSetting As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting)

            ctlTimeRange.SetData(_WeeklyTimerSetting)

        End Sub

        Public Sub SetData(ByVal _LunchTime As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLunchTime)

            ctlTimeRange.SetData(_LunchTime)

        End Sub

#End Region

#Region "データゲットメソッド"

        ''' <summary>
        ''' The reference is passed through ByRef, so whatever the nested GetData does to it reaches
        ''' the caller.
        ''' </summary>
        Public Sub GetData(ByRef _WeeklyTimerSetting As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting)

            ctlTimeRange.GetData(_WeeklyTimerSetting)

        End Sub

        Public Sub GetData(ByRef _LunchTime As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLunchTime)

            ctlTimeRange.GetData(_LunchTime)

        End Sub

#End Region

#Region "GetTextメソッド"

        Public Function GetText() As String

            'DispSpreadフラグを考慮し無効時も表示
            If Me.Enabled OrElse Common.CConst.GetDoDispValueOnSpread(Me.myDispSpread) Then

                ' The nested control builds the actual time text.
                Return ctlTimeRange.GetText()

            Else
                '規定値で表示できるよう変更()
                Return myParameterInfo.GetNoSettingMessage()

            End If

        End Function

#End Region

#Region "GetValue"

        ''' <summary>
        ''' Unlike GetText, there is no enabled check here; the nested control alone decides the
        ''' value.
        ''' </summary>
        Public Function GetValue() As String

            Return ctlTimeRange.GetValue()

        End Function

        ''' <summary>
        ''' Formats a stored weekly timer without touching the UI. Each time is first turned into a
        ''' string from its hour and minute values. The on and off strings are then joined by the
        ''' range helper, so the result should match what the live control produces.
        ''' </summary>
        Public Function CreateValueList(ByVal _WeeklyTimerSetting As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting) As String
            ' オン時間GetValue
            Dim onTimeStr As String = UCtlAdminTimeSetting.CreateValueList(_WeeklyTimerSetting.OnTime.HourValue, _WeeklyTimerSetting.OnTime.MinuteValue)

            'オフ時間GetValue
            Dim offTimeStr As String = UCtlAdminTimeSetting.CreateValueList(_WeeklyTimerSetting.OffTime.HourValue, _WeeklyTimerSetting.OffTime.MinuteValue)

            Return UCtlAdminTimeRangeSetting.CreateValueList(onTimeStr, offTimeStr)

        End Function

#End Region

#Region "初期化"
        ''' <summary>
        ''' 初期化
        ''' </summary>
        ''' <param name="objToolTip"></param>
        ''' <param name="objParameterInfo"></param>
        ''' <remarks></remarks>
        Public Sub InitControl(ByRef objToolTip As System.Windows.Forms.ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)

            Me.myParameterInfo = objParameterInfo
            Me.myDispSpread = enmDispSpread
            ctlTimeRange.InitControl(objToolTip, myParameterInfo, Me.myDispSpread)
            ' The colon is appended to the current text, so each extra call to InitControl adds
            ' one more.
            lblWeekDay.Text = lblWeekDay.Text + ":"

        End Sub
#End Region

        ''' <summary>
        ''' Raised again with Me as sender, so listeners see this wrapper rather than the nested
        ''' range control.
        ''' </summary>
        Private Sub ctlTimeRange_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctlTimeRange.DataChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

    End Class
End Namespace
