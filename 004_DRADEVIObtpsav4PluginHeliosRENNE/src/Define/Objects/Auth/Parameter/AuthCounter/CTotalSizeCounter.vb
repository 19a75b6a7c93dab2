' Holds one per-size sheet counter: a size-code item and a count item, both started as fresh
' instances. Copy creates a new object and hands both items over by assignment, without calling
' Copy on them. Equals compares the size code first and the count second, returning False at the
' first difference. CTotalSizeCounterList uses both methods when it copies and compares its entry.
Namespace Define.Objects.Auth.Parameter.AuthCounter

    ''' <summary>
    ''' 枚数カウンタのカウンタ情報クラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CTotalSizeCounter

#Region " メンバ変数 "

        ''' <summary>
        ''' サイズコード
        ''' </summary>
        ''' <remarks></remarks>
        Private mySizeCode As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' カウンタ
        ''' </summary>
        ''' <remarks></remarks>
        Private myCount As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

#End Region

#Region " プロパティ "

        ''' <summary>
        ''' サイズコード
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property SizeCode() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.mySizeCode
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.mySizeCode = Value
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
        Public Function Copy() As CTotalSizeCounter

            ' The new object's fresh items are replaced by the two assignments below.
            Dim objInfo As New CTotalSizeCounter

            objInfo.SizeCode = Me.SizeCode
            objInfo.Count = Me.Count

            Return objInfo

        End Function

        ''' <summary>
        ''' 一致比較処理
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CTotalSizeCounter) As Boolean

            ' objInfo must not be Nothing. If two counters share a size code but hold different
            ' counts, the first check passes and the second returns False.
            If Me.SizeCode.Equals(objInfo.SizeCode) = False Then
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
