' Supports an editor for a list of network address-range entries: it checks single entries, counts
' filled and free slots, and builds the list-view columns. Validator passes an entry to Validater
' and, on failure, marks the entry as an error and returns a resource message. CreateListColumns
' produces the column set that ResetListColumns then applies to a ListView. The SUBITEM constants
' tie each column to its sub-item index.
Imports DataObjectV751 = DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl

Namespace Utility
Public Class CAddressRange

    ''' <summary>
    ''' Sub-item indices of the list columns, numbered 0 to 6 from left to right. CreateListColumns
    ''' uses them as column ids in the same order.
    ''' </summary>
    Public Const SUBITEM_EDIT_MODE As Integer = 0
    Public Const SUBITEM_NO As Integer = 1
    Public Const SUBITEM_ENABLE_DISABLE As Integer = 2
    Public Const SUBITEM_INBOUND_OUTBOUND As Integer = 3
    Public Const SUBITEM_ALLOW_DENY As Integer = 4
    Public Const SUBITEM_ADDRESS_TYPE As Integer = 5
    Public Const SUBITEM_FILTER_RANGE As Integer = 6

    ''' <summary>
    ''' Returns True when Validater accepts the entry. On rejection it sets the entry's EditFlag to
    ''' ERROR and fills strErrorResource from Validater's error status and format pattern value.
    ''' strErrorResource is left unchanged when validation passes.
    ''' </summary>
    Public Shared Function Validator(ByRef objUserInfo As DataObjectV751.Device.AdminSetting.Network.Parameter.CAddressRange, ByRef strErrorResource As String) As Boolean
        If Not Validater.Execute(objUserInfo) Then
            Dim strErrorFormatPatternValue As String = Validater.ErrorFormatPatternValue

            objUserInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.ERROR
            strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, strErrorFormatPatternValue)

            ' The pattern value that was read before building the message is written back to
            ' Validater afterward.
            Validater.ErrorFormatPatternValue = strErrorFormatPatternValue

            Return False
        End If

        Return True
    End Function

    Public Shared Function IsDuplicate() As Boolean
        Return True
    End Function

    Public Shared Sub DataCount(ByVal objAddressRangeCollection As DataObjectV751.Device.AdminSetting.Network.Parameter.CAddressRangeCollection, _
                                ByRef intMaxCount As Integer, _
                                ByRef intEntryCount As Integer, _
                                ByRef intEmptyCount As Integer)

        ' The capacity is fixed here at 100 and not read from the collection. Only items whose
        ' IsEntry() is true count as entries.
        intMaxCount = 100

        intEntryCount = 0
        intEmptyCount = 0

        For Each objAddressRange As DataObjectV751.Device.AdminSetting.Network.Parameter.CAddressRange In objAddressRangeCollection
            If objAddressRange.IsEntry() Then
                intEntryCount += 1
            End If
        Next

        ' Free slots are capacity minus entries. For example, 37 entries leave 100 - 37 = 63
        ' empty. With more than 100 entries the result is negative.
        intEmptyCount = intMaxCount - intEntryCount

    End Sub

    ''' <summary>
    ''' Both the edited and error checks pass straight to the collection's own aggregate checks.
    ''' </summary>
    Public Shared Function IsEdited(ByVal objAddressRangeCollection As DataObjectV751.Device.AdminSetting.Network.Parameter.CAddressRangeCollection) As Boolean
        Return objAddressRangeCollection.IsEdited()
    End Function

    Public Shared Function IsError(ByVal objAddressRangeCollection As DataObjectV751.Device.AdminSetting.Network.Parameter.CAddressRangeCollection) As Boolean
        Return objAddressRangeCollection.IsError()
    End Function

    Public Shared Function GetEmptyCount() As Integer
        Return 0
    End Function

    Public Shared Function CreateListColumns() As CListView.CListColumnCollection
        ' Header texts come from resources, and every column is left-aligned. The Status column is
        ' 65 wide, No is 40, and each other column is 90.
        Return New CListView.CListColumnCollection From {
            New CListView.CListColumn(SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True),
            New CListView.CListColumn(SUBITEM_NO, CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Left, True),
            New CListView.CListColumn(SUBITEM_ENABLE_DISABLE, CResource.GetResource("ListColumn_Enable_Disable", "", ""), 90, HorizontalAlignment.Left, True),
            New CListView.CListColumn(SUBITEM_INBOUND_OUTBOUND, CResource.GetResource("ListColumn_Inbound_Outbound", "", ""), 90, HorizontalAlignment.Left, True),
            New CListView.CListColumn(SUBITEM_ALLOW_DENY, CResource.GetResource("ListColumn_Allow_Deny", "", ""), 90, HorizontalAlignment.Left, True),
            New CListView.CListColumn(SUBITEM_ADDRESS_TYPE, CResource.GetResource("ListColumn_Address_Type", "", ""), 90, HorizontalAlignment.Left, True),
            New CListView.CListColumn(SUBITEM_FILTER_RANGE, CResource.GetResource("ListColumn_Filter_Range", "", ""), 90, HorizontalAlignment.Left, True)
            }
    End Function

    Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, _
                                       ByVal lstView As ListView)

        Dim objColumns As ListView.ColumnHeaderCollection = Nothing

        ' ListView.Clear removes both the items and the columns, so the view is rebuilt from
        ' scratch. Each column is then added in the order of the collection.
        lstView.Clear()
        objColumns = lstView.Columns

        For Each objListColumn As CListView.CListColumn In objListColumnCollection
            objListColumn.AddColumn(objColumns)
        Next

    End Sub

    Public Shared Function GetPasteEnableData() As DataObjectV751.Device.AdminSetting.Network.Parameter.CAddressRangeCollection
        Dim objAddressRangeCollection As New DataObjectV751.Device.AdminSetting.Network.Parameter.CAddressRangeCollection

        Return objAddressRangeCollection
    End Function
    Private Shared Function PasteItem(ByVal objAddressRange As CAddressRange) As DataObjectV751.Device.AdminSetting.Network.Parameter.CAddressRange
        Dim objAddressRange2 As New DataObjectV751.Device.AdminSetting.Network.Parameter.CAddressRange
        Return objAddressRange2
    End Function


End Class
End Namespace
