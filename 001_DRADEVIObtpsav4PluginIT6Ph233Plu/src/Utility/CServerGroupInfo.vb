' Supports the server group editing screen by defining its list-view columns, reporting the edit
' and error state of the group list, and building the combo box lists for its two server choices.
' Choices are authentication server indexes flagged ADD, UPDATE or REVERT in DeviceDataB02, minus
' those already taken by other active groups in DeviceData. Validator checks an entry with the
' general Validater, then for a duplicate group name, a missing first server and identical first
' and second servers. It returns at the first failure with a resource key.
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Namespace Utility


    Public Class CServerGroupInfo


#Region "定数定義"

        '一覧定数
        Public Const SUBITEM_STATUS As Integer = 0                                     'ステータス
        ''' <summary>
        ''' The constants count up from 0, so they match the order in which CreateListColumns adds
        ''' the columns.
        ''' </summary>
        Public Const SUBITEM_NUMBER As Integer = SUBITEM_STATUS + 1                    'No
        Public Const SUBITEM_SERVER_GROUP_NAME As Integer = SUBITEM_NUMBER + 1          'SERVER_GROUP_NAME
        Public Const SUBITEM_SERVER_GROUP_CONNECTION_METHOD As Integer = SUBITEM_SERVER_GROUP_NAME + 1 'SERVER_GROUP_CONNECTION_METHOD
#End Region

#Region "IsEdited(ServerGroupSetting編集チェック)"
        ''' <summary>
        ''' objServerGroupSetting must not be Nothing, since its ServerGroupInfoList is read
        ''' directly.
        ''' </summary>
        Public Shared Function IsEdited(ByVal objServerGroupSetting As CServerGroupSetting) As Boolean
            Return objServerGroupSetting.ServerGroupInfoList.IsEdited
        End Function
#End Region

#Region "IsError(ServerGroupSetting編集チェック)"
        Public Shared Function IsError(ByVal objServerGroupSetting As CServerGroupSetting) As Boolean
            Return objServerGroupSetting.ServerGroupInfoList.IsError
        End Function
#End Region

#Region "CreateListColumns(一覧作成)"
        Public Shared Function CreateListColumns() As MainControl.CListView.CListColumnCollection

            '定義インスタンス生成
            Dim objListColumnCollection As New MainControl.CListView.CListColumnCollection
            ' Each column id is the matching SUBITEM constant; the No column alone is
            ' right-aligned, and the widths are 65, 35, 120 and 150.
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
            ' lstView.Clear removes both items and columns, so rows must be refilled after the
            ' definitions re-add the headers here.
            Dim objListView As System.Windows.Forms.ListView.ColumnHeaderCollection = lstView.Columns
            Dim objListColumn As MainControl.CListView.CListColumn
            For Each objListColumn In objListColumnCollection
                objListColumn.AddColumn(objListView)
            Next objListColumn

        End Sub

#End Region

#Region "サーバセレクト1一覧の取得"
        Public Shared Function GetServerSelect1ItemList(ByVal objDevice As CDevice, ByVal CurrentServerGroupInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfo) As ArrayList
            Dim aryServerSelect1List As New ArrayList

            ' CServerGroupInfo has no instance fields, so this instance exists only to call the
            ' instance method.
            Dim objThis As New CServerGroupInfo
            aryServerSelect1List = objThis.CreateServerSelectItemList(objDevice, CurrentServerGroupInfo, aryServerSelect1List)
            Return aryServerSelect1List
        End Function
#End Region

#Region "サーバセレクト2一覧の取得"
        Public Shared Function GetServerSelect2ItemList(ByVal objDevice As CDevice, ByVal CurrentServerGroupInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfo) As ArrayList
            Dim aryServerSelect1List As New ArrayList

            Dim objThis As New CServerGroupInfo
            ' The "0" entry leads the second-server list and is never subtracted, because
            ' ServerSelect2 values of "0" are skipped below.
            aryServerSelect1List.Add(New CComboBoxListItem(Convert.ToInt32(0), "0"))
            aryServerSelect1List = objThis.CreateServerSelectItemList(objDevice, CurrentServerGroupInfo, aryServerSelect1List)
            Return aryServerSelect1List
        End Function
#End Region

