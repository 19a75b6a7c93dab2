' Counterpart of plugin 004's Utility.CBox.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl

Namespace Utility

    ''' <summary>
    ''' Boxユーティリティクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CBox

        ' リストビューの列インデックス
        Public Const SUBITEM_BOX_ID As Integer = 1    ''' BoxID
        ''' <summary>
        ''' These are the subitem indexes of the box list view. Box status is 0, so it is the first
        ''' column, and the ID and name follow at 1 and 2.
        ''' </summary>
        Public Const SUBITEM_BOX_NAME As Integer = 2    ''' Box名
        Public Const SUBITEM_BOX_ATTRIBUTE As Integer = 3   ''' Box属性
        Public Const SUBITEM_OWNER As Integer = 4  ''' 所有者
        Public Const SUBITEM_TRACK_ID As Integer = 5    ''' トラックID
        ''' <summary>
        ''' The constant name is used as it stands by CreateListColumns. Renaming it means updating
        ''' every reference to it.
        ''' </summary>
        Public Const SUBITME_BOXSTATUS As Integer = 0    ''' Box状態
        ''' <summary>
        ''' Indexes 6 and 7 add the format auto-conversion and SMB encryption columns after the
        ''' track ID.
        ''' </summary>
        Public Const SUBITEM_GENFORMATAUTOCNV As Integer = 6   ''' 世代間フォーマット自動変換
        Public Const SUBITEM_SMBENCRYPTION As Integer = 7   ''' SMB暗号化通信設定

        ''' <summary>
        ''' リストビューの列を作成する
        ''' </summary>
        ''' <returns>リストビューの列コレクション</returns>
        ''' <remarks></remarks>
        Public Shared Function CreateListColumns() As CListColumnCollection
            ' Builds eight columns in a fixed order, starting with status, then ID, name,
            ' attribute, owner, track ID, auto-conversion and SMB encryption. Each header is
            ' looked up with two empty extra arguments, and every column gets the same trailing
            ' True flag.
            Return New CListColumnCollection() From {
                New CListColumn(SUBITME_BOXSTATUS, CResource.GetResource("ListColumn_BoxStatus", "", ""), 60, System.Windows.Forms.HorizontalAlignment.Center, True),
                New CListColumn(SUBITEM_BOX_ID, CResource.GetResource("ListColumn_BoxID", "", ""), 60, System.Windows.Forms.HorizontalAlignment.Center, True),
                New CListColumn(SUBITEM_BOX_NAME, CResource.GetResource("ListColumn_BoxName", "", ""), -2, System.Windows.Forms.HorizontalAlignment.Left, True),
                New CListColumn(SUBITEM_BOX_ATTRIBUTE, CResource.GetResource("ListColumn_BoxAttribute", "", ""), 80, System.Windows.Forms.HorizontalAlignment.Left, True),
                New CListColumn(SUBITEM_OWNER, CResource.GetResource("ListColumn_BoxOwner", "", ""), 80, System.Windows.Forms.HorizontalAlignment.Left, True),
                New CListColumn(SUBITEM_TRACK_ID, CResource.GetResource("ListColumn_TrackNo", "", ""), 80, System.Windows.Forms.HorizontalAlignment.Left, True),
                New CListColumn(SUBITEM_GENFORMATAUTOCNV, CResource.GetResource("ListColumn_GenFormatAutoCnv", "", ""), 170, System.Windows.Forms.HorizontalAlignment.Left, True),
                New CListColumn(SUBITEM_SMBENCRYPTION, CResource.GetResource("ListColumn_SmbEncryption", "", ""), 80, System.Windows.Forms.HorizontalAlignment.Left, True)
                                      }
        End Function

        ''' <summary>
        ''' リストビューの列コレクションを再設定する
        ''' </summary>
        ''' <param name="objListColumnCollection">[in]リストビューの列コレクション</param>
        ''' <param name="lstView">[in]リストビューコントロール</param>
        ''' <remarks></remarks>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListColumnCollection, ByVal lstView As ListView)
            ' ListView.Clear removes the existing columns as well as the items, so the loop below
            ' rebuilds the header set from scratch without duplicates. Any listed boxes must be
            ' added again afterward.
            lstView.Clear()
            Dim columns As ListView.ColumnHeaderCollection = lstView.Columns
            ' Columns are added in collection order, so the order from CreateListColumns decides
            ' what appears on screen.
            For Each objListColumn As CListColumn In objListColumnCollection
                objListColumn.AddColumn(columns)
            Next
        End Sub


        ''' <summary>
        ''' 編集されているか
        ''' </summary>
        ''' <param name="objUserBoxCollection"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function IsEdited(ByVal objUserBoxCollection As DataObjectV751.Device.Box.CUserBoxList) As Boolean
            ' Delegates to the box list, so the result covers the whole collection rather than one
            ' box.
            Return objUserBoxCollection.IsEdited()
        End Function
        ''' <summary>
        ''' Baseにエラーが存在するか
        ''' </summary>
        ''' <param name="objUserBoxCollection"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function IsError(ByVal objUserBoxCollection As DataObjectV751.Device.Box.CUserBoxList) As Boolean
            ' Delegates to the box list's own error check, so the result covers the whole
            ' collection rather than one box.
            Return objUserBoxCollection.IsError()
        End Function
    End Class
End Namespace
