' Groups the weekly timer settings: an Enable item, the list of timer entries, the lunch-time and
' overtime groups, and the permission group. The constructor creates all five members. Copy builds
' a new instance and assigns each member from the source, and Equals compares the five in field
' order, stopping at the first that differs. Each nested group supplies its own Copy and Equals,
' which this class calls without looking inside.
Namespace Define.Objects.DevicePermanentSetting

    ''' <summary>
    ''' WeeklyTimer.Enable - 有り | なし
    ''' WeeklyTimer.WeeklyTimerSettingList.ArraySize
    ''' WeeklyTimer.WeeklyTimerSettingList.WeeklyTimer(i).CategoryType - 契約モード 0:個人モード 1:業務モード
    ''' WeeklyTimer.WeeklyTimerSettingList.WeeklyTimer(i).Limitation - 利用方法 0:なし 1:業務時間 2:昼休み 3:残業時間
    ''' WeeklyTimer.WeeklyTimerSettingList.WeeklyTimer(i).OnTime - オンタイム
    ''' WeeklyTimer.WeeklyTimerSettingList.WeeklyTimer(i).OffTime - オフタイム
    ''' WeeklyTimer.LunchTime.Enable - 有り | なし
    ''' WeeklyTimer.LunchTime.OnTime - オンタイム
    ''' WeeklyTimer.LunchTime.OffTime - オフタイム
    ''' WeeklyTimer.OverTime.WeeklyOvertimeEnable - 有り | なし
    ''' WeeklyTimer.OverTime.WeeklyOvertimeOnTime - オンタイム
    ''' WeeklyTimer.OverTime.WeeklyOvertimeOffTime - オフタイム
    ''' WeeklyTimer.Permission.PrinterPC - 6桁コピー 0000-9999
    ''' </summary>
    Public Class CWeeklyTimer

        ' Enhancement.WeeklyTimer.Enable
        Private myEnable As Defines.Parameter.CDefineItem
        ' Enhancement.WeeklyTimer.WeeklyTimerSettingList
        Private myWeeklyTimerSettingList As Parameter.WeeklyTimer.CWeeklyTimerSettingList
        ' Enhancement.WeeklyTimer.LunchTime
        Private myLunchTime As Parameter.WeeklyTimer.CLunchTime
        ' Enhancement.WeeklyTimer.OverTime
        Private myOverTime As Parameter.WeeklyTimer.COverTime
        ' Enhancement.WeeklyTimer.Permission
        Private myPermission As Parameter.WeeklyTimer.CPermission

        Public Property Enable As Defines.Parameter.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
        End Property

        Public Property WeeklyTimerSettingList As Parameter.WeeklyTimer.CWeeklyTimerSettingList
            Get
                Return myWeeklyTimerSettingList
            End Get
            Set(ByVal value As Parameter.WeeklyTimer.CWeeklyTimerSettingList)
                myWeeklyTimerSettingList = value
            End Set
        End Property

        Public Property LunchTime As Parameter.WeeklyTimer.CLunchTime
            Get
                Return myLunchTime
            End Get
            Set(ByVal value As Parameter.WeeklyTimer.CLunchTime)
                myLunchTime = value
            End Set
        End Property

        Public Property OverTime As Parameter.WeeklyTimer.COverTime
            Get
                Return myOverTime
            End Get
            Set(ByVal value As Parameter.WeeklyTimer.COverTime)
                myOverTime = value
            End Set
        End Property

        Public Property Permission As Parameter.WeeklyTimer.CPermission
            Get
                Return myPermission
            End Get
            Set(ByVal value As Parameter.WeeklyTimer.CPermission)
                myPermission = value
            End Set
        End Property


        ''' <summary>
        ''' All five members start as new objects, so Copy and Equals can call into each one on a
        ''' fresh instance; a setter that later stores Nothing would make them throw.
        ''' </summary>
        Public Sub New()
            myEnable = New Defines.Parameter.CDefineItem
            myWeeklyTimerSettingList = New Parameter.WeeklyTimer.CWeeklyTimerSettingList
            myLunchTime = New Parameter.WeeklyTimer.CLunchTime
            myOverTime = New Parameter.WeeklyTimer.COverTime
            myPermission = New Parameter.WeeklyTimer.CPermission
        End Sub

        Public Function Copy() As CWeeklyTimer
            ' Enable is assigned straight from the source's property, with no Copy call.
            ' WeeklyTimerSettingList, LunchTime, OverTime and Permission each go through their own
            ' Copy. These assignments replace the constructor's five new objects, since the
            ' initializer runs after New.
            Return New CWeeklyTimer() With {.Enable = Me.Enable, .WeeklyTimerSettingList = Me.WeeklyTimerSettingList.Copy(),
            .LunchTime = Me.LunchTime.Copy, .OverTime = Me.OverTime.Copy, .Permission = Me.Permission.Copy}
        End Function

        ''' <summary>
        ''' This is an overload only, so Object.Equals(Object) and collection lookups keep reference
        ''' equality. Comparison order is Enable, setting list, lunch time, overtime, then
        ''' permission. For example, two timers that differ only in LunchTime pass the first two
        ''' checks and return False at the third.
        ''' </summary>
        Public Overloads Function Equals(objInfo As CWeeklyTimer) As Boolean
            If Not Me.Enable.Equals(objInfo.Enable) Then Return False
            If Not Me.WeeklyTimerSettingList.Equals(objInfo.WeeklyTimerSettingList) Then Return False
            If Not Me.LunchTime.Equals(objInfo.LunchTime) Then Return False
            If Not Me.OverTime.Equals(objInfo.OverTime) Then Return False
            If Not Me.Permission.Equals(objInfo.Permission) Then Return False

            ' This line is reached only when all five members compare equal.
            Return True
        End Function

    End Class

End Namespace
