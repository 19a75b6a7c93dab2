' Counterpart of plugin 004's Utility.CAuthICCServerGroupServerInfo.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter

Namespace Utility
    ''' <summary>
    ''' Shared helpers for the ICC server group server list. They build the list view columns,
    ''' report edit and error state, and validate one server entry.
    ''' </summary>
    Public Class CAuthICCServerGroupServerInfo

        ''' <summary>
        ''' The column indexes 0 to 3 are passed as the first argument of each CListColumn in
        ''' CreateListColumns. They link list view subitems to their columns, so changing a value
        ''' moves data to a different column.
        ''' </summary>
        Public Const SUBITEM_STATUS As Integer = 0

        Public Const SUBITEM_NUMBER As Integer = 1

        'Server Kind
        Public Const SUBITEM_SERVER_GROUP_SERVER_SERVERKIND As Integer = 2

        'Server Address
        Public Const SUBITEM_SERVER_GROUP_SERVER_SERVERADDRESS As Integer = 3

        ''' <summary>
        ''' Reads the flag of the whole IccServerGroupServerInfoList, not of a single server entry.
        ''' IsError below works the same way.
        ''' </summary>
        Public Shared Function IsEdited(ByVal objServerGroupSetting As DataObjectV751.Device.UserAuth.Parameter.CServerGroupSetting) As Boolean
            Return objServerGroupSetting.IccServerGroupServerInfoList.IsEdited
        End Function

        Public Shared Function IsError(ByVal objServerGroupSetting As DataObjectV751.Device.UserAuth.Parameter.CServerGroupSetting) As Boolean
            Return objServerGroupSetting.IccServerGroupServerInfoList.IsError
        End Function

        ''' <summary>
        ''' Create ListColumns
        ''' </summary>
        Public Shared Function CreateListColumns() As MainControl.CListView.CListColumnCollection
            Dim objListColumns As New MainControl.CListView.CListColumnCollection
            ' Headers come from resource keys. The widths are 65, 35, 120 and 150, and only the
            ' number column is right-aligned.
            objListColumns.Add(New MainControl.CListView.CListColumn(CAuthICCServerGroupServerInfo.SUBITEM_STATUS, Library.CResource.GetResource("ListColumn_Status"), 65, HorizontalAlignment.Left))
            objListColumns.Add(New MainControl.CListView.CListColumn(CAuthICCServerGroupServerInfo.SUBITEM_NUMBER, Library.CResource.GetResource("ListColumn_No"), 35, HorizontalAlignment.Right))
            objListColumns.Add(New MainControl.CListView.CListColumn(CAuthICCServerGroupServerInfo.SUBITEM_SERVER_GROUP_SERVER_SERVERKIND, Library.CResource.GetResource("ListColumn_IccServerGroupServer_ServerKind"), 120, HorizontalAlignment.Left))
            objListColumns.Add(New MainControl.CListView.CListColumn(CAuthICCServerGroupServerInfo.SUBITEM_SERVER_GROUP_SERVER_SERVERADDRESS, Library.CResource.GetResource("ListColumn_IccServerGroupServer_ServerAddress"), 150, HorizontalAlignment.Left))
            Return objListColumns
        End Function

        ''' <summary>
        ''' Restructuring ListColumns
        ''' </summary>
        ''' <param name="objListColumnCollection">ListColumns</param>
        ''' <param name="lstView">ListView</param>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection, ByVal lstView As ListView)
            ' ListView.Clear removes both items and columns, so rebuilding the columns here does
            ' not duplicate the existing ones. Any rows shown in the view are also dropped.
            lstView.Clear()

            Dim objColumnHeaderCollection As ListView.ColumnHeaderCollection = lstView.Columns
            ' The order of the collection sets the on-screen column order. Each CListColumn adds
            ' its own header to the view's column collection.
            For Each objListColumn As MainControl.CListView.CListColumn In objListColumnCollection
                objListColumn.AddColumn(objColumnHeaderCollection)
            Next
        End Sub

        ''' <summary>
        ''' Returns True with an empty resource string when the entry passes. On failure it returns
        ''' False, and the ByRef string holds the error resource built from the validator's status.
        ''' </summary>
        Public Shared Function Validator(ByVal objAuthICCServerGroupServerInfo As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo, _
                                       ByVal intListIndex As Integer, _
                                       ByRef strErrorResource As String) As Boolean

            ' Reset first so a caller that reuses the same variable never sees a message left over
            ' from an earlier call.
            strErrorResource = ""
            If Not Validater.Execute(objAuthICCServerGroupServerInfo) Then
                ' ErrorStatus and ErrorFormatPatternValue are shared Validater state. They are
                ' read right after Execute so they describe this entry.
                strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, Validater.ErrorFormatPatternValue)
                Return False
            End If

            ' This line is reached only after a successful Execute, while strErrorResource is
            ' still "", so the result here is True.
            If strErrorResource = "" Then
                Return True
            End If
            Return False
        End Function
    End Class
End Namespace
