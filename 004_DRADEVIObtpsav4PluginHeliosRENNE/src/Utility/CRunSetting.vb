' Builds the three list columns for showing run settings and rebuilds a ListView's headers from
' them; callers pass the result of CreateListColumns to ResetListColumns.
Imports System.Exception
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace Utility

    ''' <summary>
    ''' 実行設定項目の表示に使用するクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CRunSetting
        ''' <summary>
        ''' リストカラム情報設定
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function CreateListColumns() As MainControl.CListView.CListColumnCollection
            CreateListColumns = New MainControl.CListView.CListColumnCollection
            ' Subitem indexes 0 to 2 are fixed in the code: run status is 120 pixels wide and
            ' left-aligned, then run day and run weekday are each 100 pixels wide and centered.
            CreateListColumns.Add(New MainControl.CListView.CListColumn(0, CResource.GetResource("ListColumn_RunStatus", "", ""), 120, HorizontalAlignment.Left, True))
            CreateListColumns.Add(New MainControl.CListView.CListColumn(1, CResource.GetResource("ListColumn_RunDay", "", ""), 100, HorizontalAlignment.Center, True))
            CreateListColumns.Add(New MainControl.CListView.CListColumn(2, CResource.GetResource("ListColumn_RunWeekDay", "", ""), 100, HorizontalAlignment.Center, True))
        End Function

        ''' <summary>
        ''' リストカラム情報再設定
        ''' </summary>
        ''' <remarks></remarks>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As Plugin.HeliosRENNEVOPh21MRPlugin.MainControl.CListView.CListColumnCollection, ByVal lstView As System.Windows.Forms.ListView)
            ' Clear removes the rows as well as the headers, so items must be added again after
            ' the columns are rebuilt.
            lstView.Clear()
            Dim objColumnHeaderCollection As System.Windows.Forms.ListView.ColumnHeaderCollection = lstView.Columns
            For Each objColumn As MainControl.CListView.CListColumn In objListColumnCollection
                objColumn.AddColumn(objColumnHeaderCollection)
            Next
        End Sub
    End Class
End Namespace
