' Holds working-day information as a Year item, a Month item and a working-day setting list. The
' constructor creates all three, Copy duplicates them, and Equals compares them member by member.
Namespace Define.Objects.DevicePermanentSetting

    ''' <summary>
    ''' WorkingDayInf.Year - 前後40年の西暦
    ''' WorkingDayInf.Month
    ''' WorkingDayInf.WorkingDaySettingList.ArraySize
    ''' WorkingDayInf.WorkingDaySettingList.WorkingDay(i).Day
    ''' WorkingDayInf.WorkingDaySettingList.WorkingDay(i).Enable - 営業日 | 休業日
    ''' </summary>
    Public Class CWorkingDayInf

        ' Enhancement.WorkingDayInf.Year
        Private myYear As Defines.Parameter.CDefineItem
        ' Enhancement.WorkingDayInf.Month
        Private myMonth As Defines.Parameter.CDefineItem
        ' Enhancement.WorkingDayInf.WorkingDaySettingList
        Private myWorkingDaySettingList As Parameter.WorkingDayInf.CWorkingDaySettingList


        Public Property Year As Defines.Parameter.CDefineItem
            Get
                Return myYear
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myYear = value
            End Set
        End Property

        Public Property Month As Defines.Parameter.CDefineItem
            Get
                Return myMonth
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myMonth = value
            End Set
        End Property

        Public Property WorkingDaySettingList As Parameter.WorkingDayInf.CWorkingDaySettingList
            Get
                Return myWorkingDaySettingList
            End Get
            Set(ByVal value As Parameter.WorkingDayInf.CWorkingDaySettingList)
                myWorkingDaySettingList = value
            End Set
        End Property


        ''' <summary>
        ''' Each of the three members is created new, so a fresh instance holds no Nothing member
        ''' and can be copied or compared straight away.
        ''' </summary>
        Public Sub New()
            myYear = New Defines.Parameter.CDefineItem
            myMonth = New Defines.Parameter.CDefineItem
            myWorkingDaySettingList = New Parameter.WorkingDayInf.CWorkingDaySettingList
        End Sub

        Public Function Copy() As CWorkingDayInf
            ' Year and Month are assigned from the source as they are, without a Copy call; only
            ' WorkingDaySettingList goes through its own Copy.
            Return New CWorkingDayInf() With {.Year = Me.Year, .Month = Me.Month,
            .WorkingDaySettingList = Me.WorkingDaySettingList.Copy}
        End Function

        ''' <summary>
        ''' Compares Year, then Month, then the setting list, and returns False at the first
        ''' mismatch; a Nothing argument throws when its Year is read. This is an overload only, so
        ''' Object-typed calls use reference equality.
        ''' </summary>
        Public Overloads Function Equals(objInfo As CWorkingDayInf) As Boolean
            If Not Me.Year.Equals(objInfo.Year) Then Return False
            If Not Me.Month.Equals(objInfo.Month) Then Return False
            If Not Me.WorkingDaySettingList.Equals(objInfo.WorkingDaySettingList) Then Return False

            Return True
        End Function

    End Class

End Namespace
