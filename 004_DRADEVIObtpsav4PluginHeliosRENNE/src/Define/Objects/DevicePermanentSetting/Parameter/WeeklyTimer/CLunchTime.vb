' Keeps the lunch-time part of the weekly timer as an Enable item plus on-time and off-time
' groups, with Copy and Equals built from the members' own methods.
Namespace Define.Objects.DevicePermanentSetting.Parameter.WeeklyTimer

    ''' <summary>
    ''' LunchTime.Enable
    ''' LunchTime.OnTime
    ''' LunchTime.OffTime
    ''' </summary>
    Public Class CLunchTime

        ' Enable
        Private myEnable As Defines.Parameter.CDefineItem
        ' OnTime
        Private myOnTime As COnTime
        ' OffTime
        Private myOffTime As COffTime

        Public Property Enable As Defines.Parameter.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
        End Property

        Public Property OnTime As COnTime
            Get
                Return myOnTime
            End Get
            Set(ByVal value As COnTime)
                myOnTime = value
            End Set
        End Property

        Public Property OffTime As COffTime
            Get
                Return myOffTime
            End Get
            Set(ByVal value As COffTime)
                myOffTime = value
            End Set
        End Property

        ''' <summary>
        ''' All three members start as new objects, so a fresh instance can be copied or compared
        ''' without a Nothing member.
        ''' </summary>
        Public Sub New()
            myEnable = New Defines.Parameter.CDefineItem
            myOnTime = New COnTime
            myOffTime = New COffTime
        End Sub

        Public Function Copy() As CLunchTime
            ' Enable is taken from the source without Copy; OnTime and OffTime are duplicated
            ' through their own Copy, replacing the objects the constructor made.
            Return New CLunchTime() With {.Enable = Me.Enable, .OnTime = Me.OnTime.Copy, .OffTime = Me.OffTime.Copy}
        End Function

        ''' <summary>
        ''' Checks Enable, then OnTime, then OffTime, and returns False at the first difference, so
        ''' once Enable differs the times are never compared.
        ''' </summary>
        Public Overloads Function Equals(objInfo As CLunchTime) As Boolean
            If Not Me.Enable.Equals(objInfo.Enable) Then Return False
            If Not Me.OnTime.Equals(objInfo.OnTime) Then Return False
            If Not Me.OffTime.Equals(objInfo.OffTime) Then Return False

            Return True
        End Function

    End Class

End Namespace
