' Holds one CCopyCounter, not a collection, alongside an ArraySize item. Nothing in this class
' links ArraySize to how many counters exist. Copy passes ArraySize across unchanged and
' duplicates Counter through CCopyCounter.Copy. Equals requires both members to match.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.TrackCounter
    Public Class CCopyCounterList
        Private myArraySize As CDefineItem = New CDefineItem

        Public Property ArraySize() As CDefineItem
            Get
                Return myArraySize
            End Get
            Set(value As CDefineItem)
                myArraySize = value
            End Set
        End Property

        Private myCounter As CCopyCounter = New CCopyCounter

        Public Property Counter() As CCopyCounter
            Get
                Return myCounter
            End Get
            Set(value As CCopyCounter)
                myCounter = value
            End Set
        End Property

        Public Function Copy() As CCopyCounterList
            Dim objInfo As New CCopyCounterList

            objInfo.ArraySize = ArraySize
            ' If Counter has been set to Nothing, this line throws. Equals below has the same
            ' dependency on Counter not being Nothing.
            objInfo.Counter = Counter.Copy

            Return objInfo
        End Function

        Public Function Equals(ByVal objInfo As CCopyCounterList) As Boolean
            If Not ArraySize.Equals(objInfo.ArraySize) Then Return False
            If Not Counter.Equals(objInfo.Counter) Then Return False

            Return True
        End Function
    End Class
End Namespace
