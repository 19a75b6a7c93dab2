' Supports the list view of servers in a server group. The edited and error checks hand off to the
' setting's SimpleServerGroupServerInfoList. CreateListColumns builds four column definitions
' keyed by the SUBITEM constants, and ResetListColumns rebuilds a ListView's headers from such a
' collection, so the two are called in that order. Validator runs the shared Define.Validater on
' one entry and, on failure, turns the validator's ErrorStatus and ErrorFormatPatternValue into an
' error resource through CValidateError.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common

Namespace Utility
''' <summary>
''' CAuthSimpleServerGroupServerInfo
''' </summary>
Public Class CAuthSimpleServerGroupServerInfo

#Region "Variable"

    ''' <summary> Sub item point. </summary>
    Public Const SUBITEM_STATUS As Integer = 0
    ''' <summary> Sub item point. </summary>
    Public Const SUBITEM_NUMBER As Integer = 1
    ''' <summary> Sub item point. </summary>
    Public Const SUBITEM_SERVER_GROUP_SERVER_SERVERKIND As Integer = 2
    ''' <summary> Sub item point. </summary>
    Public Const SUBITEM_SERVER_GROUP_SERVER_SERVERADDRESS As Integer = 3

#End Region

#Region "Method"

    ''' <summary>
    ''' CheckEdited
    ''' </summary>
    ''' <param name="objServerGroupSetting"></param>
    ''' <returns></returns>
    Public Shared Function IsEdited(ByVal objServerGroupSetting As CServerGroupSetting) As Boolean

        ' The result is whatever the list reports; a Nothing setting raises NullReferenceException
        ' here.
        Return objServerGroupSetting.SimpleServerGroupServerInfoList.IsEdited

    End Function

    ''' <summary>
    ''' CheckError
    ''' </summary>
    ''' <param name="objServerGroupSetting"></param>
    ''' <returns></returns>
    Public Shared Function IsError(ByVal objServerGroupSetting As CServerGroupSetting) As Boolean

        Return objServerGroupSetting.SimpleServerGroupServerInfoList.IsError

    End Function

    ''' <summary>
    ''' CreateListColumns
    ''' </summary>
    ''' <returns></returns>
    Public Shared Function CreateListColumns() As MainControl.CListView.CListColumnCollection

        ' Each column takes its index from the matching SUBITEM constant and its header from a
        ' resource key; widths are 65, 35, 120 and 150, and only the number column is
        ' right-aligned.
        Return New MainControl.CListView.CListColumnCollection() From
               {
                   New MainControl.CListView.CListColumn(SUBITEM_STATUS, CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True),
                   New MainControl.CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No", "", ""), 35, HorizontalAlignment.Right, True),
                   New MainControl.CListView.CListColumn(SUBITEM_SERVER_GROUP_SERVER_SERVERKIND, CResource.GetResource("ListColumn_SimpleServerGroupServer_ServerKind", "", ""), 120, HorizontalAlignment.Left, True),
                   New MainControl.CListView.CListColumn(SUBITEM_SERVER_GROUP_SERVER_SERVERADDRESS, CResource.GetResource("ListColumn_SimpleServerGroupServer_ServerAddress", "", ""), 150, HorizontalAlignment.Left, True)
               }

    End Function

    ''' <summary>
    ''' ResetListColumns
    ''' </summary>
    ''' <param name="objListColumnCollection"></param>
    ''' <param name="lstView"></param>
    Public Shared Sub ResetListColumns(ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection, ByVal lstView As ListView)

        ' ListView.Clear removes items as well as columns, so any rows shown before must be added
        ' again after the new columns are in place.
        lstView.Clear()

        'Server List
        For Each objCListColumn As MainControl.CListView.CListColumn In objListColumnCollection

            ' Columns are appended in the order the collection enumerates them, so header
            ' positions follow the order in which the collection was filled.
            objCListColumn.AddColumn(lstView.Columns)

        Next

    End Sub

    ''' <summary>
    ''' Validator
    ''' </summary>
    ''' <param name="objAuthSimpleServerGroupServerInfo"></param>
    ''' <returns></returns>
    Public Shared Function Validator(ByVal objAuthSimpleServerGroupServerInfo As CSimpleServerGroupServerInfo,
                                     ByVal intListIndex As Integer,
                                     ByRef strErrorResource As String) As Boolean

        ' Cleared first so that a successful check hands back an empty resource string to the
        ' caller.
        strErrorResource = ""

        ' ErrorStatus and ErrorFormatPatternValue are read off the shared validator right after
        ' Execute, so no other validation may run between the call and the read.
        If Not Define.Validater.Execute(objAuthSimpleServerGroupServerInfo) Then
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
            Return False
        End If
        ' Only reached when Execute succeeded, with strErrorResource still empty from the start of
        ' the method, so this path returns True.
        If strErrorResource = "" Then
            Return True
        Else
            Return False
        End If

    End Function

#End Region

End Class
End Namespace
