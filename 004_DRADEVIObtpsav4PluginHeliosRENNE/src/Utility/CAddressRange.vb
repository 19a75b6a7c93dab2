' Helpers for a list view of address range filter entries: they fix the column index of each
' field, check a pasted entry and turn a failure into an error resource, count used and free slots
' against a cap of 100, and build or rebuild the list columns. Edit and error state come from the
' collection itself. Validation reads its result from the shared Define.Validater object, so its
' result must be read right after Execute runs.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl.CListView
Imports Parameter = DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter

Namespace Utility
Public Class CAddressRange

#Region "Variable"
    ''' <summary>
    ''' Sub-item index of each list column, from 0 to 6; CreateListColumns adds columns in this same
    ''' order, so a column's position matches its constant.
    ''' </summary>
    Public Const SUBITEM_EDIT_MODE As Integer = 0
    Public Const SUBITEM_NO As Integer = 1
    Public Const SUBITEM_ENABLE_DISABLE As Integer = 2
    Public Const SUBITEM_INBOUND_OUTBOUND As Integer = 3
    Public Const SUBITEM_ALLOW_DENY As Integer = 4
    Public Const SUBITEM_ADDRESS_TYPE As Integer = 5
    Public Const SUBITEM_FILTER_RANGE As Integer = 6
#End Region

#Region "Validate"
    'コピー&ペースト先のチェック
    Public Shared Function Validator(ByRef objUserInfo As Parameter.CAddressRange, ByRef strErrorResource As String) As Boolean

        ' Execute leaves its outcome in the shared validator's ErrorStatus and
        ' ErrorFormatPatternValue fields, which are read below before any other validation can
        ' replace them.
        If (Define.Validater.Execute(objUserInfo) = False) Then
            Dim errDetailValue As String = Define.Validater.ErrorFormatPatternValue
            ' A failed entry is marked OVERWRITE, and the error status and detail are turned into
            ' a resource string that the caller receives through strErrorResource.
            objUserInfo.EditFlag = CEnumDefine.EEditFlag.OVERWRITE
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, errDetailValue)
            ' Puts back the detail value that was read before ToResource ran, so the validator
            ' holds what Execute left.
            Define.Validater.ErrorFormatPatternValue = errDetailValue

            Return False
        End If

        'エラーにならない

        Return True
    End Function

    Public Shared Function IsDuplicate() As Boolean
        Return True
    End Function
#End Region

    ''' <summary>
    ''' The cap is fixed at 100 whatever the collection holds; only entries whose IsEntry is true
    ''' are counted, and the rest of the cap is reported as empty, e.g. 37 entries give 63 empty.
    ''' </summary>
    Public Shared Sub DataCount(ByVal objAddressRangeCollection As CAddressRangeCollection, ByRef intMaxCount As Integer, ByRef intEntryCount As Integer, ByRef intEmptyCount As Integer)
        intMaxCount = 100

        intEntryCount = 0
        intEmptyCount = 0

        'イテレーション
        For Each objAddressRange As Parameter.CAddressRange In objAddressRangeCollection
            If (objAddressRange.IsEntry()) Then
                intEntryCount += 1
            End If
        Next objAddressRange

        intEmptyCount = intMaxCount - intEntryCount
    End Sub

    ''' <summary>
    ''' Both this and IsError pass the question to the collection.
    ''' </summary>
    Public Shared Function IsEdited(ByVal objAddressRangeCollection As CAddressRangeCollection) As Boolean
        Return objAddressRangeCollection.IsEdited()

    End Function

    Public Shared Function IsError(ByVal objAddressRangeCollection As CAddressRangeCollection) As Boolean
        Return objAddressRangeCollection.IsError()
    End Function

    Public Shared Function GetEmptyCount() As Integer
        Return 0
    End Function

    Public Shared Function CreateListColumns() As CListColumnCollection
        Dim objListColumnCollection As CListColumnCollection = New CListColumnCollection()
        ' Each column gets its index constant, a header text from the resources, a width in pixels
        ' (65 for status, 40 for number, 90 for the rest) and left alignment.
        objListColumnCollection.Add(New CListColumn(SUBITEM_EDIT_MODE, Library.CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True))
        objListColumnCollection.Add(New CListColumn(SUBITEM_NO, Library.CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Left, True))
        objListColumnCollection.Add(New CListColumn(SUBITEM_ENABLE_DISABLE, Library.CResource.GetResource("ListColumn_Enable_Disable", "", ""), 90, HorizontalAlignment.Left, True))
        objListColumnCollection.Add(New CListColumn(SUBITEM_INBOUND_OUTBOUND, Library.CResource.GetResource("ListColumn_Inbound_Outbound", "", ""), 90, HorizontalAlignment.Left, True))
        objListColumnCollection.Add(New CListColumn(SUBITEM_ALLOW_DENY, Library.CResource.GetResource("ListColumn_Allow_Deny", "", ""), 90, HorizontalAlignment.Left, True))
        objListColumnCollection.Add(New CListColumn(SUBITEM_ADDRESS_TYPE, Library.CResource.GetResource("ListColumn_Address_Type", "", ""), 90, HorizontalAlignment.Left, True))
        objListColumnCollection.Add(New CListColumn(SUBITEM_FILTER_RANGE, Library.CResource.GetResource("ListColumn_Filter_Range", "", ""), 90, HorizontalAlignment.Left, True))
        Return objListColumnCollection
    End Function

    Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListColumnCollection, ByVal lstView As ListView)
        ' Clear removes the view's items as well as its columns, so any rows must be added again
        ' after this call.
        lstView.Clear()
        Dim objColumnHeaderCollection As ListView.ColumnHeaderCollection = lstView.Columns

        For Each objListColumn As CListColumn In objListColumnCollection
            objListColumn.AddColumn(objColumnHeaderCollection)
        Next objListColumn
    End Sub

    Public Shared Function GetPasteEnableData() As CAddressRangeCollection
        Return New CAddressRangeCollection()
    End Function

    Private Shared Function PasteItem(ByVal objAddressRange As CAddressRange) As Parameter.CAddressRange

        Return New Parameter.CAddressRange()
    End Function

End Class
End Namespace
