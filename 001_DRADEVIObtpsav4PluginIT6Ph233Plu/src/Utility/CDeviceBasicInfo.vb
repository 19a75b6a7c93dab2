' Counterpart of plugin 004's Utility.CDeviceBasicInfo.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace Utility
    ''' <summary>
    ''' Builds the two-column layouts for three basic-information list views, and rebuilds a
    ''' ListView from such a layout. In each layout a name column of TITLE_WIDTH is paired with a
    ''' value column.
    ''' </summary>
    Public Class CDeviceBasicInfo

        ''' <summary>
        ''' Width given to column 0 of all three layouts in this class. CDeviceSystemInfo keeps its
        ''' own, larger value.
        ''' </summary>
        Private Const TITLE_WIDTH As Integer = 100


        ''' <summary>
        ''' Layout for the item name/value list. Each call builds a new collection, so callers never
        ''' share one instance.
        ''' </summary>
        Public Shared Function CreateBasicListColumns() As CListColumnCollection
            Return New CListColumnCollection() From {
                New CListColumn(0, CResource.GetResource("ListColumn_CommonItemName", "", ""), TITLE_WIDTH, System.Windows.Forms.HorizontalAlignment.Left, True), _
                New CListColumn(1, CResource.GetResource("ListColumn_CommonItemValue", "", ""), -2, System.Windows.Forms.HorizontalAlignment.Left, True)}

        End Function

        ''' <summary>
        ''' 最終アクセス情報用のListColumnCollectionを作成
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function CreateLastAccessListColumns() As CListColumnCollection
            ' Same shape as the basic layout; only the resource keys differ. Column 0 holds the
            ' function name and column 1 the last access.
            Return New CListColumnCollection() From {
                New CListColumn(0, CResource.GetResource("ListColumn_FunctionName", "", ""), TITLE_WIDTH, System.Windows.Forms.HorizontalAlignment.Left, True), _
                New CListColumn(1, CResource.GetResource("ListColumn_LastAccessDate", "", ""), -2, System.Windows.Forms.HorizontalAlignment.Left, True)}

        End Function

        ''' <summary>
        ''' 装置状態用のListColumnCollectionを作成
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function CreateDeviceStatusListColumns() As CListColumnCollection
            ' Column 0 names the status item and column 1 its value. The second column again takes
            ' -2 instead of a fixed width.
            Return New CListColumnCollection() From {
                New CListColumn(0, CResource.GetResource("ListColumn_DeviceStatusItem", "", ""), TITLE_WIDTH, System.Windows.Forms.HorizontalAlignment.Left, True), _
                New CListColumn(1, CResource.GetResource("ListColumn_DeviceStatusValue", "", ""), -2, System.Windows.Forms.HorizontalAlignment.Left, True)}

        End Function


        ''' <summary>
        ''' リストビューの列コレクションを再設定する
        ''' </summary>
        ''' <param name="objListColumnCollection">[in]リストビューの列コレクション</param>
        ''' <param name="lstView">[in]リストビューコントロール</param>
        ''' <remarks></remarks>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListColumnCollection, ByVal lstView As ListView)
            ' ListView.Clear drops the existing items as well as the columns, so the view must be
            ' refilled after this call. Without it, the new columns would be appended after the
            ' old ones.
            lstView.Clear()
            Dim columns As ListView.ColumnHeaderCollection = lstView.Columns
            ' Columns are added in the collection's enumeration order, and that is the order in
            ' which they appear in the view.
            For Each objListColumn As CListColumn In objListColumnCollection
                objListColumn.AddColumn(columns)
            Next
        End Sub


    End Class
End Namespace
