' Pairs an ArraySize item with a single CWorkingDay, not a collection of days, and copies and
' compares the two.
Namespace Define.Objects.DevicePermanentSetting.Parameter.WorkingDayInf

    ''' <summary>
    ''' WorkingDaySettingList.ArraySize
    ''' WorkingDaySettingList.WorkingDay
    ''' </summary>
    Public Class CWorkingDaySettingList

        ' ArraySize
        Private myArraySize As Defines.Parameter.CDefineItem
        ' WorkingDay
        Private myWorkingDay As Parameter.WorkingDayInf.CWorkingDay

        Public Property ArraySize As Defines.Parameter.CDefineItem
            Get
                Return myArraySize
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myArraySize = value
            End Set
        End Property

        Public Property WorkingDay As Parameter.WorkingDayInf.CWorkingDay
            Get
                Return myWorkingDay
            End Get
            Set(ByVal value As Parameter.WorkingDayInf.CWorkingDay)
                myWorkingDay = value
            End Set
        End Property

        ''' <summary>
        ''' Both members start as new objects, so Copy and Equals can dereference them on a fresh
        ''' instance.
        ''' </summary>
        Public Sub New()
            myArraySize = New Defines.Parameter.CDefineItem
            myWorkingDay = New Parameter.WorkingDayInf.CWorkingDay
        End Sub

        Public Function Copy() As CWorkingDaySettingList
            ' ArraySize is assigned from the source without Copy, while WorkingDay goes through
            ' CWorkingDay.Copy, which itself assigns its Day and Enable items without copying
            ' them.
            Return New CWorkingDaySettingList() With {.ArraySize = Me.ArraySize,
                                                      .WorkingDay = Me.WorkingDay.Copy}
        End Function

        ''' <summary>
        ''' ArraySize is compared before WorkingDay, and any mismatch returns False immediately.
        ''' </summary>
        Public Overloads Function Equals(objInfo As CWorkingDaySettingList) As Boolean
            If Not Me.ArraySize.Equals(objInfo.ArraySize) Then Return False
            If Not Me.WorkingDay.Equals(objInfo.WorkingDay) Then Return False

            Return True
        End Function

    End Class

End Namespace
