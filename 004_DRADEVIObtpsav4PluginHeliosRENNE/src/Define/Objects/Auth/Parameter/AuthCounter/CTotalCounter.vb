' Holds one entry of the total-sheets counter: a counter-kind item and a count item, each started
' as a fresh instance. Copy creates a new object and hands both items over by assignment, without
' calling Copy on them. Equals compares kind and then count, returning False at the first
' difference. CTotalCounterList calls both methods when it copies and compares its counter.
Namespace Define.Objects.Auth.Parameter.AuthCounter

    ''' <summary>
    ''' 合計枚数カウンタのカウンタ情報クラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CTotalCounter

#Region " メンバ変数 "

        ''' <summary>
        ''' カウンタ種別
        ''' </summary>
        ''' <remarks></remarks>
        Private myCounterType As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' カウンタ
        ''' </summary>
        ''' <remarks></remarks>
        Private myCount As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

#End Region

#Region " プロパティ "

        ''' <summary>
        ''' カウンタ種別
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CounterType() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myCounterType
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myCounterType = Value
            End Set
        End Property

        ''' <summary>
        ''' カウンタ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Count() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myCount
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                ' Any value, including Nothing, is stored. Equals calls Count.Equals on this
                ' object's value without a check, so Nothing here makes it throw.
                Me.myCount = Value
            End Set
        End Property

#End Region

#Region " メソッド "

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CTotalCounter

            ' The fresh items of the new object are replaced by the two assignments below.
            Dim objInfo As New CTotalCounter

            objInfo.CounterType = Me.CounterType
            objInfo.Count = Me.Count

            Return objInfo

        End Function

        ''' <summary>
        ''' 一致比較処理
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CTotalCounter) As Boolean

            ' objInfo must not be Nothing. Two counters of different kinds return False here, and
            ' their counts are never compared.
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
