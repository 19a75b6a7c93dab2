' Holds a counter kind and its count as two CDefineItem values, both created empty by the
' constructor. Copy builds a new instance and hands it the two items this one currently holds.
' Equals compares the items one at a time and stops at the first mismatch.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthCounter
    Public Class CCopyCounter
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

        Public Function Copy() As CCopyCounter
            Dim NewCopyCounter As CCopyCounter

            NewCopyCounter = New CCopyCounter

            ' These lines take this instance's current items through the setters and do not call
            ' CDefineItem.Copy, which CDomainSetting.Copy does call. The two items New just
            ' created for the copy are replaced.
            NewCopyCounter.CounterType = Me.CounterType
            NewCopyCounter.Count = Me.Count
            Return NewCopyCounter

        End Function
        Public Function Equals(ByVal objInfo As CCopyCounter) As Boolean
            ' CounterType is checked before Count. objInfo is read without a Nothing check, so
            ' passing Nothing throws here.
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
