' Groups seven sub-objects that together form a program key's print settings, each created by As
' New so none starts as Nothing. Copy delegates to each part's own Copy, so how deep the result
' goes depends on those methods; CPrintCommon.Copy, for instance, duplicates its tray and sort
' parts but reassigns its plain items. Equals compares part by part and returns at the first part
' whose own Equals fails, so a whole-configuration comparison is only as strict as the part
' comparisons it calls.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' プログラムキー：プリント設定
    ''' </summary>
    Public Class CPrintConfiguration

        ''' <summary>コピーおよび出力に関する情報を取得または設定します。</summary>
        Public Property PrintCommon As New CPrintCommon
        ''' <summary>仕上げに関する情報を取得または設定します。</summary>
        Public Property Finishing As New CFinishing
        ''' <summary>画像印字位置に関する情報を取得または設定します。</summary>
        Public Property ImagePrintPositionInfo As New CImagePrintPositionInfo
        ''' <summary>ページ編集に関する情報を取得または設定します。</summary>
        Public Property PageEditInfo As New CPageEditInfo
        ''' <summary>テキスト印字に関する情報を取得または設定します。</summary>
        Public Property TextPrintInfo As New CTextPrintInfo
        ''' <summary>画像調整に関する情報を取得または設定します。</summary>
        Public Property ImageAdjustInfo As New CImageAdjustInfo
        ''' <summary>用紙設定に関する情報を取得または設定します。</summary>
        Public Property PaperConfiguration As New CPaperConfiguration

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピー情報</returns>
        Public Function Copy() As CPrintConfiguration
            ' Every property here is a composite, so each one is duplicated through Copy() rather
            ' than assigned. Assigning a reference type such as CPrintCommon directly would leave
            ' the original and the copy editing the same sub-object.
            Return New CPrintConfiguration With {.PrintCommon = PrintCommon.Copy(), _
                                                 .Finishing = Finishing.Copy(), _
                                                 .ImagePrintPositionInfo = ImagePrintPositionInfo.Copy(), _
                                                 .PageEditInfo = PageEditInfo.Copy(), _
                                                 .TextPrintInfo = TextPrintInfo.Copy(), _
                                                 .ImageAdjustInfo = ImageAdjustInfo.Copy(), _
                                                 .PaperConfiguration = PaperConfiguration.Copy()}
        End Function

        ''' <summary>
        ''' 値が等しいか調べる
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>true：等しい    false：等しくない</returns>
        Public Function Equals(objInfo As CPrintConfiguration) As Boolean

            ' Comparison order matches the property order, and the first unequal part returns
            ' False. For example, a differing Finishing stops the check before
            ' ImagePrintPositionInfo and the later parts are looked at. Passing Nothing throws at
            ' objInfo.PrintCommon.
            If Not Me.PrintCommon.Equals(objInfo.PrintCommon) Then
                Return (False)
            End If

            If Not Me.Finishing.Equals(objInfo.Finishing) Then
                Return (False)
            End If

            If Not Me.ImagePrintPositionInfo.Equals(objInfo.ImagePrintPositionInfo) Then
                Return (False)
            End If

            If Not Me.PageEditInfo.Equals(objInfo.PageEditInfo) Then
                Return (False)
            End If

            If Not Me.TextPrintInfo.Equals(objInfo.TextPrintInfo) Then
                Return (False)
            End If

            If Not Me.ImageAdjustInfo.Equals(objInfo.ImageAdjustInfo) Then
                Return (False)
            End If

            If Not Me.PaperConfiguration.Equals(objInfo.PaperConfiguration) Then
                Return (False)
            End If

            ' Reached only when all seven parts compare equal.
            Return (True)
        End Function

    End Class

End Namespace
