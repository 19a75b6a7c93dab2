' Holds five items that control image repetition: an enabled flag, full-page and fixed-size
' repetition, the repeat width and the space between images. Copy reassigns the items without
' cloning them, and Equals compares them in declaration order, returning at the first difference.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' 縁端処理に関する情報
    ''' </summary>
    Public Class CRepeat

        ''' <summary>有効・無効を取得または設定します。</summary>
        Public Property Enable As New CDefineItem
        ''' <summary>全判フルページ繰返を取得または設定します。</summary>
        Public Property FullPaperSize As New CDefineItem
        ''' <summary>原稿サイズ固定繰返を取得または設定します。</summary>
        Public Property FixedRepeat As New CDefineItem
        ''' <summary>繰返幅を取得または設定します。</summary>
        Public Property Width As New CDefineItem
        ''' <summary>画像間スペースを取得または設定します。</summary>
        Public Property Space As New CDefineItem

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピー情報</returns>
        Public Function Copy() As CRepeat
            ' The five items are reassigned, not cloned, so whether the copy is independent of
            ' this instance depends on CDefineItem being a value type. With a reference type,
            ' changing Width's contents through either object would show in both.
            Return New CRepeat With {.Enable = Enable, _
                                     .FullPaperSize = FullPaperSize, _
                                     .FixedRepeat = FixedRepeat, _
                                     .Width = Width, _
                                     .Space = Space}
        End Function

        ''' <summary>
        ''' 値が等しいか調べる
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>true：等しい    false：等しくない</returns>
        Public Function Equals(objInfo As CRepeat) As Boolean

            ' Items are compared in declaration order and the first difference returns False. For
            ' example, matching Enable and FullPaperSize with a different FixedRepeat returns at
            ' the third check. Width and Space are compared regardless of Enable's value.
            If Not Me.Enable.Equals(objInfo.Enable) Then
                Return (False)
            End If

            If Not Me.FullPaperSize.Equals(objInfo.FullPaperSize) Then
                Return (False)
            End If

            If Not Me.FixedRepeat.Equals(objInfo.FixedRepeat) Then
                Return (False)
            End If

            If Not Me.Width.Equals(objInfo.Width) Then
                Return (False)
            End If

            If Not Me.Space.Equals(objInfo.Space) Then
                Return (False)
            End If

            ' True only when all five items match.
            Return (True)
        End Function

    End Class

End Namespace
