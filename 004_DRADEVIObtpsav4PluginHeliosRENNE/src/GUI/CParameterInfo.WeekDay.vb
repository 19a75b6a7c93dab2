Namespace GUI

    Partial Public Class CParameterInfo

        ''' <summary>
        ''' Index of a week day in the week day name table (myWeekDayName), in the order of
        ''' System.DayOfWeek, so that GetWeekDayNameByDate can index it with a date's DayOfWeek.
        ''' </summary>
        Public Enum WEEK_DAY
            Sun = 0
            Mon = 1
            Tue = 2
            Wed = 3
            Thr = 4
            Fri = 5
            Sat = 6
        End Enum

    End Class

End Namespace
