' Validates a weekly timer setting item by item against a definition object of the same shape,
' using chkDefineItem from CommonCheck for each comparison. It covers the list of per-day timer
' entries, the lunch-time window and the after-hours options. Every failure is recorded; the
' method does not stop at the first one. Failures go into the shared Validater state, where
' ErrorArrayPoint names the list element for entry-level errors. The result is True only when
' Validater.ErrorLists is empty at the end.
Imports DRADEVIO.bt.psa.v4
Imports DataObject = DRADEVIO.bt.psa.v4.DataObjectV719
Imports Basedef = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Imports Objs = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting
Imports Chk = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check

Namespace Define.Valid.DevicePermanentSetting
    Public Class WeeklyTimer
        Inherits Check.CommonCheck

        ''' <summary>
        ''' objDefObject supplies the expected rule for each field and mirrors the structure of
        ''' objCheckObject.
        ''' </summary>
        Shared Function Valids(ByVal objCheckObject As DataObject.Device.AdminSetting.Permanent.CWeeklyTimer, _
                               ByVal objDefObject As Objs.CWeeklyTimer) As Boolean

            ' Clearing first means ErrorLists reflects only this call when it is read at the end.
            Validater.ErrorLists.Clear()

            '0.Settings list
            '0.1.Enable
            If Not chkDefineItem(objCheckObject.Enable, objDefObject.Enable) Then
                setErrorItem(Basedef.WEEKLY_TIMER.Enable)
            End If

            '0.2.Settings array size
            If objCheckObject.WeeklyTimerSettingList Is Nothing Then
                ' A missing list is treated as having zero entries, so it passes only if the
                ' definition's ArraySize check accepts "0".
                If Not chkDefineItem("0", objDefObject.WeeklyTimerSettingList.ArraySize) Then
                    setErrorItem(Basedef.WEEKLY_TIMER.WeeklyTimerSettingList_ArraySize)
                End If
            ElseIf Not chkDefineItem(objCheckObject.WeeklyTimerSettingList.Count.ToString(), objDefObject.WeeklyTimerSettingList.ArraySize) Then
                setErrorItem(Basedef.WEEKLY_TIMER.WeeklyTimerSettingList_ArraySize)
            Else
                ' Entries are walked only when the count matches the definition; on a size
                ' mismatch, no per-entry error is recorded.
                Dim intCount As Integer
                For intCount = 0 To objCheckObject.WeeklyTimerSettingList.Count - 1
                    '0.2.0.Enable
                    If Not chkDefineItem(objCheckObject.WeeklyTimerSettingList(intCount).Enable, objDefObject.WeeklyTimerSettingList.WeeklyTimerSetting.Enable) Then
                        ' ErrorArrayPoint is shared, so it is assigned right before each
                        ' entry-level setErrorItem. The timer-wide items later in this method do
                        ' not assign it.
                        Validater.ErrorArrayPoint = intCount
                        setErrorItem(Basedef.WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_Enable)
                    End If

                    '0.2.1.DayOfTheWeek
                    If Not chkDefineItem(objCheckObject.WeeklyTimerSettingList(intCount).Week, objDefObject.WeeklyTimerSettingList.WeeklyTimerSetting.Week) Then
                        Validater.ErrorArrayPoint = intCount
                        setErrorItem(Basedef.WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_Week)
                    End If

                    '0.2.2.ON Time : Hour
                    If Not chkDefineItem(objCheckObject.WeeklyTimerSettingList(intCount).OnTime.Hour, objDefObject.WeeklyTimerSettingList.WeeklyTimerSetting.OnTime.Hour) Then
                        Validater.ErrorArrayPoint = intCount
                        setErrorItem(Basedef.WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_OnTime_Hour)
                    End If

                    '0.2.3.ON Time : Minute
                    If Not chkDefineItem(objCheckObject.WeeklyTimerSettingList(intCount).OnTime.Minute, objDefObject.WeeklyTimerSettingList.WeeklyTimerSetting.OnTime.Minute) Then
                        Validater.ErrorArrayPoint = intCount
                        setErrorItem(Basedef.WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_OnTime_Minute)
                    End If

                    '0.2.4.OFF Time : Hour
                    If Not chkDefineItem(objCheckObject.WeeklyTimerSettingList(intCount).OffTime.Hour, objDefObject.WeeklyTimerSettingList.WeeklyTimerSetting.OffTime.Hour) Then
                        Validater.ErrorArrayPoint = intCount
                        setErrorItem(Basedef.WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_OffTime_Hour)
                    End If

                    '0.2.5.OFF Time : Minute
                    If Not chkDefineItem(objCheckObject.WeeklyTimerSettingList(intCount).OffTime.Minute, objDefObject.WeeklyTimerSettingList.WeeklyTimerSetting.OffTime.Minute) Then
                        Validater.ErrorArrayPoint = intCount
                        setErrorItem(Basedef.WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_OffTime_Minute)
                    End If
                Next
            End If

            '1.Lunch time settings
            '1.1.Enable
            If Not chkDefineItem(objCheckObject.LunchTime.Enable, objDefObject.LunchTime.Enable) Then
                setErrorItem(Basedef.WEEKLY_TIMER.LunchTime_Enable)
            End If

            '1.2.ON Time : Hour
            If Not chkDefineItem(objCheckObject.LunchTime.OnTime.Hour, objDefObject.LunchTime.OnTime.Hour) Then
                setErrorItem(Basedef.WEEKLY_TIMER.LunchTime_OnTime_Hour)
            End If

            '1.3.ON Time : Minute
            If Not chkDefineItem(objCheckObject.LunchTime.OnTime.Minute, objDefObject.LunchTime.OnTime.Minute) Then
                setErrorItem(Basedef.WEEKLY_TIMER.LunchTime_OnTime_Minute)
            End If

            '1.4.OFF Time : Hour
            If Not chkDefineItem(objCheckObject.LunchTime.OffTime.Hour, objDefObject.LunchTime.OffTime.Hour) Then
                setErrorItem(Basedef.WEEKLY_TIMER.LunchTime_OffTime_Hour)
            End If

            '1.5.OFF Time : Minute
            If Not chkDefineItem(objCheckObject.LunchTime.OffTime.Minute, objDefObject.LunchTime.OffTime.Minute) Then
                setErrorItem(Basedef.WEEKLY_TIMER.LunchTime_OffTime_Minute)
            End If

            ' The order check needs both the timer and lunch time to be enabled. It runs even if
            ' the field checks above already failed.
            If objCheckObject.IsEnable AndAlso objCheckObject.LunchTime.IsEnable Then
                ' Hour and minute are left-padded to two digits and joined, so string order
                ' follows clock order: 9:05 becomes "0905", which sorts before "1200".
                Dim onTimeString As String = String.Concat(objCheckObject.LunchTime.OnTime.Hour.PadLeft(2, "0"c), _
                                                           objCheckObject.LunchTime.OnTime.Minute.PadLeft(2, "0"c))
                Dim offTimeString As String = String.Concat(objCheckObject.LunchTime.OffTime.Hour.PadLeft(2, "0"c), _
                                                            objCheckObject.LunchTime.OffTime.Minute.PadLeft(2, "0"c))

                ' An error is recorded when the on time sorts before the off time. For example, on
                ' "1200" and off "1300" gives a negative Compare and sets TimeFormat, while equal
                ' times pass.
                If 0 > String.Compare(onTimeString, offTimeString) Then
                    Validater.ErrorStatus = Basedef.ERR_STATUS.TimeFormat
                    ' The error is attached only to the on-time hour item, whichever part of the
                    ' time caused it.
                    setErrorItem(Basedef.WEEKLY_TIMER.LunchTime_OnTime_Hour)
                End If
            End If

            '2.After hour auxiliary use
            '2.1.Enable
            If Not chkDefineItem(objCheckObject.OverTime.Enable, objDefObject.OverTime.Enable) Then
                setErrorItem(Basedef.WEEKLY_TIMER.OverTime_Enable)
            End If

            '2.2.Password
            If objCheckObject.OverTime.IsPasswordEnable AndAlso _
               Not chkDefineItem(objCheckObject.OverTime.Password, objDefObject.OverTime.Password) Then
                ' Reached only with the password option on, since AndAlso skips the password
                ' comparison while it is off.
                setErrorItem(Basedef.WEEKLY_TIMER.OverTime_Password)
            End If

            ' Every check above only records errors and none returns early, so this single count
            ' decides the result.
            If 0 < Validater.ErrorLists.Count Then
                Return False
            Else
                Return True
            End If

        End Function

    End Class
End Namespace
