' Builds the column layout and combo-box item lists for the IC card server group list view, and
' checks one server group entry. The shared methods are called directly. The server selection
' lists create a short-lived instance to run CreateServerSelectItemList, which narrows the
' device's server indices down to those not already chosen by another group. Validator runs the
' shared PSDefine.Validater first and then its own checks. On failure it leaves a resource name in
' its ByRef output and the failing item in PSDefine.Validater's shared error-item field, so
' callers should read both right after the call.
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIOCOMMON = DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIOAUTHPARAM = DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports PSDefine = DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define

Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl.CListView

Namespace Utility
    Public Class CAuthICCServerGroupInfo

        ''' <summary>
        ''' Sub-item indices passed as the first argument of each CListColumn in CreateListColumns.
        ''' Each column is tied to one of these values, so changing a value moves its column's data.
        ''' </summary>
        Public Const SUBITEM_STATUS As Integer = 0
        Public Const SUBITEM_NUMBER As Integer = 1
        Public Const SUBITEM_SERVER_GROUP_NAME As Integer = 2
        Public Const SUBITEM_SERVER_GROUP_CONNECTION_METHOD As Integer = 3

        ''' <summary>サーバーグループリストが編集されているかを調査します</summary>
        ''' <param name="objServerGroupSetting">CServerGroupSettingオブジェクト</param>
        ''' <returns>True:編集されている False:編集されていない</returns>
        ''' <remarks></remarks>
        Public Shared Function IsEdited(ByVal objServerGroupSetting As DRADEVIOAUTHPARAM.CServerGroupSetting) As Boolean
            ' Only the ICC server group list's own IsEdited is consulted; the rest of the server
            ' group setting does not affect the result.
            Return objServerGroupSetting.IccServerGroupInfoList.IsEdited
        End Function

        ''' <summary>サーバーグループリスト内に検証エラーが含まれているかを調査します</summary>
        ''' <param name="objServerGroupSetting">CServerGroupSettingオブジェクト</param>
        ''' <returns>True:検証エラーが含まれている False:検証エラーが含まれていない</returns>
        ''' <remarks></remarks>
        Public Shared Function IsError(ByVal objServerGroupSetting As DRADEVIOAUTHPARAM.CServerGroupSetting) As Boolean
            ' As with IsEdited, the answer comes entirely from the ICC server group list; this
            ' method adds no checks of its own.
            Return objServerGroupSetting.IccServerGroupInfoList.IsError
        End Function

        ''' <summary>リストのカラムを作成します</summary>
        ''' <returns>ListColumnCollection</returns>
        ''' <remarks></remarks>
        Public Shared Function CreateListColumns() As CListColumnCollection

            ' Widths are 65, 35, 120 and 150 for status, number, group name and connection method.
            ' Only the number column is right-aligned. Each header text is looked up by resource
            ' key.
            Dim objListColumnCollection As New CListColumnCollection
            objListColumnCollection.Add(New CListColumn(SUBITEM_STATUS, Library.CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True))
            objListColumnCollection.Add(New CListColumn(SUBITEM_NUMBER, Library.CResource.GetResource("ListColumn_No", "", ""), 35, HorizontalAlignment.Right, True))
            objListColumnCollection.Add(New CListColumn(SUBITEM_SERVER_GROUP_NAME, Library.CResource.GetResource("ListColumn_ServerGroupName", "", ""), 120, HorizontalAlignment.Left, True))
            objListColumnCollection.Add(New CListColumn(SUBITEM_SERVER_GROUP_CONNECTION_METHOD, Library.CResource.GetResource("ListColumn_ServerGroupConnectionMethod", "", ""), 150, HorizontalAlignment.Left, True))

            Return objListColumnCollection

        End Function

        ''' <summary>リストビューのカラムを作成します</summary>
        ''' <param name="objListColumnCollection">CListColumnCollectionオブジェクト</param>
        ''' <param name="lstView">Listviewコントロール</param>
        ''' <remarks></remarks>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListColumnCollection, ByVal lstView As ListView)

            ' ListView.Clear removes both the existing items and the existing columns. The columns
            ' are then rebuilt in collection order, and any rows must be added again afterwards.
            lstView.Clear()
            Dim lvdColumnHeader As ListView.ColumnHeaderCollection = lstView.Columns
            For Each lcColumn As CListColumn In objListColumnCollection
                lcColumn.AddColumn(lvdColumnHeader)
            Next
            Return

        End Sub

        ''' <summary>サーバー検索の対象リストを作成します</summary>
        ''' <param name="objDevice">objDeviceオブジェクト</param>
        ''' <param name="CurrentIccServerGroupInfo">CIccServerGroupInfoオブジェクト</param>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetServerSelect1ItemList(ByVal objDevice As CDevice, ByVal CurrentIccServerGroupInfo As DRADEVIOAUTHPARAM.CIccServerGroupInfo) As ArrayList
            ' This list holds only the free server indices, with no leading 0 item. The empty
            ' ArrayList is filled in place, and the same object comes back as the result.
            Dim aryServerSelect1ItemList As New ArrayList
            ' CreateServerSelectItemList is an instance method, so an instance is created just to
            ' call it. The class has no instance fields, so the instance carries no state.
            Dim objInstance As New CAuthICCServerGroupInfo
            aryServerSelect1ItemList = objInstance.CreateServerSelectItemList(objDevice, CurrentIccServerGroupInfo, aryServerSelect1ItemList)

            Return aryServerSelect1ItemList
        End Function

        ''' <summary>サーバー検索の対象リストを作成します</summary>
        ''' <param name="objDevice">objDeviceオブジェクト</param>
        ''' <param name="CurrentIccServerGroupInfo">CIccServerGroupInfoオブジェクト</param>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetServerSelect2ItemList(ByVal objDevice As CDevice, ByVal CurrentIccServerGroupInfo As DRADEVIOAUTHPARAM.CIccServerGroupInfo) As ArrayList
            Dim aryServerSelect2ItemList As New ArrayList
            Dim objInstance As New CAuthICCServerGroupInfo

            ' A 0 / "0" item is placed first, ahead of the free server indices. When
            ' CreateServerSelectItemList removes indices, it never treats a second selection of
            ' "0" as a server to take out of the pool.
            aryServerSelect2ItemList.Add(New CComboBoxListItem(Convert.ToInt32(0), "0"))
            aryServerSelect2ItemList = objInstance.CreateServerSelectItemList(objDevice, CurrentIccServerGroupInfo, aryServerSelect2ItemList)

            Return aryServerSelect2ItemList
        End Function

        ''' <summary>サーバー検索の対象リストを作成します</summary>
        ''' <param name="objDevice">objDeviceオブジェクト</param>
        ''' <param name="CurrentIccServerGroupInfo">CIccServerGroupInfoオブジェクト</param>
        ''' <param name="aryServerSelect1List">サーバーリスト</param>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Function CreateServerSelectItemList(ByVal objDevice As CDevice, ByVal CurrentIccServerGroupInfo As DRADEVIOAUTHPARAM.CIccServerGroupInfo, ByVal aryServerSelect1List As ArrayList) As ArrayList
            'サーバー一覧を取得して、コンボボックス用のアイテムを作成する
            Dim strServerList As New Specialized.StringCollection

            ' Servers come from DeviceDataB02, while the groups in the next loop come from
            ' DeviceData. Only servers whose EditFlag is Create, Edit or Same are offered; a
            ' server with any other flag is left out.
            For Each objCIccServerGroupServerInfo As DRADEVIOAUTHPARAM.CIccServerGroupServerInfo In objDevice.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList
                Select Case objCIccServerGroupServerInfo.EditFlag
                    Case DRADEVIOCOMMON.CEnumDefine.EEditFlag.Create, DRADEVIOCOMMON.CEnumDefine.EEditFlag.Edit, DRADEVIOCOMMON.CEnumDefine.EEditFlag.Same
                        strServerList.Add(objCIccServerGroupServerInfo.Index)
                    Case Else
                End Select
            Next

            ' Removes every server index already used as first or second server by another group
            ' flagged Create, Edit or Same. Groups are matched by Index, so the current group's
            ' own choices stay selectable. Example: servers 1, 2, 3, and another group uses 1 and
            ' "0". The result is 2, 3, and GetServerSelect2ItemList yields 0, 2, 3.
            For Each objIccServerGroupInfo As DRADEVIOAUTHPARAM.CIccServerGroupInfo In objDevice.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList
                '自分以外のServerSelect1、ServerSelect2を削除する
                If objIccServerGroupInfo.Index.Equals(CurrentIccServerGroupInfo.Index) = False Then
                    Select Case objIccServerGroupInfo.EditFlag
                        Case DRADEVIOCOMMON.CEnumDefine.EEditFlag.Create, DRADEVIOCOMMON.CEnumDefine.EEditFlag.Edit, DRADEVIOCOMMON.CEnumDefine.EEditFlag.Same
                            If strServerList.Contains(objIccServerGroupInfo.ServerSelect1) Then
                                ' StringCollection.Remove drops only the first matching entry. If
                                ' an index appears twice in the server list, one copy remains
                                ' after this.
                                strServerList.Remove(objIccServerGroupInfo.ServerSelect1)
                            End If
                            ' A second selection of "0" is skipped here. As a result, a group
                            ' whose second selection is "0" never takes a server with index "0"
                            ' out of the pool.
                            If "0".Equals(objIccServerGroupInfo.ServerSelect2) = False AndAlso strServerList.Contains(objIccServerGroupInfo.ServerSelect2) Then
                                strServerList.Remove(objIccServerGroupInfo.ServerSelect2)
                            End If
                        Case Else
                    End Select
                End If
            Next

            For Each strServer As String In strServerList
                ' Convert.ToInt32 needs each index string to be numeric; a non-numeric index
                ' raises FormatException here. Items are appended after anything the caller
                ' already put in the list.
                aryServerSelect1List.Add(New CComboBoxListItem((Convert.ToInt32(strServer)), strServer))
            Next

            Return aryServerSelect1List
        End Function

        ''' <summary>サーバー検索の対象リストを作成します</summary>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetExternalServerItemList(ByVal objDevice As CDevice) As ArrayList
            'サーバー一覧を取得して、コンボボックス用のアイテムを作成する
            Dim aryExternalServerItemList As New ArrayList
            ' An instance is needed only because CreateExternalServerItemList is not Shared.
            Dim objInstance As New CAuthICCServerGroupInfo

            ' The leading 0 item is followed by the indices of the device's server groups.
            aryExternalServerItemList.Add(New CComboBoxListItem(Convert.ToInt32(0), "0"))
            aryExternalServerItemList = objInstance.CreateExternalServerItemList(objDevice, aryExternalServerItemList)

            Return aryExternalServerItemList
        End Function

        ''' <summary>サーバー検索の対象リストを作成します</summary>
        ''' <param name="objDevice">objDeviceオブジェクト</param>
        ''' <param name="aryServerSelect1List">サーバーリスト</param>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Function CreateExternalServerItemList(ByVal objDevice As CDevice, ByVal aryServerSelect1List As ArrayList) As ArrayList
            'サーバー一覧を取得して、コンボボックス用のアイテムを作成する
            Dim strServerList As New Specialized.StringCollection

            ' Reads the non-ICC server group list from DeviceDataB02 and keeps groups flagged
            ' Create, Edit or Same. Unlike CreateServerSelectItemList, it does not exclude indices
            ' chosen by other entries.
            For Each objServerGroupInfo As DRADEVIOAUTHPARAM.CServerGroupInfo In objDevice.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList
                Select Case objServerGroupInfo.EditFlag
                    Case DRADEVIOCOMMON.CEnumDefine.EEditFlag.Create, DRADEVIOCOMMON.CEnumDefine.EEditFlag.Edit, DRADEVIOCOMMON.CEnumDefine.EEditFlag.Same
                        strServerList.Add(objServerGroupInfo.Index)
                    Case Else
                End Select
            Next

            For Each strServer As String In strServerList
                ' Each group index must be numeric for Convert.ToInt32. Items are appended after
                ' the caller's leading 0 item.
                aryServerSelect1List.Add(New CComboBoxListItem(Convert.ToInt32(strServer), strServer))
            Next

            Return aryServerSelect1List
        End Function

        ''' <summary>連携サーバー名の対象リストを作成します</summary>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetSynchronizedServerItemList() As ArrayList
            Dim arySynchronizedServerItemList As New ArrayList

            ' 0 To 20 is inclusive, which gives 21 items. Each item's value and text are the same
            ' number.
            For intCnt As Integer = 0 To 20
                arySynchronizedServerItemList.Add(New CComboBoxListItem(intCnt, intCnt.ToString))
            Next

            Return arySynchronizedServerItemList
        End Function

        ''' <summary>ICカード識別子の文字属性の対象リストを作成します</summary>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetCardSearchAttributeItemList() As ArrayList
            Dim aryCardSearchAttributeItemList As New ArrayList

            ' Values are fixed strings, and the displayed text comes from resources. Only the text
            ' changes with localization; the stored value does not.
            aryCardSearchAttributeItemList.Add(New CComboBoxListItem("CapitalAndSmall", Library.CResource.GetResource("CardSearchAttribute_CapitalAndSmall", "", "")))
            aryCardSearchAttributeItemList.Add(New CComboBoxListItem("CapitalLetter", Library.CResource.GetResource("CardSearchAttribute_CapitalLetter", "", "")))
            aryCardSearchAttributeItemList.Add(New CComboBoxListItem("SmallLetter", Library.CResource.GetResource("CardSearchAttribute_SmallLetter", "", "")))

            Return aryCardSearchAttributeItemList
        End Function

        ''' <summary>ユーザー名選択アプリの対象リストを作成します</summary>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetUserNameSelectItemList() As ArrayList
            Dim aryUserNameSelectItemList As New ArrayList

            ' The two values, Common and Select, stay the same whatever the resource text is.
            aryUserNameSelectItemList.Add(New CComboBoxListItem("Common", Library.CResource.GetResource("UserNameSelect_Common", "", "")))
            aryUserNameSelectItemList.Add(New CComboBoxListItem("Select", Library.CResource.GetResource("UserNameSelect_Select", "", "")))

            Return aryUserNameSelectItemList
        End Function

        ''' <summary>ユーザー情報登録サーバー（コンボボックス用）の対象リストを作成します</summary>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetRegistIccInfoServerItemList() As ArrayList
            Dim aryRegistIccInfoServerItemList As New ArrayList

            ' The two values, Auth and 1stServer, are paired with their localized texts.
            aryRegistIccInfoServerItemList.Add(New CComboBoxListItem("Auth", Library.CResource.GetResource("RegistIccInfoServer_Auth", "", "")))
            aryRegistIccInfoServerItemList.Add(New CComboBoxListItem("1stServer", Library.CResource.GetResource("RegistIccInfoServer_1stServer", "", "")))

            Return aryRegistIccInfoServerItemList
        End Function

        ''' <summary>データの妥当性を検証します</summary>
        ''' <param name="objAuthICCServerGroupInfo">objAuthICCServerGroupInfoオブジェクト</param>
        ''' <param name="intListIndex">objAuthICCServerGroupInfo格納されている位置</param>
        ''' <param name="IccServerGroupInfoList">IccServerGroupInfoListオブジェクト</param>
        ''' <param name="strErrorResource">エラーリソース名</param>
        ''' <returns>True:検証成功 False:検証失敗</returns>
        ''' <remarks></remarks>
        Public Shared Function Validator(ByVal objAuthICCServerGroupInfo As DRADEVIOAUTHPARAM.CIccServerGroupInfo, ByVal intListIndex As Integer, ByVal IccServerGroupInfoList As DRADEVIOAUTHPARAM.CIccServerGroupInfoList, ByRef strErrorResource As String, ByRef IccServerGroupServerInfoList As DRADEVIOAUTHPARAM.CIccServerGroupServerInfoList) As Boolean
            ' Cleared first so that a stale value from the caller never survives a passing run.
            ' The checks run in a fixed order and stop at the first failure: field validation,
            ' duplicate name, missing first server, then first server equal to second.
            strErrorResource = ""
            'データアイテムのチェック
            If PSDefine.Validater.Execute(objAuthICCServerGroupInfo, IccServerGroupServerInfoList) = False Then
                'エラー発生の場合
                Dim strFormatPattern As String = PSDefine.Validater.ErrorFormatPatternValue
                ' The pattern is read from the shared validator, passed to ToResource with
                ' ErrorStatus, and then stored back. Whatever strFormatPattern holds after the
                ' call is what later readers of ErrorFormatPatternValue see.
                strErrorResource = CValidateError.ToResource(PSDefine.Validater.ErrorStatus, strFormatPattern)
                PSDefine.Validater.ErrorFormatPatternValue = strFormatPattern
                Return False
            End If

            'サーバーグループ名の重複チェックあり
            If IsDuplicateServerGroupName(objAuthICCServerGroupInfo, intListIndex, IccServerGroupInfoList) = True Then
                ' A duplicate name also changes the entry's EditFlag to Error_Duplicate.
                ' CreateServerSelectItemList only honours groups flagged Create, Edit or Same, so
                ' this entry's servers then show as free to other groups.
                Dim strFormatPattern As String = PSDefine.Validater.ErrorFormatPatternValue
                objAuthICCServerGroupInfo.EditFlag = DRADEVIOCOMMON.CEnumDefine.EEditFlag.Error_Duplicate
                strErrorResource = "ValidateError_ServerGroupNameDuplicated"
                PSDefine.Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = PSDefine.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.ServerGroupName 'エラー項目を特定
                Return False
            End If

            ' Or evaluates both sides even when ServerSelect1 is Nothing. That does not throw,
            ' because String.Empty.Equals(Nothing) simply returns False.
            If objAuthICCServerGroupInfo.ServerSelect1 Is Nothing Or String.Empty.Equals(objAuthICCServerGroupInfo.ServerSelect1) Then
                Dim strFormatPattern As String = ""
                ' The resource is built from the Necessary status with an empty pattern, and the
                ' first selection is marked as the failing item.
                strErrorResource = CValidateError.ToResource(PSDefine.Constant.Fixed.ERR_STATUS.Necessary, strFormatPattern)
                PSDefine.Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = PSDefine.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.ServerSelect1 'エラー項目を特定
                Return False
            End If

            ' ServerSelect1 is known to be non-Nothing here because of the previous check.
            ' Example: "2" and "2" fail and mark the second selection as the error item, while "2"
            ' and "0" pass.
            If objAuthICCServerGroupInfo.ServerSelect1.Equals(objAuthICCServerGroupInfo.ServerSelect2) Then
                objAuthICCServerGroupInfo.EditFlag = DRADEVIOCOMMON.CEnumDefine.EEditFlag.Error_Duplicate
                strErrorResource = "ValidateError_BothServerSelectionDuplicated"
                PSDefine.Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = PSDefine.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO.ServerSelect2 'エラー項目を特定
                Return False
            End If


            ' Whenever this line is reached, strErrorResource still holds the empty string set at
            ' the start, so the function returns True here.
            If strErrorResource = "" Then
                Return True
            Else
                Return False
            End If

        End Function

        ''' <summary>サーバーグループ名の重複をチェックする</summary>
        ''' <param name="objIccServerGroupInfo">CIccServerGroupInfoオブジェクト</param>
        ''' <param name="intListIndex">CIccServerGroupInfoオブジェクトを配列で受け取っている時、その配列位置を渡します</param>
        ''' <param name="objIccServerGroupInfoList">CIccServerGroupInfoListオブジェクト</param>
        ''' <returns>True:重複している False:重複していない</returns>
        ''' <remarks></remarks>
        Public Shared Function IsDuplicateServerGroupName(ByVal objIccServerGroupInfo As DRADEVIOAUTHPARAM.CIccServerGroupInfo, _
                                                          ByVal intListIndex As Integer, _
                                                          ByVal objIccServerGroupInfoList As DRADEVIOAUTHPARAM.CIccServerGroupInfoList) As Boolean

            Dim IsDuplicate As Boolean = False

            ' Scans the whole list and skips position intListIndex, so an entry is not compared
            ' with itself. An index outside the list, such as -1 for an entry not yet added, is
            ' compared against every item.
            For intCnt As Integer = 0 To objIccServerGroupInfoList.Count - 1
                'CIccServerGroupInfo同士の比較なので同じアイテムを除外する
                If intCnt <> intListIndex Then
                    'データをチェック
                    If objIccServerGroupInfoList(intCnt).ServerGroupName <> "" Then
                        ' Entries with an empty name are skipped, so an empty candidate name is
                        ' never reported as a duplicate. Example: names A, empty, B, with
                        ' intListIndex 0 and candidate B, match at position 2 and return True.
                        If objIccServerGroupInfoList(intCnt).ServerGroupName = objIccServerGroupInfo.ServerGroupName Then
                            '重複している
                            IsDuplicate = True
                            Exit For
                        End If
                    End If
                End If
            Next

            Return IsDuplicate
        End Function
    End Class
End Namespace
