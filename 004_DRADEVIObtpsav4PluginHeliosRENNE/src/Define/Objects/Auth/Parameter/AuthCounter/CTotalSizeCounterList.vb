' Pairs an array-size item with one CTotalSizeCounter. Only a single size counter is held
' regardless of the size item, and no code here relates the two. Copy assigns the size item and
' duplicates the size counter through CTotalSizeCounter.Copy. Equals compares the size first and
' then the size counter, stopping at the first difference.
Namespace Define.Objects.Auth.Parameter.AuthCounter

    ''' <summary>
    ''' 枚数カウンタのカウンタリストクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CTotalSizeCounterList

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
        Private mySizeCounter As New CTotalSizeCounter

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
        Public Property SizeCounter() As CTotalSizeCounter
            Get
                Return Me.mySizeCounter
            End Get
            Set(ByVal Value As CTotalSizeCounter)
                ' Nothing is accepted here, but Copy and Equals call methods on SizeCounter
                ' without a check.
                Me.mySizeCounter = Value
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
        Public Function Copy() As CTotalSizeCounterList

            Dim objInfo As New CTotalSizeCounterList

            objInfo.ArraySize = Me.ArraySize
            ' CTotalSizeCounter.Copy builds a new object, so the new list does not hold this
            ' list's size-counter instance. ArraySize above is assigned without a Copy.
            objInfo.SizeCounter = Me.SizeCounter.Copy()

            Return objInfo

        End Function

        ''' <summary>
        ''' 一致比較処理
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CTotalSizeCounterList) As Boolean

            If Me.ArraySize.Equals(objInfo.ArraySize) = False Then
                Return False
            End If

            ' objInfo must not be Nothing. Once the sizes match, CTotalSizeCounter.Equals decides,
            ' comparing size code and then count.
            If Me.SizeCounter.Equals(objInfo.SizeCounter) = False Then
                Return False
            End If

            Return True

        End Function

#End Region

    End Class

End Namespace
