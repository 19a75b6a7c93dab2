' Counterpart of plugin 004's Utility.CDeviceSystemInfo.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace Utility
    ''' <summary>
    ''' Two-column name/value layout for the system-information list, plus its rebuild routine. It
    ''' mirrors CDeviceBasicInfo's basic layout but with a wider name column.
    ''' </summary>
    Public Class CDeviceSystemInfo

        ''' <summary>
        ''' Width 180 for the name column here, against 100 in CDeviceBasicInfo, although both use
        ''' the same resource keys.
        ''' </summary>
        Private Const TITLE_WIDTH As Integer = 180

        ''' <summary>
        ''' DeviceSystemInfo用のリストビュー列を作成する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function CreateListColumns() As CListColumnCollection
            ' The value column takes -2 instead of a fixed width, as in the other layouts.
            Return New CListColumnCollection() From {
                New CListColumn(0, CResource.GetResource("ListColumn_CommonItemName", "", ""), TITLE_WIDTH, System.Windows.Forms.HorizontalAlignment.Left, True), _
                New CListColumn(1, CResource.GetResource("ListColumn_CommonItemValue", "", ""), -2, System.Windows.Forms.HorizontalAlignment.Left, True)}
        End Function

        ''' <summary>
        ''' DeviceSystemInfo用のリストビューの列を再設定する
        ''' </summary>
        ''' <param name="objListColumnCollection">[in]リストビューの列コレクション</param>
        ''' <param name="lstView">[in]リストビューコントロール</param>
        ''' <remarks></remarks>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListColumnCollection, ByVal lstView As ListView)
            ' Clear removes the items too, so the list has to be filled again after the columns
            ' are reset.
            lstView.Clear()
            Dim columns As ListView.ColumnHeaderCollection = lstView.Columns
            For Each objListColumn As CListColumn In objListColumnCollection
                objListColumn.AddColumn(columns)
            Next
        End Sub

    End Class
End Namespace
