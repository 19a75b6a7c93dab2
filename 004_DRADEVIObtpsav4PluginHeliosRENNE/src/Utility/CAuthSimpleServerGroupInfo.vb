' Supplies the list columns, combo-box item lists and input checks for editing simple server group
' entries in the authentication settings. The Get...ItemList helpers build ArrayLists of
' CComboBoxListItem. The server-selection helpers create an instance and call
' CreateServerSelectItemList, which collects active server indexes from DeviceDataB02 and removes
' those already chosen by other saved groups in DeviceData. Validator runs its checks in a fixed
' order and stops at the first failure. It returns the error resource name through
' strErrorResource and marks the offending field on Validater. CreateListColumns builds the
' collection that ResetListColumns uses to rebuild a ListView's headers.
Imports System.Collections.Specialized
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports UserAuthParameter = DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed

Namespace Utility

    ''' <summary>
    ''' Keeps no state of its own; all members are shared except the two Create...ItemList methods,
    ''' which the shared Get... helpers reach through a fresh instance.
    ''' </summary>
    Public Class CAuthSimpleServerGroupInfo
#Region "定数宣言"
        ''' <summary>
        ''' Subitem positions of the list columns in display order (status, number, group name,
        ''' connection method); CreateListColumns passes each one as its column's index.
        ''' </summary>
        Public Const SUBITEM_STATUS As Integer = 0
        Public Const SUBITEM_NUMBER As Integer = 1
        Public Const SUBITEM_SERVER_GROUP_NAME As Integer = 2
        Public Const SUBITEM_SERVER_GROUP_CONNECTION_METHOD As Integer = 3
#End Region

#Region "メソッド"
        ''' <summary>
        ''' サーバーグループ設定の編集状態の有無を取得する
        ''' </summary>
        ''' <param name="objServerGroupSetting">サーバーグループ設定</param>
        ''' <returns>True:編集あり False:編集なし</returns>
        ''' <remarks>
        ''' </remarks>
        Public Shared Function IsEdited(ByVal objServerGroupSetting As CServerGroupSetting) As Boolean
            ' Delegates wholly to SimpleServerGroupInfoList, so edits made only in the ordinary
            ' server group list are not reported here.
            Return objServerGroupSetting.SimpleServerGroupInfoList.IsEdited
        End Function

        ''' <summary>
        ''' 入力チェックのエラー判別メソッド
        ''' </summary>
        ''' <param name="objServerGroupSetting">サーバーグループ設定</param>
        ''' <returns>True:エラーあり False:エラーなし</returns>
        ''' <remarks>
        ''' </remarks>
        Public Shared Function IsError(ByVal objServerGroupSetting As CServerGroupSetting) As Boolean
            ' Reads the error state kept by SimpleServerGroupInfoList, in the same way IsEdited
            ' reads its edited state.
            Return objServerGroupSetting.SimpleServerGroupInfoList.IsError
        End Function

        ''' <summary>
        ''' リストカラム設定
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function CreateListColumns() As MainControl.CListView.CListColumnCollection
            ' Assigning to the function name makes this collection the return value; the four Adds
            ' fill it in subitem order with widths of 65, 35, 120 and 150 pixels, and only the
            ' number column is right-aligned.
            CreateListColumns = New MainControl.CListView.CListColumnCollection

            CreateListColumns.Add(New MainControl.CListView.CListColumn(SUBITEM_STATUS, CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True))       '状態
            CreateListColumns.Add(New MainControl.CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No", "", ""), 35, HorizontalAlignment.Right, True))           'No.
            CreateListColumns.Add(New MainControl.CListView.CListColumn(SUBITEM_SERVER_GROUP_NAME, CResource.GetResource("ListColumn_ServerGroupName", "", ""), 120, HorizontalAlignment.Left, True))                'サーバーグループ名
            CreateListColumns.Add(New MainControl.CListView.CListColumn(SUBITEM_SERVER_GROUP_CONNECTION_METHOD, CResource.GetResource("ListColumn_ServerGroupConnectionMethod", "", ""), 150, HorizontalAlignment.Left, True))                            '接続方法

        End Function

        ''' <summary>
        ''' リストカラムの再設定
        ''' </summary>
        ''' <param name="objListColumnCollection">リストカラム設定</param>
        ''' <param name="lstView">ListView</param>
        ''' <remarks></remarks>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection, ByVal lstView As ListView)

            ' ListView.Clear removes the items as well as the column headers, so any rows must be
            ' added again after this call.
            lstView.Clear()
            Dim objColumnHeaderCollection As System.Windows.Forms.ListView.ColumnHeaderCollection = lstView.Columns
            For Each objColumn As MainControl.CListView.CListColumn In objListColumnCollection
                ' Each CListColumn adds its own header, so headers appear in the order the
                ' collection yields them.
                objColumn.AddColumn(objColumnHeaderCollection)
            Next

        End Sub

        ''' <summary>
        ''' サーバー選択１用リストアイテム取得
        ''' </summary>
        ''' <param name="objDevice">装置情報</param>
        ''' <param name="CurrentSimpleServerGroupInfo">保存中のシンプルサーバーグループ情報</param>
        ''' <returns>サーバー選択１リスト</returns>
        ''' <remarks></remarks>
        Public Shared Function GetServerSelect1ItemList(ByVal objDevice As CDevice, ByVal CurrentSimpleServerGroupInfo As CSimpleServerGroupInfo) As ArrayList
            ' Unlike the Select 2 list, this one gets no "0" entry, so it offers only real server
            ' indexes.
            GetServerSelect1ItemList = New ArrayList
            ' CreateServerSelectItemList is an instance method, so this shared helper needs a
            ' throwaway instance to call it.
            Dim SimpleserverGroupInfo As CAuthSimpleServerGroupInfo = New CAuthSimpleServerGroupInfo

            'サーバー選択1の設定
            GetServerSelect1ItemList = SimpleserverGroupInfo.CreateServerSelectItemList(objDevice, CurrentSimpleServerGroupInfo, GetServerSelect1ItemList)
        End Function

        ''' <summary>
        ''' サーバー選択２用リストアイテム取得
        ''' </summary>
        ''' <param name="objDevice">装置情報</param>
        ''' <param name="CurrentSimpleServerGroupInfo">保存中のシンプルサーバーグループ情報</param>
        ''' <returns>サーバー選択2リスト</returns>
        ''' <remarks></remarks>
        Public Shared Function GetServerSelect2ItemList(ByVal objDevice As CDevice, ByVal CurrentSimpleServerGroupInfo As CSimpleServerGroupInfo) As ArrayList
            ' The "0" item added next comes before every server index that
            ' CreateServerSelectItemList appends and stands for no second server;
            ' CreateServerSelectItemList ignores a saved ServerSelect2 of "0" for the same reason.
            GetServerSelect2ItemList = New ArrayList
            Dim SimpleserverGroupInfo As CAuthSimpleServerGroupInfo = New CAuthSimpleServerGroupInfo
            'サーバー選択1の設定が未設定の場合
            GetServerSelect2ItemList.Add(New CComboBoxListItem(Convert.ToInt32(0), "0"))

            'サーバー選択2の設定
            GetServerSelect2ItemList = SimpleserverGroupInfo.CreateServerSelectItemList(objDevice, CurrentSimpleServerGroupInfo, GetServerSelect2ItemList)
        End Function

        ''' <summary>
        ''' サーバー選択用リストアイテムのリスト取得
        ''' </summary>
        ''' <param name="objDevice">装置情報</param>
        ''' <param name="CurrentSimpleServerGroupInfo">保存中のシンプルサーバーグループ情報</param>
        ''' <param name="aryServerSelect1List">サーバー選択１リスト</param>
        ''' <returns>サーバー選択用リストアイテムのリスト</returns>
        ''' <remarks></remarks>
        Public Function CreateServerSelectItemList(ByVal objDevice As CDevice, ByVal CurrentSimpleServerGroupInfo As CSimpleServerGroupInfo, ByVal aryServerSelect1List As ArrayList) As ArrayList

            ' Collects candidate server indexes as strings; the removals and the final conversion
            ' both work on this collection. Example: servers "1", "2" and "3" are active, another
            ' saved group uses "2" with Select 2 "0", and the group being edited uses "1"; items 1
            ' and 3 are appended, because only "2" is held by a group other than the current one.
            Dim List As New StringCollection
            'サーバー設定一覧からサーバー選択1、2のリストを作成
            For Each objData As CSimpleServerGroupServerInfo In objDevice.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList
                ' Only servers flagged None, Add or Update become candidates; any other flag, such
                ' as Error, keeps a server out.
                Select Case objData.EditFlag
                    Case EEditFlag.None, EEditFlag.Add, EEditFlag.Update
                        List.Add(objData.Index)
                End Select
            Next

            'サーバー選択1、2両方が設定されていたら、どちらに設定されているかわからないため、
            '保存されているシンプルサーバーグループ情報のサーバー選択1、2をチェックし、
            '削除を行う
            For Each objData As CSimpleServerGroupInfo In objDevice.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList
                '保存する必要なし
                'Index比較:現在のサーバーグループ情報
                'TempindexReg比較:選択している引き数のTempIndex
                If objData.Index.Equals(CurrentSimpleServerGroupInfo.Index) Then
                    '選択している項目は弾く
                Else
                    '現在選択されていないサーバー選択となる場合、
                    'サーバー設定にあるかをチェック
                    Select Case objData.EditFlag
                        ' Only groups flagged None, Add or Update hold on to their servers. The
                        ' group whose Index equals CurrentSimpleServerGroupInfo.Index was skipped
                        ' above, so its own current selections stay in the list and can still be
                        ' chosen when it is edited again.
                        Case EEditFlag.None, EEditFlag.Add, EEditFlag.Update
                            '2009/05/10 バグ修正
                            'サーバー選択1の中に一致する物があればそれを取得
                            If List.Contains(objData.ServerSelect1) Then
                                '一致する物があった場合リストから削除
                                List.Remove(objData.ServerSelect1)
                            End If

                            'サーバー選択2の中に一致する物があればそれを取得
                            If (Not objData.ServerSelect2.Equals("0")) AndAlso _
                               List.Contains(objData.ServerSelect2) Then
                                '一致する物があった場合リストから削除
                                List.Remove(objData.ServerSelect2)
                            End If
                    End Select
                End If
            Next

            ' Each remaining index must be a numeric string, because Convert.ToInt32 throws
            ' FormatException otherwise; the item value is the number and the text is the same
            ' string.
            For Each objData As String In List
                aryServerSelect1List.Add(New CComboBoxListItem(Convert.ToInt32(objData), objData))
            Next
            ' Returns the caller's ArrayList with the server items appended after anything already
            ' in it, such as the leading "0" of the Select 2 list.
            Return aryServerSelect1List
        End Function

        ''' <summary>
        ''' 外部サーバー用リストアイテムのリスト取得 
        ''' </summary>
        ''' <param name="objDevice">装置情報</param>
        ''' <returns>外部サーバー用リストアイテムのリスト</returns>
        ''' <remarks></remarks>
        Public Shared Function GetExternalServerItemList(ByVal objDevice As CDevice) As ArrayList
            GetExternalServerItemList = New ArrayList
            Dim simpleServerGroupInfo As CAuthSimpleServerGroupInfo = New CAuthSimpleServerGroupInfo
            ' The "0" entry comes first, and CreateExternalServerItemList then appends every
            ' active server group index after it.
            GetExternalServerItemList.Add(New CComboBoxListItem(Convert.ToInt32(0), "0"))

            GetExternalServerItemList = simpleServerGroupInfo.CreateExternalServerItemList(objDevice, GetExternalServerItemList)
        End Function

        ''' <summary>
        ''' 外部サーバー用設定リスト(装置設定B02のサーバー設定)取得 
        ''' </summary>
        ''' <param name="objDevice">装置情報</param>
        ''' <param name="aryServerSelect1List">外部サーバー用リストアイテムのリスト</param>
        ''' <returns>外部サーバー用設定リスト</returns>
        ''' <remarks></remarks>
        Public Function CreateExternalServerItemList(ByVal objDevice As CDevice, ByVal aryServerSelect1List As ArrayList) As ArrayList

            ' Unlike CreateServerSelectItemList, this removes nothing: every entry in
            ' DeviceDataB02's ServerGroupInfoList flagged None, Add or Update is offered, even
            ' when other settings already reference it.
            Dim List As New StringCollection
            'サーバー設定一覧から外部サーバーのリストを作成
            For Each objData As UserAuthParameter.CServerGroupInfo In objDevice.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList
                Select Case objData.EditFlag
                    Case EEditFlag.None, EEditFlag.Add, EEditFlag.Update
                        List.Add(objData.Index)
                End Select
            Next

            For Each objData As String In List
                ' As in CreateServerSelectItemList, each index must convert to an integer, or
                ' Convert.ToInt32 throws.
                aryServerSelect1List.Add(New CComboBoxListItem(Convert.ToInt32(objData), objData))
            Next
            Return aryServerSelect1List
        End Function


        ''' <summary>
        ''' 同期サーバーリストアイテムの取得
        ''' </summary>
        ''' <returns>同期サーバーリストアイテムのリスト</returns>
        ''' <remarks></remarks>
        Public Shared Function GetSynchronizedServerItemList() As ArrayList
            GetSynchronizedServerItemList = New ArrayList
            ' 0 To 20 is inclusive, which gives 21 items whose value is the integer and whose text
            ' is its decimal string, for example value 5 with text "5".
            For intLoop As Integer = 0 To 20
                GetSynchronizedServerItemList.Add(New CComboBoxListItem(intLoop, intLoop.ToString))
            Next
        End Function

        ''' <summary>
        ''' ユーザー属性名用リストアイテムのリスト取得
        ''' </summary>
        ''' <returns>ユーザー属性名用リストアイテムのリスト</returns>
        ''' <remarks></remarks>
        Public Shared Function GetUserNameSelectItemList() As ArrayList
            ' The two item values are the fixed keys "Common" and "Select"; only the displayed
            ' text comes from resources, so the value does not change with the resource text.
            GetUserNameSelectItemList = New ArrayList

            '共通を追加
            GetUserNameSelectItemList.Add(New CComboBoxListItem("Common", CResource.GetResource("UserNameSelect_Common", "", "")))

            '選択する追加
            GetUserNameSelectItemList.Add(New CComboBoxListItem("Select", CResource.GetResource("UserNameSelect_Select", "", "")))
        End Function


        ''' <summary>
        ''' 入力チェック(未入力・文字種)
        ''' </summary>
        ''' <param name="objAuthSimpleServerGroupInfo">サーバーグループデータのインスタンス</param>
        ''' <param name="intListIndex">ListのIndex番号</param>
        ''' <param name="SimpleServerGroupInfoList">サーバーグループ設定データのリスト</param>
        ''' <param name="strErrorResource">エラーリソース</param>
        ''' <returns>True:正常、False:異常</returns>
        ''' <remarks></remarks>
        Public Shared Function Validator(ByVal objAuthSimpleServerGroupInfo As CSimpleServerGroupInfo, _
                                         ByVal intListIndex As Integer, _
                                         ByVal SimpleServerGroupInfoList As CSimpleServerGroupInfoList, _
                                         ByRef strErrorResource As String) As Boolean
            '初期化
            strErrorResource = ""

            ' Checks run in this order: Validater.Execute, duplicate name, missing Select 1, then
            ' Select 1 equal to Select 2. The first failure returns False, so strErrorResource
            ' names one error only.
            If Validater.Execute(objAuthSimpleServerGroupInfo) = False Then
                'エラーリソースを設定
                Dim strFormatPattern As String = Validater.ErrorFormatPatternValue
                '                                                                                                   不正値の値を渡す｜
                strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, strFormatPattern)
                ' Stores the format pattern back on Validater after it has been used to build the
                ' error resource.
                Validater.ErrorFormatPatternValue = strFormatPattern
                Return False
            End If

            'サーバーグループ名重複チェック
            If IsDuplicateServerGroupName(objAuthSimpleServerGroupInfo, intListIndex, SimpleServerGroupInfoList) Then
                '重複していた場合
                '編集フラグをセット
                objAuthSimpleServerGroupInfo.EditFlag = EEditFlag.Error
                'エラーリソース設定
                strErrorResource = "ValidateError_ServerGroupNameDuplicated"
                '不正入力項目を設定
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO = AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.ServerGroupName
                ' This branch also marks the entry with EEditFlag.Error before returning, as the
                ' identical-selection branch does.
                Return False
            End If

            'サーバー選択１チェック
            If objAuthSimpleServerGroupInfo.ServerSelect1 Is Nothing Or String.Empty.Equals(objAuthSimpleServerGroupInfo.ServerSelect1) Then
                '未入力
                'エラーリソースを設定
                Dim valueDummy As String = ""
                '                                                                                                                         置換する値｜
                strErrorResource = CValidateError.ToResource(ERR_STATUS.Necessary, valueDummy)
                '不正入力項目を設定
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO = AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.ServerSelect1
                ' This branch and the Execute failure leave EditFlag unchanged. Returning here
                ' also protects the next check, whose ServerSelect1.Equals call would throw
                ' NullReferenceException if ServerSelect1 were Nothing.
                Return False
            End If

            '両サーバー選択が同じ場合
            If objAuthSimpleServerGroupInfo.ServerSelect1.Equals(objAuthSimpleServerGroupInfo.ServerSelect2) Then
                '編集フラグをセット
                objAuthSimpleServerGroupInfo.EditFlag = EEditFlag.Error
                'エラーリソース設定
                strErrorResource = "ValidateError_BothServerSelectionDuplicated"
                '不正入力項目を設定
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO = AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.ServerSelect2
                ' Example: Select 1 "2" with Select 2 "2" fails here, while Select 1 "2" with
                ' Select 2 "0" passes, since "0" means no second server.
                Return False
            End If


            ' Only reached after every check has passed; no check writes strErrorResource on
            ' success, so it is still "" and True is returned.
            If strErrorResource = "" Then
                Return True
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' サーバーグループ名重複チェック
        ''' </summary>
        ''' <param name="objSimpleServerGroupInfo">シンプルサーバーグループ情報オブジェクト</param>
        ''' <param name="intListIndex">ListのIndex番号</param>
        ''' <param name="objSimpleServerGroupInfoList">シンプルサーバーグループ情報オブジェクトList</param>
        ''' <returns> True:重複あり、False:重複無し</returns>
        ''' <remarks></remarks>
        Public Overloads Shared Function IsDuplicateServerGroupName(ByVal objSimpleServerGroupInfo As CSimpleServerGroupInfo, _
                                                                    ByVal intListIndex As Integer, _
                                                                    ByVal objSimpleServerGroupInfoList As CSimpleServerGroupInfoList) As Boolean

            ' Starts as False and becomes True at the first match, which also ends the loop.
            Dim blnIsDuplicate As Boolean = False

            '重複している場合
            For i As Integer = 0 To objSimpleServerGroupInfoList.Count - 1
                ' Example: names "A", "B" and "" at positions 0 to 2; editing position 1 with name
                ' "A" matches at 0 and returns True, while editing position 0 with name "A" skips
                ' itself and finds no other "A". Empty names never count, and an intListIndex
                ' outside 0..Count-1 makes every entry take part in the comparison.
                If ((Not (i = intListIndex)) _
                    AndAlso (objSimpleServerGroupInfoList.Item(i).ServerGroupName <> "") _
                    AndAlso (objSimpleServerGroupInfoList.Item(i).ServerGroupName = objSimpleServerGroupInfo.ServerGroupName)) Then
                    '重複していた場合
                    blnIsDuplicate = True
                    Exit For
                End If
            Next

            Return blnIsDuplicate
        End Function

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            ' This parameterless constructor is what the shared Get... helpers use to reach the
            ' instance methods.
            MyBase.New()
        End Sub

#End Region

    End Class
End Namespace
