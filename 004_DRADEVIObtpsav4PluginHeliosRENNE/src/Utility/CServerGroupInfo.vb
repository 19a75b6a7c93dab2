' Supplies list columns, combo-box item lists and input checks for ordinary server group entries,
' working on ServerGroupInfoList and AuthenticationServerInfoList. The server-selection lists
' start from the active authentication servers in DeviceDataB02 and drop any already chosen by
' other saved groups in DeviceData. The Select 2 list begins with "0" for no second server.
' Validator checks in a fixed order (Validater.Execute, duplicate name, missing Select 1,
' identical selections) and stops at the first failure, returning a resource name and marking the
' field on Validater. The output of CreateListColumns is meant for ResetListColumns, which
' rebuilds a ListView's headers.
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
    ''' Keeps no state; the shared methods create an instance only so they can call
    ''' CreateServerSelectItemList.
    ''' </summary>
    Public Class CServerGroupInfo

#Region "定数宣言"
        ''' <summary>
        ''' Column subitem indexes: status 0, number 1, group name 2, connection method 3.
        ''' CreateListColumns uses them in that order.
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
            ' Reports only the edited state of ServerGroupInfoList; simple server group entries
            ' are not taken into account.
            Return objServerGroupSetting.ServerGroupInfoList.IsEdited
        End Function

        ''' <summary>
        ''' 入力チェックのエラー判別メソッド
        ''' </summary>
        ''' <param name="objServerGroupSetting">サーバーグループ設定</param>
        ''' <returns>True:エラーあり False:エラーなし</returns>
        ''' <remarks>
        ''' </remarks>
        Public Shared Function IsError(ByVal objServerGroupSetting As CServerGroupSetting) As Boolean
            ' Reports the error state kept by ServerGroupInfoList.
            Return objServerGroupSetting.ServerGroupInfoList.IsError
        End Function

        ''' <summary>
        ''' リストカラム設定
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function CreateListColumns() As MainControl.CListView.CListColumnCollection
            ' Builds four columns in subitem order with widths of 65, 35, 120 and 150 pixels; only
            ' the number column is right-aligned.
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
            ' Clearing the ListView removes its existing items as well as its headers, so the view
            ' must be filled again afterwards.
            lstView.Clear()
            Dim objColumnHeaderCollection As System.Windows.Forms.ListView.ColumnHeaderCollection = lstView.Columns
            For Each objColumn As MainControl.CListView.CListColumn In objListColumnCollection
                objColumn.AddColumn(objColumnHeaderCollection)
            Next
        End Sub

        ''' <summary>
        ''' サーバー選択１用リストアイテム取得
        ''' </summary>
        ''' <param name="objDevice">装置情報</param>
        ''' <param name="CurrentServerGroupInfo">保存中のサーバーグループ情報</param>
        ''' <returns>サーバー選択１リスト</returns>
        ''' <remarks></remarks>
        Public Shared Function GetServerSelect1ItemList(ByVal objDevice As CDevice, ByVal CurrentServerGroupInfo As UserAuthParameter.CServerGroupInfo) As ArrayList
            ' No "0" item is added for the first selection, so every entry offered is an actual
            ' server index.
            GetServerSelect1ItemList = New ArrayList
            Dim serverGroupInfo As CServerGroupInfo = New CServerGroupInfo
            '外部サーバリストに登録してあるisw装置だけを取得
            GetServerSelect1ItemList = serverGroupInfo.CreateServerSelectItemList(objDevice, CurrentServerGroupInfo, GetServerSelect1ItemList)
        End Function

        ''' <summary>
        ''' サーバー選択２用リストアイテム取得
        ''' </summary>
        ''' <param name="objDevice">装置情報</param>
        ''' <param name="CurrentServerGroupInfo">保存中のサーバーグループ情報</param>
        ''' <returns>サーバー選択2リスト</returns>
        ''' <remarks></remarks>
        Public Shared Function GetServerSelect2ItemList(ByVal objDevice As CDevice, ByVal CurrentServerGroupInfo As UserAuthParameter.CServerGroupInfo) As ArrayList
            ' The "0" item added below comes first and stands for no second server; it matches the
            ' "0" that CreateServerSelectItemList ignores in a saved group's ServerSelect2.
            GetServerSelect2ItemList = New ArrayList
            Dim serverGroupInfo As CServerGroupInfo = New CServerGroupInfo
            'サーバー選択1の設定が未設定の場合
            GetServerSelect2ItemList.Add(New CComboBoxListItem(Convert.ToInt32(0), "0"))

            '外部サーバリストに登録してあるisw装置だけを取得
            GetServerSelect2ItemList = serverGroupInfo.CreateServerSelectItemList(objDevice, CurrentServerGroupInfo, GetServerSelect2ItemList)
        End Function

        ''' <summary>
        ''' サーバー選択用リストアイテムのリスト取得
        ''' </summary>
        ''' <param name="objDevice">装置情報</param>
        ''' <param name="CurrentServerGroupInfo">保存中のサーバーグループ情報</param>
        ''' <param name="aryServerSelect1List">サーバー選択リスト</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function CreateServerSelectItemList(ByVal objDevice As CDevice, ByVal CurrentServerGroupInfo As UserAuthParameter.CServerGroupInfo, ByVal aryServerSelect1List As ArrayList) As ArrayList
            ' Holds candidate server indexes as strings. Example: authentication servers "1", "2"
            ' and "3" are active; another saved group has Select 1 "3" and Select 2 "1"; the
            ' current group has Select 1 "2". Only "2" survives, so one item (2) is appended.
            Dim List As New StringCollection
            'サーバー設定一覧からサーバー選択1、2のリストを作成
            For Each objData As CAuthenticationServerInfo In objDevice.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList
                ' Only authentication servers flagged None, Add or Update become candidates; any
                ' other flag keeps a server out of both selection lists.
                Select Case objData.EditFlag
                    Case EEditFlag.None, EEditFlag.Add, EEditFlag.Update
                        List.Add(objData.Index)
                End Select
            Next

            'サーバー選択1、2両方が設定されていたら、どちらに設定されているかわからないため、
            '保存されているサーバーグループ情報のサーバー選択1、2をチェックし、
            '削除を行う
            For Each objData As UserAuthParameter.CServerGroupInfo In objDevice.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList
                '保存する必要なし
                'Index比較:現在のサーバーグループ情報
                'TempindexReg比較:選択している引き数のTempIndex
                If objData.Index.Equals(CurrentServerGroupInfo.Index) Then
                    '選択している項目は弾く
                Else
                    '現在選択されていないサーバー選択となる場合、
                    'サーバー設定にあるかをチェック
                    Select Case objData.EditFlag
                        ' Groups still in effect (None, Add or Update) take their selected servers
                        ' out of the candidates. The group matching CurrentServerGroupInfo.Index
                        ' was passed over above, so the servers it already uses remain selectable
                        ' for it.
                        Case EEditFlag.None, EEditFlag.Add, EEditFlag.Update
                            'サーバー選択1の中に一致する物があればそれを取得
                            If List.Contains(objData.ServerSelect1) Then
                                '一致する物があった場合リストから削除
                                List.Remove(objData.ServerSelect1)
                            End If
                            '2009/08/04 追加
                            'サーバー選択2の中に一致する物があればそれを取得
                            If (Not objData.ServerSelect2.Equals("0")) AndAlso _
                               List.Contains(objData.ServerSelect2) Then
                                '一致する物があった場合リストから削除
                                List.Remove(objData.ServerSelect2)
                            End If
                    End Select
                End If
            Next

            ' Each surviving index is converted with Convert.ToInt32, so it must be numeric or a
            ' FormatException is thrown; the item text keeps the original string.
            For Each objData As String In List
                aryServerSelect1List.Add(New CComboBoxListItem(Convert.ToInt32(objData), objData))
            Next

            Return aryServerSelect1List
        End Function

        ''' <summary>
        ''' 入力チェック(未入力・文字種)
        ''' </summary>
        ''' <param name="objAuthServerGroupInfo">サーバーグループデータのインスタンス</param>
        ''' <param name="intListIndex">ListのIndex番号</param>
        ''' <param name="ServerGroupInfoList">サーバーグループ設定データのリスト</param>
        ''' <param name="strErrorResource">エラーリソース</param>
        ''' <returns>True:正常、False:異常</returns>
        ''' <remarks></remarks>
        Public Shared Function Validator(ByVal objAuthServerGroupInfo As UserAuthParameter.CServerGroupInfo, _
                                         ByVal intListIndex As Integer, _
                                         ByVal ServerGroupInfoList As CServerGroupInfoList, _
                                         ByRef strErrorResource As String) As Boolean
            '初期化
            strErrorResource = ""

            ' The first failing check sets strErrorResource and returns False, so later checks are
            ' not run and only one error is reported.
            If Validater.Execute(objAuthServerGroupInfo) = False Then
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
            If IsDuplicateServerGroupName(objAuthServerGroupInfo, intListIndex, ServerGroupInfoList) Then
                '重複していた場合
                '編集フラグをセット
                objAuthServerGroupInfo.EditFlag = EEditFlag.Error
                'エラーリソース設定
                strErrorResource = "ValidateError_ServerGroupNameDuplicated"
                '不正入力項目を設定
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO = AUTH_SETTING_SERVER_GROUP_INFO.ServerGroupName
                ' Unlike the Execute and missing-Select 1 failures, this branch also sets EditFlag
                ' to Error on the entry.
                Return False
            End If

            'サーバー選択１チェック
            If objAuthServerGroupInfo.ServerSelect1 Is Nothing Or String.Empty.Equals(objAuthServerGroupInfo.ServerSelect1) Then
                '未入力
                'エラーリソースを設定
                Dim valueDummy As String = ""
                '                                                                                                                         置換する値｜
                strErrorResource = CValidateError.ToResource(ERR_STATUS.Necessary, valueDummy)
                '不正入力項目を設定
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO = AUTH_SETTING_SERVER_GROUP_INFO.ServerSelect1
                ' Returning here keeps the following ServerSelect1.Equals call from running on
                ' Nothing, which would throw NullReferenceException.
                Return False
            End If

            '両サーバー選択が同じ場合
            If objAuthServerGroupInfo.ServerSelect1.Equals(objAuthServerGroupInfo.ServerSelect2) Then
                '編集フラグをセット
                objAuthServerGroupInfo.EditFlag = EEditFlag.Error
                'エラーリソース設定
                strErrorResource = "ValidateError_BothServerSelectionDuplicated"
                '不正入力項目を設定
                Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO = AUTH_SETTING_SERVER_GROUP_INFO.ServerSelect2
                ' Example: Select 1 "4" and Select 2 "4" fail with
                ' ValidateError_BothServerSelectionDuplicated and set EditFlag to Error, while "4"
                ' and "0" pass.
                Return False
            End If

            ' Every failure has already returned, so strErrorResource is still "" at this point
            ' and the result is True.
            If strErrorResource = "" Then
                Return True
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' サーバーグループ名重複チェック
        ''' </summary>
        ''' <param name="objServerGroupInfo">サーバーグループ情報オブジェクト</param>
        ''' <param name="intListIndex">ListのIndex番号</param>
        ''' <param name="objServerGroupInfoList">サーバーグループ情報オブジェクトList</param>
        ''' <returns>True:重複あり、False:重複無し</returns>
        ''' <remarks></remarks>
        Public Shared Function IsDuplicateServerGroupName(ByVal objServerGroupInfo As UserAuthParameter.CServerGroupInfo, ByVal intListIndex As Integer, ByVal objServerGroupInfoList As CServerGroupInfoList) As Boolean

            '重複していない場合
            Dim blnIsDuplicate As Boolean = False

            ' Compares the name with every other position in the list and stops at the first
            ' match.
            For i As Integer = 0 To objServerGroupInfoList.Count - 1
                ' Example: names "G1", "" and "G2"; checking "G2" at position 2 skips itself and
                ' finds no other "G2", so the result is False, but checking "G2" at position 0
                ' matches position 2 and the result is True. Empty names in the list are never
                ' counted as duplicates.
                If ((Not (i = intListIndex)) _
                    AndAlso (objServerGroupInfoList.Item(i).ServerGroupName <> "") _
                    AndAlso (objServerGroupInfoList.Item(i).ServerGroupName = objServerGroupInfo.ServerGroupName)) Then
                    '重複している場合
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
            ' This parameterless constructor is used by GetServerSelect1ItemList and
            ' GetServerSelect2ItemList to reach the instance method.
            MyBase.New()
        End Sub

#End Region
    End Class
End Namespace
