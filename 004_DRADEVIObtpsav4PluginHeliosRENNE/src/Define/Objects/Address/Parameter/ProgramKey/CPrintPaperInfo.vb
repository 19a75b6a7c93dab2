' Describes a program key's output paper (its kind, colour, second-side feed and the image
' position used for wide paper) as four items that can be copied and compared. Both methods treat
' the items as leaves: Copy reassigns them without calling any Copy of their own, and Equals
' defers to each item's Equals in declaration order.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' 出力用紙に関する情報
    ''' </summary>
    Public Class CPrintPaperInfo

        ''' <summary>紙種を取得または設定します。</summary>
        Public Property Type As New CDefineItem
        ''' <summary>用紙カラーを取得または設定します。</summary>
        Public Property Color As New CDefineItem
        ''' <summary>第2面給紙を取得または設定します。</summary>
        Public Property Feed2ndSidedPaper As New CDefineItem
        ''' <summary>幅230用紙画像印字位置を取得または設定します。</summary>
        Public Property WidePaperImagePosition As New CDefineItem

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピー情報</returns>
        Public Function Copy() As CPrintPaperInfo
            ' No item is cloned here. Unless CDefineItem is a value type, the result shares its
            ' four item objects with this instance, and editing an item's contents through either
            ' one affects both.
            Return New CPrintPaperInfo With {.Type = Type, _
                                             .Color = Color, _
                                             .Feed2ndSidedPaper = Feed2ndSidedPaper, _
                                             .WidePaperImagePosition = WidePaperImagePosition}
        End Function

        ''' <summary>
        ''' 値が等しいか調べる
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>true：等しい    false：等しくない</returns>
        Public Function Equals(objInfo As CPrintPaperInfo) As Boolean

            ' Stops at the first mismatch. For example, the same Type with a different Color
            ' returns False without checking the feed or position items. objInfo must not be
            ' Nothing.
            If Not Me.Type.Equals(objInfo.Type) Then
                Return (False)
            End If

            If Not Me.Color.Equals(objInfo.Color) Then
                Return (False)
            End If

            If Not Me.Feed2ndSidedPaper.Equals(objInfo.Feed2ndSidedPaper) Then
                Return (False)
            End If

            If Not Me.WidePaperImagePosition.Equals(objInfo.WidePaperImagePosition) Then
                Return (False)
            End If

            Return (True)
        End Function

    End Class

End Namespace
