' Pairs an array-size item with one CTotalCounter. The class holds a single counter object despite
' the size item, and no code here ties ArraySize to it. Copy assigns the size item and duplicates
' the counter through CTotalCounter.Copy. Equals checks the size and then the counter, stopping at
' the first difference.
Namespace Define.Objects.Auth.Parameter.AuthCounter

    ''' <summary>
    ''' 合計枚数カウンタのカウンタリストクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CTotalCounterList

#Region " メンバ変数 "

        ''' <summary>
        ''' カウンタ情報配列数
        ''' </summary>
        ''' <remarks></remarks>
        Private myArraySize As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' カウンタ情報
        ''' </summary>
        ''' <remarks></remarks>
        Private myCounter As New CTotalCounter

#End Region

#Region " プロパティ "

        ''' <summary>
        ''' カウンタ情報配列数
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ArraySize() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myArraySize
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myArraySize = Value
            End Set
        End Property

        ''' <summary>
        ''' カウンタ情報
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Counter() As CTotalCounter
            Get
                Return Me.myCounter
            End Get
            Set(ByVal Value As CTotalCounter)
                ' Nothing is accepted here, but Copy and Equals call methods on Counter without a
                ' check.
                Me.myCounter = Value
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
        Public Function Copy() As CTotalCounterList

            Dim objInfo As New CTotalCounterList

            objInfo.ArraySize = Me.ArraySize
            ' CTotalCounter.Copy builds a new object, so the new list does not hold this list's
            ' counter instance. The size item above is assigned without a Copy.
            objInfo.Counter = Me.Counter.Copy()

            Return objInfo

        End Function

        ''' <summary>
        ''' 一致比較処理
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CTotalCounterList) As Boolean

            If Me.ArraySize.Equals(objInfo.ArraySize) = False Then
                Return False
            End If

            ' objInfo must not be Nothing. If the sizes match, the result rests on
            ' CTotalCounter.Equals, which compares kind and then count.
            If Me.Counter.Equals(objInfo.Counter) = False Then
                Return False
            End If

            Return True

        End Function

#End Region

    End Class

End Namespace
