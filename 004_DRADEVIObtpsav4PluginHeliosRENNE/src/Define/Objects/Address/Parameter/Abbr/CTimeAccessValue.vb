' Pairs an hour item with a minute item, both CDefineItem values created with the object. CTimer
' duplicates this class through Copy and compares it through Equals. These two methods therefore
' decide how a timer's time part is copied and matched.
Namespace Define.Objects.Address.Parameter.Abbr
    Public Class CTimeAccessValue
        Private myHour As New Defines.Parameter.CDefineItem
        Private myMinute As New Defines.Parameter.CDefineItem

        Public Property Hour() As Defines.Parameter.CDefineItem
            Get
                Return myHour
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myHour = value
            End Set
        End Property

        Public Property Minute() As Defines.Parameter.CDefineItem
            Get
                Return myMinute
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myMinute = value
            End Set
        End Property

        Public Function Copy() As CTimeAccessValue
            Dim objAns As New CTimeAccessValue

            objAns.Hour = Hour
            objAns.Minute = Minute

            Return objAns
        End Function

        ''' <summary>
        ''' Hour is compared before Minute; a mismatch in Hour returns False without reading Minute.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CTimeAccessValue) As Boolean
            If Hour.Equals(objInfo.Hour) = False Then Return False
            If Minute.Equals(objInfo.Minute) = False Then Return False

            Return True
        End Function
    End Class
End Namespace