#Region "サーバセレクト一覧の生成"
        ''' <summary>
        ''' Appends to aryServerSelect1List and returns that same list. Example: active servers "1",
        ''' "2", "4", and another active group uses "2" with ServerSelect2 "0", so "1" and "4" are
        ''' appended.
        ''' </summary>
        Public Function CreateServerSelectItemList(ByVal objDevice As CDevice, ByVal CurrentServerGroupInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfo, ByVal aryServerSelect1List As ArrayList) As ArrayList
            Dim strServerSelectList As New Specialized.StringCollection

            ' Only servers whose EditFlag is ADD, UPDATE or REVERT become candidates.
            For Each objAuthenticationServerInfo As CAuthenticationServerInfo In objDevice.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList
                Select Case objAuthenticationServerInfo.EditFlag
                    Case CEnumDefine.EEditFlag.ADD, CEnumDefine.EEditFlag.UPDATE, CEnumDefine.EEditFlag.REVERT
                        strServerSelectList.Add(objAuthenticationServerInfo.Index)
                End Select
            Next

            For Each objServerGroupInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfo In objDevice.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList
                ' The group being edited is excluded by Index, so its current choices remain in
                ' its own lists.
                If Not objServerGroupInfo.Index.Equals(CurrentServerGroupInfo.Index) Then
                    Select Case objServerGroupInfo.EditFlag
                        Case CEnumDefine.EEditFlag.ADD, CEnumDefine.EEditFlag.UPDATE, CEnumDefine.EEditFlag.REVERT
                            ' StringCollection.Remove takes out only the first matching string.
                            If strServerSelectList.Contains(objServerGroupInfo.ServerSelect1) Then
                                strServerSelectList.Remove(objServerGroupInfo.ServerSelect1)
                            End If
                            ' ServerSelect2 of "0" stands for no server index here and removes
                            ' nothing.
                            If Not "0".Equals(objServerGroupInfo.ServerSelect2) Then
                                If strServerSelectList.Contains(objServerGroupInfo.ServerSelect2) Then
                                    strServerSelectList.Remove(objServerGroupInfo.ServerSelect2)
                                End If
                            End If
                    End Select
                End If
            Next

            For Each strServerSelect1 As String In strServerSelectList
                ' Each index must be numeric text, or Convert.ToInt32 throws FormatException;
                ' order follows the authentication server list.
                aryServerSelect1List.Add(New CComboBoxListItem(Convert.ToInt32(strServerSelect1), strServerSelect1))
            Next strServerSelect1

            Return aryServerSelect1List
        End Function
#End Region

#Region "Validator(チェック処理)"
        ''' <summary>
        ''' First failure wins. intListIndex locates the edited entry inside ServerGroupInfoList so
        ''' the duplicate check ignores it. Errors are recorded under
        ''' ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO using
        ''' AUTH_SETTING_SERVER_GROUP_INFO members.
        ''' </summary>
        Public Shared Function Validator(ByVal objAuthServerGroupInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfo, ByVal intListIndex As Integer, ByVal ServerGroupInfoList As CServerGroupInfoList, ByRef strErrorResource As String) As Boolean
            'エラー内容を格納する為の文字列をクリア
            strErrorResource = ""
            'Validaterメソッドを実行しチェックを行う
            If Not Define.Validater.Execute(objAuthServerGroupInfo) Then
                '実行結果が異常の場合はエラー内容を取得し、エラーステータスをエラーへ更新後、文字列にエラー内容(Resource文字列)を返す
                Dim strErrorFormat As String = Define.Validater.ErrorFormatPatternValue
                ' The format value goes through ToResource and is written back to
                ' Validater.ErrorFormatPatternValue afterwards.
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, strErrorFormat)
                Define.Validater.ErrorFormatPatternValue = strErrorFormat
                Return False
            End If

            '重複チェック
            If IsDuplicateServerGroupName(objAuthServerGroupInfo, intListIndex, ServerGroupInfoList) Then
                ' Only the two duplicate checks mark the entry with EditFlag ERROR.
                objAuthServerGroupInfo.EditFlag = CEnumDefine.EEditFlag.ERROR
                strErrorResource = "ValidateError_ServerGroupNameDuplicated"
                Define.Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO = Define.Constant.Fixed.AUTH_SETTING_SERVER_GROUP_INFO.ServerGroupName
                Return False
            End If

            'ServerSelect1 Null Check
            If (objAuthServerGroupInfo.ServerSelect1 Is Nothing) Or String.Empty.Equals(objAuthServerGroupInfo.ServerSelect1) Then
                Dim strErrorFormat As String = ""
                strErrorResource = CValidateError.ToResource(Define.Constant.Fixed.ERR_STATUS.Necessary, strErrorFormat)
                Define.Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO = Define.Constant.Fixed.AUTH_SETTING_SERVER_GROUP_INFO.ServerSelect1
                Return False
            End If

            '重複チェック2
            If objAuthServerGroupInfo.ServerSelect1.Equals(objAuthServerGroupInfo.ServerSelect2) Then
                objAuthServerGroupInfo.EditFlag = CEnumDefine.EEditFlag.ERROR
                strErrorResource = "ValidateError_BothServerSelectionDuplicated"
                Define.Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO = Define.Constant.Fixed.AUTH_SETTING_SERVER_GROUP_INFO.ServerSelect2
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
        ''' Returns True on the first other entry with the same non-blank name. Example: names "G1",
        ''' "", "G1" with intListIndex 0 and name "G1" gives True at position 2, while the same call
        ''' with intListIndex 2 gives True at position 0.
        ''' </summary>
        Public Shared Function IsDuplicateServerGroupName(ByVal objServerGroupInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfo, _
                                                 ByVal intListIndex As Integer, _
                                                 ByVal objServerGroupInfoList As CServerGroupInfoList) As Boolean
            Dim blnIsDuplicated As Boolean = False
            For iLoop As Integer = 0 To objServerGroupInfoList.Count - 1
                If iLoop <> intListIndex AndAlso _
                   objServerGroupInfoList(iLoop).ServerGroupName <> "" AndAlso _
                   objServerGroupInfoList(iLoop).ServerGroupName = objServerGroupInfo.ServerGroupName Then
                    blnIsDuplicated = True
                    Exit For
                End If
            Next iLoop
            Return blnIsDuplicated
        End Function
#End Region

    End Class

End Namespace
