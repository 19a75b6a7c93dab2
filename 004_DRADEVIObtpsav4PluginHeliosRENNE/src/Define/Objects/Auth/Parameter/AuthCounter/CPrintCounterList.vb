' Pairs an ArraySize item with one CPrintCounter entry, both created by the constructor. Copy
' reuses the ArraySize item and takes a new counter from CPrintCounter.Copy. Equals checks
' ArraySize and then delegates to CPrintCounter.Equals, so any change to what the counter compares
' carries into this class.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthCounter
    Public Class CPrintCounterList
#Region "Fields"
        Private myArraySize As CDefineItem
        Private myCounter As CPrintCounter


#End Region

#Region "Constructors"

        Public Sub New()
            myArraySize = New CDefineItem
            myCounter = New CPrintCounter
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


        Public Property Counter() As CPrintCounter
            Get
                Return myCounter
            End Get
            Set(ByVal value As CPrintCounter)
                myCounter = value
            End Set
        End Property


#End Region

#Region "Methods"

        Public Function Copy() As CPrintCounterList
            Dim NewPrintCounter As CPrintCounterList

            NewPrintCounter = New CPrintCounterList

            NewPrintCounter.ArraySize = Me.ArraySize
            ' Only the counter is rebuilt through Copy. Inside that copy, CPrintCounter.Copy
            ' assigns the same CounterType and Count items it holds.
            NewPrintCounter.Counter = Me.Counter.Copy
            Return NewPrintCounter

        End Function
        Public Function Equals(ByVal objInfo As CPrintCounterList) As Boolean
            ' The first member access on objInfo, so a Nothing argument throws here.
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
