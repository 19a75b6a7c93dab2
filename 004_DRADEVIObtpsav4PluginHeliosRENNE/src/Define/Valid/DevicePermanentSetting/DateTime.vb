' Compares a device's permanent date-and-time setting field by field against a defined reference
' object and reports whether they agree. Valids clears the error list inherited from CommonCheck,
' then runs chkDefineItem on each pair: year, month, day, hour, minute, the three time-zone parts
' and the two summer-time values. For each pair that fails, it records the matching DATE_TIME
' constant through setErrorItem. It returns True only when nothing was recorded.
Namespace Define.Valid.DevicePermanentSetting
    Public Class DateTime
        Inherits Define.Valid.Check.CommonCheck

        ''' <summary>
        ''' 検査処理
        ''' </summary>
        ''' <param name="objCheckObject">検査対象データ(CDateTimeSettingオブジェクト)</param>
        ''' <param name="objDefObject">照合対象データ(CDateTimeオブジェクト)</param>
        ''' <returns>検査結果(True:成功,False:失敗)</returns>
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV719.Device.AdminSetting.Permanent.CDateTimeSetting, _
                                      ByVal objDefObject As Define.Objects.DevicePermanentSetting.CDateTime) As Boolean
            ' Valids is Shared, so ErrorLists is shared state that other CommonCheck validators
            ' also clear. Clearing it first makes the result reflect this call alone, and callers
            ' must read the list before the next validation clears it.
            ErrorLists.Clear()

            ' No check returns early, so one call collects every mismatching field instead of
            ' stopping at the first.
            If Not Define.Valid.Check.CommonCheck.chkDefineItem(objCheckObject.ComDateTime.Year, objDefObject.Time.Year) Then
                setErrorItem(Define.Constant.Fixed.DATE_TIME.Time_Year)
            End If
            If Not Define.Valid.Check.CommonCheck.chkDefineItem(objCheckObject.ComDateTime.Month, objDefObject.Time.Month) Then
                setErrorItem(Define.Constant.Fixed.DATE_TIME.Time_Month)
            End If
            If Not Define.Valid.Check.CommonCheck.chkDefineItem(objCheckObject.ComDateTime.Day, objDefObject.Time.Day) Then
                setErrorItem(Define.Constant.Fixed.DATE_TIME.Time_Day)
            End If
            If Not Define.Valid.Check.CommonCheck.chkDefineItem(objCheckObject.ComDateTime.Hour, objDefObject.Time.Hour) Then
                setErrorItem(Define.Constant.Fixed.DATE_TIME.Time_Hour)
            End If
            If Not Define.Valid.Check.CommonCheck.chkDefineItem(objCheckObject.ComDateTime.Minute, objDefObject.Time.Minute) Then
                setErrorItem(Define.Constant.Fixed.DATE_TIME.Time_Minute)
            End If
            ' The time-zone offset is compared in three parts, so a differing direction is
            ' reported separately from differing hours or minutes.
            If Not Define.Valid.Check.CommonCheck.chkDefineItem(objCheckObject.ComDateTime.TimeZone2.GmtDirection, objDefObject.Time.TimeZone2.GmtDirection) Then
                setErrorItem(Define.Constant.Fixed.DATE_TIME.Time_TimeZone2_GmtDirection)
            End If
            If Not Define.Valid.Check.CommonCheck.chkDefineItem(objCheckObject.ComDateTime.TimeZone2.Hour, objDefObject.Time.TimeZone2.Hour) Then
                setErrorItem(Define.Constant.Fixed.DATE_TIME.Time_TimeZone2_Hour)
            End If
            If Not Define.Valid.Check.CommonCheck.chkDefineItem(objCheckObject.ComDateTime.TimeZone2.Minute, objDefObject.Time.TimeZone2.Minute) Then
                setErrorItem(Define.Constant.Fixed.DATE_TIME.Time_TimeZone2_Minute)
            End If
            If Not Define.Valid.Check.CommonCheck.chkDefineItem(objCheckObject.SummerTime.Enable, objDefObject.SummerTime.Enable) Then
                setErrorItem(Define.Constant.Fixed.DATE_TIME.SummerTime_Enable)
            End If
            If Not Define.Valid.Check.CommonCheck.chkDefineItem(objCheckObject.SummerTime.Value, objDefObject.SummerTime.Value) Then
                setErrorItem(Define.Constant.Fixed.DATE_TIME.SummerTime_Value)
            End If

            ' The result depends only on whether this call recorded an error. For example, a
            ' mismatch in month alone leaves one entry and yields False.
            If ErrorLists.Count > 0 Then
                Return False
            Else
                Return True
            End If
        End Function

    End Class

End Namespace
