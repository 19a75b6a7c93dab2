' Wraps an inner time-range control, ctlTimeRange, with a weekday title and a help label, and
' hands every load, save, display-text and value request straight to it. InitControl stores the
' parameter info and display mode and passes them, with the shared tooltip, down to the inner
' control. It has to run before GetText, which reads the stored parameter info when it falls back
' to the no-setting message. Change notifications from the inner control are raised again from
' this control.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminTimeRange

#Region "Declare"

    Private myParameterInfo As CParameterInfo
    Private myDispSpread As Common.CConst.DoDispValueOnSpread

#End Region

#Region "Constractor"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()
    End Sub

#End Region

#Region "Property"
    Public Property TitleWeekDay() As String
        'タイトルラベル
        Get
            Return lblWeekDay.Text
        End Get
        Set(ByVal Value As String)
            lblWeekDay.Text = Value
        End Set
    End Property
    Public Property TitleOnTime() As String
        'タイトルラベル
        Get
            Return ctlTimeRange.lblOnTime_Acs.Text
        End Get
        Set(ByVal Value As String)
            ctlTimeRange.lblOnTime_Acs.Text = Value
        End Set
    End Property
    Public Property TitleOffTime() As String
        'タイトルラベル
        Get
            Return ctlTimeRange.lblOffTime_Acs.Text
        End Get
        Set(ByVal Value As String)
            ctlTimeRange.lblOffTime_Acs.Text = Value
        End Set
    End Property
    Public Property HelpText() As String
        'ヘルプテキスト
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property
#End Region

#Region "Public Method"

    Public Sub SetData(ByVal _WeeklyTimerSetting As CWeeklyTimerSetting)

        ctlTimeRange.SetData(_WeeklyTimerSetting)

    End Sub

    Public Sub SetData(ByVal _LunchTime As CLunchTime)

        ctlTimeRange.SetData(_LunchTime)

    End Sub


    Public Sub GetData(ByRef _WeeklyTimerSetting As CWeeklyTimerSetting)

        ctlTimeRange.GetData(_WeeklyTimerSetting)

    End Sub

    Public Sub GetData(ByRef _LunchTime As CLunchTime)

        ctlTimeRange.GetData(_LunchTime)

    End Sub

    Public Function GetText() As String

        ' The inner text is shown while enabled, or while disabled if GetDoDispValueOnSpread
        ' reports true for the mode given to InitControl; otherwise the parameter's no-setting
        ' message is returned.
        If Me.Enabled OrElse Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
            Return ctlTimeRange.GetText

        Else
            Return myParameterInfo.GetNoSettingMessage

        End If
    End Function

    ''' <summary>
    ''' Unlike GetText, there is no Enabled check here, so what a disabled control returns is left
    ''' to the inner control.
    ''' </summary>
    Public Function GetValue() As String

        Return ctlTimeRange.GetValue

    End Function

    ''' <summary>
    ''' Builds the value string from the timer setting alone, not from the controls: on 8:30 and off
    ''' 17:00 give "8,30" and "17,0", which are joined into "8,30,17,0".
    ''' </summary>
    Public Function CreateValueList(ByVal _WeeklyTimerSetting As CWeeklyTimerSetting) As String

        Dim _OnTime As String = UCtlAdminTimeSetting.CreateValueList(_WeeklyTimerSetting.OnTime.HourValue, _WeeklyTimerSetting.OnTime.MinuteValue)
        Dim _OffTime As String = UCtlAdminTimeSetting.CreateValueList(_WeeklyTimerSetting.OffTime.HourValue, _WeeklyTimerSetting.OffTime.MinuteValue)
        Return UCtlAdminTimeRangeSetting.CreateValueList(_OnTime, _OffTime)


    End Function
#End Region

#region "Private Method"

    '-------------------------------------------------
    '------ 初期化処理
    Public Sub InitControl(ByRef objToolTip As System.Windows.Forms.ToolTip, _
                    ByVal objParameterInfo As CParameterInfo, _
                    Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)

        myParameterInfo = objParameterInfo
        myDispSpread = enmDispSpread

        ctlTimeRange.InitControl(objToolTip, myParameterInfo, myDispSpread)
        ' Each call appends another colon to the weekday title, so InitControl runs once, after
        ' the title text is set.
        lblWeekDay.Text &= ":"
    End Sub


    Private Sub myInit()

    End Sub

#End Region

#Region " 自作イベント"

    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

    ''' <summary>
    ''' Raised again with Me as sender, so listeners see this control rather than the inner one,
    ''' while the original event arguments pass through.
    ''' </summary>
    Private Sub ctlTimeRange_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctlTimeRange.DataChanged

        RaiseEvent DataChanged(Me, e)

    End Sub
End Class
End Namespace
