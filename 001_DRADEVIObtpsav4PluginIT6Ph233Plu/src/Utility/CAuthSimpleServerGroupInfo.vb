' Supports the screen that edits simple server groups by defining its list-view columns, reporting
' whether the group list is edited or in error, and building the combo box item lists used to
' choose servers. Candidate servers come from device entries flagged ADD, UPDATE or REVERT.
' Servers already taken by other groups are removed, and each remaining index becomes a
' CComboBoxListItem holding the integer value and the index text. Validator runs the general
' Validater checks first, then the group-name duplicate, required first server and
' distinct-servers checks. It stops at the first failure and hands back a resource key through its
' ByRef argument.
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Namespace Utility

    Public Class CAuthSimpleServerGroupInfo

#Region "定数定義"
        '一覧定数
        Public Const SUBITEM_STATUS As Integer = 0                                     'ステータス
        ''' <summary>
        ''' Each constant is one more than the previous, so the columns are numbered 0 to 3 in
        ''' display order; inserting a column means renumbering the ones after it.
        ''' </summary>
        Public Const SUBITEM_NUMBER As Integer = SUBITEM_STATUS + 1                    'No
        Public Const SUBITEM_SERVER_GROUP_NAME As Integer = SUBITEM_NUMBER + 1          'SERVER_GROUP_NAME
        Public Const SUBITEM_SERVER_GROUP_CONNECTION_METHOD As Integer = SUBITEM_SERVER_GROUP_NAME + 1 'SERVER_GROUP_CONNECTION_METHOD
#End Region

#Region "IsEdited(ServerGroupSetting編集チェック)"
        ''' <summary>
        ''' Answers from the SimpleServerGroupInfoList of the given setting, so
        ''' objServerGroupSetting must not be Nothing.
        ''' </summary>
        Public Shared Function IsEdited(ByVal objServerGroupSetting As CServerGroupSetting) As Boolean
            Return objServerGroupSetting.SimpleServerGroupInfoList.IsEdited
        End Function
#End Region

#Region "IsError(ServerGroupSetting編集チェック)"
        ''' <summary>
        ''' Like IsEdited, reads the state kept by SimpleServerGroupInfoList rather than inspecting
        ''' entries here.
        ''' </summary>
        Public Shared Function IsError(ByVal objServerGroupSetting As CServerGroupSetting) As Boolean
            Return objServerGroupSetting.SimpleServerGroupInfoList.IsError
        End Function
#End Region

#Region "CreateListColumns(一覧作成)"
        Public Shared Function CreateListColumns() As MainControl.CListView.CListColumnCollection

            '定義インスタンス生成
            Dim objListColumnCollection As New MainControl.CListView.CListColumnCollection
            ' Column ids come from the SUBITEM constants so they line up with the sub-item
            ' positions rows use; widths are 65, 35, 120 and 150, and only the No column is
            ' right-aligned.
            objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_STATUS, Library.CResource.GetResource("ListColumn_Status", "", ""), 65, System.Windows.Forms.HorizontalAlignment.Left, True))
            objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NUMBER, Library.CResource.GetResource("ListColumn_No", "", ""), 35, System.Windows.Forms.HorizontalAlignment.Right, True))
            objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_SERVER_GROUP_NAME, Library.CResource.GetResource("ListColumn_ServerGroupName", "", ""), 120, System.Windows.Forms.HorizontalAlignment.Left, True))
            objListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_SERVER_GROUP_CONNECTION_METHOD, Library.CResource.GetResource("ListColumn_ServerGroupConnectionMethod", "", ""), 150, System.Windows.Forms.HorizontalAlignment.Left, True))

            Return objListColumnCollection
        End Function

#End Region

