' Holds a counter kind and its count as two CDefineItem values, both created empty by the
' constructor. Copy gives a new instance the two items this one holds, and Equals compares them in
' turn, returning False at the first difference.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthCounter
    Public Class CPrintCounter
#Region "Fields"
        Private myCounterType As CDefineItem
        Private myCount As CDefineItem


#End Region

#Region "Constructors"

        Public Sub New()
            myCounterType = New CDefineItem
            myCount = New CDefineItem
        End Sub

#End Region

#Region "Properties"

        Public Property CounterType() As CDefineItem
            Get
                Return myCounterType
            End Get
            Set(ByVal value As CDefineItem)
                myCounterType = value
            End Set
        End Property


        Public Property Count() As CDefineItem
            Get
                Return myCount
            End Get
            Set(ByVal value As CDefineItem)
                myCount = value
            End Set
        End Property


#End Region

#Region "Methods"

        Public Function Copy() As CPrintCounter
            Dim NewPrintCounter As CPrintCounter

            NewPrintCounter = New CPrintCounter

            ' Neither item goes through CDefineItem.Copy here. The new instance simply receives
            ' what this one holds, replacing the items its constructor made.
            NewPrintCounter.CounterType = Me.CounterType
            NewPrintCounter.Count = Me.Count
            Return NewPrintCounter

        End Function
        Public Function Equals(ByVal objInfo As CPrintCounter) As Boolean
            ' CounterType is compared before Count. objInfo is used without a Nothing check.
            If Me.CounterType.Equals(objInfo.CounterType) = False Then
                Return False
            End If

            If Me.Count.Equals(objInfo.Count) = False Then
                Return False
            End If

            Return True
        End Function

#End Region

    End Class
End Namespace
