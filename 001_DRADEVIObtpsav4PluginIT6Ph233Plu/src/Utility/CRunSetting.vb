' Defines the three list-view columns for run settings (status, day, weekday) and rebuilds a
' ListView's columns from such a definition. CreateListColumns is called first, and its result is
' passed to ResetListColumns.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace Utility
    Public Class CRunSetting

#Region "CreateListColumns(一覧作成)"
        Public Shared Function CreateListColumns() As CListColumnCollection
            Dim objListColumnCollection As New CListColumnCollection()
            ' Column ids 0, 1 and 2 are literals here, so a reordering must renumber them by hand;
            ' the day and weekday columns are centred.
            objListColumnCollection.Add(New CListColumn(0, CResource.GetResource("ListColumn_RunStatus", "", ""), 120, System.Windows.Forms.HorizontalAlignment.Left, True))
            objListColumnCollection.Add(New CListColumn(1, CResource.GetResource("ListColumn_RunDay", "", ""), 100, System.Windows.Forms.HorizontalAlignment.Center, True))
            objListColumnCollection.Add(New CListColumn(2, CResource.GetResource("ListColumn_RunWeekDay", "", ""), 100, System.Windows.Forms.HorizontalAlignment.Center, True))
            Return objListColumnCollection
        End Function
#End Region

#Region "ResetListColumns(一覧再作成)"
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListColumnCollection, ByVal lstView As System.Windows.Forms.ListView)
            ' ListView.Clear empties items as well as columns, so rows must be re-added after this
            ' call.
            lstView.Clear()
            Dim objListView As System.Windows.Forms.ListView.ColumnHeaderCollection = lstView.Columns
            Dim objListColumn As CListColumn
            For Each objListColumn In objListColumnCollection
                objListColumn.AddColumn(objListView)
            Next objListColumn
        End Sub

#End Region

    End Class
End Namespace
