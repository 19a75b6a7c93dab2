' Holds one day's entry as a Day item and an Enable item, both created in the constructor.
Namespace Define.Objects.DevicePermanentSetting.Parameter.WorkingDayInf

    ''' <summary>
    ''' WorkingDay.Day
    ''' WorkingDay.Enable - 営業日 | 休業日
    ''' </summary>
    Public Class CWorkingDay

        ' Day
        Private myDay As Defines.Parameter.CDefineItem
        ' Enable
        Private myEnable As Defines.Parameter.CDefineItem

        Public Property Day As Defines.Parameter.CDefineItem
            Get
                Return myDay
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myDay = value
            End Set
        End Property

        Public Property Enable As Defines.Parameter.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
        End Property

        Public Sub New()
            myDay = New Defines.Parameter.CDefineItem
            myEnable = New Defines.Parameter.CDefineItem
        End Sub

        Public Function Copy() As CWorkingDay
            ' Both items are assigned from the source as they are, with no Copy call on either,
            ' replacing the two new items the constructor made.
            Return New CWorkingDay() With {.Day = Me.Day, .Enable = Me.Enable}
        End Function

        ''' <summary>
        ''' Day is compared first, then Enable. A Nothing argument throws when its Day is read, and
        ''' False is returned as soon as one item differs.
        ''' </summary>
        Public Overloads Function Equals(objInfo As CWorkingDay) As Boolean
            If Not Me.Day.Equals(objInfo.Day) Then Return False
            If Not Me.Enable.Equals(objInfo.Enable) Then Return False

            Return True
        End Function

    End Class

End Namespace
