' Shared helpers for a server settings screen: they build list-view headers and combo-box item
' lists from resource text, and wrap the shared Validater so each check returns a Boolean and
' passes back an error resource string through a ByRef argument. Validater keeps its results in
' shared members (ErrorLists, ErrorStatus, ErrorFormatPatternValue). Each check therefore reads
' ErrorStatus and ErrorFormatPatternValue straight after its own Execute call. IsEdited and
' IsError just forward to the setting object.
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define

Namespace Utility
	Public Class CExServerDownSetting
		'List定数
		Public Const SUBITEM_EDIT_MODE As Integer = 0 'リスト編集モード
		''' <summary>
		''' These SUBITEM_ values, together with SUBITEM_EDIT_MODE above, run 0 to 3 and match the
		''' column indices made in CreateListColumns, so sub-item lookups by these constants land in
		''' the right column.
		''' </summary>
		Public Const SUBITEM_NUMBER As Integer = 1 '番号
		Public Const SUBITEM_NAME As Integer = 2 '名称
		Public Const SUBITEM_SERVER_TYPE As Integer = 3 'サーバー種別

		Public Shared Function IsEdited(ByVal objServerSetting As DataObjectV751.Device.UserAuth.CAuthSetting) As Boolean
			Return objServerSetting.IsServerEdited()
		End Function

		Public Shared Function IsError(ByVal objServerSetting As DataObjectV751.Device.UserAuth.CAuthSetting) As Boolean
			Return objServerSetting.IsServerError()
		End Function

		'リストカラム作成
		Public Shared Function CreateListColumns() As CListView.CListColumnCollection
			' Columns are added in index order 0 to 3. The last column gets width -2, while the
			' others get fixed widths.
			Return New CListView.CListColumnCollection From {
				New CListView.CListColumn(0, CResource.GetResource("ListColumn_Status"), 65, HorizontalAlignment.Left, True),
				New CListView.CListColumn(1, CResource.GetResource("ListColumn_No"), 40, HorizontalAlignment.Center, True),
				New CListView.CListColumn(2, CResource.GetResource("ListColumn_DomainName"), 100, HorizontalAlignment.Left, True),
				New CListView.CListColumn(3, CResource.GetResource("ListColumn_ServerType"), -2, HorizontalAlignment.Left, True)
			}
		End Function

		Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, ByVal lstView As ListView)
			' ListView.Clear removes the items as well as the columns, so the caller has to refill
			' the rows after the headers are rebuilt.
			lstView.Clear()
			Dim colColumns As ListView.ColumnHeaderCollection = lstView.Columns
			For Each objItem As CListView.CListColumn In objListColumnCollection
				objItem.AddColumn(colColumns)
			Next
		End Sub

		Public Shared Function GetLdapAuthenticationItemList() As ArrayList
			' Each entry pairs a fixed string, "Simple" or "Sasl", with display text looked up by
			' resource key.
			Return New ArrayList From {
				New CComboBoxListItem("Simple", CResource.GetResource("AuthenticationMethod_Simple")),
				New CComboBoxListItem("Sasl", CResource.GetResource("AuthenticationMethod_Sasl"))
			}
		End Function

		Public Shared Function Validator(ByVal objServerSetting As CServerDownLimitSettingInfo, ByVal blnServerDownLimitSetting As Boolean, ByRef strErrorResource As String) As Boolean
			strErrorResource = ""

			'バリデーションエラーリストがある場合削除
			Dim lstTarget As New List(Of ErrorListItem)
			' Matching entries are gathered first and removed in a second loop, because removing
			' inside the index loop would shift later items and skip some. Only SERVERDOWNLIMIT
			' errors are purged; errors of other categories stay in the shared list.
			For i As Integer = 0 To Validater.ErrorLists.Count - 1 Step 1
				If DirectCast(Validater.ErrorLists.Item(i), ErrorListItem).ErrorCatecory = Fixed.CATEGORY.SERVERDOWNLIMIT Then
					lstTarget.Add(DirectCast(Validater.ErrorLists.Item(i), ErrorListItem))
				End If
			Next
			For i As Integer = 0 To lstTarget.Count - 1 Step 1
				Validater.ErrorLists.Remove(lstTarget(i))
			Next

			' In this overload a True result from Execute counts as failure, and the error
			' resource is built from the status Validater left behind.
			If Validater.Execute(objServerSetting, blnServerDownLimitSetting) Then
				strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, Validater.ErrorFormatPatternValue)
				Return False
			End If

			Return True
		End Function

		Public Shared Function Validator(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo,
									ByVal intListIndex As Integer, ByVal objAuthenticationServerInfoList As CAuthenticationServerInfoList,
									ByRef strErrorResource As String) As Boolean

			strErrorResource = ""

			' Here a False result from Execute is the failure case, the reverse of the
			' limit-setting overload above.
			If Validater.Execute(objAuthenticationServerInfo) = False Then
				strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, Validater.ErrorFormatPatternValue)
				Return False
			End If

			If strErrorResource = "" Then
				Return True
			Else
				Return False
			End If
		End Function

		Public Shared Sub AllValidator(ByVal objServerSetting As CAuthMode, ByRef IsError As Boolean)
			' IsError is only ever set to True, never reset. The caller should start it at False
			' and can pass the same variable through several calls to learn whether any of them
			' failed.
			If Validater.Execute(objServerSetting.ServerSetting, objServerSetting.IsAuthenticationCash) = False Then
				IsError = True
			End If
		End Sub

		'重複チェック
		Public Shared Function IsDuplicate(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo,
									ByVal intListIndex As Integer, ByVal objAuthenticationServerInfoList As CAuthenticationServerInfoList
									) As Boolean

			Dim blnIsDuplicate As Boolean = False
			' The loop skips the entry at intListIndex, so an item being edited does not clash
			' with itself, and it skips entries with an empty name. Example: names "A", "", "B"
			' with intListIndex 2 and candidate "A" match at index 0 and return True. A candidate
			' with an empty name never matches.
			For i As Integer = 0 To objAuthenticationServerInfoList.Count - 1 Step 1
				If i <> intListIndex Then
					If objAuthenticationServerInfoList(i).ServerName <> "" Then
						If objAuthenticationServerInfoList(i).ServerName = objAuthenticationServerInfo.ServerName Then
							blnIsDuplicate = True
							Exit For
						End If
					End If
				End If
			Next

			Return blnIsDuplicate
		End Function

		''' <summary>
		''' 機能制限（カラー/ブラック/不可）コンボボックスリスト
		''' </summary>
		Public Shared Function GetFunctionLimit3Way() As ArrayList
			' The keys "All", "BlackOnly" and "Off" stay fixed while the shown text comes from
			' resources. "Off" maps to the same NonPermission text here and in
			' GetFunctionLimitAddressManualInput.
			Return New ArrayList From {
				New CComboBoxListItem("All", CResource.GetResource("EnableColorBlack")),
				New CComboBoxListItem("BlackOnly", CResource.GetResource("EnableBlackOnly")),
				New CComboBoxListItem("Off", CResource.GetResource("NonPermission"))
			}
		End Function

		''' <summary>
		''' 機能制限（宛先手入力）コンボボックスリスト
		''' </summary>
		Public Shared Function GetFunctionLimitAddressManualInput() As ArrayList
			Return New ArrayList From {
				New CComboBoxListItem("On", CResource.GetResource("Permission")),
				New CComboBoxListItem("FaxOnly", CResource.GetResource("FaxOnly")),
				New CComboBoxListItem("Off", CResource.GetResource("NonPermission"))
			}
		End Function
	End Class
End Namespace
