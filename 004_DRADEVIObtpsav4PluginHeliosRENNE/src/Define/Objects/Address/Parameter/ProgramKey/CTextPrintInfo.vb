' Defines setting holders for stamp, staple, watermark, tint block, timer and related print
' features. Each holder is built from CDefineItem slots or nested holders, and every one starts as
' a fresh instance. CTextPrintInfo sits at the root of the print settings and owns a CStamp, a
' CWatermark and a CTintBlockWatermark among others. CTintBlockWatermark owns a CUserString, a
' CTintBlock and its own CWatermark, and CTimer owns a CTimeAccessValue. Every class pairs a Copy
' method with a typed Equals overload, and outer classes call those same two methods on their
' nested holders, so a member added to a class must be added to both.
Option Strict Off
Option Explicit On

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' -------------------------------------------------------------------------------------------------
    ''' <summary>スタンプクラス</summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -------------------------------------------------------------------------------------------------
    Public Class CStamp

        ''' <summary> 有効（使える/使えない） </summary>
        Public Property Enable As CDefineItem = New CDefineItem

        ''' <summary> 先頭ページのみ </summary>
        Public Property Only1stPage As CDefineItem = New CDefineItem

        ''' <summary> 文字/画像選択 </summary>
        Public Property TypeSelect As CDefineItem = New CDefineItem

        ''' <summary> 文字/画像スタンプ 文字/画像パターン種類 </summary>
        Public Property Type As CDefineItem = New CDefineItem

        ''' <summary> ダウンロードファイル [ ID ] </summary>
        Public Property DownloadFileID As CDefineItem = New CDefineItem

        ''' <summary> スタンプの位置[ ダウンロードした文字/画像スタンプ ] </summary>
        Public Property Position As CDefineItem = New CDefineItem

        ''' <summary> 位置調整[ ダウンロードした文字/画像スタンプ ] </summary>
        Public Property PositionAdjust As CPositionAdjust = New CPositionAdjust

        ''' <summary> 文字サイズ[ ダウンロードした文字/画像スタンプ ] </summary>
        Public Property CharacterSize As CDefineItem = New CDefineItem

        ''' <summary> 色か白黒か[ ダウンロードした文字/画像スタンプ ] </summary>
        Public Property Color As CDefineItem = New CDefineItem

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary> 複製 </summary>
        ''' <returns> 複製情報 </returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Function Copy() As CStamp
            ' Builds the duplicate by assigning each CDefineItem property straight from this
            ' instance, and only PositionAdjust goes through its own Copy. If CDefineItem is a
            ' reference type, the new CStamp and this one share those eight items, so a change to
            ' an item's contents through either object shows in both. Replacing a property with
            ' another item affects only the object it is set on.
            Return New CStamp With {
                .Enable = Me.Enable,
                .Only1stPage = Me.Only1stPage,
                .TypeSelect = Me.TypeSelect,
                .Type = Me.Type,
                .DownloadFileID = Me.DownloadFileID,
                .Position = Me.Position,
                .PositionAdjust = Me.PositionAdjust.Copy,
                .CharacterSize = Me.CharacterSize,
                .Color = Me.Color
                }
        End Function

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary>比較</summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Overloads Function Equals(ByVal objInfo As CStamp) As Boolean
            ' Checks run in declaration order, and the first mismatch returns False, so later
            ' members are never looked at. For example, two stamps that differ only in Color pass
            ' the first eight checks and fail at the ninth. Passing Nothing throws a
            ' NullReferenceException here, because objInfo.Enable is read before any comparison is
            ' made.
            If Not Me.Enable.Equals(objInfo.Enable) Then Return False
            If Not Me.Only1stPage.Equals(objInfo.Only1stPage) Then Return False
            If Not Me.TypeSelect.Equals(objInfo.TypeSelect) Then Return False
            If Not Me.Type.Equals(objInfo.Type) Then Return False
            If Not Me.DownloadFileID.Equals(objInfo.DownloadFileID) Then Return False
            If Not Me.Position.Equals(objInfo.Position) Then Return False
            ' This is the one member that Copy duplicates rather than assigns, and it is compared
            ' through CPositionAdjust's own Equals instead of CDefineItem's.
            If Not Me.PositionAdjust.Equals(objInfo.PositionAdjust) Then Return False
            If Not Me.CharacterSize.Equals(objInfo.CharacterSize) Then Return False
            If Not Me.Color.Equals(objInfo.Color) Then Return False

            ' Reached only when all nine members matched. Because this method is declared
            ' Overloads rather than Overrides, it sits beside Object.Equals(Object) instead of
            ' replacing it.
            Return True
        End Function

    End Class

    ''' -------------------------------------------------------------------------------------------------
    ''' <summary>ステープルクラス</summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -------------------------------------------------------------------------------------------------
    Public Class CStaple

        ''' <summary> 有効（使える/使えない） </summary>
        Public Property Enable As CDefineItem = New CDefineItem

        ''' <summary> 表示定義[ デフォルト ] </summary>
        Public Property Type As CDefineItem = New CDefineItem

        ''' <summary> 方向 </summary>
        Public Property Direction As CDefineItem = New CDefineItem

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary> 複製 </summary>
        ''' <returns> 複製情報 </returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Function Copy() As CStaple
            ' Assigns all three CDefineItem properties directly and calls no nested Copy, so the
            ' duplicate is only as independent of this instance as CDefineItem assignment makes
            ' it.
            Return New CStaple With {
                .Enable = Me.Enable,
                .Type = Me.Type,
                .Direction = Me.Direction
                }
        End Function

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary>比較</summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Overloads Function Equals(ByVal objInfo As CStaple) As Boolean
            ' Returns False at the first differing member. For example, two staples that match in
            ' Enable and Type but differ in Direction get past this line and the next, then return
            ' False at the Direction check. A Nothing argument throws here when objInfo.Enable is
            ' read.
            If Not Me.Enable.Equals(objInfo.Enable) Then Return False
            If Not Me.Type.Equals(objInfo.Type) Then Return False
            If Not Me.Direction.Equals(objInfo.Direction) Then Return False

            ' Reached only when Enable, Type and Direction all matched.
            Return True
        End Function

    End Class

    ''' -------------------------------------------------------------------------------------------------
    ''' <summary>文字/画像焼込クラス</summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -------------------------------------------------------------------------------------------------
    Public Class CTextPrintInfo

        ''' <summary> スタンプ </summary>
        Public Property Stamp As CStamp = New CStamp

        ''' <summary> ページ番号 </summary>
        Public Property Numbering As CNumbering = New CNumbering

        ''' <summary> 日付スタンプ </summary>
        Public Property DateStamp As CDateStamp = New CDateStamp

        ''' <summary> ページスタンプ </summary>
        Public Property PageStamp As CPageStamp = New CPageStamp

        ''' <summary> 背景スタンプ[ 文字/画像焼き込み ]  </summary>
        Public Property Watermark As CWatermark = New CWatermark

        ''' <summary> シェーダ・背景スタンプ[ 文字/画像焼き込み ]  </summary>
        Public Property TintBlockWatermark As CTintBlockWatermark = New CTintBlockWatermark

        ''' <summary> オーバーレイ </summary>
        Public Property Overlay As COverlay = New COverlay

        ''' <summary> ヘッダー/フッタースタンプ </summary>
        Public Property HeaderFooterStamp As CHeaderFooterStamp = New CHeaderFooterStamp

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary> 複製 </summary>
        ''' <returns> 複製情報 </returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Function Copy() As CTextPrintInfo
            ' Unlike the smaller holders, this method duplicates each of its eight members through
            ' that member's own Copy, so the new instance never holds the same holder objects as
            ' this one. How deep the duplicate goes is then decided by each nested Copy:
            ' CStamp.Copy, for instance, assigns its CDefineItem members directly and copies only
            ' PositionAdjust.
            Return New CTextPrintInfo With {
                .Stamp = Me.Stamp.Copy,
                .Numbering = Me.Numbering.Copy,
                .DateStamp = Me.DateStamp.Copy,
                .PageStamp = Me.PageStamp.Copy,
                .Watermark = Me.Watermark.Copy,
                .TintBlockWatermark = Me.TintBlockWatermark.Copy,
                .Overlay = Me.Overlay.Copy,
                .HeaderFooterStamp = Me.HeaderFooterStamp.Copy
                }
        End Function

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary>比較</summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Overloads Function Equals(ByVal objInfo As CTextPrintInfo) As Boolean
            ' Delegates each comparison to the nested holder's Equals in declaration order, so
            ' Stamp is judged first by CStamp.Equals and its nine checks. The first nested
            ' mismatch ends the whole comparison with False. If the argument is Nothing, or Stamp
            ' is Nothing on either side, this line throws instead of returning False.
            If Not Me.Stamp.Equals(objInfo.Stamp) Then Return False
            If Not Me.Numbering.Equals(objInfo.Numbering) Then Return False
            If Not Me.DateStamp.Equals(objInfo.DateStamp) Then Return False
            If Not Me.PageStamp.Equals(objInfo.PageStamp) Then Return False
            ' CWatermark.Equals looks only at WatermarkPriority, so two Watermark holders with the
            ' same priority pass here whatever else differs between them.
            If Not Me.Watermark.Equals(objInfo.Watermark) Then Return False
            ' CTintBlockWatermark.Equals walks fifteen members, including its own nested
            ' CTintBlock and CWatermark, before this line can pass.
            If Not Me.TintBlockWatermark.Equals(objInfo.TintBlockWatermark) Then Return False
            If Not Me.Overlay.Equals(objInfo.Overlay) Then Return False
            If Not Me.HeaderFooterStamp.Equals(objInfo.HeaderFooterStamp) Then Return False

            ' Reached only when all eight nested holders compared equal.
            Return True
        End Function

    End Class

    ''' -------------------------------------------------------------------------------------------------
    ''' <summary>時刻アクセス値クラス</summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -------------------------------------------------------------------------------------------------
    Public Class CTimeAccessValue
        ''' <summary> アクセスタイム（時） </summary>
        Public Property Hour As CDefineItem = New CDefineItem

        ''' <summary> アクセスタイム（分） </summary>
        Public Property Minute As CDefineItem = New CDefineItem

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary> 複製 </summary>
        ''' <returns> 複製情報 </returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Function Copy() As CTimeAccessValue
            ' Hour and Minute are assigned directly rather than duplicated. This matters beyond
            ' this class because CTimer.Copy relies on this method for its nested TimeAccessValue.
            Return New CTimeAccessValue With {
                .Hour = Me.Hour,
                .Minute = Me.Minute
                }
        End Function

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary>比較</summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Overloads Function Equals(ByVal objInfo As CTimeAccessValue) As Boolean
            ' Hour is compared before Minute, so two values that share an hour but not a minute
            ' pass this line and return False on the next. A Nothing argument throws here.
            If Not Me.Hour.Equals(objInfo.Hour) Then Return False
            If Not Me.Minute.Equals(objInfo.Minute) Then Return False

            ' Reached only when both Hour and Minute matched.
            Return True
        End Function
    End Class

    ''' -------------------------------------------------------------------------------------------------
    ''' <summary>指定時刻クラス</summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -------------------------------------------------------------------------------------------------
    Public Class CTimer

        ''' <summary> 有効（使える/使えない） </summary>
        Public Property Enable As CDefineItem = New CDefineItem

        ''' <summary> 時刻アクセス値クラス </summary>
        Public Property TimeAccessValue As CTimeAccessValue = New CTimeAccessValue

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary> 複製 </summary>
        ''' <returns> 複製情報 </returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Function Copy() As CTimer
            ' Enable is assigned directly, while TimeAccessValue goes through
            ' CTimeAccessValue.Copy. The duplicate therefore gets its own CTimeAccessValue object,
            ' even though the Hour and Minute items inside it are assigned the same way as Enable
            ' is here.
            Return New CTimer With {
                .Enable = Me.Enable,
                .TimeAccessValue = Me.TimeAccessValue.Copy
                }
        End Function

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary>比較</summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Overloads Function Equals(ByVal objInfo As CTimer) As Boolean
            ' Enable is compared first, then the nested value through CTimeAccessValue.Equals. A
            ' timer that differs only in Minute therefore fails two calls deep, inside that
            ' method, and the False comes back through this line's Return. A Nothing argument
            ' throws here.
            If Not Me.Enable.Equals(objInfo.Enable) Then Return False
            If Not Me.TimeAccessValue.Equals(objInfo.TimeAccessValue) Then Return False

            ' Reached only when Enable and both time parts matched.
            Return True
        End Function
    End Class

    ''' -------------------------------------------------------------------------------------------------
    ''' <summary>シェーディングクラス</summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -------------------------------------------------------------------------------------------------
    Public Class CTintBlock

        ''' <summary> 効果の有無 </summary>
        Public Property Effect As CDefineItem = New CDefineItem

        ''' <summary> 文字/画像優先 </summary>
        Public Property TintBlckPriority As CDefineItem = New CDefineItem

        ''' <summary> パターンの種類 </summary>
        Public Property Pattern As CDefineItem = New CDefineItem

        ''' <summary> コントラスト </summary>
        Public Property Contrast As CDefineItem = New CDefineItem

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary> 複製 </summary>
        ''' <returns> 複製情報 </returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Function Copy() As CTintBlock
            ' All four CDefineItem properties, TintBlckPriority among them, are assigned directly.
            ' CTintBlockWatermark.Copy calls this method to fill its TintBlock member.
            Return New CTintBlock With {
                .Effect = Me.Effect,
                .TintBlckPriority = Me.TintBlckPriority,
                .Pattern = Me.Pattern,
                .Contrast = Me.Contrast
                }
        End Function

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary>比較</summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Overloads Function Equals(ByVal objInfo As CTintBlock) As Boolean
            ' Checks Effect, TintBlckPriority, Pattern and Contrast in that order and stops at the
            ' first mismatch. CTintBlockWatermark.Equals reaches this method for its TintBlock
            ' member.
            If Not Me.Effect.Equals(objInfo.Effect) Then Return False
            If Not Me.TintBlckPriority.Equals(objInfo.TintBlckPriority) Then Return False
            If Not Me.Pattern.Equals(objInfo.Pattern) Then Return False
            If Not Me.Contrast.Equals(objInfo.Contrast) Then Return False

            ' Reached only when all four shading settings matched.
            Return True
        End Function

    End Class

    ''' -------------------------------------------------------------------------------------------------
    ''' <summary>シェーダ・背景スタンプ[ 文字/画像焼き込み ]クラス</summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -------------------------------------------------------------------------------------------------
    Public Class CTintBlockWatermark

        ''' <summary> 有効（使える/使えない） </summary>
        Public Property Enable As CDefineItem = New CDefineItem

        ''' <summary> [印刷段ベア]非表示 </summary>
        Public Property HidePrinting As CDefineItem = New CDefineItem

        ''' <summary> 固定文字列 </summary>
        Public Property FixationString As CFixationString = New CFixationString

        ''' <summary> ユーザー文字列 </summary>
        Public Property UserString As CUserString = New CUserString

        ''' <summary> 日付/時刻 </summary>
        Public Property DateTime As CDateTime = New CDateTime

        ''' <summary> シリアル番号 </summary>
        Public Property SerialNumber As CSerialNumber = New CSerialNumber

        ''' <summary> 配布番号 </summary>
        Public Property DistributionNumber As CDistributionNumber = New CDistributionNumber

        ''' <summary> ジョブ番号 </summary>
        Public Property JobNumber As CJobNumber = New CJobNumber

        ''' <summary> コンテンツID </summary>
        Public Property ContentsID As CContentsID = New CContentsID

        ''' <summary> 色 </summary>
        Public Property Color As CDefineItem = New CDefineItem

        ''' <summary> 濃度 </summary>
        Public Property Density As CDefineItem = New CDefineItem

        ''' <summary> 角度 </summary>
        Public Property Angle As CDefineItem = New CDefineItem

        ''' <summary> スタイル </summary>
        Public Property Style As CDefineItem = New CDefineItem

        ''' <summary> シェーディング </summary>
        Public Property TintBlock As CTintBlock = New CTintBlock

        ''' <summary> 背景スタンプ </summary>
        Public Property Watermark As CWatermark = New CWatermark

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary> 複製 </summary>
        ''' <returns> 複製情報 </returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Function Copy() As CTintBlockWatermark
            ' Fills members in two ways. The nine nested holders, FixationString through
            ' ContentsID plus TintBlock and Watermark, are duplicated through their own Copy,
            ' while the six CDefineItem properties are assigned directly. Writing Copy with or
            ' without empty parentheses makes the same call in Visual Basic, so the mixed style
            ' here changes nothing.
            Return New CTintBlockWatermark With {
                .Enable = Me.Enable,
                .HidePrinting = Me.HidePrinting,
                .FixationString = Me.FixationString.Copy(),
                .UserString = Me.UserString.Copy(),
                .DateTime = Me.DateTime.Copy(),
                .SerialNumber = Me.SerialNumber.Copy(),
                .DistributionNumber = Me.DistributionNumber.Copy,
                .JobNumber = Me.JobNumber.Copy,
                .ContentsID = Me.ContentsID.Copy,
                .Color = Me.Color,
                .Density = Me.Density,
                .Angle = Me.Angle,
                .Style = Me.Style,
                .TintBlock = Me.TintBlock.Copy(),
                .Watermark = Me.Watermark.Copy()
                }
        End Function

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary>比較</summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Overloads Function Equals(ByVal objInfo As CTintBlockWatermark) As Boolean
            ' Makes fifteen checks in declaration order, and the first mismatch returns False. The
            ' nine nested holders compare through their own Equals and the six CDefineItem members
            ' through CDefineItem's. Two objects equal in everything but Style pass twelve checks
            ' and fail at the thirteenth. A Nothing argument throws here.
            If Not Me.Enable.Equals(objInfo.Enable) Then Return False
            If Not Me.HidePrinting.Equals(objInfo.HidePrinting) Then Return False
            If Not Me.FixationString.Equals(objInfo.FixationString) Then Return False
            ' Reaches CUserString.Equals, which compares Enable and then DownloadFileID.
            If Not Me.UserString.Equals(objInfo.UserString) Then Return False
            If Not Me.DateTime.Equals(objInfo.DateTime) Then Return False
            If Not Me.SerialNumber.Equals(objInfo.SerialNumber) Then Return False
            If Not Me.DistributionNumber.Equals(objInfo.DistributionNumber) Then Return False
            If Not Me.JobNumber.Equals(objInfo.JobNumber) Then Return False
            If Not Me.ContentsID.Equals(objInfo.ContentsID) Then Return False
            If Not Me.Color.Equals(objInfo.Color) Then Return False
            If Not Me.Density.Equals(objInfo.Density) Then Return False
            If Not Me.Angle.Equals(objInfo.Angle) Then Return False
            If Not Me.Style.Equals(objInfo.Style) Then Return False
            ' CTintBlock.Equals compares the four shading settings: Effect, TintBlckPriority,
            ' Pattern and Contrast.
            If Not Me.TintBlock.Equals(objInfo.TintBlock) Then Return False
            ' This Watermark is a separate object from CTextPrintInfo.Watermark. The two are
            ' compared independently, each through CWatermark.Equals on its own WatermarkPriority.
            If Not Me.Watermark.Equals(objInfo.Watermark) Then Return False

            ' Reached only when all fifteen members matched.
            Return True
        End Function

    End Class

    ''' -------------------------------------------------------------------------------------------------
    ''' <summary>ユーザー文字列クラス</summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -------------------------------------------------------------------------------------------------
    Public Class CUserString

        ''' <summary> 有効（使える/使えない） </summary>
        Public Property Enable As CDefineItem = New CDefineItem

        ''' <summary> ダウンロードファイルID </summary>
        Public Property DownloadFileID As CDefineItem = New CDefineItem

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary> 複製 </summary>
        ''' <returns> 複製情報 </returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Function Copy() As CUserString
            ' Both CDefineItem properties are assigned directly. CTintBlockWatermark.Copy calls
            ' this method for its UserString member.
            Return New CUserString With {
                .Enable = Me.Enable,
                .DownloadFileID = Me.DownloadFileID
                }
        End Function

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary>比較</summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Overloads Function Equals(ByVal objInfo As CUserString) As Boolean
            ' Enable is compared before DownloadFileID, and a Nothing argument throws when
            ' objInfo.Enable is read.
            If Not Me.Enable.Equals(objInfo.Enable) Then Return False
            If Not Me.DownloadFileID.Equals(objInfo.DownloadFileID) Then Return False

            ' Reached only when both members matched.
            Return True
        End Function

    End Class

    ''' -------------------------------------------------------------------------------------------------
    ''' <summary>垂直方向クラス</summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -------------------------------------------------------------------------------------------------
    Public Class CVertical

        ''' <summary> 有効（使える/使えない） </summary>
        Public Property Enable As CDefineItem = New CDefineItem

        ''' <summary> 方向 </summary>
        Public Property Direction As CDefineItem = New CDefineItem

        ''' <summary> 値 </summary>
        Public Property Value As CDefineItem = New CDefineItem

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary> 複製 </summary>
        ''' <returns> 複製情報 </returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Function Copy() As CVertical
            ' Enable, Direction and Value are assigned directly, and this class has no nested
            ' holder to duplicate.
            Return New CVertical With {
                .Enable = Me.Enable,
                .Direction = Me.Direction,
                .Value = Me.Value
                }
        End Function

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary>比較</summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Overloads Function Equals(ByVal objInfo As CVertical) As Boolean
            ' Makes three checks, and the first mismatch returns False. For example, two CVertical
            ' objects with equal Enable and Direction but a different Value fail only at the third
            ' check. A Nothing argument throws here.
            If Not Me.Enable.Equals(objInfo.Enable) Then Return False
            If Not Me.Direction.Equals(objInfo.Direction) Then Return False
            If Not Me.Value.Equals(objInfo.Value) Then Return False

            ' Reached only when Enable, Direction and Value all matched.
            Return True
        End Function

    End Class

    ''' -------------------------------------------------------------------------------------------------
    ''' <summary>背景スタンプクラス</summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -------------------------------------------------------------------------------------------------
    Public Class CWatermark

        ''' <summary> 文字/画像優先 </summary>
        Public Property WatermarkPriority As CDefineItem = New CDefineItem

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary> 複製 </summary>
        ''' <returns> 複製情報 </returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Function Copy() As CWatermark
            ' The single CDefineItem is assigned directly. Both CTextPrintInfo.Copy and
            ' CTintBlockWatermark.Copy rely on this method to give their Watermark members a new
            ' CWatermark object.
            Return New CWatermark With {
                .WatermarkPriority = Me.WatermarkPriority
                }
        End Function

        ''' -------------------------------------------------------------------------------------------------
        ''' <summary>比較</summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -------------------------------------------------------------------------------------------------
        Public Overloads Function Equals(ByVal objInfo As CWatermark) As Boolean
            ' With only WatermarkPriority to check, the result is that one comparison. A Nothing
            ' argument throws here rather than returning False.
            If Not Me.WatermarkPriority.Equals(objInfo.WatermarkPriority) Then Return False

            Return True
        End Function

    End Class

End Namespace
