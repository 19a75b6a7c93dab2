' Pairs an ArraySize item with a single CCopyCounter entry, both created by the constructor. Copy
' keeps the same ArraySize item but asks the counter for its own Copy, so the result gets a new
' CCopyCounter object. Equals checks ArraySize first and then passes the counter comparison to
' CCopyCounter.Equals.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthCounter
    Public Class CCopyCounterList
#Region "Fields"
        Private myArraySize As CDefineItem
        Private myCounter As CCopyCounter


#End Region

#Region "Constructors"

        Public Sub New()
            myArraySize = New CDefineItem
            myCounter = New CCopyCounter
        End Sub

#End Region

#Region "Properties"

        Public Property ArraySize() As CDefineItem
            Get
                Return myArraySize
            End Get
            Set(ByVal value As CDefineItem)
                myArraySize = value
            End Set
        End Property


        Public Property Counter() As CCopyCounter
            Get
                Return myCounter
            End Get
            Set(ByVal value As CCopyCounter)
                myCounter = value
            End Set
        End Property


#End Region

#Region "Methods"

        Public Function Copy() As CCopyCounterList
            Dim NewCopyCounter As CCopyCounterList

            NewCopyCounter = New CCopyCounterList

            NewCopyCounter.ArraySize = Me.ArraySize
            ' Counter.Copy returns a new CCopyCounter. As CCopyCounter.Copy shows, that new object
            ' is given this counter's CounterType and Count items through its setters.
            NewCopyCounter.Counter = Me.Counter.Copy
            Return NewCopyCounter

        End Function
        Public Function Equals(ByVal objInfo As CCopyCounterList) As Boolean
            ' A Nothing objInfo throws on this line, before any counter comparison runs.
            If Me.ArraySize.Equals(objInfo.ArraySize) = False Then
                Return False
            End If

            If Me.Counter.Equals(objInfo.Counter) = False Then
                Return False
            End If

            Return True
        End Function

#End Region

    End Class
End Namespace