#Region "ResetListColumns(一覧再作成)"
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection, ByVal lstView As System.Windows.Forms.ListView)

            '一覧列作成
            lstView.Clear()
            ' lstView.Clear drops every item as well as every column, so rows must be refilled by
            ' the caller afterwards; each definition then appends itself to the emptied Columns
            ' collection in collection order.
            Dim objListView As System.Windows.Forms.ListView.ColumnHeaderCollection = lstView.Columns
            Dim objListColumn As MainControl.CListView.CListColumn
            For Each objListColumn In objListColumnCollection
                objListColumn.AddColumn(objListView)
            Next objListColumn

        End Sub

#End Region

#Region "サーバセレクト1一覧の取得"
        ''' <summary>
        ''' Unlike the second-server list, this one gets no leading "0" entry; Validator likewise
        ''' rejects an empty ServerSelect1.
        ''' </summary>
        Public Shared Function GetServerSelect1ItemList(ByVal objDevice As CDevice, ByVal CurrentSimpleServerGroupInfo As CSimpleServerGroupInfo) As ArrayList
            Dim aryServerSelect1List As New ArrayList

            ' The class holds no instance fields, so this throwaway instance only serves to reach
            ' the instance method.
            Dim objThis As New CAuthSimpleServerGroupInfo
            aryServerSelect1List = objThis.CreateServerSelectItemList(objDevice, CurrentSimpleServerGroupInfo, aryServerSelect1List)
            Return aryServerSelect1List
        End Function
#End Region

#Region "サーバセレクト2一覧の取得"
        Public Shared Function GetServerSelect2ItemList(ByVal objDevice As CDevice, ByVal CurrentSimpleServerGroupInfo As CSimpleServerGroupInfo) As ArrayList
            Dim aryServerSelect1List As New ArrayList

            Dim objThis As New CAuthSimpleServerGroupInfo
            ' The "0" item goes first; the exclusion loop never removes a ServerSelect2 of "0", so
            ' this entry is always present in the second-server list.
            aryServerSelect1List.Add(New CComboBoxListItem(Convert.ToInt32(0), "0"))
            aryServerSelect1List = objThis.CreateServerSelectItemList(objDevice, CurrentSimpleServerGroupInfo, aryServerSelect1List)
            Return aryServerSelect1List
        End Function
#End Region

