' Counterpart of plugin 004's Utility.CDeviceCounterInfo.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Namespace Utility
    ''' <summary>
    ''' Column layout for the counter list view, plus the same rebuild routine used by the other
    ''' Utility list helpers.
    ''' </summary>
    Public Class CDeviceCounterInfo

        Public Shared Function CreateListColumns() As CListColumnCollection
            ' Four columns: counter type, color group and color type at fixed widths of 90, 100
            ' and 100, then the count. The count is right-aligned and takes -2 instead of a fixed
            ' width.
            Return New CListColumnCollection() From {
                New CListColumn(0, CResource.GetResource("ListColumn_CounterType", "", ""), 90, System.Windows.Forms.HorizontalAlignment.Left, True), _
                New CListColumn(1, CResource.GetResource("ListColumn_CounterColorGroup", "", ""), 100, System.Windows.Forms.HorizontalAlignment.Left, True), _
                New CListColumn(2, CResource.GetResource("ListColumn_CounterColorType", "", ""), 100, System.Windows.Forms.HorizontalAlignment.Left, True), _
                New CListColumn(3, CResource.GetResource("ListColumn_CounterCount", "", ""), -2, System.Windows.Forms.HorizontalAlignment.Right, True)}
        End Function


        ''' <summary>
        ''' リストビューの列コレクションを再設定する
        ''' </summary>
        ''' <param name="objListColumnCollection">[in]リストビューの列コレクション</param>
        ''' <param name="lstView">[in]リストビューコントロール</param>
        ''' <remarks></remarks>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListColumnCollection, ByVal lstView As ListView)
            ' Clearing first also removes any existing rows, so the caller has to repopulate the
            ' counters after resetting the columns.
            lstView.Clear()
            Dim columns As ListView.ColumnHeaderCollection = lstView.Columns
            For Each objListColumn As CListColumn In objListColumnCollection
                objListColumn.AddColumn(columns)
            Next
        End Sub
    End Class
End Namespace
