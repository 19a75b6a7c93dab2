' Pairs a counter type with its count as two CDefineItem values, both starting as new items. Copy
' builds a new CCopyCounter that holds the same two items, assigned without any Copy of their own.
' Equals is True only when both items compare equal through CDefineItem.Equals, and it checks
' CounterType first.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.TrackCounter
    Public Class CCopyCounter
        Private myCounterType As CDefineItem = New CDefineItem

        Public Property CounterType() As CDefineItem
            Get
                Return myCounterType
            End Get
            Set(value As CDefineItem)
                myCounterType = value
            End Set
        End Property

        Private myCount As CDefineItem = New CDefineItem

        Public Property Count() As CDefineItem
            Get
                Return myCount
            End Get
            Set(value As CDefineItem)
                myCount = value
            End Set
        End Property




        Public Function Copy() As CCopyCounter
            Dim objInfo As New CCopyCounter

            objInfo.CounterType = CounterType
            objInfo.Count = Count

            Return objInfo
        End Function

        ''' <summary>
        ''' A Nothing argument throws NullReferenceException here rather than returning False.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CCopyCounter) As Boolean
            If Not CounterType.Equals(objInfo.CounterType) Then Return False
            If Not Count.Equals(objInfo.Count) Then Return False

            Return True
        End Function
    End Class
End Namespace