#Region "サーバセレクト一覧の生成"
        ''' <summary>
        ''' Builds the offer list by subtraction and appends it to the caller's list. Example:
        ''' active servers "1", "2", "3", and another active group uses "1" and "3", so only "2" is
        ''' appended; with the leading "0" from GetServerSelect2ItemList the result is "0", "2".
        ''' </summary>
        Public Function CreateServerSelectItemList(ByVal objDevice As CDevice, ByVal CurrentSimpleServerGroupInfo As CSimpleServerGroupInfo, ByVal aryServerSelect1List As ArrayList) As ArrayList
            Dim strServerSelectList As New Specialized.StringCollection

            ' Candidates are read from DeviceDataB02, and entries with any other EditFlag are left
            ' out of the offer.
            For Each objAuthenticationServerInfo As CSimpleServerGroupServerInfo In objDevice.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList
                Select Case objAuthenticationServerInfo.EditFlag
                    Case CEnumDefine.EEditFlag.ADD, CEnumDefine.EEditFlag.UPDATE, CEnumDefine.EEditFlag.REVERT
                        strServerSelectList.Add(objAuthenticationServerInfo.Index)
                End Select
            Next

            ' Other groups are read from DeviceData; the current group is skipped by Index so its
            ' own picks stay selectable while it is edited.
            For Each objServerGroupInfo As CSimpleServerGroupInfo In objDevice.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList
                If Not objServerGroupInfo.Index.Equals(CurrentSimpleServerGroupInfo.Index) Then
                    Select Case objServerGroupInfo.EditFlag
                        Case CEnumDefine.EEditFlag.ADD, CEnumDefine.EEditFlag.UPDATE, CEnumDefine.EEditFlag.REVERT
                            ' StringCollection.Remove drops only the first matching string.
                            If strServerSelectList.Contains(objServerGroupInfo.ServerSelect1) Then
                                strServerSelectList.Remove(objServerGroupInfo.ServerSelect1)
                            End If
                            ' A ServerSelect2 of "0" is not treated as a server index, so it
                            ' removes nothing.
                            If Not "0".Equals(objServerGroupInfo.ServerSelect2) Then
                                If strServerSelectList.Contains(objServerGroupInfo.ServerSelect2) Then
                                    strServerSelectList.Remove(objServerGroupInfo.ServerSelect2)
                                End If
                            End If
                    End Select
                End If
            Next

            For Each strServerSelect1 As String In strServerSelectList
                ' Convert.ToInt32 throws FormatException if an index is not numeric text; items
                ' keep the order of the server list.
                aryServerSelect1List.Add(New CComboBoxListItem(Convert.ToInt32(strServerSelect1), strServerSelect1))
            Next strServerSelect1

            Return aryServerSelect1List
        End Function
#End Region

#Region "外部サーバセレクト1一覧の取得"
        ''' <summary>
        ''' Same leading "0" entry as the second-server list, followed by server group indexes
        ''' instead of server indexes.
        ''' </summary>
        Public Shared Function GetExternalServerItemList(ByVal objDevice As CDevice) As ArrayList
            Dim aryServerSelect1List As New ArrayList

            Dim objThis As New CAuthSimpleServerGroupInfo
            aryServerSelect1List.Add(New CComboBoxListItem(Convert.ToInt32(0), "0"))
            aryServerSelect1List = objThis.CreateExternalServerItemList(objDevice, aryServerSelect1List)
            Return aryServerSelect1List
        End Function
#End Region

#Region "外部サーバセレクト一覧の生成"
        ''' <summary>
        ''' No exclusion step here, so every active server group is offered regardless of what other
        ''' entries have chosen.
        ''' </summary>
        Public Function CreateExternalServerItemList(ByVal objDevice As CDevice, ByVal aryServerSelect1List As ArrayList) As ArrayList
            Dim strServerSelectList As New Specialized.StringCollection

            For Each objServerGroupInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfo In objDevice.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList
                Select Case objServerGroupInfo.EditFlag
                    Case CEnumDefine.EEditFlag.ADD, CEnumDefine.EEditFlag.UPDATE, CEnumDefine.EEditFlag.REVERT
                        strServerSelectList.Add(objServerGroupInfo.Index)
                End Select
            Next

            For Each strServerSelect1 As String In strServerSelectList
                aryServerSelect1List.Add(New CComboBoxListItem(Convert.ToInt32(strServerSelect1), strServerSelect1))
            Next strServerSelect1

            Return aryServerSelect1List
        End Function
#End Region

#Region "バックアップサーバセレクト一覧の取得"
        Public Shared Function GetSynchronizedServerItemList() As ArrayList
            Dim aryBackupServerItemList As New ArrayList
            ' The bounds are inclusive, giving 21 items, 0 to 20, whose value and text are the
            ' same number.
            For iLoop As Integer = 0 To 20
                aryBackupServerItemList.Add(New CComboBoxListItem(iLoop, iLoop.ToString))
            Next
            Return aryBackupServerItemList
        End Function
#End Region

#Region "ユーザ名選択一覧の取得"
        Public Shared Function GetUserNameSelectItemList() As ArrayList
            Dim aryNameSelectList As New ArrayList
            ' The fixed keys "Common" and "Select" are the item values; only the displayed text
            ' comes from resources.
            aryNameSelectList.Add(New CComboBoxListItem("Common", Library.CResource.GetResource("UserNameSelect_Common", "", "")))
            aryNameSelectList.Add(New CComboBoxListItem("Select", Library.CResource.GetResource("UserNameSelect_Select", "", "")))
            Return aryNameSelectList
        End Function
#End Region

#Region "Validator(チェック処理)"
        ''' <summary>
        ''' Checks run in a fixed order and the first failure wins, so only one error key is
        ''' reported per call. intListIndex is the edited entry's position in
        ''' SimpleServerGroupInfoList and is passed on to the duplicate check.
        ''' </summary>
        Public Shared Function Validator(ByVal objAuthSimpleServerGroupInfo As CSimpleServerGroupInfo, ByVal intListIndex As Integer, ByVal SimpleServerGroupInfoList As CSimpleServerGroupInfoList, ByRef strErrorResource As String) As Boolean
            'エラー内容を格納する為の文字列をクリア
            strErrorResource = ""
            'Validaterメソッドを実行しチェックを行う
            If Not Define.Validater.Execute(objAuthSimpleServerGroupInfo) Then
                '実行結果が異常の場合はエラー内容を取得し、エラーステータスをエラーへ更新後、文字列にエラー内容(Resource文字列)を返す
                Dim strErrorFormat As String = Define.Validater.ErrorFormatPatternValue
                ' The format value passes through ToResource and is stored back into
                ' Validater.ErrorFormatPatternValue for later use.
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, strErrorFormat)
                Define.Validater.ErrorFormatPatternValue = strErrorFormat
                Return False
            End If

            '重複チェック
            If IsDuplicateServerGroupName(objAuthSimpleServerGroupInfo, intListIndex, SimpleServerGroupInfoList) Then
                ' Only the duplicate checks set EditFlag to ERROR; the Validater and
                ' missing-ServerSelect1 paths leave the flag as it was.
                objAuthSimpleServerGroupInfo.EditFlag = CEnumDefine.EEditFlag.ERROR
                strErrorResource = "ValidateError_ServerGroupNameDuplicated"
                Define.Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO = Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.ServerGroupName
                Return False
            End If

            'ServerSelect1 Null Check
            If (objAuthSimpleServerGroupInfo.ServerSelect1 Is Nothing) Or String.Empty.Equals(objAuthSimpleServerGroupInfo.ServerSelect1) Then
                Dim strErrorFormat As String = ""
                strErrorResource = CValidateError.ToResource(Define.Constant.Fixed.ERR_STATUS.Necessary, strErrorFormat)
                Define.Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO = Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.ServerSelect1
                Return False
            End If

            '重複チェック2
            If objAuthSimpleServerGroupInfo.ServerSelect1.Equals(objAuthSimpleServerGroupInfo.ServerSelect2) Then
                objAuthSimpleServerGroupInfo.EditFlag = CEnumDefine.EEditFlag.ERROR
                strErrorResource = "ValidateError_BothServerSelectionDuplicated"
                Define.Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO = Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.ServerSelect2
                Return False
            End If

            'エラー文字列が空(正常)の場合はTrue(正常)をリターンする
            If strErrorResource = "" Then
                Return True
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Scans every other entry for the same non-blank name. Example: names "A", "B", "" with
        ''' intListIndex 1 and candidate name "A" gives True at position 0. An intListIndex outside
        ''' 0 to Count-1 makes every entry count, and a blank candidate name never matches because
        ''' blank list names are skipped.
        ''' </summary>
        Public Shared Function IsDuplicateServerGroupName(ByVal objSimpleServerGroupInfo As CSimpleServerGroupInfo, _
                                                 ByVal intListIndex As Integer, _
                                                 ByVal objSimpleServerGroupInfoList As CSimpleServerGroupInfoList) As Boolean
            Dim blnIsDuplicated As Boolean = False
            For iLoop As Integer = 0 To objSimpleServerGroupInfoList.Count - 1
                If iLoop <> intListIndex AndAlso _
                   objSimpleServerGroupInfoList(iLoop).ServerGroupName <> "" AndAlso _
                   objSimpleServerGroupInfoList(iLoop).ServerGroupName = objSimpleServerGroupInfo.ServerGroupName Then
                    blnIsDuplicated = True
                    Exit For
                End If
            Next iLoop
            Return blnIsDuplicated
        End Function
#End Region

    End Class

End Namespace
