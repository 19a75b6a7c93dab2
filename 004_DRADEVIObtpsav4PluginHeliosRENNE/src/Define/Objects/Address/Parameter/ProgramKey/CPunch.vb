' Bundles a program key's punch settings: whether punching is on, the hole count and the binding
' direction. Copy reassigns the three items and Equals compares them in order.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' 穴あけに関する情報
    ''' </summary>
    Public Class CPunch

        ''' <summary>有効・無効を取得または設定します。</summary>
        Public Property Enable As New CDefineItem
        ''' <summary>穴数を取得または設定します。</summary>
        Public Property Hole As New CDefineItem
        ''' <summary>綴じ方向を取得または設定します。</summary>
        Public Property Direction As New CDefineItem

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピー情報</returns>
        Public Function Copy() As CPunch
            ' Items are reassigned rather than cloned, so if CDefineItem is a reference type the
            ' item objects are shared between this instance and the copy.
            Return New CPunch With {.Enable = Enable, _
                                    .Hole = Hole, _
                                    .Direction = Direction}
        End Function

        ''' <summary>
        ''' 値が等しいか調べる
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>true：等しい    false：等しくない</returns>
        Public Function Equals(objInfo As CPunch) As Boolean

            ' Enable is compared first, but Hole and Direction are still compared whatever Enable
            ' holds. Two settings with the same Enable value that differ only in Hole or Direction
            ' therefore compare unequal.
            If Not Me.Enable.Equals(objInfo.Enable) Then
                Return (False)
            End If

            If Not Me.Hole.Equals(objInfo.Hole) Then
                Return (False)
            End If

            If Not Me.Direction.Equals(objInfo.Direction) Then
                Return (False)
            End If

            Return (True)
        End Function

    End Class

End Namespace
