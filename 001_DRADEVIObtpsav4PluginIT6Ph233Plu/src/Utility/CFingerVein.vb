' Builds the two list-view headers, for a load step and its status, and installs them on a
' ListView. SUBITEM_LOAD_STEP and SUBITEM_LOAD_STATUS are the matching column indices 0 and 1.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl

Namespace Utility
	Public Class CFingerVein

		'List定数
		Public Const SUBITEM_LOAD_STEP As Integer = 0 '読み込み手順
		Public Const SUBITEM_LOAD_STATUS As Integer = 1 '読み込みステータス

		'リストカラム作成
		Public Shared Function CreateListColumns() As CListView.CListColumnCollection
			Return New CListView.CListColumnCollection From {
				New CListView.CListColumn(0, CResource.GetResource("ListColumn_Step"), 100, HorizontalAlignment.Left, True),
				New CListView.CListColumn(1, CResource.GetResource("ListColumn_Status"), 100, HorizontalAlignment.Left, True)
			}
		End Function

		Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, ByVal lstView As ListView)
			' Clear drops existing items together with the columns, so rows must be added again
			' after the headers are rebuilt.
			lstView.Clear()
			Dim colColumns As ListView.ColumnHeaderCollection = lstView.Columns
			For Each objItem As CListView.CListColumn In objListColumnCollection
				objItem.AddColumn(colColumns)
			Next
		End Sub

	End Class
End Namespace
