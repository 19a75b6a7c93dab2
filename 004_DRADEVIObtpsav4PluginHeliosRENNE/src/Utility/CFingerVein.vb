' Builds the two columns, step and load status, of the reading-status list and rebuilds a
' ListView's columns from such a collection.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace Utility
	Public Class CFingerVein

#Region " Method - Public "

		''' <summary>リストビュー項目キー: ステップ</summary>
		Public Const SUBITEM_LOAD_STEP As Integer = 0

		''' <summary>リストビュー項目キー: 読込状態</summary>
		Public Const SUBITEM_LOAD_STATUS As Integer = 1

		''' <summary>
		''' 読込状態リスト内カラムを作成します。
		''' </summary>
		''' <returns>読込状態リスト内カラムを表すコレクション</returns>
		Public Shared Function CreateListColumns() As CListView.CListColumnCollection
			' The column keys 0 and 1 come from the SUBITEM constants, so subitems must be filled
			' in that order.
			Return New CListView.CListColumnCollection From {
				New CListView.CListColumn(SUBITEM_LOAD_STEP, CResource.GetResource("ListColumn_Step", "", ""), 100, HorizontalAlignment.Left, True),
				New CListView.CListColumn(SUBITEM_LOAD_STATUS, CResource.GetResource("ListColumn_Status", "", ""), 100, HorizontalAlignment.Left, True)}
		End Function

		''' <summary>
		''' リストビュー内カラムをリセットします。
		''' </summary>
		''' <param name="objListColumnCollection">初期化を行うカラムコレクション</param>
		''' <param name="lstView">初期化を行うリストビュー</param>
		Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, ByVal lstView As ListView)
			' Clear also removes all existing items, so the status rows must be added again after
			' this reset.
			lstView.Clear()
			Dim objColumns As ListView.ColumnHeaderCollection = lstView.Columns
			For Each objColumn As CListView.CListColumn In objListColumnCollection
				Call objColumn.AddColumn(objColumns)
			Next
		End Sub

#End Region

	End Class
End Namespace
