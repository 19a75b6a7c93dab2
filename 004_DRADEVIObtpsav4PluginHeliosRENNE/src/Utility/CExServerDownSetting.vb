' Shared helpers for a settings screen over user-authentication server data. They build list view
' columns and combo box item lists from resource text, and pass edited and error checks straight
' to the setting object. They also run the shared Validater and turn any failure into an error
' resource string. The limit-setting validator first removes every SERVERDOWNLIMIT entry from
' Validater.ErrorLists, so Validater is state shared across calls. ResetListColumns takes a column
' collection such as the one CreateListColumns returns.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v2.Library.Combo

Namespace Utility
	''' <summary>
	''' 外部サーバー抜け時設定に関するユーティリティクラスです。
	''' </summary>
	Public Class CExServerDownSetting

#Region " Constants "
		''' <summary>リストビュー項目状態: 項目の編集状態</summary>
		Public Const SUBITEM_EDIT_MODE As Integer = 0

		''' <summary>リストビュー項目キー: 連番</summary>
		Public Const SUBITEM_NUMBER As Integer = 1

		''' <summary>リストビュー項目キー: 名称</summary>
		Public Const SUBITEM_NAME As Integer = 2

		''' <summary>リストビュー項目キー: サーバー種別</summary>
		Public Const SUBITEM_SERVER_TYPE As Integer = 3

#End Region

#Region " Method - Public "
		''' <summary>
		''' Both IsEdited and IsError only forward to the setting object and neither reads nor
		''' changes any state here.
		''' </summary>
		Public Shared Function IsEdited(ByVal objServerSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
			Return objServerSetting.IsServerEdited()
		End Function

		Public Shared Function IsError(ByVal objServerSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
			Return objServerSetting.IsServerError()
		End Function

		''' <summary>
		''' リスト内カラムを作成します。
		''' </summary>
		''' <returns>リスト内カラムを表すコレクション</returns>
		Public Shared Function CreateListColumns() As CListView.CListColumnCollection
			' Each column is keyed by one of the SUBITEM constants, so these keys, numbered 0 to
			' 3, must stay in step with the subitem indices used when rows are filled.
			Return New CListView.CListColumnCollection From {
				New CListView.CListColumn(SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True),
				New CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True),
				New CListView.CListColumn(SUBITEM_NAME, CResource.GetResource("ListColumn_DomainName", "", ""), 100, HorizontalAlignment.Left, True),
				New CListView.CListColumn(SUBITEM_SERVER_TYPE, CResource.GetResource("ListColumn_ServerType", "", ""), -2, HorizontalAlignment.Left, True)
			}
		End Function

		''' <summary>
		''' リストビュー内カラムをリセットします。
		''' </summary>
		''' <param name="objListColumnCollection">初期化を行うカラムコレクション</param>
		''' <param name="lstView">初期化を行うリストビュー</param>
		Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, ByVal lstView As ListView)
			' ListView.Clear removes all items as well as all columns, so any rows already shown
			' are lost and must be added again after the reset.
			lstView.Clear()
			Dim objColumns As ListView.ColumnHeaderCollection = lstView.Columns
			' Columns are added in the collection's own order, which becomes the display order.
			For Each objColumn As CListView.CListColumn In objListColumnCollection
				Call objColumn.AddColumn(objColumns)
			Next
		End Sub
		''' <summary>
		''' Each entry pairs a fixed key string with localized text from CResource.
		''' </summary>
		Public Shared Function GetLdapAuthenticationItemList() As ArrayList
			Dim arrayList As New ArrayList From {
				New CComboBoxListItem("Simple", CResource.GetResource("AuthenticationMethod_Simple", "", "")),
				New CComboBoxListItem("Sasl", CResource.GetResource("AuthenticationMethod_Sasl", "", ""))
				}
			Return arrayList
		End Function

		Public Shared Function Validator(ByVal objServerSetting As DataObjectV719.Device.UserAuth.Parameter.CServerDownLimitSettingInfo,
										 ByVal blnServerDownLimitSetting As Boolean, ByRef strErrorResource As String) As Boolean
			' The ByRef output is set to empty first, so callers get an empty string on success.
			strErrorResource = ""
			'個別検証項目項目作成
			Dim excludeItem As New List(Of ErrorListItem)
			'バリデータの入力チェック定義があるリストから指定条件のカテゴリを削除
			For intIdx As Integer = 0 To Validater.ErrorLists.Count - 1
				' Matching entries are gathered first and removed in a second loop, because
				' removing inside this index-based loop would shift later items down and skip one
				' after each removal.
				If CType(Validater.ErrorLists.Item(intIdx), ErrorListItem).ErrorCatecory = Constant.Fixed.CATEGORY.SERVERDOWNLIMIT Then
					excludeItem.Add(CType(Validater.ErrorLists.Item(intIdx), ErrorListItem))
				End If
			Next
			For intIdx As Integer = 0 To excludeItem.Count - 1
				Call Validater.ErrorLists.Remove(excludeItem(intIdx))
			Next
			'----------------------------------
			'バリデータ実行
			If Validater.Execute(objServerSetting, blnServerDownLimitSetting) Then
				' The pattern is read into a local, passed to ToResource and then written back to
				' Validater, so any value ToResource leaves in the variable becomes the stored
				' pattern.
				Dim ErrorFormatPattern As String = Validater.ErrorFormatPatternValue
				strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, ErrorFormatPattern)
				Validater.ErrorFormatPatternValue = ErrorFormatPattern
				Return False
			End If
			'----------------------------------

			Return True
		End Function

		Public Shared Function Validator(ByVal objAuthenticationServerInfo As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo,
										 ByVal intListIndex As Integer,
										 ByVal objAuthenticationServerInfoList As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfoList,
										 ByRef strErrorResource As String) As Boolean
			' The success value is an empty string, and error text is set only when Execute
			' returns False.
			strErrorResource = ""

			'バリデータ実行
			If Not Validater.Execute(objAuthenticationServerInfo) Then
				Dim ErrorFormatPattern As String = Validater.ErrorFormatPatternValue
				strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, ErrorFormatPattern)
				Validater.ErrorFormatPatternValue = ErrorFormatPattern
				Return False

			End If


			If strErrorResource <> "" Then
				Return False
			Else
				Return True
			End If
		End Function

		Public Shared Sub AllValidator(ByVal objServerSetting As DataObjectV719.Device.UserAuth.Parameter.CAuthMode, ByRef IsError As Boolean)
			' IsError is only ever set to True and never reset, so the caller must set it to False
			' first and can then collect failures over several calls.
			If Not Validater.Execute(objServerSetting.ServerSetting, objServerSetting.IsAuthenticationCash) Then
				IsError = True
			End If
		End Sub
		Public Shared Function IsDuplicate(ByVal objAuthenticationServerInfo As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo,
													   ByVal intListIndex As Integer,
													   ByVal objAuthenticationServerInfoList As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfoList) As Boolean
			Dim blnIsDuplicate As Boolean = False
			' The list is counted through a cast to CollectionBase, so the list type must derive
			' from it or the cast throws.
			Dim intListCount As Integer = CType(objAuthenticationServerInfoList, CollectionBase).Count

			' Example: names "A", "", "B", with intListIndex 0 and candidate "B": index 0 is
			' skipped as its own entry, index 1 as blank, and index 2 matches, so the result is
			' True.
			For intIdx As Integer = 0 To intListCount - 1
				If intIdx = intListIndex Then
					Continue For
				End If

				' Blank names never count as duplicates, so a new entry with no name never
				' conflicts with empty slots.
				If objAuthenticationServerInfoList.Item(intIdx).ServerName = "" Then
					Continue For
				End If

				If objAuthenticationServerInfoList.Item(intIdx).ServerName = objAuthenticationServerInfo.ServerName Then
					blnIsDuplicate = True
					Exit For
				End If
			Next

			Return blnIsDuplicate
		End Function
		''' <summary>
		''' Three choices, keyed "All", "BlackOnly" and "Off", each with its localized text.
		''' </summary>
		Public Shared Function GetFunctionLimit3Way() As ArrayList
			Dim arrayList As New ArrayList
			With arrayList
				.Add(New CComboBoxListItem("All", CResource.GetResource("EnableColorBlack", "", "")))
				.Add(New CComboBoxListItem("BlackOnly", CResource.GetResource("EnableBlackOnly", "", "")))
				.Add(New CComboBoxListItem("Off", CResource.GetResource("NonPermission", "", "")))
			End With
			Return arrayList
		End Function
		''' <summary>
		''' Three choices, keyed "On", "FaxOnly" and "Off". "Off" uses the same NonPermission text
		''' as in GetFunctionLimit3Way.
		''' </summary>
		Public Shared Function GetFunctionLimitAddressManualInput() As ArrayList
			Dim arrayList As New ArrayList
			With arrayList
				.Add(New CComboBoxListItem("On", CResource.GetResource("Permission", "", "")))
				.Add(New CComboBoxListItem("FaxOnly", CResource.GetResource("FaxOnly", "", "")))
				.Add(New CComboBoxListItem("Off", CResource.GetResource("NonPermission", "", "")))
			End With
			Return arrayList
		End Function
#End Region

	End Class
End Namespace
