' Counterpart of plugin 004's control of the same name, on V751 data objects.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common

Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>
''' Pairs two time-entry child controls, numOnTime and numOffTime, to edit one on/off time range.
''' SetData and GetData move both ends to and from a data object. GetText and GetValue format the
''' two ends for display and as a value string. A change in either child is raised again as this
''' control's DataChanged. InitControl should run before GetText, because GetText reads the
''' parameter info and display mode that InitControl stores.
''' </summary>
Public Class UCtlAdminTimeRangeSetting


#Region "Declare"

    ''' <summary>
    ''' Stored by InitControl; GetText takes its no-setting message from here when the value is not
    ''' to be shown.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Display mode stored by InitControl and passed to both children. When Enabled is False,
    ''' GetText shows the real times only if this mode allows it.
    ''' </summary>
    Private myDispSpread As Common.CConst.DoDispValueOnSpread

#End Region

#Region "Constractor"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region "Property"

    ''' <summary>
    ''' Raised with this control as sender whenever either child reports DataChanged, so a listener
    ''' subscribes once instead of to each child.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)
    Public Property TitleOnTime() As String
        'タイトルラベル
        Get
            Return Me.lblOnTime_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblOnTime_Acs.Text = Value
        End Set
    End Property
    Public Property TitleOffTime() As String
        'タイトルラベル
        Get
            Return Me.lblOffTime_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblOffTime_Acs.Text = Value
        End Set
    End Property

#End Region

#Region "Event"

    Private Sub numOffTime_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numOffTime.DataChanged

        RaiseEvent DataChanged(Me, e)

    End Sub

    Private Sub numOnTime_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numOnTime.DataChanged

        RaiseEvent DataChanged(Me, e)

    End Sub

#End Region

#Region "Public Method"

    ''' <summary>
    ''' Each SetData overload hands one end of the object to each child, which loads its own value
    ''' from it.
    ''' </summary>
    Public Sub SetData(ByVal _WeeklyTimerSetting As CWeeklyTimerSetting)

        Me.numOnTime.SetData(_WeeklyTimerSetting.OnTime)
        Me.numOffTime.SetData(_WeeklyTimerSetting.OffTime)

    End Sub

    Public Sub SetData(ByVal _LearningTimerSetting As CLearningTimer)

        Me.numOnTime.SetData(_LearningTimerSetting.OnTime)
        Me.numOffTime.SetData(_LearningTimerSetting.OffTime)

    End Sub

    ''' <summary>
    ''' For lunch time the fields are crossed: numOnTime shows the object's OffTime and numOffTime
    ''' shows its OnTime. The CLunchTime overload of GetData crosses them the same way, so a
    ''' SetData/GetData round trip writes each value back to the field it came from.
    ''' </summary>
    Public Sub SetData(ByVal _LunchTime As CLunchTime)

        numOnTime.SetData(_LunchTime.OffTime)
        numOffTime.SetData(_LunchTime.OnTime)

    End Sub

    ''' <summary>
    ''' Each GetData overload lets the matching child write its current value into the given end of
    ''' the object; it returns nothing.
    ''' </summary>
    Public Sub GetData(ByVal _LearningTimerSetting As CLearningTimer)

        Me.numOnTime.GetData(_LearningTimerSetting.OnTime)
        Me.numOffTime.GetData(_LearningTimerSetting.OffTime)

    End Sub
    Public Sub GetData(ByVal _WeeklyTimerSetting As CWeeklyTimerSetting)

        Me.numOnTime.GetData(_WeeklyTimerSetting.OnTime)
        Me.numOffTime.GetData(_WeeklyTimerSetting.OffTime)

    End Sub

    Public Sub GetData(ByVal _LunchTime As CLunchTime)

        numOnTime.GetData(_LunchTime.OffTime)
        numOffTime.GetData(_LunchTime.OnTime)

    End Sub

    ''' <summary>
    ''' Returns "on - off", e.g. children showing "08:00" and "17:30" give "08:00 - 17:30". A
    ''' disabled control whose display mode says not to show values returns the no-setting message
    ''' instead.
    ''' </summary>
    Public Function GetText() As String
        If Me.Enabled OrElse Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
            Return Me.numOnTime.GetText() & " - " & Me.numOffTime.GetText

        Else
            Return myParameterInfo.GetNoSettingMessage

        End If
    End Function

    ''' <summary>
    ''' Joins the children's raw values in the same comma form that CreateValueList builds.
    ''' </summary>
    Public Function GetValue() As String

        Return CreateValueList(Me.numOnTime.GetValue, Me.numOffTime.GetValue)

    End Function

    ''' <summary>
    ''' Joins the two parts with one comma and no spaces, e.g. "8" and "17" give "8,17". It is
    ''' Shared, so callers can build the same string without a control instance.
    ''' </summary>
    Public Shared Function CreateValueList(ByVal _OnTime As String, ByVal _OffTime As String) As String

        Return _OnTime & "," & _OffTime

    End Function

    '-------------------------------------------------
    '------ 初期化処理
    Public Sub InitControl(ByRef objToolTip As System.Windows.Forms.ToolTip, _
                        ByVal objParameterInfo As CParameterInfo, _
                        Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)

        myParameterInfo = objParameterInfo
        myDispSpread = enmDispSpread

        Me.numOnTime.InitControl(objToolTip, myParameterInfo, myDispSpread)
        Me.numOffTime.InitControl(objToolTip, myParameterInfo, myDispSpread)
        ' The colon is appended on every call, so running InitControl twice leaves two colons on
        ' each label.
        Me.lblOnTime_Acs.Text &= ":"
        Me.lblOffTime_Acs.Text &= ":"

    End Sub

#End Region


End Class
End Namespace
