' Supplies the ICC server group settings screen with its list-view columns, combo box item lists
' and input checks. The server-selection combos come from CreateServerSelectItemList. It gathers
' the indexes of server entries in DeviceDataB02 whose edit flag is NoEdit, Modify or Add. It then
' drops any index that another live group in DeviceData already uses as ServerSelect1 or
' ServerSelect2, so a server taken by one group is not offered to another. Validator runs the
' shared Validater first, then the duplicate-name, required-ServerSelect1 and same-selection
' checks, and returns the resource key of the first failure.
#Region " Imports "

Imports System.Collections
Imports System.Collections.Specialized
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports System.Windows.Forms

#End Region

Namespace Utility
''' <summary>
''' (調整)CAuthICCServerGroupInfo
''' </summary>
''' <remarks></remarks>
''' <histroy>
''' (調整)2011.07.05 Created.
''' </histroy>
Public Class CAuthICCServerGroupInfo
#Region " Constants "

    ''' <summary>
    ''' Column indexes passed as the first argument of each CListColumn in CreateListColumns: status
    ''' is column 0 and connection method is column 3.
    ''' </summary>
    Public Const SUBITEM_STATUS As Integer = 0
    Public Const SUBITEM_NUMBER As Integer = 1
    Public Const SUBITEM_SERVER_GROUP_NAME As Integer = 2
    Public Const SUBITEM_SERVER_GROUP_CONNECTION_METHOD As Integer = 3

#End Region

#Region " Shared Methods "

    ''' <summary>
    ''' (調整)IsEdited
    ''' </summary>
    ''' <remarks></remarks>
    ''' <hisotry>
    ''' (調整)2011.07.04 Created
    ''' </hisotry>
    Public Shared Function IsEdited(ByVal objServerGroupSetting As CServerGroupSetting) As Boolean
        ' Edit state is read from the list's own tracking; no item is scanned here.
        Return objServerGroupSetting.IccServerGroupInfoList.IsEdited
    End Function 'IsEdited

    ''' <summary>
    ''' (調整)IsError
    ''' </summary>
    ''' <remarks></remarks>
    ''' <hisotry>
    ''' (調整)2011.07.04 Created
    ''' </hisotry>
    Public Shared Function IsError(ByVal objServerGroupSetting As CServerGroupSetting) As Boolean
        Return objServerGroupSetting.IccServerGroupInfoList.IsError
    End Function 'IsError

    ''' <summary>
    ''' (調整)カラムヘッダの作成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <hisotry>
    ''' (調整)2011.07.04 Created
    ''' </hisotry>
    Public Shared Function CreateListColumns() As CListView.CListColumnCollection
        ' Builds the four columns in SUBITEM order with fixed widths of 65, 35, 120 and 150. The
        ' number column is right-aligned and the rest are left-aligned, and header text is looked
        ' up in resources on each call.
        Return New CListView.CListColumnCollection From {
            New CListView.CListColumn(SUBITEM_STATUS, CResource.GetResource("ListColumn_Status"), 65, HorizontalAlignment.Left, True),
            New CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No"), 35, HorizontalAlignment.Right, True),
            New CListView.CListColumn(SUBITEM_SERVER_GROUP_NAME, CResource.GetResource("ListColumn_ServerGroupName"), 120, HorizontalAlignment.Left, True),
            New CListView.CListColumn(SUBITEM_SERVER_GROUP_CONNECTION_METHOD, CResource.GetResource("ListColumn_ServerGroupConnectionMethod"), 150, HorizontalAlignment.Left, True)}
    End Function 'CreateListColumns

    ''' <summary>
    ''' カラムヘッダの再構築
    ''' </summary>
    ''' <param name="objListColumnCollection">カラムコレクション</param>
    ''' <param name="lstView">リストビュー</param>
    ''' <remarks></remarks>
    ''' <hisotry>
    ''' (調整)2011.07.04 Created
    ''' 2011.10.03 項目のソートに対応
    ''' </hisotry>
    Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, ByVal lstView As ListView)
        ' ListView.Clear removes both the items and the columns, so the view is empty after this
        ' call and its rows must be filled again.
        lstView.Clear()
        Dim clmCollection As ListView.ColumnHeaderCollection = lstView.Columns
        ' Each CListColumn adds its own header to the view's column collection, in the
        ' collection's order.
        For Each ListColumn As CListView.CListColumn In objListColumnCollection
            ListColumn.AddColumn(clmCollection)
        Next
    End Sub 'ResetListColumns

    ''' <summary>
    ''' (調整)リスト情報(コンボ用)の取得(サーバー選択1)
    ''' </summary>
    ''' <param name="objDevice"></param>
    ''' <param name="CurrentIccServerGroupInfo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <hisotry>
    ''' (調整)2011.07.05 created
    ''' </hisotry>
    Public Shared Function GetServerSelect1ItemList(ByVal objDevice As CDevice, ByVal CurrentIccServerGroupInfo As CIccServerGroupInfo) As ArrayList
        ' The list starts empty, so the first selection offers only available server indexes and
        ' has no "0" entry.
        Dim aryServerSelect1List As New ArrayList
        ' This instance exists only because CreateServerSelectItemList is an instance method; the
        ' class keeps no instance state.
        Dim objAuthICCServerGroupInfo As New CAuthICCServerGroupInfo
        aryServerSelect1List = objAuthICCServerGroupInfo.CreateServerSelectItemList(objDevice, CurrentIccServerGroupInfo, aryServerSelect1List)
        Return aryServerSelect1List
    End Function

    ''' <summary>
    ''' (調整)リスト情報(コンボ用)の取得(サーバー選択2)
    ''' </summary>
    ''' <param name="objDevice"></param>
    ''' <param name="CurrentIccServerGroupInfo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <hisotry>
    ''' (調整)2011.07.05 created
    ''' </hisotry>
    Public Shared Function GetServerSelect2ItemList(ByVal objDevice As CDevice, ByVal CurrentIccServerGroupInfo As CIccServerGroupInfo) As ArrayList
        Dim aryServerSelect2List As New ArrayList
        Dim objAuthICCServerGroupInfo As New CAuthICCServerGroupInfo
        ' A leading "0" item lets the second selection be left unset, and
        ' CreateServerSelectItemList treats a ServerSelect2 of "0" as no selection.
        Dim zeroItem As New CComboBoxListItem(Convert.ToInt32(0), "0")
        aryServerSelect2List.Add(zeroItem)
        aryServerSelect2List = objAuthICCServerGroupInfo.CreateServerSelectItemList(objDevice, CurrentIccServerGroupInfo, aryServerSelect2List)
        Return aryServerSelect2List
    End Function

    ''' <summary>
    ''' (調整)サーバー選択リスト作成
    ''' </summary>
    ''' <param name="objDevice"></param>
    ''' <param name="CurrentIccServerGroupInfo"></param>
    ''' <param name="aryServerSelect1List"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <hisotry>
    ''' (調整)2011.07.05 created
    ''' (調整)2011.08.09 change
    ''' </hisotry>
    Public Function CreateServerSelectItemList(ByVal objDevice As CDevice, ByVal CurrentIccServerGroupInfo As CIccServerGroupInfo, ByVal aryServerSelect1List As ArrayList) As ArrayList
        ' StringCollection keeps the order in which items were added and allows duplicates; Remove
        ' takes out only the first matching value.
        Dim AvailableValues As New StringCollection
        Dim editflag As CEnumDefine.EEditFlag
        'サーバーグループのサーバー選択に表示する値の設定
        For Each objAuthICCServerGroupServerInfo As CIccServerGroupServerInfo In objDevice.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList
            editflag = objAuthICCServerGroupServerInfo.EditFlag
            ' An entry whose edit flag is anything other than these three is not offered.
            If (editflag = CEnumDefine.EEditFlag.NoEdit) OrElse (editflag = CEnumDefine.EEditFlag.Modify) OrElse (editflag = CEnumDefine.EEditFlag.Add) Then
                AvailableValues.Add(objAuthICCServerGroupServerInfo.Index)
            End If
        Next
        'サーバーグループのサーバー選択の使用可能値からサーバーグループで既に選択されているものをはずす
        For Each objAuthICCServerGroupInfo As CIccServerGroupInfo In objDevice.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList
            ' The group being edited is skipped, so its own current selections stay in the list
            ' and can still be chosen.
            If Not (objAuthICCServerGroupInfo.Index.Equals(CurrentIccServerGroupInfo.Index)) Then
                editflag = objAuthICCServerGroupInfo.EditFlag
                If (editflag = CEnumDefine.EEditFlag.NoEdit) OrElse (editflag = CEnumDefine.EEditFlag.Modify) OrElse (editflag = CEnumDefine.EEditFlag.Add) Then
                    ' Example: available servers are "1", "2" and "3", and another live group has
                    ' ServerSelect1 "2" and ServerSelect2 "0". The list becomes "1" and "3".
                    If AvailableValues.Contains(objAuthICCServerGroupInfo.ServerSelect1) Then
                        AvailableValues.Remove(objAuthICCServerGroupInfo.ServerSelect1)
                    End If
                    ' "0" means no second server, so it never removes an index.
                    If Not (objAuthICCServerGroupInfo.ServerSelect2.Equals("0")) Then
                        If AvailableValues.Contains(objAuthICCServerGroupInfo.ServerSelect2) Then
                            AvailableValues.Remove(objAuthICCServerGroupInfo.ServerSelect2)
                        End If
                    End If
                End If
            End If
        Next
        For Each Value As String In AvailableValues
            ' Each index string becomes an item whose value is its integer form; Convert.ToInt32
            ' throws FormatException if an index is not numeric.
            aryServerSelect1List.Add(New CComboBoxListItem(Convert.ToInt32(Value), Value))
        Next
        ' Returns the same ArrayList it was given, with the available servers appended after
        ' anything already in it, such as the "0" entry.
        Return aryServerSelect1List
    End Function

    ''' <summary>
    ''' (調整)外部サーバのリストボックスを作成
    ''' </summary>
    ''' <param name="objDevice"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <hisotry>
    ''' (調整)2011.07.05 created
    ''' </hisotry>
    Public Shared Function GetExternalServerItemList(ByVal objDevice As CDevice) As ArrayList
        Dim aryServerSelect1List As New ArrayList
        Dim objAuthICCServerGroupInfo As New CAuthICCServerGroupInfo
        ' A leading "0" item allows no external server to be chosen.
        Dim zeroItem As New CComboBoxListItem(Convert.ToInt32(0), "0")
        aryServerSelect1List.Add(zeroItem)
        aryServerSelect1List = objAuthICCServerGroupInfo.CreateExternalServerItemList(objDevice, aryServerSelect1List)
        Return aryServerSelect1List
    End Function

    ''' <summary>
    ''' (調整)外部サーバのリストボックス作成
    ''' </summary>
    ''' <param name="objDevice"></param>
    ''' <param name="aryServerSelect1List"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <hisotry>
    ''' (調整)2011.07.05 created
    ''' </hisotry>
    Public Function CreateExternalServerItemList(ByVal objDevice As CDevice, ByVal aryServerSelect1List As ArrayList) As ArrayList
        Dim AvailableValues As New StringCollection
        Dim editflag As CEnumDefine.EEditFlag
        'サーバーグループのサーバー選択に表示する値の設定
        For Each objAuthICCServerGroupServerInfo As DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo In objDevice.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList
            editflag = objAuthICCServerGroupServerInfo.EditFlag
            If (editflag = CEnumDefine.EEditFlag.NoEdit) OrElse (editflag = CEnumDefine.EEditFlag.Modify) OrElse (editflag = CEnumDefine.EEditFlag.Add) Then
                AvailableValues.Add(objAuthICCServerGroupServerInfo.Index)
            End If
        Next
        For Each Value As String In AvailableValues
            aryServerSelect1List.Add(New CComboBoxListItem(Convert.ToInt32(Value), Value))
        Next
        Return aryServerSelect1List
    End Function

    ''' <summary>
    ''' (調整)同期可能サーバのコンボボックスリスト作成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <histroy>
    ''' (調整)2011.07.04 Created
    ''' </histroy>
    Public Shared Function GetSynchronizedServerItemList() As ArrayList
        Dim aryList As New ArrayList
        ' 0 To 20 is inclusive, giving 21 items whose values are 0 to 20 and whose text is the
        ' same number.
        For i As Integer = 0 To 20
            aryList.Add(New CComboBoxListItem(i, i.ToString))
        Next
        Return aryList
    End Function

    ''' <summary>
    ''' (調整)カード検索属性名のコンボボックスリスト作成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <histroy>
    ''' (調整)2011.07.04 Created
    ''' </histroy>
    Public Shared Function GetCardSearchAttributeItemList() As ArrayList
        ' Each item pairs a fixed key, the first argument, with localized display text from
        ' resources, the second argument.
        Return New ArrayList From {
             New CComboBoxListItem(
                "CapitalAndSmall",
                CResource.GetResource("CardSearchAttribute_CapitalAndSmall")
             ),
            New CComboBoxListItem(
                "CapitalLetter",
                CResource.GetResource("CardSearchAttribute_CapitalLetter")
            ),
            New CComboBoxListItem(
                "SmallLetter",
                CResource.GetResource("CardSearchAttribute_SmallLetter")
            )
        }
    End Function

    ''' <summary>
    ''' (調整)ユーザー名選択名のコンボボックスリスト作成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <histroy>
    ''' (調整)2011.07.04 Created
    ''' </histroy>
    Public Shared Function GetUserNameSelectItemList() As ArrayList
        Return New ArrayList From {
            New CComboBoxListItem(
                "Common",
                CResource.GetResource("UserNameSelect_Common")
            ),
            New CComboBoxListItem(
                "Select",
                CResource.GetResource("UserNameSelect_Select")
            )
        }
    End Function

    ''' <summary>
    ''' (調整)IC登録サーバーのコンボボックスリスト作成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <histroy>
    ''' (調整)2011.07.04 Created
    ''' </histroy>
    Public Shared Function GetRegistIccInfoServerItemList() As ArrayList
        Return New ArrayList From {
             New CComboBoxListItem(
                "Auth",
                CResource.GetResource("RegistIccInfoServer_Auth")
             ),
            New CComboBoxListItem(
                "1stServer",
                CResource.GetResource("RegistIccInfoServer_1stServer")
            )
        }
    End Function

    ''' <summary>
    ''' (調整)Validatorの処理
    ''' </summary>
    ''' <param name="objAuthICCServerGroupInfo"></param>
    ''' <param name="intListIndex"></param>
    ''' <param name="IccServerGroupInfoList"></param>
    ''' <param name="strErrorResource"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <hisotry>
    ''' (調整)2011.07.04 Created
    ''' </hisotry>
    Public Shared Function Validator(ByVal objAuthICCServerGroupInfo As CIccServerGroupInfo, ByVal intListIndex As Integer, ByVal IccServerGroupInfoList As CIccServerGroupInfoList, ByRef strErrorResource As String, ByRef IccServerGroupServerInfoList As CIccServerGroupServerInfoList) As Boolean

        '画面情報を個々に定義する為、特別処理なし
        strErrorResource = ""

        'Validate実行
        If Validater.Execute(objAuthICCServerGroupInfo, IccServerGroupServerInfoList) = False Then
            ' The format pattern is copied out, handed to ToResource along with the error status,
            ' and then stored back on Validater. This failure path does not change the item's
            ' EditFlag.
            Dim strFormat As String = Validater.ErrorFormatPatternValue
            'エラーコードの変換を行う
            strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, strFormat)
            Validater.ErrorFormatPatternValue = strFormat
            Return False
        End If

        'サーバーグループ名重複チェック
        If IsDuplicateServerGroupName(objAuthICCServerGroupInfo, intListIndex, IccServerGroupInfoList) Then
            Dim errorItem As String
            errorItem = Validater.ErrorFormatPatternValue

            ' Unlike the shared-validator failure, this check marks the item itself as
            ' ValidateError, and it names ServerGroupName as the field in error.
            objAuthICCServerGroupInfo.EditFlag = CEnumDefine.EEditFlag.ValidateError
            strErrorResource = "ValidateError_ServerGroupNameDuplicated"
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = Constant.Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.ServerGroupName
            Return False
        End If

        'サーバー選択1入力チェック
        If (objAuthICCServerGroupInfo.ServerSelect1 Is Nothing) Or "".Equals(objAuthICCServerGroupInfo.ServerSelect1) Then
            ' Nothing or an empty string gives the Necessary status. Or evaluates both sides, but
            ' "".Equals(Nothing) returns False, so a Nothing value does not throw.
            Dim strFormat As String = ""
            strErrorResource = CValidateError.ToResource(Constant.Fixed.ERR_STATUS.Necessary, strFormat)
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = Constant.Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.ServerSelect1
            Return False
        End If

        '両サーバー選択の重複チェック
        If (objAuthICCServerGroupInfo.ServerSelect1.Equals(objAuthICCServerGroupInfo.ServerSelect2)) Then
            ' Equal selections, for example both "3", fail, and the error is reported on the
            ' ServerSelect2 field.
            objAuthICCServerGroupInfo.EditFlag = CEnumDefine.EEditFlag.ValidateError
            strErrorResource = "ValidateError_BothServerSelectionDuplicated"
            Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = Constant.Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.ServerSelect2
            Return False
        End If

        ' Every failing check above returns early, so strErrorResource is still empty here and
        ' this branch returns True.
        If strErrorResource = "" Then
            'エラーがない
            Return True
        Else
            'エラーあり
            Return False
        End If
    End Function

    ''' <summary>
    ''' (調整)サーバーグループ名重複チェック処理
    ''' </summary>
    ''' <param name="objIccServerGroupInfo"></param>
    ''' <param name="intListIndex"></param>
    ''' <param name="objIccServerGroupInfoList"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <hisotry>
    ''' (調整)2011.07.05 created
    ''' </hisotry>
    Public Shared Function IsDuplicateServerGroupName(ByVal objIccServerGroupInfo As CIccServerGroupInfo, ByVal intListIndex As Integer, ByVal objIccServerGroupInfoList As CIccServerGroupInfoList) As Boolean
        ' Compares the name against every other list position; intListIndex is the item's own
        ' position and is skipped. Blank names never count as duplicates. Example: with names "A",
        ' "B", "A", checking index 0 with name "A" finds a match at index 2 and returns True.
        Dim IsDuplicate As Boolean = False

        For cnt As Integer = 0 To objIccServerGroupInfoList.Count - 1
            If cnt <> intListIndex Then

                If (objIccServerGroupInfoList(cnt).ServerGroupName <> "") AndAlso (objIccServerGroupInfoList(cnt).ServerGroupName = objIccServerGroupInfo.ServerGroupName) Then
                    IsDuplicate = True
                    Exit For
                End If
            End If
        Next
        Return IsDuplicate
    End Function 'IsDuplicateServerGroupName

#End Region

End Class 'CAuthICCServerGroupInfo
End Namespace
