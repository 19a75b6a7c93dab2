' Validates a month's working-day setting against its definition object: the year, the month, the
' size of the day list, and each day's Day and Enable values. A missing list is treated as zero
' entries, and entries are inspected only when the count matches the definition. Every failure is
' recorded without returning early. The result is True only when Validater.ErrorLists is empty.
Imports DRADEVIO.bt.psa.v4
Imports DataObject = DRADEVIO.bt.psa.v4.DataObjectV719
Imports Basedef = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Imports Objs = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting
Imports Chk = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check

Namespace Define.Valid.DevicePermanentSetting

    Public Class WorkingDayInf
        Inherits Check.CommonCheck

        Shared Function Valids(ByVal objCheckObject As DataObject.Device.AdminSetting.Permanent.CWorkingDaySetting, _
                               ByVal objDefObject As Objs.CWorkingDayInf) As Boolean

            Validater.ErrorLists.Clear()

            ' Year and month are checked independently, so both can be reported in one call.
            If Not chkDefineItem(objCheckObject.Year, objDefObject.Year) Then
                setErrorItem(Basedef.WORKING_DAY_SETTING.Year)
            End If

            If Not chkDefineItem(objCheckObject.Month, objDefObject.Month) Then
                setErrorItem(Basedef.WORKING_DAY_SETTING.Month)
            End If

            If objCheckObject.WorkingDaySettingList Is Nothing Then
                ' A Nothing list counts as "0" entries and is accepted only if the definition's
                ' ArraySize allows zero.
                If Not chkDefineItem("0", objDefObject.WorkingDaySettingList.ArraySize) Then
                    setErrorItem(Basedef.WORKING_DAY_SETTING.WorkingDaySettingList_ArraySize)
                End If
            ElseIf Not chkDefineItem(objCheckObject.WorkingDaySettingList.Count.ToString(), objDefObject.WorkingDaySettingList.ArraySize) Then
                setErrorItem(Basedef.WORKING_DAY_SETTING.WorkingDaySettingList_ArraySize)
            Else
                Dim intCount As Integer
                For intCount = 0 To objCheckObject.WorkingDaySettingList.Count - 1
                    If Not chkDefineItem(objCheckObject.WorkingDaySettingList(intCount).Day, objDefObject.WorkingDaySettingList.WorkingDay.Day) Then
                        ' ErrorArrayPoint carries the element index for the entry-level errors;
                        ' the Year and Month errors above are recorded without assigning it.
                        Validater.ErrorArrayPoint = intCount
                        setErrorItem(Basedef.WORKING_DAY_SETTING.WorkingDaySettingList_WorkingDay_Day)
                    End If
                    If Not chkDefineItem(objCheckObject.WorkingDaySettingList(intCount).Enable, objDefObject.WorkingDaySettingList.WorkingDay.Enable) Then
                        Validater.ErrorArrayPoint = intCount
                        setErrorItem(Basedef.WORKING_DAY_SETTING.WorkingDaySettingList_WorkingDay_Enable)
                    End If
                Next
            End If

            If Validater.ErrorLists.Count > 0 Then
                Return False
            Else
                Return True
            End If

        End Function

    End Class

End Namespace
