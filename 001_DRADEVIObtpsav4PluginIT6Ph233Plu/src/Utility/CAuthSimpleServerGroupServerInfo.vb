' Shared helpers for a list view of simple server group server entries. They cover column indices
' and definitions, a routine that loads those definitions into a ListView, and edit, error and
' validation checks. CreateListColumns builds the collection that ResetListColumns then adds to
' the view, so column order follows that collection. IsEdited and IsError pass straight through to
' the setting's SimpleServerGroupServerInfoList. Validator runs one entry through the shared
' Define.Validater.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter

Namespace Utility

	Public Class CAuthSimpleServerGroupServerInfo

		'** Index
		' 0:ステータス列
		' 1:No列
		' 2:SimpleServerGroupServerサーバ種類
		' 3:SimpleServerGroupServerサーバアドレイス
		Public Const SUBITEM_STATUS As Integer = 0
		Public Const SUBITEM_NUMBER As Integer = 1
		Public Const SUBITEM_SERVER_GROUP_SERVER_SERVERKIND As Integer = 2
		Public Const SUBITEM_SERVER_GROUP_SERVER_SERVERADDRESS As Integer = 3

		'    セットリスト未作製、保存状態の場合はTrueを返却
		Public Shared Function IsEdited(ByVal objServerGroupSetting As CServerGroupSetting) As Boolean
			Return objServerGroupSetting.SimpleServerGroupServerInfoList.IsEdited()
		End Function

		'   入力チェックメソッド
		Public Shared Function IsError(ByVal objServerGroupSetting As CServerGroupSetting) As Boolean

			Return objServerGroupSetting.SimpleServerGroupServerInfoList.IsError
		End Function

		'   初期ListColumnオブジェクトッを返却
		Public Shared Function CreateListColumns() As MainControl.CListView.CListColumnCollection

			' Columns are built in index order (status 0, No 1, kind 2, address 3) with widths 65,
			' 35, 120 and 150. Only the No column is right aligned, and each header text is looked
			' up from resources by key.
			Return _
				New MainControl.CListView.CListColumnCollection From {
					New MainControl.CListView.CListColumn(SUBITEM_STATUS, Library.CResource.GetResource("ListColumn_Status", "", ""),
														  65, HorizontalAlignment.Left, True),
					New MainControl.CListView.CListColumn(SUBITEM_NUMBER, Library.CResource.GetResource("ListColumn_No", "", ""),
														  35, HorizontalAlignment.Right, True),
					New MainControl.CListView.CListColumn(SUBITEM_SERVER_GROUP_SERVER_SERVERKIND,
														  Library.CResource.GetResource("ListColumn_SimpleServerGroupServer_ServerKind", "", ""),
														  120, HorizontalAlignment.Left, True),
					New MainControl.CListView.CListColumn(SUBITEM_SERVER_GROUP_SERVER_SERVERADDRESS,
														  Library.CResource.
														  GetResource("ListColumn_SimpleServerGroupServer_ServerAddress", "", ""),
														  150, HorizontalAlignment.Left, True)
				}
		End Function

		'   ListColumnをセットする。
		Public Shared Sub ResetListColumns(ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection,
										   ByVal lstView As ListView)
			' Clear empties both the items and the columns of the ListView. A repeated call
			' therefore never doubles the columns, but any rows shown are lost and must be filled
			' again afterwards.
			lstView.Clear()
			Dim objColumns As ListView.ColumnHeaderCollection = lstView.Columns
			For Each objListColumn As MainControl.CListView.CListColumn In objListColumnCollection
				objListColumn.AddColumn(objColumns)
			Next
		End Sub

		'   Validatorメソッド
		Public Shared Function Validator(ByVal objAuthSimpleServerGroupServerInfo As CSimpleServerGroupServerInfo, ByVal intListIndex As Integer, ByRef strErrorResource As String) As _
			Boolean

			'ﾜｰｸ初期化
			strErrorResource = ""

			'Validate実行
			If Not Define.Validater.Execute(objAuthSimpleServerGroupServerInfo) Then

				'入力エラー

				'ｴﾗｰ情報を取得
				Dim strErrorFormatPatternValue As String = Define.Validater.ErrorFormatPatternValue
				' ErrorStatus and ErrorFormatPatternValue are read from the shared
				' Define.Validater right after Execute, so no other validation may run in between.
				' The local pattern value is passed to ToResource and is then stored back on the
				' validator.
				strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, strErrorFormatPatternValue)
				Define.Validater.ErrorFormatPatternValue = strErrorFormatPatternValue
				Return False
			End If

			'ﾛｰｶﾙ固有のﾁｪｯｸ
			'UI上の相関関係チェック
			If "" <> strErrorResource Then
				Return False
			End If

			Return True
		End Function

	End Class

End Namespace
