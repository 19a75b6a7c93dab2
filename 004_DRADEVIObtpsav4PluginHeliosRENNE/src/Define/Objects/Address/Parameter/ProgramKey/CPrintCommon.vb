' Holds a program key's common print-output settings as one value that can be duplicated and
' compared. Copy builds a new instance in which the tray and sort parts are duplicated through
' their own Copy methods, while the plain CDefineItem settings are reassigned as they are. Equals
' walks the same five parts in declaration order and stops at the first mismatch.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' コピーおよび出力に関する情報
    ''' </summary>
    Public Class CPrintCommon

        ''' <summary>部数を取得または設定します。</summary>
        Public Property Copies As New CDefineItem
        ''' <summary>用紙選択モードを取得または設定します。</summary>
        Public Property PaperSource As New CDefineItem
        ''' <summary>排紙先(排出トレイ)情報を取得または設定します。</summary>
        Public Property OutputTrayInfo As New COutputTrayInfo
        ''' <summary>両面片面設定を取得または設定します。</summary>
        Public Property DuplexMode As New CDefineItem
        ''' <summary>ソートを取得または設定します。</summary>
        Public Property Sort As New CSort

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピー情報</returns>
        Public Function Copy() As CPrintCommon
            ' OutputTrayInfo and Sort are duplicated via Copy(), but the CDefineItem properties
            ' are assigned directly. Unless CDefineItem is a value type, the copy and the source
            ' refer to the same item objects, so changing one item's contents shows in both.
            Return New CPrintCommon With {.Copies = Copies, _
                                          .PaperSource = PaperSource, _
                                          .OutputTrayInfo = OutputTrayInfo.Copy(), _
                                          .DuplexMode = DuplexMode, _
                                          .Sort = Sort.Copy()}
        End Function

        ''' <summary>
        ''' 値が等しいか調べる
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>true：等しい    false：等しくない</returns>
        Public Function Equals(objInfo As CPrintCommon) As Boolean

            ' Checks run in declaration order and return False on the first difference. For
            ' example, equal Copies but a different PaperSource ends at the second check without
            ' comparing tray, duplex or sort. objInfo must not be Nothing, or the first member
            ' access throws NullReferenceException.
            If Not Me.Copies.Equals(objInfo.Copies) Then
                Return (False)
            End If

            If Not Me.PaperSource.Equals(objInfo.PaperSource) Then
                Return (False)
            End If

            If Not Me.OutputTrayInfo.Equals(objInfo.OutputTrayInfo) Then
                Return (False)
            End If

            If Not Me.DuplexMode.Equals(objInfo.DuplexMode) Then
                Return (False)
            End If

            If Not Me.Sort.Equals(objInfo.Sort) Then
                Return (False)
            End If

            Return (True)
        End Function

    End Class

End Namespace
