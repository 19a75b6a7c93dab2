' Pairs a resolution value, held as a CDpi object, with a resolution-type item. Copy duplicates
' the CDpi through its own Copy but reassigns the type item, and Equals requires both to match.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' 解像度に関する情報
    ''' </summary>
    Public Class CResolution

        ''' <summary>解像度を取得または設定します。</summary>
        Public Property Dpi As New CDpi
        ''' <summary>解像度タイプを取得または設定します。</summary>
        Public Property Type As New CDefineItem

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピー情報</returns>
        Public Function Copy() As CResolution
            ' Dpi goes through CDpi.Copy, so the copy receives whatever instance that method
            ' builds, while Type is reassigned as is.
            Return New CResolution With {.Dpi = Dpi.Copy(), _
                                         .Type = Type}
        End Function

        ''' <summary>
        ''' 値が等しいか調べる
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>true：等しい    false：等しくない</returns>
        Public Function Equals(objInfo As CResolution) As Boolean

            ' Dpi is checked before Type, and a Nothing objInfo throws here.
            If Not Me.Dpi.Equals(objInfo.Dpi) Then
                Return (False)
            End If

            If Not Me.Type.Equals(objInfo.Type) Then
                Return (False)
            End If

            Return (True)
        End Function

    End Class
End Namespace
